''' <summary>
''' Form class whose only member is a load handler that does nothing.
''' </summary>
Public Class paid

    Private Sub paid_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
