Imports System
Imports System.Net
Imports System.IO


Public Class serial1
    ''' <summary>
    ''' Returns True only when the FTP server answers a SIZE request for the URI. That means the
    ''' file exists and can be reached with these credentials. On success it also shows a thank-you
    ''' message and closes this form before returning.
    ''' </summary>
    Public Function CheckIfFtpFileExists(ByVal fileUri As String) As Boolean

        Dim request As FtpWebRequest = WebRequest.Create(fileUri)

        request.Credentials = New NetworkCredential("FTP_USER", "FTP_PASSWORD")
        ' SIZE asks only for the file's length, so a successful reply confirms the file exists
        ' without downloading it.
        request.Method = "SIZE"

        Try
            Dim response As FtpWebResponse = request.GetResponse()

            MsgBox("Thank you for buying Cyrafen Pro... Enjoy")
            Dim serial1 As New serial1
            serial1.Close()
            serial1.Close()
            serial1.Close()
            Me.Close()

        Catch ex As WebException
            ' Any WebException, such as a missing file, refused login or unreachable host, counts
            ' as not found.
            CheckIfFtpFileExists = False
            Exit Function
        End Try

        CheckIfFtpFileExists = True

    End Function
 

    Private Sub serial1_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Prefills the code box with the saved login1 setting.
        TextBox1.Text = My.Settings.login1
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The typed code becomes the file name: input ABC checks for ABC.txt in that folder.
        If CheckIfFtpFileExists("ftp://files.example/public_html/" & TextBox1.Text & ".txt") = True Then
            ' Sets the pro setting to "1", then enables the listed buttons and menu items on
            ' Form1's default instance.
            My.Settings.pro = "1"
            Form1.ToolStripButton9.Enabled = True
            Form1.ToolStripButton10.Enabled = True
            Form1.ToolStripButton11.Enabled = True
            Form1.ToolStripButton12.Enabled = True
            Form1.ToolStripButton13.Enabled = True
            Form1.ToolStripButton14.Enabled = True
            Form1.ToolStripButton15.Enabled = True
            Form1.ToolStripButton16.Enabled = True
            Form1.ToolStripButton17.Enabled = True
            Form1.ToolStripButton18.Enabled = True
            Form1.ToolStripButton19.Enabled = True
            Form1.ToolStripButton21.Enabled = True
            Form1.ToolStripButton8.Enabled = True
            Form1.ToolStripButton20.Enabled = True
            Form1.PreviewToolStripMenuItem.Enabled = True
            Form1.LinksToolStripMenuItem.Enabled = True
            Form1.EditToolStripMenuItem1.Enabled = True
            Form1.FindToolStripMenuItem.Enabled = True
            Form1.TextToolStripMenuItem.Enabled = True
        Else
            MsgBox("Sorry invalid code")
        End If
        Dim settings As New My.MySettings
        ' Puts the saved login1 value back into the box whether or not the code was accepted.
        TextBox1.Text = My.Settings.login1
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Closes the form without checking any code.
        Me.Close()
    End Sub
End Class
