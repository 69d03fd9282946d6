' Part of the themes form with empty-bodied handlers. Their Handles clauses bind them to clicks on
' two tab pages, to WebBrowser1 finishing a page load and to text changes in RichTextBox8, so
' these events run no code here.
Partial Public Class themes
    Inherits System.Windows.Forms.Form

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub themes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub RichTextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox8.TextChanged

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub
End Class
