Imports System.IO
Imports System.IO.IsolatedStorage

Partial Public Class themes
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds the Home (RichTextBox19), Contact (RichTextBox23) and Image Gallery (RichTextBox27)
    ''' pages by placing the five-link menu between theme fragments. It loads RichTextBox1 into the
    ''' editor, then writes the chosen pages into C:\cyrafen\ under the TextBox9 folder.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Each target box starts again from its first fragment. Each page is assembled in a
        ' fixed order: first fragment, menu, second fragment, menu, last fragment.
        RichTextBox19.Text = RichTextBox18.Text
        ' Unlike the pages built by Button1, no nav element is added here. The list follows
        ' RichTextBox18 directly, so that fragment must open whatever container the menu sits in.
        RichTextBox19.Text = RichTextBox19.Text + "            <ul>"
        ' Links run from TextBox14 down to TextBox10, the same boxes that name the saved files.
        ' For example, TextBox14 "index" gives href "/index" and the file index.html.
        RichTextBox19.Text = RichTextBox19.Text + "                <li><A href=" & """" & "/" & TextBox14.Text & """" & ">" & TextBox14.Text & "</a></li>"
        ' Names are inserted as typed, with no escaping. A name must not contain a double quote or
        ' an angle bracket if the href and the link text are to stay well formed.
        RichTextBox19.Text = RichTextBox19.Text + "                <li><A href=" & """" & "/" & TextBox13.Text & """" & ">" & TextBox13.Text & "</a></li>"
        RichTextBox19.Text = RichTextBox19.Text + "                <li><A href=" & """" & "/" & TextBox12.Text & """" & ">" & TextBox12.Text & "</a></li>"
        RichTextBox19.Text = RichTextBox19.Text + "                <li><A href=" & """" & "/" & TextBox11.Text & """" & ">" & TextBox11.Text & "</a></li>"
        ' TextBox10 is the last menu link. Its slot is also the one whose file is overwritten with
        ' RichTextBox1 at the end of this method.
        RichTextBox19.Text = RichTextBox19.Text + "                <li><A href=" & """" & "/" & TextBox10.Text & """" & ">" & TextBox10.Text & "</a></li>"
        ' None of the strings appended here contains a line break, so the whole menu ends up on
        ' one line of the page unless the fragments supply breaks.
        RichTextBox19.Text = RichTextBox19.Text + "              "
        RichTextBox19.Text = RichTextBox19.Text + "            </ul>"
        ' The middle fragment sits between two identical menus. Each page type has its own:
        ' RichTextBox17 for Home, RichTextBox21 for Contact and RichTextBox25 for the gallery.
        RichTextBox19.Text = RichTextBox19.Text + RichTextBox17.Text
        ' The second menu repeats the first one line for line. A change to the list markup must be
        ' copied into all six menu copies in this method.
        RichTextBox19.Text = RichTextBox19.Text + "            <ul>"
        RichTextBox19.Text = RichTextBox19.Text + "                <li><A href=" & """" & "/" & TextBox14.Text & """" & ">" & TextBox14.Text & "</a></li>"
        RichTextBox19.Text = RichTextBox19.Text + "                <li><A href=" & """" & "/" & TextBox13.Text & """" & ">" & TextBox13.Text & "</a></li>"
        RichTextBox19.Text = RichTextBox19.Text + "                <li><A href=" & """" & "/" & TextBox12.Text & """" & ">" & TextBox12.Text & "</a></li>"
        RichTextBox19.Text = RichTextBox19.Text + "                <li><A href=" & """" & "/" & TextBox11.Text & """" & ">" & TextBox11.Text & "</a></li>"
        RichTextBox19.Text = RichTextBox19.Text + "                <li><A href=" & """" & "/" & TextBox10.Text & """" & ">" & TextBox10.Text & "</a></li>"
        RichTextBox19.Text = RichTextBox19.Text + "              "
        RichTextBox19.Text = RichTextBox19.Text + "            </ul>"
        ' Home and Contact both close with RichTextBox16; only the gallery uses its own closing
        ' fragment, RichTextBox24.
        RichTextBox19.Text = RichTextBox19.Text + RichTextBox16.Text
        ' Assigning rather than appending means a second click rebuilds the Contact page from
        ' RichTextBox22, instead of adding another copy of the menus to the last result.
        RichTextBox23.Text = RichTextBox22.Text
        RichTextBox23.Text = RichTextBox23.Text + "            <ul>"
        RichTextBox23.Text = RichTextBox23.Text + "                <li><A href=" & """" & "/" & TextBox14.Text & """" & ">" & TextBox14.Text & "</a></li>"
        RichTextBox23.Text = RichTextBox23.Text + "                <li><A href=" & """" & "/" & TextBox13.Text & """" & ">" & TextBox13.Text & "</a></li>"
        RichTextBox23.Text = RichTextBox23.Text + "                <li><A href=" & """" & "/" & TextBox12.Text & """" & ">" & TextBox12.Text & "</a></li>"
        RichTextBox23.Text = RichTextBox23.Text + "                <li><A href=" & """" & "/" & TextBox11.Text & """" & ">" & TextBox11.Text & "</a></li>"
        RichTextBox23.Text = RichTextBox23.Text + "                <li><A href=" & """" & "/" & TextBox10.Text & """" & ">" & TextBox10.Text & "</a></li>"
        RichTextBox23.Text = RichTextBox23.Text + "              "
        RichTextBox23.Text = RichTextBox23.Text + "            </ul>"
        RichTextBox23.Text = RichTextBox23.Text + RichTextBox21.Text
        RichTextBox23.Text = RichTextBox23.Text + "            <ul>"
        RichTextBox23.Text = RichTextBox23.Text + "                <li><A href=" & """" & "/" & TextBox14.Text & """" & ">" & TextBox14.Text & "</a></li>"
        RichTextBox23.Text = RichTextBox23.Text + "                <li><A href=" & """" & "/" & TextBox13.Text & """" & ">" & TextBox13.Text & "</a></li>"
        RichTextBox23.Text = RichTextBox23.Text + "                <li><A href=" & """" & "/" & TextBox12.Text & """" & ">" & TextBox12.Text & "</a></li>"
        RichTextBox23.Text = RichTextBox23.Text + "                <li><A href=" & """" & "/" & TextBox11.Text & """" & ">" & TextBox11.Text & "</a></li>"
        RichTextBox23.Text = RichTextBox23.Text + "                <li><A href=" & """" & "/" & TextBox10.Text & """" & ">" & TextBox10.Text & "</a></li>"
        RichTextBox23.Text = RichTextBox23.Text + "              "
        RichTextBox23.Text = RichTextBox23.Text + "            </ul>"
        RichTextBox23.Text = RichTextBox23.Text + RichTextBox16.Text
        RichTextBox27.Text = RichTextBox26.Text
        RichTextBox27.Text = RichTextBox27.Text + "            <ul>"
        RichTextBox27.Text = RichTextBox27.Text + "                <li><A href=" & """" & "/" & TextBox14.Text & """" & ">" & TextBox14.Text & "</a></li>"
        RichTextBox27.Text = RichTextBox27.Text + "                <li><A href=" & """" & "/" & TextBox13.Text & """" & ">" & TextBox13.Text & "</a></li>"
        RichTextBox27.Text = RichTextBox27.Text + "                <li><A href=" & """" & "/" & TextBox12.Text & """" & ">" & TextBox12.Text & "</a></li>"
        RichTextBox27.Text = RichTextBox27.Text + "                <li><A href=" & """" & "/" & TextBox11.Text & """" & ">" & TextBox11.Text & "</a></li>"
        RichTextBox27.Text = RichTextBox27.Text + "                <li><A href=" & """" & "/" & TextBox10.Text & """" & ">" & TextBox10.Text & "</a></li>"
        RichTextBox27.Text = RichTextBox27.Text + "              "
        RichTextBox27.Text = RichTextBox27.Text + "            </ul>"
        RichTextBox27.Text = RichTextBox27.Text + RichTextBox25.Text
        RichTextBox27.Text = RichTextBox27.Text + "            <ul>"
        RichTextBox27.Text = RichTextBox27.Text + "                <li><A href=" & """" & "/" & TextBox14.Text & """" & ">" & TextBox14.Text & "</a></li>"
        RichTextBox27.Text = RichTextBox27.Text + "                <li><A href=" & """" & "/" & TextBox13.Text & """" & ">" & TextBox13.Text & "</a></li>"
        RichTextBox27.Text = RichTextBox27.Text + "                <li><A href=" & """" & "/" & TextBox12.Text & """" & ">" & TextBox12.Text & "</a></li>"
        RichTextBox27.Text = RichTextBox27.Text + "                <li><A href=" & """" & "/" & TextBox11.Text & """" & ">" & TextBox11.Text & "</a></li>"
        RichTextBox27.Text = RichTextBox27.Text + "                <li><A href=" & """" & "/" & TextBox10.Text & """" & ">" & TextBox10.Text & "</a></li>"
        RichTextBox27.Text = RichTextBox27.Text + "              "
        RichTextBox27.Text = RichTextBox27.Text + "            </ul>"
        ' At this point RichTextBox19, RichTextBox23 and RichTextBox27 hold complete pages. All of
        ' them are built before any storage or folder work, so a failure below still leaves them
        ' filled.
        RichTextBox27.Text = RichTextBox27.Text + RichTextBox24.Text
        ' RichTextBox1 is saved to the per-user assembly store as UTF-8 and read back whole.
        ' CreateFile replaces any earlier cyrafentemp.txt, so only the latest text is kept.
        Dim userStore As IsolatedStorageFile = IsolatedStorageFile.GetUserStoreForAssembly()
        ' cyrafentemp.txt is the same store file that Button1 uses, so whichever button ran last
        ' decides its content. The store is scoped to the current user and this assembly.
        Dim userFile As IsolatedStorageFileStream = userStore.CreateFile("cyrafentemp.txt")

        ' Both the Close inside the Using and the Dispose at End Using run. Disposing an already
        ' closed stream does nothing more, and the file must be closed before it is reopened
        ' below.
        Using userFile
            Dim encoder As New System.Text.UTF8Encoding
            ' Encoding.GetBytes never emits a byte order mark, so the stored bytes are plain UTF-8
            ' text that StreamReader reads back with its default decoding.
            Dim writeBuffer As Byte() = encoder.GetBytes(RichTextBox1.Text)
            userFile.Write(writeBuffer, 0, writeBuffer.Length)
            userFile.Close()
        End Using

        ' FileMode.Open needs the file to exist. That holds here because CreateFile made it a few
        ' lines earlier in the same store.
        Dim readStream As IsolatedStorageFileStream = userStore.OpenFile("cyrafentemp.txt", FileMode.Open)
        Dim pageText As String

        Using readStream
            ' Ending the Using disposes readStream, which closes the store file so that the next
            ' click's CreateFile can replace it.
            Dim reader As StreamReader = New StreamReader(readStream)
            ' ReadToEnd returns the whole text from the start of the newly opened stream. An empty
            ' RichTextBox1 gives an empty string, and that empty string is what the editor
            ' receives.
            pageText = reader.ReadToEnd()
        End Using
        ' The editor gets RichTextBox1 before any folder or page file is created, so it is loaded
        ' even when the writes below fail.
        Form1.AxDHTMLEdit1.DocumentHTML = pageText
        ' Directory.CreateDirectory creates any missing parent folders itself, so this step
        ' matters mainly when TextBox9 is empty: it makes the check below find C:\cyrafen\ already
        ' existing.
        If System.IO.Directory.Exists("C:\cyrafen\") = False Then
            System.IO.Directory.CreateDirectory("C:\cyrafen\")
        End If
        ' If the folder already exists, a message is shown and the method ends, so no page in it
        ' is replaced. That includes an empty TextBox9, where the path is C:\cyrafen\ itself.
        If System.IO.Directory.Exists("C:\cyrafen\" & TextBox9.Text) = False Then
            ' A TextBox9 value that contains backslashes creates nested folders, since
            ' CreateDirectory makes every level. The page paths below use the same text, so the
            ' pages land in the deepest folder.
            System.IO.Directory.CreateDirectory("C:\cyrafen\" & TextBox9.Text)
        Else

            ' The same message covers both an empty name and a reused one. By now the editor
            ' already holds RichTextBox1, so only the folder and page writes are skipped.
            MsgBox("You have Not entered any folder name or you have entered one with the same name as one used before")
            Exit Sub
        End If


        ' Each ComboBox picks the page for one menu slot: ComboBox10 for TextBox14, 9 for 13, 8
        ' for 12, 7 for 11 and 6 for 10. The page text comes from RichTextBox19 for Home, 27 for
        ' Image Gallery, 7 for About Us, 23 for Contact and 13 for Information. Any other combo
        ' text writes no file for that slot.
        Dim sw As StreamWriter
        ' The combo text must equal one of the five labels exactly. Because the labels all differ,
        ' at most one of the five blocks for a given combo runs.
        If ComboBox10.Text = "Home" Then
            ' File.CreateText overwrites an existing file of that name. Any exception, such as one
            ' from a name holding characters not allowed in a path, is shown and ends the method.
            Try
                ' For example, TextBox9 "mysite" and TextBox14 "index" give
                ' c:\cyrafen\mysite\index.html. The lower-case drive letter still names the folder
                ' created above, because Windows paths ignore case.
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox14.Text & ".html")
                ' sw is shared by every block, but each block assigns a new writer before it
                ' writes, so no block depends on the writer of an earlier one.
                sw.Write(RichTextBox19.Text)
                sw.Flush()
                ' File.CreateText writes UTF-8 without a byte order mark. Close also flushes, so
                ' the Flush before it adds no further data.
                sw.Close()
            Catch ex As Exception
                ' The message shown is the exception's own text, for example the error
                ' File.CreateText raises for an invalid path or a refused access.
                MsgBox(ex.Message)
                ' Exiting here keeps the files already written for earlier slots and skips the
                ' later ones. The folder now exists, so a second click with the same TextBox9 hits
                ' the message branch above, and a new folder name is needed.
                Exit Sub
            End Try
        End If
        ' Image Gallery saves RichTextBox27, the page built at the top of this method from
        ' RichTextBox26, RichTextBox25 and RichTextBox24.
        If ComboBox10.Text = "Image Gallery" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox14.Text & ".html")
                sw.Write(RichTextBox27.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        ' This method never builds RichTextBox7. It holds whatever Button1 last put there, with
        ' that theme's TextBox1 to TextBox5 menu, or the text the form already had if Button1 has
        ' not run.
        If ComboBox10.Text = "About Us" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox14.Text & ".html")
                sw.Write(RichTextBox7.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        ' Contact saves RichTextBox23, assembled above from RichTextBox22, RichTextBox21 and
        ' RichTextBox16.
        If ComboBox10.Text = "Contact" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox14.Text & ".html")
                sw.Write(RichTextBox23.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        ' Information, like About Us, takes a page that Button1 builds: RichTextBox13, not one
        ' assembled in this method.
        If ComboBox10.Text = "Information" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox14.Text & ".html")
                sw.Write(RichTextBox13.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        ' If two name boxes hold the same text, the later slot's write replaces the earlier slot's
        ' file.
        If ComboBox9.Text = "Home" Then
            ' ComboBox9 governs the TextBox13 slot, the second menu link. Its five blocks mirror
            ' the ComboBox10 set, with only the file name changed.
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox13.Text & ".html")
                sw.Write(RichTextBox19.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox9.Text = "Image Gallery" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox13.Text & ".html")
                sw.Write(RichTextBox27.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox9.Text = "About Us" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox13.Text & ".html")
                sw.Write(RichTextBox7.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox9.Text = "Contact" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox13.Text & ".html")
                sw.Write(RichTextBox23.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox9.Text = "Information" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox13.Text & ".html")
                sw.Write(RichTextBox13.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        ' ComboBox8 governs the TextBox12 slot, the third menu link.
        If ComboBox8.Text = "Home" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox12.Text & ".html")
                sw.Write(RichTextBox19.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox8.Text = "Image Gallery" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox12.Text & ".html")
                sw.Write(RichTextBox27.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox8.Text = "About Us" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox12.Text & ".html")
                sw.Write(RichTextBox7.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox8.Text = "Contact" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox12.Text & ".html")
                sw.Write(RichTextBox23.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox8.Text = "Information" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox12.Text & ".html")
                sw.Write(RichTextBox13.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        ' ComboBox7 governs the TextBox11 slot, the fourth menu link.
        If ComboBox7.Text = "Home" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox11.Text & ".html")
                sw.Write(RichTextBox19.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox7.Text = "Image Gallery" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox11.Text & ".html")
                sw.Write(RichTextBox27.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox7.Text = "About Us" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox11.Text & ".html")
                sw.Write(RichTextBox7.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox7.Text = "Contact" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox11.Text & ".html")
                sw.Write(RichTextBox23.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox7.Text = "Information" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox11.Text & ".html")
                sw.Write(RichTextBox13.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        ' ComboBox6 governs the TextBox10 slot, the last menu link. Any file these blocks write is
        ' replaced by the unconditional write after them.
        If ComboBox6.Text = "Home" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox10.Text & ".html")
                sw.Write(RichTextBox19.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox6.Text = "Image Gallery" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox10.Text & ".html")
                sw.Write(RichTextBox27.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox6.Text = "About Us" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox10.Text & ".html")
                sw.Write(RichTextBox7.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox6.Text = "Contact" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox10.Text & ".html")
                sw.Write(RichTextBox23.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        If ComboBox6.Text = "Information" Then
            Try
                sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox10.Text & ".html")
                sw.Write(RichTextBox13.Text)
                sw.Flush()
                sw.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        ' This write always runs last and replaces the TextBox10 file with RichTextBox1, so
        ' whatever page ComboBox6 chose for that name does not survive. Moving it above the
        ' ComboBox6 blocks would reverse which content is kept.
        Try
            ' This write has no combo condition. After a run with no failures, the TextBox10 file
            ' therefore always exists and holds RichTextBox1.
            sw = File.CreateText("c:\cyrafen\" & TextBox9.Text & "\" & TextBox10.Text & ".html")
            ' RichTextBox1 is the Home page from Button1's build, not RichTextBox19 built here. It
            ' is also the text loaded into the editor earlier in this method.
            sw.Write(RichTextBox1.Text)
            sw.Flush()
            sw.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Every failure path, this one included, returns before the confirmation navigation,
            ' so the help page opens only when all writes completed.
            Exit Sub
        End Try
        ' Opens the confirmation page only after every write succeeded.
        Form1.WebBrowser1.Navigate("http://help.sitebuilder.example/themecreated.php")

    End Sub
End Class
