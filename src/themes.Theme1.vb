' Turns the form's text boxes into a small static website. One click handler builds five pages
' from the same head, menu and header image, and each page gets its own tail. It shows the Home
' page in Form1's HTML editor after passing it through isolated storage. It then makes a new
' folder under C:\cyrafen and saves one page per menu entry, where that entry's combo box picks
' which of the five pages is written under the entry's name. RichTextBox2 and the five tails are
' read, while RichTextBox1, 6, 7, 10 and 13 are overwritten with the built pages, so the build
' must finish before any save.
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Text

Partial Public Class themes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds five page templates from a shared head (RichTextBox2), a five-link nav menu from
    ''' TextBox1 to TextBox5, a header image from TextBox7 and a per-template tail. It previews the
    ''' Home template, writes the chosen pages into C:\cyrafen\&lt;TextBox6&gt;, then closes this
    ''' form. Each target box starts again from RichTextBox2, so each click builds whole pages.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Assigning rather than appending makes the build repeatable: anything RichTextBox1 held
        ' from an earlier click is dropped and the page restarts from the shared head. The
        ' fragments below are appended with no line breaks, so the nav, its items and the image
        ' form one run of text unless RichTextBox2 ends with a newline.
        RichTextBox1.Text = RichTextBox2.Text

        RichTextBox1.Text = RichTextBox1.Text & "        <nav>"
        RichTextBox1.Text = RichTextBox1.Text & "            <ul>"

        ' Each href is root-relative and uses the same name as the saved file. For example,
        ' TextBox1 = "Home" gives href="/Home.html" and the file c:\cyrafen\<folder>\Home.html.
        RichTextBox1.Text = RichTextBox1.Text & "                <li><A href=" & Chr(34) & "/" & TextBox1.Text & ".html" & Chr(34) & ">" & TextBox1.Text & "</a></li>"
        ' The other four entries follow the same pattern. A blank text box still yields an entry,
        ' with href="/.html" and an empty label.
        RichTextBox1.Text = RichTextBox1.Text & "                <li><A href=" & Chr(34) & "/" & TextBox2.Text & ".html" & Chr(34) & ">" & TextBox2.Text & "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text & "                <li><A href=" & Chr(34) & "/" & TextBox3.Text & ".html" & Chr(34) & ">" & TextBox3.Text & "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text & "                <li><A href=" & Chr(34) & "/" & TextBox4.Text & ".html" & Chr(34) & ">" & TextBox4.Text & "</a></li>"
        RichTextBox1.Text = RichTextBox1.Text & "                <li><A href=" & Chr(34) & "/" & TextBox5.Text & ".html" & Chr(34) & ">" & TextBox5.Text & "</a></li>"

        ' Adds spacing only, with no markup.
        RichTextBox1.Text = RichTextBox1.Text & "              "
        RichTextBox1.Text = RichTextBox1.Text & "            </ul> </nav>"

        ' The inline style sets the shown size to 255 by 71 pixels. CSS takes precedence over the
        ' width and height attributes added two lines down, so 532 by 513 only matters where
        ' styles are ignored.
        RichTextBox1.Text = RichTextBox1.Text & "<IMG style=" & Chr(34) & "width: 255px; height: 71px;" & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & " hspace=" & Chr(34) & "0" & Chr(34) & " alt=" & Chr(34) & Chr(34) & " align=" & Chr(34) & "baseline" & Chr(34) & " "

        ' TextBox7 goes in as the src value without quotes, so a value with a space ends the
        ' attribute at that space. For example, images/logo.png yields src=images/logo.png.
        RichTextBox1.Text = RichTextBox1.Text & "src=" & TextBox7.Text & " width=" & Chr(34) & "532" & Chr(34)
        RichTextBox1.Text = RichTextBox1.Text & "height=" & Chr(34) & "513" & Chr(34) & ">  "

        ' Nothing in this method closes body or html, so any closing markup for the Home page has
        ' to come from RichTextBox2 or this RichTextBox3 tail.
        RichTextBox1.Text = RichTextBox1.Text & RichTextBox3.Text


        ' Image Gallery page: it has the same head, menu and image as Home. Only the tail differs
        ' between the five pages, so a change to the menu or image markup has to be made in all
        ' five blocks to keep the pages alike.
        RichTextBox6.Text = RichTextBox2.Text


        RichTextBox6.Text = RichTextBox6.Text & "        <nav>"
        RichTextBox6.Text = RichTextBox6.Text & "            <ul>"


        RichTextBox6.Text = RichTextBox6.Text & "                <li><A href=" & Chr(34) & "/" & TextBox1.Text & ".html" & Chr(34) & ">" & TextBox1.Text & "</a></li>"
        RichTextBox6.Text = RichTextBox6.Text & "                <li><A href=" & Chr(34) & "/" & TextBox2.Text & ".html" & Chr(34) & ">" & TextBox2.Text & "</a></li>"
        RichTextBox6.Text = RichTextBox6.Text & "                <li><A href=" & Chr(34) & "/" & TextBox3.Text & ".html" & Chr(34) & ">" & TextBox3.Text & "</a></li>"
        RichTextBox6.Text = RichTextBox6.Text & "                <li><A href=" & Chr(34) & "/" & TextBox4.Text & ".html" & Chr(34) & ">" & TextBox4.Text & "</a></li>"
        RichTextBox6.Text = RichTextBox6.Text & "                <li><A href=" & Chr(34) & "/" & TextBox5.Text & ".html" & Chr(34) & ">" & TextBox5.Text & "</a></li>"


        RichTextBox6.Text = RichTextBox6.Text & "              "
        RichTextBox6.Text = RichTextBox6.Text & "            </ul> </nav>"

        RichTextBox6.Text = RichTextBox6.Text & "<IMG style=" & Chr(34) & "width: 255px; height: 71px;" & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & " hspace=" & Chr(34) & "0" & Chr(34) & " alt=" & Chr(34) & Chr(34) & " align=" & Chr(34) & "baseline" & Chr(34) & " "

        RichTextBox6.Text = RichTextBox6.Text & "src=" & TextBox7.Text & " width=" & Chr(34) & "532" & Chr(34)
        ' Unlike the Home build, the tag ends with > alone and no trailing spaces; the difference
        ' is whitespace only.
        RichTextBox6.Text = RichTextBox6.Text & "height=" & Chr(34) & "513" & Chr(34) & ">"


        ' RichTextBox5 is the Image Gallery tail.
        RichTextBox6.Text = RichTextBox6.Text & RichTextBox5.Text


        ' About Us page, finished with the RichTextBox8 tail.
        RichTextBox7.Text = RichTextBox2.Text


        RichTextBox7.Text = RichTextBox7.Text & "        <nav>"
        RichTextBox7.Text = RichTextBox7.Text & "            <ul>"


        RichTextBox7.Text = RichTextBox7.Text & "                <li><A href=" & Chr(34) & "/" & TextBox1.Text & ".html" & Chr(34) & ">" & TextBox1.Text & "</a></li>"
        RichTextBox7.Text = RichTextBox7.Text & "                <li><A href=" & Chr(34) & "/" & TextBox2.Text & ".html" & Chr(34) & ">" & TextBox2.Text & "</a></li>"
        RichTextBox7.Text = RichTextBox7.Text & "                <li><A href=" & Chr(34) & "/" & TextBox3.Text & ".html" & Chr(34) & ">" & TextBox3.Text & "</a></li>"
        RichTextBox7.Text = RichTextBox7.Text & "                <li><A href=" & Chr(34) & "/" & TextBox4.Text & ".html" & Chr(34) & ">" & TextBox4.Text & "</a></li>"
        RichTextBox7.Text = RichTextBox7.Text & "                <li><A href=" & Chr(34) & "/" & TextBox5.Text & ".html" & Chr(34) & ">" & TextBox5.Text & "</a></li>"


        RichTextBox7.Text = RichTextBox7.Text & "              "
        RichTextBox7.Text = RichTextBox7.Text & "            </ul> </nav>"

        RichTextBox7.Text = RichTextBox7.Text & "<IMG style=" & Chr(34) & "width: 255px; height: 71px;" & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & " hspace=" & Chr(34) & "0" & Chr(34) & " alt=" & Chr(34) & Chr(34) & " align=" & Chr(34) & "baseline" & Chr(34) & " "

        RichTextBox7.Text = RichTextBox7.Text & "src=" & TextBox7.Text & " width=" & Chr(34) & "532" & Chr(34)
        RichTextBox7.Text = RichTextBox7.Text & "height=" & Chr(34) & "513" & Chr(34) & ">"

        RichTextBox7.Text = RichTextBox7.Text & RichTextBox8.Text

        ' Contact page, finished with the RichTextBox11 tail.
        RichTextBox10.Text = RichTextBox2.Text


        RichTextBox10.Text = RichTextBox10.Text & "        <nav>"
        RichTextBox10.Text = RichTextBox10.Text & "            <ul>"


        RichTextBox10.Text = RichTextBox10.Text & "                <li><A href=" & Chr(34) & "/" & TextBox1.Text & ".html" & Chr(34) & ">" & TextBox1.Text & "</a></li>"
        RichTextBox10.Text = RichTextBox10.Text & "                <li><A href=" & Chr(34) & "/" & TextBox2.Text & ".html" & Chr(34) & ">" & TextBox2.Text & "</a></li>"
        RichTextBox10.Text = RichTextBox10.Text & "                <li><A href=" & Chr(34) & "/" & TextBox3.Text & ".html" & Chr(34) & ">" & TextBox3.Text & "</a></li>"
        RichTextBox10.Text = RichTextBox10.Text & "                <li><A href=" & Chr(34) & "/" & TextBox4.Text & ".html" & Chr(34) & ">" & TextBox4.Text & "</a></li>"
        RichTextBox10.Text = RichTextBox10.Text & "                <li><A href=" & Chr(34) & "/" & TextBox5.Text & ".html" & Chr(34) & ">" & TextBox5.Text & "</a></li>"


        RichTextBox10.Text = RichTextBox10.Text & "              "
        RichTextBox10.Text = RichTextBox10.Text & "            </ul> </nav>"

        RichTextBox10.Text = RichTextBox10.Text & "<IMG style=" & Chr(34) & "width: 255px; height: 71px;" & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & " hspace=" & Chr(34) & "0" & Chr(34) & " alt=" & Chr(34) & Chr(34) & " align=" & Chr(34) & "baseline" & Chr(34) & " "

        RichTextBox10.Text = RichTextBox10.Text & "src=" & TextBox7.Text & " width=" & Chr(34) & "532" & Chr(34)
        RichTextBox10.Text = RichTextBox10.Text & "height=" & Chr(34) & "513" & Chr(34) & ">"

        RichTextBox10.Text = RichTextBox10.Text & RichTextBox11.Text


        ' Information page, finished with the RichTextBox14 tail. After this block all five built
        ' boxes hold the complete pages that the save branches below read.
        RichTextBox13.Text = RichTextBox2.Text


        RichTextBox13.Text = RichTextBox13.Text & "        <nav>"
        RichTextBox13.Text = RichTextBox13.Text & "            <ul>"


        RichTextBox13.Text = RichTextBox13.Text & "                <li><A href=" & Chr(34) & "/" & TextBox1.Text & ".html" & Chr(34) & ">" & TextBox1.Text & "</a></li>"
        RichTextBox13.Text = RichTextBox13.Text & "                <li><A href=" & Chr(34) & "/" & TextBox2.Text & ".html" & Chr(34) & ">" & TextBox2.Text & "</a></li>"
        RichTextBox13.Text = RichTextBox13.Text & "                <li><A href=" & Chr(34) & "/" & TextBox3.Text & ".html" & Chr(34) & ">" & TextBox3.Text & "</a></li>"
        RichTextBox13.Text = RichTextBox13.Text & "                <li><A href=" & Chr(34) & "/" & TextBox4.Text & ".html" & Chr(34) & ">" & TextBox4.Text & "</a></li>"
        RichTextBox13.Text = RichTextBox13.Text & "                <li><A href=" & Chr(34) & "/" & TextBox5.Text & ".html" & Chr(34) & ">" & TextBox5.Text & "</a></li>"


        RichTextBox13.Text = RichTextBox13.Text & "              "
        RichTextBox13.Text = RichTextBox13.Text & "            </ul> </nav>"

        RichTextBox13.Text = RichTextBox13.Text & "<IMG style=" & Chr(34) & "width: 255px; height: 71px;" & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & " hspace=" & Chr(34) & "0" & Chr(34) & " alt=" & Chr(34) & Chr(34) & " align=" & Chr(34) & "baseline" & Chr(34) & " "

        RichTextBox13.Text = RichTextBox13.Text & "src=" & TextBox7.Text & " width=" & Chr(34) & "532" & Chr(34)
        RichTextBox13.Text = RichTextBox13.Text & "height=" & Chr(34) & "513" & Chr(34) & ">"

        RichTextBox13.Text = RichTextBox13.Text & RichTextBox14.Text

        ' The Home template goes through cyrafentemp.txt in the user's isolated store. It is
        ' written as UTF-8 and read back, and the result is what the editor shows.
        Dim userStore As IsolatedStorageFile
        Dim writeStream As FileStream
        Dim readStream As FileStream
        ' The store is scoped to the current user and this assembly, so the temp file is kept
        ' apart from C:\cyrafen and from other programs' stores.
        userStore = IsolatedStorageFile.GetUserStoreForAssembly()
        ' CreateFile replaces any cyrafentemp.txt left by an earlier click, so the preview
        ' reflects this build.
        writeStream = userStore.CreateFile("cyrafentemp.txt")

        Using (writeStream)
            Dim encoder As UTF8Encoding = New UTF8Encoding
            ' GetBytes writes no byte order mark, so the file holds only the encoded page text.
            Dim bytes() As Byte = encoder.GetBytes(RichTextBox1.Text)
            writeStream.Write(bytes, 0, bytes.Length)
            writeStream.Close()
        End Using
        ' The read starts only after the Using block has disposed the write stream, so the whole
        ' page is in the file before ReadToEnd runs.
        readStream = userStore.OpenFile("cyrafentemp.txt", FileMode.Open)
        Dim pageText As String
        Using (readStream)
            ' StreamReader reads UTF-8 by default, matching the encoder above, so non-ASCII menu
            ' names survive the round trip. For example, an entry named Café comes back unchanged.
            Dim reader As New StreamReader(readStream)
            pageText = reader.ReadToEnd
        End Using

        ' Form1 is the default instance of that form. The preview is set before any folder check,
        ' so the editor shows the new Home page even when the save below is refused.
        Form1.AxDHTMLEdit1.DocumentHTML = pageText

        ' The root is created before the site folder is tested. With an empty folder name the test
        ' then finds C:\cyrafen\ present and refuses, instead of creating it and saving pages
        ' loose in the root.
        If Not System.IO.Directory.Exists("C:\cyrafen\") Then

            System.IO.Directory.CreateDirectory("C:\cyrafen\")
        End If
        ' An empty TextBox6 resolves to C:\cyrafen\ itself, which exists by now, so it takes the
        ' message branch. The message ends the method, so no page in the existing folder is
        ' replaced.
        If Not System.IO.Directory.Exists("C:\cyrafen\" & TextBox6.Text) Then

            ' CreateDirectory also builds any missing parents, so a folder name such as site\v2
            ' makes nested folders and the pages go in the innermost one.
            System.IO.Directory.CreateDirectory("C:\cyrafen\" & TextBox6.Text)

        Else
            ' This message is the only check on the folder name. The page names in TextBox1 to
            ' TextBox5 are not checked before the writes.
            MsgBox("You have Not entered any folder name or you have entered one with the same name as one used before")
            ' Leaving here keeps the form open for a new name, but Form1's preview and the temp
            ' file have already been updated.
            Exit Sub

        End If

        ' ComboBoxN picks which template is saved as TextBoxN.html. If the combo text matches no
        ' branch, no file is written for that menu entry. An exception here, such as a page name
        ' with characters not allowed in a file name, is shown and ends the method, and the form
        ' stays open.
        If ComboBox1.Text = "Home" Then
            Try
                ' The lowercase c: names the same folder as C:, since Windows paths ignore case.
                ' For example, folder MySite and TextBox1 About give c:\cyrafen\MySite\About.html.
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox1.Text & ".html"
                ' File.CreateText creates the file, or empties an existing one, and writes UTF-8
                ' text.
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox1.Text)
                writeFile.Flush()
                ' Close releases the file before a later branch opens the same path.
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                ' Pages already written by earlier branches stay on disk and later menu entries
                ' are skipped, so a failure can leave a partial site.
                Exit Sub
            End Try
        End If

        ' The five tests for one combo are separate Ifs, not ElseIf. Their texts all differ, so at
        ' most one matches and each menu entry yields at most one file.
        If ComboBox1.Text = "Image Gallery" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox1.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox6.Text)
                writeFile.Flush()
                writeFile.Close()

            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        ' The combo text picks the template and the text box picks the file name, so one template
        ' can be saved under several names.
        If ComboBox1.Text = "About Us" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox1.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox7.Text)
                writeFile.Flush()
                writeFile.Close()

            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        ' Contact maps to RichTextBox10.
        If ComboBox1.Text = "Contact" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox1.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox10.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        ' Information maps to RichTextBox13.
        If ComboBox1.Text = "Information" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox1.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox13.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If


        ' Second menu entry, named by TextBox2. If TextBox2 repeats TextBox1's text, this write
        ' lands on the same file and replaces the page saved just before it.
        If ComboBox2.Text = "Home" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox2.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox1.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        If ComboBox2.Text = "Image Gallery" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox2.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox6.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        If ComboBox2.Text = "About Us" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox2.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox7.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox2.Text = "Contact" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox2.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox10.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox2.Text = "Information" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox2.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox13.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        ' Third menu entry, saved under TextBox3's name.
        If ComboBox3.Text = "Home" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox3.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox1.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        If ComboBox3.Text = "Image Gallery" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox3.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox6.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox3.Text = "About Us" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox3.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox7.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox3.Text = "Contact" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox3.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox10.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox3.Text = "Information" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox3.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox13.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        ' Fourth menu entry, saved under TextBox4's name.
        If ComboBox4.Text = "Home" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox4.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox1.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        If ComboBox4.Text = "Image Gallery" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox4.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox6.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox4.Text = "About Us" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox4.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox7.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox4.Text = "Contact" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox4.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox10.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox4.Text = "Information" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox4.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox13.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        ' Fifth and last menu entry, saved under TextBox5's name. A blank combo writes no file,
        ' but the fifth link stays in every page's menu.
        If ComboBox5.Text = "Home" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox5.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox1.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        If ComboBox5.Text = "Image Gallery" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox5.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox6.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox5.Text = "About Us" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox5.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox7.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox5.Text = "Contact" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox5.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox10.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If
        If ComboBox5.Text = "Information" Then
            Try
                Dim path As String = "c:\cyrafen\" & TextBox6.Text & "\" & TextBox5.Text & ".html"
                Dim writeFile As StreamWriter = File.CreateText(path)

                writeFile.Write(RichTextBox13.Text)
                writeFile.Flush()
                writeFile.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
                Exit Sub
            End Try
        End If

        ' Reached only when no write raised an exception. Form1's browser is sent to a fixed page
        ' on the help site.
        Form1.WebBrowser1.Navigate("http://help.sitebuilder.example/themecreated.php")

        ' Form1 receives the new site's folder path. The Refresh calls that follow only repaint
        ' the controls and do not reload their contents.
        Form1.TextBox1.Text = "c:\cyrafen\" & TextBox6.Text
        Form1.Refresh()

        Form1.ListBox1.Refresh()
        Form1.ListView1.Refresh()
        ' Close does not end the method, so the Explorer launch below still runs after the form
        ' closes.
        Me.Close()

        Try

            ' Explorer opens at the C:\cyrafen\ root, not at the new site folder. A failure to
            ' start it is ignored.
            Process.Start("explorer.exe", "C:\cyrafen\")

        Catch ex As Exception

        End Try
    End Sub

End Class
