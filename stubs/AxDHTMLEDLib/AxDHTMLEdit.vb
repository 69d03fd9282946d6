''' <summary>
''' Stand-in for the wrapper of the Windows DHTML Editing ActiveX control, which has no COM host
''' or package here. A multiline TextBox whose DocumentHTML holds and shows the page's HTML as text.
''' </summary>
Public Class AxDHTMLEdit
    Inherits System.Windows.Forms.TextBox

    Public Sub New()
        Multiline = True
    End Sub

    Public Property DocumentHTML As String
        Get
            Return Text
        End Get
        Set(value As String)
            Text = value
        End Set
    End Property
End Class
