''' <summary>
''' Handles the base class's Load event with an empty handler that does nothing.
''' </summary>
Public Class faq

    Private Sub faq_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
