Imports Xunit

Public Class ThemeTests
    ''' <summary>
    ''' Pages are read from the fixed folder c:\cyrafen and not from the temporary working directory
    ''' Run sets, so Page("mywebsite", "News") reads c:\cyrafen\mywebsite\News.html.
    ''' </summary>
    Private Shared Function Page(folder As String, name As String) As String
        Return IO.File.ReadAllText("c:\cyrafen\" & folder & "\" & name & ".html")
    End Function

    <Fact>
    Sub Theme1WritesEachPageKindWithMenuLogoAndFragments()
        Run(Sub()
                Dim main = Forms.Form1
                main.Show()
                Dim themes = Forms.themes
                themes.Show()
                ' The five combo boxes pick a kind for each page, in the order of the file names
                ' below; the folder box is left as it is, so pages go to mywebsite.
                Dim kinds = {themes.ComboBox1, themes.ComboBox2, themes.ComboBox3, themes.ComboBox4, themes.ComboBox5}
                Dim names = {"Home", "News", "About", "Contact", "Tutorials"}
                Dim chosen = {"Image Gallery", "Home", "About Us", "Contact", "Information"}
                ' Each page's closing fragment is captured before the click and depends on its
                ' chosen kind: Home (Image Gallery) must end with RichTextBox5 and News (Home)
                ' with RichTextBox3.
                Dim tails = {themes.RichTextBox5.Text, themes.RichTextBox3.Text, themes.RichTextBox8.Text, themes.RichTextBox11.Text, themes.RichTextBox14.Text}
                Dim head = themes.RichTextBox2.Text
                For i = 0 To 4
                    kinds(i).Text = chosen(i)
                Next
                Dim messages = CloseMessages()
                themes.Button1.PerformClick()

                For i = 0 To 4
                    Dim text = Page("mywebsite", names(i))
                    Assert.StartsWith(head, text)
                    Assert.EndsWith(tails(i), text)
                    ' Every page must carry the logo image reference.
                    Assert.Contains("src=http://www.sitebuilder.example/logo.png ", text)
                    For Each name In names
                        ' Each page holds a menu link for all five names, so this makes
                        ' twenty-five checks.
                        Assert.Contains("<li><A href=""/" & name & ".html"">" & name & "</a></li>", text)
                    Next
                Next
                ' The editor ends up loaded with the News page, and TextBox1 shows the output
                ' folder.
                Assert.Equal(Page("mywebsite", "News"), main.AxDHTMLEdit1.DocumentHTML)
                Assert.Equal("c:\cyrafen\mywebsite", main.TextBox1.Text)
                Assert.Empty(messages)
            End Sub)
    End Sub

    <Fact>
    Sub Theme2WritesItsPagesAndLastRewritesTheTextBox10Page()
        Run(Sub()
                Dim main = Forms.Form1
                main.Show()
                Dim themes = Forms.themes
                themes.Show()
                ' Button5 switches to the second tab, where these combo boxes are.
                themes.Button5.PerformClick()
                themes.ComboBox10.Text = "Home"
                themes.ComboBox9.Text = "Contact"
                themes.ComboBox8.Text = "Image Gallery"
                themes.ComboBox6.Text = "Contact"
                themes.RichTextBox1.Text = "<p>Theme 1 home</p>"
                Dim messages = CloseMessages()
                themes.Button2.PerformClick()

                Dim home = Page("mywebsite", "Home")
                ' Home must equal RichTextBox19 in full and also start with 18, contain 17 and end
                ' with 16, so 19 holds the page built from those pieces.
                Assert.Equal(themes.RichTextBox19.Text, home)
                Assert.StartsWith(themes.RichTextBox18.Text, home)
                Assert.Contains(themes.RichTextBox17.Text, home)
                Assert.EndsWith(themes.RichTextBox16.Text, home)
                ' Splitting on the link and subtracting one counts its occurrences: two links give
                ' three parts, so Home must hold the News link twice.
                Assert.Equal(2, home.Split({"<li><A href=""/News"">News</a></li>"}, StringSplitOptions.None).Length - 1)
                Assert.Equal(themes.RichTextBox23.Text, Page("mywebsite", "News"))
                Assert.Equal(themes.RichTextBox27.Text, Page("mywebsite", "About"))
                Assert.StartsWith(themes.RichTextBox26.Text, themes.RichTextBox27.Text)
                Assert.EndsWith(themes.RichTextBox24.Text, themes.RichTextBox27.Text)
                ' No Contact page is written, even though two of the combo boxes chose Contact.
                Assert.False(IO.File.Exists("c:\cyrafen\mywebsite\Contact.html"))
                ' Tutorials.html and the editor both end up holding RichTextBox1's text, so the
                ' last write replaces that page.
                Assert.Equal("<p>Theme 1 home</p>", Page("mywebsite", "Tutorials"))
                Assert.Equal("<p>Theme 1 home</p>", main.AxDHTMLEdit1.DocumentHTML)
                Assert.Empty(messages)
            End Sub)
    End Sub

    <Fact>
    Sub Theme3TabAndTheme3WindowWriteFiveEqualPagesAndLoadTheEditor()
        Run(Sub()
                Dim main = Forms.Form1
                main.Show()
                Dim themes = Forms.themes
                themes.Show()
                ' Button3 sits on the third tab, and Button6 opens the theme3 window that is
                ' tested next.
                themes.TabControl1.SelectedTab = themes.TabPage3
                themes.TextBox16.Text = "tabsite"
                themes.Button6.PerformClick()
                Dim window = Forms.theme3
                window.TextBox6.Text = "windowsite"
                Dim messages = CloseMessages()

                ' Each tuple holds the create button, the start and end fragment boxes, the box
                ' that receives the built page, and the folder the creator writes to.
                For Each creator In {(themes.Button3, themes.RichTextBox36, themes.RichTextBox38, themes.RichTextBox39, "tabsite"),
                                     (window.Button1, window.RichTextBox2, window.RichTextBox4, window.RichTextBox1, "windowsite")}
                    creator.Item1.PerformClick()
                    Dim text = creator.Item4.Text
                    Assert.StartsWith(creator.Item2.Text, text)
                    Assert.EndsWith(creator.Item3.Text, text)
                    Assert.Contains("<li><A href=""/Tutorials"">Tutorials</a></li>", text)
                    For Each name In {"Home", "News", "About", "Contact", "Tutorials"}
                        ' Each creator writes the same text to all five pages.
                        Assert.Equal(text, Page(creator.Item5, name))
                    Next
                    Assert.Equal(text, main.AxDHTMLEdit1.DocumentHTML)
                Next
                Assert.Empty(messages)
            End Sub)
    End Sub

    <Fact>
    Sub OldThemeCreatorButtonsShowTheirCreators()
        Run(Sub()
                Dim themes = Forms.themes
                themes.Show()
                themes.TabControl1.SelectedTab = themes.TabPage3
                themes.Button4.PerformClick()
                ' Button4 and Button5 select the first and second tabs, and Button6 opens the
                ' theme3 window.
                Assert.Same(themes.TabPage1, themes.TabControl1.SelectedTab)
                themes.Button5.PerformClick()
                Assert.Same(themes.TabPage2, themes.TabControl1.SelectedTab)
                themes.Button6.PerformClick()
                Assert.True(Forms.theme3.Visible)
                Assert.Equal("Cyrafen Theme 3", Forms.theme3.Text)
            End Sub)
    End Sub

    <Fact>
    Sub PreviewKeepsTheEditorHtmlInTheUserStore()
        Run(Sub()
                Dim main = Forms.Form1
                main.Show()
                main.AxDHTMLEdit1.DocumentHTML = "<html><body><p>Preview me</p></body></html>"
                Forms.preview.Show()
                ' The preview must save the editor's HTML as cyrafentemp.txt in the user and
                ' assembly isolated store, with Url evidence. This opens that same store, and
                ' FileMode.Open throws if the file was not written.
                Dim store = IO.IsolatedStorage.IsolatedStorageFile.GetStore(IO.IsolatedStorage.IsolatedStorageScope.User Or IO.IsolatedStorage.IsolatedStorageScope.Assembly, Nothing, Nothing, GetType(Global.dorreria.preview).Assembly.Evidence, GetType(System.Security.Policy.Url))
                Using reader As New IO.StreamReader(store.OpenFile("cyrafentemp.txt", IO.FileMode.Open))
                    Assert.Equal("<html><body><p>Preview me</p></body></html>", reader.ReadToEnd())
                End Using
            End Sub)
    End Sub

    <Fact>
    Sub EachCreatorStopsWithAMessageOnAReusedFolderOrAPageThatCannotBeWritten()
        Run(Sub()
                Dim main = Forms.Form1
                main.Show()
                Dim themes = Forms.themes
                themes.Show()
                themes.Button6.PerformClick()
                Dim window = Forms.theme3
                themes.ComboBox1.Text = "Home"
                themes.ComboBox2.Text = "Contact"
                themes.ComboBox10.Text = "Home"
                ' Creating usedsite with an existing Home page makes it a folder used before.
                IO.Directory.CreateDirectory("C:\cyrafen\usedsite")
                IO.File.WriteAllText("c:\cyrafen\usedsite\Home.html", "old")
                Dim messages = CloseMessages()

                ' Each tuple holds the create button, its folder box, its page name box and a
                ' fresh folder for the second attempt.
                For Each creator In {(themes.Button1, themes.TextBox6, themes.TextBox2, "theme1site"),
                                     (themes.Button2, themes.TextBox9, themes.TextBox10, "theme2site"),
                                     (themes.Button3, themes.TextBox16, themes.TextBox20, "tabsite"),
                                     (window.Button1, window.TextBox6, window.TextBox2, "windowsite")}
                    ' The tab holding the button is selected before its click; the theme3 window's
                    ' button has no tab page parent, so it is skipped.
                    If TypeOf creator.Item1.Parent Is TabPage Then themes.TabControl1.SelectedTab = creator.Item1.Parent
                    creator.Item2.Text = "usedsite"
                    creator.Item1.PerformClick()
                    ' A reused folder must stop with this message, leave the old Home page as it
                    ' was and write no Tutorials page.
                    Assert.Equal("You have Not entered any folder name or you have entered one with the same name as one used before", messages.Last())
                    Assert.Equal("old", Page("usedsite", "Home"))
                    Assert.False(IO.File.Exists("c:\cyrafen\usedsite\Tutorials.html"))

                    creator.Item2.Text = creator.Item4
                    ' A page name containing a slash must stop with a message that names it.
                    creator.Item3.Text = "News/Old"
                    creator.Item1.PerformClick()
                    Assert.Contains("News/Old", messages.Last())
                    ' LastIndexOf returning 0 means the Home page holds exactly one doctype, at
                    ' its start, so it is written once before the failing page.
                    Assert.Equal(0, Page(creator.Item4, "Home").LastIndexOf("<!DOCTYPE"))
                Next
                ' Four creators times two failures gives eight messages, and no others appear.
                Assert.Equal(8, messages.Count)
                ' No creator finishes, so TextBox1 stays empty and the themes window stays open.
                Assert.Equal("", main.TextBox1.Text)
                Assert.False(themes.IsDisposed)
            End Sub)
    End Sub
End Class
