Imports System.IO
Imports System.Text

Public Class preview

    Private Sub preview_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim sr As String
        Dim myFile As FileStream
        Dim myFiler As FileStream
        Dim isoFile As System.IO.IsolatedStorage.IsolatedStorageFile = System.IO.IsolatedStorage.IsolatedStorageFile.GetUserStoreForAssembly

        ' Overwrites the previous temp file in the per-user assembly store.
        myFile = isoFile.CreateFile("cyrafentemp.txt")

        Using (myFile)
            Dim encoder2 As New UTF8Encoding
            ' Requires the selected tab's first control to be an AxDHTMLEdit; otherwise the cast
            ' throws.
            Dim bytesToWrite2() As Byte = encoder2.GetBytes(CType(Form1.TabControl1.SelectedTab.Controls.Item(0), AxDHTMLEDLib.AxDHTMLEdit).DocumentHTML)
            myFile.Write(bytesToWrite2, 0, bytesToWrite2.Length)
            myFile.Close()
        End Using
        ' Read after the writer closes, so every written byte is present.
        myFiler = isoFile.OpenFile("cyrafentemp.txt", System.IO.FileMode.Open)
        Using (myFiler)
            Dim readerd As New StreamReader(myFiler)
            sr = readerd.ReadToEnd()

        End Using
        WebBrowser1.DocumentText = sr

        If Not System.IO.Directory.Exists("C:\cyrafen\") Then
            System.IO.Directory.CreateDirectory("C:\cyrafen\")
        End If


    End Sub

    
End Class
