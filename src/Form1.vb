''' <summary>
''' The main window: the HTML editor, the pro items that the serial window enables, and the menu
''' that opens the other windows.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' themes is used through its default form instance, so each click shows that one instance.
    ''' After Button1 on it calls Close, the next use of themes creates a new instance.
    ''' </summary>
    Private Sub ThemesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ThemesToolStripMenuItem.Click
        themes.Show()
    End Sub

    ''' <summary>
    ''' Show is modeless and returns at once, so this click handler ends right away and the main
    ''' window stays usable alongside each window opened from this menu.
    ''' </summary>
    Private Sub PreviewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PreviewToolStripMenuItem.Click
        preview.Show()
    End Sub

    Private Sub CyrafenFAQsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CyrafenFAQsToolStripMenuItem.Click
        faq.Show()
    End Sub

    Private Sub ContactToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ContactToolStripMenuItem.Click
        Contact.Show()
    End Sub

    Private Sub PurchaseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PurchaseToolStripMenuItem.Click
        Purchase.Show()
    End Sub

    Private Sub TakeYourWebsiteOnlineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TakeYourWebsiteOnlineToolStripMenuItem.Click
        online.Show()
    End Sub

    Private Sub PaidToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PaidToolStripMenuItem.Click
        paid.Show()
    End Sub

    Private Sub Serial1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Serial1ToolStripMenuItem.Click
        serial1.Show()
    End Sub
End Class
