Partial Public Class themes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so Handles clauses in this form can attach to them;
    ''' dropping WithEvents from one breaks any Handles that names it.
    ''' </summary>
    Friend WithEvents RichTextBox31 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox24 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox25 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox26 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox27 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox20 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox21 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox22 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox23 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' RichTextBox36, RichTextBox37 and RichTextBox38 hold the three fixed template pieces that
    ''' Button3_Click places before, between and after its two copies of the menu. RichTextBox39
    ''' receives the assembled page, which is also the text saved to disk.
    ''' </summary>
    Friend WithEvents RichTextBox36 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox16 names the subfolder, under the fixed root folder, that receives the generated
    ''' pages. Button3_Click refuses to reuse a folder that already exists.
    ''' </summary>
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox17 through TextBox21 each name one page. Each value becomes both a menu link target
    ''' and the base name of one saved .html file.
    ''' </summary>
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox37 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox38 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox39 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox41 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox40 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Button4 and Button5 switch between the two tabs, and Button6 opens the theme3 window.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' These short type names resolve only because System.Windows.Forms is imported for this file
    ''' or project; they are the same types as the qualified ones above.
    ''' </summary>
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label53 As Label
    Friend WithEvents RichTextBox42 As RichTextBox

    ''' <summary>
    ''' Handles ties this to TextBox2's TextChanged event, so TextBox2 must stay a WithEvents field
    ''' of this form; renaming that field means updating this clause or the form no longer compiles.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Same binding rule applies to TextBox3.
    ''' </summary>
    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    ''' <summary>
    ''' The Theme 3 tab's creator: the same page as the theme3 window builds, from this tab's boxes.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Starting with an assignment rather than an append means each click rebuilds the page
        ' from scratch instead of adding to the previous result.
        RichTextBox39.Text = RichTextBox36.Text
        RichTextBox39.Text = RichTextBox39.Text + "            <ul>"
        ' With TextBox21 set to "home", this adds <li><A href="/home">home</a></li>, and later the
        ' file home.html is written.
        RichTextBox39.Text = RichTextBox39.Text + "                <li><A href=" & Chr(34) & "/" & TextBox21.Text & Chr(34) & ">" + TextBox21.Text + "</a></li>"
        RichTextBox39.Text = RichTextBox39.Text + "                <li><A href=" & Chr(34) & "/" & TextBox20.Text & Chr(34) & ">" + TextBox20.Text + "</a></li>"
        RichTextBox39.Text = RichTextBox39.Text + "                <li><A href=" & Chr(34) & "/" & TextBox19.Text & Chr(34) & ">" + TextBox19.Text + "</a></li>"
        RichTextBox39.Text = RichTextBox39.Text + "                <li><A href=" & Chr(34) & "/" & TextBox18.Text & Chr(34) & ">" + TextBox18.Text + "</a></li>"
        RichTextBox39.Text = RichTextBox39.Text + "                <li><A href=" & Chr(34) & "/" & TextBox17.Text & Chr(34) & ">" + TextBox17.Text + "</a></li>"
        ' No line breaks are inserted anywhere, so the pieces run together except where the
        ' template boxes or these whitespace runs supply spacing.
        RichTextBox39.Text = RichTextBox39.Text + "              "
        RichTextBox39.Text = RichTextBox39.Text + "            </ul>"
        ' The second menu repeats the same five links in the same order, between the middle and
        ' last template pieces.
        RichTextBox39.Text = RichTextBox39.Text + RichTextBox37.Text
        RichTextBox39.Text = RichTextBox39.Text + "            <ul>"
        RichTextBox39.Text = RichTextBox39.Text + "                <li><A href=" & Chr(34) & "/" & TextBox21.Text & Chr(34) & ">" + TextBox21.Text + "</a></li>"
        RichTextBox39.Text = RichTextBox39.Text + "                <li><A href=" & Chr(34) & "/" & TextBox20.Text & Chr(34) & ">" + TextBox20.Text + "</a></li>"
        RichTextBox39.Text = RichTextBox39.Text + "                <li><A href=" & Chr(34) & "/" & TextBox19.Text & Chr(34) & ">" + TextBox19.Text + "</a></li>"
        RichTextBox39.Text = RichTextBox39.Text + "                <li><A href=" & Chr(34) & "/" & TextBox18.Text & Chr(34) & ">" + TextBox18.Text + "</a></li>"
        RichTextBox39.Text = RichTextBox39.Text + "                <li><A href=" & Chr(34) & "/" & TextBox17.Text & Chr(34) & ">" + TextBox17.Text + "</a></li>"
        RichTextBox39.Text = RichTextBox39.Text + "              "
        RichTextBox39.Text = RichTextBox39.Text + "            </ul>"
        RichTextBox39.Text = RichTextBox39.Text + RichTextBox38.Text

        Dim strhtml As String
        Dim myIsoFile As System.IO.IsolatedStorage.IsolatedStorageFile
        Dim myIsoFileStream As System.IO.IsolatedStorage.IsolatedStorageFileStream
        Dim writeFile As System.IO.StreamWriter
        ' The assembled text makes a round trip through a temporary file in the user's isolated
        ' store for this assembly before it reaches the preview.
        myIsoFile = System.IO.IsolatedStorage.IsolatedStorageFile.GetUserStoreForAssembly

        ' CreateFile replaces any earlier content of the temporary file, so the file never carries
        ' text from a previous click.
        myIsoFileStream = myIsoFile.CreateFile("cyrafentemp.txt")

        Using myIsoFileStream
            Dim myfilestream_encoder As New System.Text.UTF8Encoding()
            ' GetBytes emits no byte order mark. The StreamReader below defaults to UTF-8, so the
            ' text reads back as it was written.
            Dim myfilestream_bytes() As Byte = myfilestream_encoder.GetBytes(RichTextBox39.Text)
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

        ' Form1 is reached through its Visual Basic default instance. The preview is set before
        ' any folder checks, so it updates even when saving is abandoned below.
        Form1.AxDHTMLEdit1.DocumentHTML = strhtml

        ' The root folder is created on first use. This guarantees that the subfolder test below
        ' sees an existing parent.
        If System.IO.Directory.Exists("C:\cyrafen\") = False Then
            System.IO.Directory.CreateDirectory("C:\cyrafen\")
        End If

        ' If TextBox16 is empty, the path is the root folder just ensured above, so Exists returns
        ' true and the method stops here with the message. An already-used name stops it the same
        ' way, and nothing is written.
        If System.IO.Directory.Exists("C:\cyrafen\" + TextBox16.Text) = False Then
            System.IO.Directory.CreateDirectory("C:\cyrafen\" + TextBox16.Text)
        Else
            MsgBox("You have Not entered any folder name or you have entered one with the same name as one used before")
            Exit Sub
        End If

        Try
            ' Every page file receives the whole assembled page, and the five files differ only in
            ' name. CreateText overwrites a file of the same name, so two boxes holding the same
            ' name leave a single file.
            writeFile = System.IO.File.CreateText("c:\cyrafen\" + TextBox16.Text + "\" + TextBox21.Text + ".html")
            writeFile.Write(RichTextBox39.Text)
            writeFile.Flush()
            writeFile.Close()

        Catch ex As Exception
            ' A failure shows its message and leaves the method. Files already written stay on
            ' disk, the remaining pages are not written, and the closing navigation is skipped.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            ' The remaining four writes follow the same pattern, in the order TextBox20,
            ' TextBox19, TextBox18, TextBox17.
            writeFile = System.IO.File.CreateText("c:\cyrafen\" + TextBox16.Text + "\" + TextBox20.Text + ".html")
            writeFile.Write(RichTextBox39.Text)
            writeFile.Flush()
            writeFile.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            writeFile = System.IO.File.CreateText("c:\cyrafen\" + TextBox16.Text + "\" + TextBox19.Text + ".html")
            writeFile.Write(RichTextBox39.Text)
            writeFile.Flush()
            writeFile.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            writeFile = System.IO.File.CreateText("c:\cyrafen\" + TextBox16.Text + "\" + TextBox18.Text + ".html")
            writeFile.Write(RichTextBox39.Text)
            writeFile.Flush()
            writeFile.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try
            writeFile = System.IO.File.CreateText("c:\cyrafen\" + TextBox16.Text + "\" + TextBox17.Text + ".html")
            writeFile.Write(RichTextBox39.Text)
            writeFile.Flush()
            writeFile.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The closing navigation in Form1's browser is reached only after all five writes have
        ' succeeded.
        Form1.WebBrowser1.Navigate("http://help.cyrafen.example/themecreated.php")

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' TabPage1 holds the Theme 3 tab's controls, whose values are read by Button3_Click.
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Switching tabs leaves the other tab's boxes unchanged, so values entered there survive
        ' until the form closes.
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' theme3 is used through its default instance, so repeated clicks bring up that same
        ' window rather than new copies.
        theme3.Show()
    End Sub
End Class
