' On load, the preview form writes the HTML of the editor on Form1's selected tab to a per-user
' isolated-storage file as UTF-8. It then reads that file back and shows the text in WebBrowser1,
' and it ensures a fixed folder exists on C:.
Imports System.IO
Imports System.Text

Public Class preview

    Private Sub preview_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim pageText As String
        Dim myFile As FileStream
        Dim readStream As FileStream
        Dim isoFile As System.IO.IsolatedStorage.IsolatedStorageFile = System.IO.IsolatedStorage.IsolatedStorageFile.GetUserStoreForAssembly

        ' Overwrites the previous temp file in the per-user assembly store.
        myFile = isoFile.CreateFile("cyrafentemp.txt")

        Using (myFile)
            Dim encoder As New UTF8Encoding
            ' SelectedTab is Nothing when no tab is selected, and the cast throws unless the tab's
            ' first control is an AxDHTMLEdit.
            Dim bytesToWrite() As Byte = encoder.GetBytes(CType(Form1.TabControl1.SelectedTab.Controls.Item(0), AxDHTMLEDLib.AxDHTMLEdit).DocumentHTML)
            myFile.Write(bytesToWrite, 0, bytesToWrite.Length)
            myFile.Close()
        End Using
        ' Opening for reading works only because the write stream above was already closed and
        ' disposed.
        readStream = isoFile.OpenFile("cyrafentemp.txt", System.IO.FileMode.Open)
        Using (readStream)
            Dim reader As New StreamReader(readStream)
            pageText = reader.ReadToEnd()

        End Using
        ' The HTML round-tripped through the file is what the preview renders.
        WebBrowser1.DocumentText = pageText

        ' The folder is created after the preview is shown, and nothing here writes into it.
        If Not System.IO.Directory.Exists("C:\cyrafen\") Then
            System.IO.Directory.CreateDirectory("C:\cyrafen\")
        End If


    End Sub

    
End Class
