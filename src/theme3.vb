Imports System.IO

''' <summary>
''' Form that turns five page names and a folder name into identical HTML pages under C:\cyrafen.
''' </summary>
Public Class theme3

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' RichTextBox1 starts again from RichTextBox2, so each click builds one whole page.
        RichTextBox1.Text = RichTextBox2.Text
        RichTextBox1.Text = RichTextBox1.Text + "            <ul>"
        ' Page names go in verbatim, as the link text and after a leading slash in the href. The
        ' same five-link list is emitted twice, between RichTextBox2, RichTextBox3 and
        ' RichTextBox4.
        RichTextBox1.Text = RichTextBox1.Text + "                <li><A href=" & Chr(34) & "/" & TextBox1.Text & Chr(34) & ">" + TextBox1.Text + "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text + "                <li><A href=" & Chr(34) & "/" & TextBox2.Text & Chr(34) & ">" + TextBox2.Text + "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text + "                <li><A href=" & Chr(34) & "/" & TextBox3.Text & Chr(34) & ">" + TextBox3.Text + "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text + "                <li><A href=" & Chr(34) & "/" & TextBox4.Text & Chr(34) & ">" + TextBox4.Text + "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text + "                <li><A href=" & Chr(34) & "/" & TextBox5.Text & Chr(34) & ">" + TextBox5.Text + "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text + "              "
        RichTextBox1.Text = RichTextBox1.Text + "            </ul>"
        RichTextBox1.Text = RichTextBox1.Text + RichTextBox3.Text
        RichTextBox1.Text = RichTextBox1.Text + "            <ul>"
        RichTextBox1.Text = RichTextBox1.Text + "                <li><A href=" & Chr(34) & "/" & TextBox1.Text & Chr(34) & ">" + TextBox1.Text + "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text + "                <li><A href=" & Chr(34) & "/" & TextBox2.Text & Chr(34) & ">" + TextBox2.Text + "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text + "                <li><A href=" & Chr(34) & "/" & TextBox3.Text & Chr(34) & ">" + TextBox3.Text + "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text + "                <li><A href=" & Chr(34) & "/" & TextBox4.Text & Chr(34) & ">" + TextBox4.Text + "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text + "                <li><A href=" & Chr(34) & "/" & TextBox5.Text & Chr(34) & ">" + TextBox5.Text + "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text + "              "
        RichTextBox1.Text = RichTextBox1.Text + "            </ul>"
        RichTextBox1.Text = RichTextBox1.Text + RichTextBox4.Text


        Dim strhtml As String
        Dim myIsoFile As System.IO.IsolatedStorage.IsolatedStorageFile
        Dim myIsoFileStream As System.IO.IsolatedStorage.IsolatedStorageFileStream
        Dim writeFile As StreamWriter
        myIsoFile = System.IO.IsolatedStorage.IsolatedStorageFile.GetUserStoreForAssembly

        ' CreateFile replaces any earlier cyrafentemp.txt. The text is written as UTF-8 and read
        ' back below, so strhtml ends up equal to RichTextBox1.Text.
        myIsoFileStream = myIsoFile.CreateFile("cyrafentemp.txt")

        Using myIsoFileStream
            Dim myfilestream_encoder As New System.Text.UTF8Encoding()
            Dim myfilestream_bytes() As Byte = myfilestream_encoder.GetBytes(RichTextBox1.Text)
            myIsoFileStream.Write(myfilestream_bytes, 0, myfilestream_bytes.Length)
            myIsoFileStream.Close()
        End Using

        Dim filestream = myIsoFile.OpenFile(
        "cyrafentemp.txt",
        System.IO.FileMode.Open)

        Using filestream
            Dim filestream_input = New System.IO.StreamReader(filestream)
            strhtml = filestream_input.ReadToEnd

        End Using

        ' The preview is set before any folder or file is created, so it shows even if the writes
        ' fail.
        Form1.AxDHTMLEdit1.DocumentHTML = strhtml

        If System.IO.Directory.Exists("C:\cyrafen\") = False Then
            System.IO.Directory.CreateDirectory("C:\cyrafen\")
        End If

        ' An empty folder name gives C:\cyrafen\ itself, which already exists, so the message
        ' appears. The message ends the click, so no page in the existing folder is replaced.
        If System.IO.Directory.Exists("C:\cyrafen\" + TextBox6.Text) = False Then
            System.IO.Directory.CreateDirectory("C:\cyrafen\" + TextBox6.Text)
        Else
            MsgBox("You have Not entered any folder name or you have entered one with the same name as one used before")
            Exit Sub
        End If


        ' Each page has its own Try. A page that cannot be written, such as one whose name cannot
        ' be a file name, is reported and ends the click. All five files get the same text, and
        ' two equal names write one file.
        Try
            writeFile = System.IO.File.CreateText("c:\cyrafen\" + TextBox6.Text + "\" + TextBox1.Text + ".html")
            writeFile.Write(RichTextBox1.Text)
            writeFile.Flush()
            writeFile.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            writeFile = System.IO.File.CreateText("c:\cyrafen\" + TextBox6.Text + "\" + TextBox2.Text + ".html")
            writeFile.Write(RichTextBox1.Text)
            writeFile.Flush()
            writeFile.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            writeFile = System.IO.File.CreateText("c:\cyrafen\" + TextBox6.Text + "\" + TextBox3.Text + ".html")
            writeFile.Write(RichTextBox1.Text)
            writeFile.Flush()
            writeFile.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            writeFile = System.IO.File.CreateText("c:\cyrafen\" + TextBox6.Text + "\" + TextBox4.Text + ".html")
            writeFile.Write(RichTextBox1.Text)
            writeFile.Flush()
            writeFile.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            writeFile = System.IO.File.CreateText("c:\cyrafen\" + TextBox6.Text + "\" + TextBox5.Text + ".html")
            writeFile.Write(RichTextBox1.Text)
            writeFile.Flush()
            writeFile.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Runs only when every page was written.
        Form1.WebBrowser1.Navigate("http://help.cyrafen.example/themecreated.php")

    End Sub

End Class
