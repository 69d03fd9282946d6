<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class themes
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(themes))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RichTextBox32 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox33 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox34 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox35 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox28 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox29 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox30 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox31 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox24 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox26 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox27 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox20 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox21 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox22 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox23 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox18 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox19 = New System.Windows.Forms.RichTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.RichTextBox36 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.RichTextBox37 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RichTextBox40 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox41 = New System.Windows.Forms.RichTextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.RichTextBox42 = New System.Windows.Forms.RichTextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(206, 13)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(679, 508)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RichTextBox13)
        Me.TabPage1.Controls.Add(Me.RichTextBox14)
        Me.TabPage1.Controls.Add(Me.RichTextBox15)
        Me.TabPage1.Controls.Add(Me.RichTextBox10)
        Me.TabPage1.Controls.Add(Me.RichTextBox11)
        Me.TabPage1.Controls.Add(Me.RichTextBox12)
        Me.TabPage1.Controls.Add(Me.RichTextBox7)
        Me.TabPage1.Controls.Add(Me.RichTextBox8)
        Me.TabPage1.Controls.Add(Me.RichTextBox9)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.RichTextBox6)
        Me.TabPage1.Controls.Add(Me.RichTextBox5)
        Me.TabPage1.Controls.Add(Me.RichTextBox4)
        Me.TabPage1.Controls.Add(Me.ComboBox5)
        Me.TabPage1.Controls.Add(Me.ComboBox4)
        Me.TabPage1.Controls.Add(Me.ComboBox3)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.RichTextBox3)
        Me.TabPage1.Controls.Add(Me.RichTextBox2)
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(671, 482)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Theme 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RichTextBox13
        '
        Me.RichTextBox13.Location = New System.Drawing.Point(552, 119)
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.Size = New System.Drawing.Size(65, 12)
        Me.RichTextBox13.TabIndex = 193
        Me.RichTextBox13.Text = ""
        '
        'RichTextBox14
        '
        Me.RichTextBox14.Location = New System.Drawing.Point(477, 119)
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.Size = New System.Drawing.Size(69, 12)
        Me.RichTextBox14.TabIndex = 192
        Me.RichTextBox14.Text = resources.GetString("RichTextBox14.Text")
        '
        'RichTextBox15
        '
        Me.RichTextBox15.Location = New System.Drawing.Point(394, 119)
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.Size = New System.Drawing.Size(77, 12)
        Me.RichTextBox15.TabIndex = 191
        Me.RichTextBox15.Text = resources.GetString("RichTextBox15.Text")
        '
        'RichTextBox10
        '
        Me.RichTextBox10.Location = New System.Drawing.Point(552, 104)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Size = New System.Drawing.Size(65, 12)
        Me.RichTextBox10.TabIndex = 190
        Me.RichTextBox10.Text = ""
        '
        'RichTextBox11
        '
        Me.RichTextBox11.Location = New System.Drawing.Point(477, 104)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.Size = New System.Drawing.Size(69, 12)
        Me.RichTextBox11.TabIndex = 189
        Me.RichTextBox11.Text = resources.GetString("RichTextBox11.Text")
        '
        'RichTextBox12
        '
        Me.RichTextBox12.Location = New System.Drawing.Point(394, 104)
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.Size = New System.Drawing.Size(77, 12)
        Me.RichTextBox12.TabIndex = 188
        Me.RichTextBox12.Text = resources.GetString("RichTextBox12.Text")
        '
        'RichTextBox7
        '
        Me.RichTextBox7.Location = New System.Drawing.Point(552, 86)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(65, 12)
        Me.RichTextBox7.TabIndex = 187
        Me.RichTextBox7.Text = ""
        '
        'RichTextBox8
        '
        Me.RichTextBox8.Location = New System.Drawing.Point(477, 86)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(69, 12)
        Me.RichTextBox8.TabIndex = 186
        Me.RichTextBox8.Text = resources.GetString("RichTextBox8.Text")
        '
        'RichTextBox9
        '
        Me.RichTextBox9.Location = New System.Drawing.Point(394, 86)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(77, 12)
        Me.RichTextBox9.TabIndex = 185
        Me.RichTextBox9.Text = resources.GetString("RichTextBox9.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 372)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(321, 26)
        Me.Label1.TabIndex = 184
        Me.Label1.Text = "Folder Options(Replace text with folder you want to create to save " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your website. eg mywebsite):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 313)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(304, 26)
        Me.Label2.TabIndex = 183
        Me.Label2.Text = "Advanced Options (Replace text with an image url of your logo," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " you can do this later):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(326, 26)
        Me.Label3.TabIndex = 182
        Me.Label3.Text = "Navbar(Edit these to the name of each page that you want created " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for your website):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Location = New System.Drawing.Point(409, 306)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 107)
        Me.GroupBox1.TabIndex = 181
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Optimised For: "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(112, 87)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "✓"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(112, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "✓"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(112, 41)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 13)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "✓"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(112, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "✓"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 87)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Firefox"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(7, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Safari"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(7, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Google Chrome"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Internet Explorer"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(406, 134)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(211, 169)
        Me.Label25.TabIndex = 180
        Me.Label25.Text = resources.GetString("Label25.Text")
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(391, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(127, 13)
        Me.Label26.TabIndex = 179
        Me.Label26.Text = "For testing purposes only:"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Location = New System.Drawing.Point(554, 68)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(65, 12)
        Me.RichTextBox6.TabIndex = 178
        Me.RichTextBox6.Text = ""
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Location = New System.Drawing.Point(479, 68)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(69, 12)
        Me.RichTextBox5.TabIndex = 177
        Me.RichTextBox5.Text = resources.GetString("RichTextBox5.Text")
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(396, 68)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(77, 12)
        Me.RichTextBox4.TabIndex = 176
        Me.RichTextBox4.Text = resources.GetString("RichTextBox4.Text")
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Home", "Image Gallery", "About Us", "Contact", "Information"})
        Me.ComboBox5.Location = New System.Drawing.Point(15, 288)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox5.TabIndex = 175
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Home", "Image Gallery", "About Us", "Contact", "Information"})
        Me.ComboBox4.Location = New System.Drawing.Point(15, 235)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox4.TabIndex = 174
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Home", "Image Gallery", "About Us", "Contact", "Information"})
        Me.ComboBox3.Location = New System.Drawing.Point(15, 179)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox3.TabIndex = 173
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Home", "Image Gallery", "About Us", "Contact", "Information"})
        Me.ComboBox2.Location = New System.Drawing.Point(15, 125)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox2.TabIndex = 172
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Home", "Image Gallery", "About Us", "Contact", "Information"})
        Me.ComboBox1.Location = New System.Drawing.Point(15, 68)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox1.TabIndex = 171
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 367)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 13)
        Me.Label9.TabIndex = 170
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 312)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 13)
        Me.Label10.TabIndex = 169
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 13)
        Me.Label11.TabIndex = 168
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(411, 306)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(174, 107)
        Me.GroupBox2.TabIndex = 167
        Me.GroupBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(408, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 13)
        Me.Label8.TabIndex = 166
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(15, 341)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(360, 20)
        Me.TextBox7.TabIndex = 165
        Me.TextBox7.Text = "http://www.sitebuilder.example/logo.png"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(15, 401)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(360, 20)
        Me.TextBox6.TabIndex = 164
        Me.TextBox6.Text = "mywebsite"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(393, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 13)
        Me.Label6.TabIndex = 163
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(15, 262)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(360, 20)
        Me.TextBox5.TabIndex = 162
        Me.TextBox5.Text = "Tutorials"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(15, 208)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(360, 20)
        Me.TextBox4.TabIndex = 161
        Me.TextBox4.Text = "Contact"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(15, 152)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(360, 20)
        Me.TextBox3.TabIndex = 160
        Me.TextBox3.Text = "About"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(15, 99)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(360, 20)
        Me.TextBox2.TabIndex = 159
        Me.TextBox2.Text = "News"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(479, 48)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(69, 14)
        Me.RichTextBox3.TabIndex = 158
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(396, 48)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(77, 14)
        Me.RichTextBox2.TabIndex = 157
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(554, 48)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(63, 14)
        Me.RichTextBox1.TabIndex = 156
        Me.RichTextBox1.Text = ""
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(15, 453)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(602, 23)
        Me.Button1.TabIndex = 155
        Me.Button1.Text = "Create My Website!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(15, 42)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(360, 20)
        Me.TextBox1.TabIndex = 154
        Me.TextBox1.Text = "Home"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RichTextBox41)
        Me.TabPage2.Controls.Add(Me.RichTextBox32)
        Me.TabPage2.Controls.Add(Me.RichTextBox33)
        Me.TabPage2.Controls.Add(Me.RichTextBox34)
        Me.TabPage2.Controls.Add(Me.RichTextBox35)
        Me.TabPage2.Controls.Add(Me.RichTextBox28)
        Me.TabPage2.Controls.Add(Me.RichTextBox29)
        Me.TabPage2.Controls.Add(Me.RichTextBox30)
        Me.TabPage2.Controls.Add(Me.RichTextBox31)
        Me.TabPage2.Controls.Add(Me.RichTextBox24)
        Me.TabPage2.Controls.Add(Me.RichTextBox25)
        Me.TabPage2.Controls.Add(Me.RichTextBox26)
        Me.TabPage2.Controls.Add(Me.RichTextBox27)
        Me.TabPage2.Controls.Add(Me.RichTextBox20)
        Me.TabPage2.Controls.Add(Me.RichTextBox21)
        Me.TabPage2.Controls.Add(Me.RichTextBox22)
        Me.TabPage2.Controls.Add(Me.RichTextBox23)
        Me.TabPage2.Controls.Add(Me.ComboBox6)
        Me.TabPage2.Controls.Add(Me.ComboBox7)
        Me.TabPage2.Controls.Add(Me.ComboBox8)
        Me.TabPage2.Controls.Add(Me.ComboBox9)
        Me.TabPage2.Controls.Add(Me.ComboBox10)
        Me.TabPage2.Controls.Add(Me.RichTextBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.TextBox8)
        Me.TabPage2.Controls.Add(Me.TextBox9)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.TextBox10)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.RichTextBox17)
        Me.TabPage2.Controls.Add(Me.RichTextBox18)
        Me.TabPage2.Controls.Add(Me.RichTextBox19)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(671, 482)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Theme 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RichTextBox32
        '
        Me.RichTextBox32.Location = New System.Drawing.Point(561, 120)
        Me.RichTextBox32.Name = "RichTextBox32"
        Me.RichTextBox32.Size = New System.Drawing.Size(19, 10)
        Me.RichTextBox32.TabIndex = 197
        Me.RichTextBox32.Text = resources.GetString("RichTextBox32.Text")
        '
        'RichTextBox33
        '
        Me.RichTextBox33.Location = New System.Drawing.Point(486, 120)
        Me.RichTextBox33.Name = "RichTextBox33"
        Me.RichTextBox33.Size = New System.Drawing.Size(69, 10)
        Me.RichTextBox33.TabIndex = 196
        Me.RichTextBox33.Text = resources.GetString("RichTextBox33.Text")
        '
        'RichTextBox34
        '
        Me.RichTextBox34.Location = New System.Drawing.Point(403, 120)
        Me.RichTextBox34.Name = "RichTextBox34"
        Me.RichTextBox34.Size = New System.Drawing.Size(77, 10)
        Me.RichTextBox34.TabIndex = 195
        Me.RichTextBox34.Text = resources.GetString("RichTextBox34.Text")
        '
        'RichTextBox35
        '
        Me.RichTextBox35.Location = New System.Drawing.Point(586, 120)
        Me.RichTextBox35.Name = "RichTextBox35"
        Me.RichTextBox35.Size = New System.Drawing.Size(63, 10)
        Me.RichTextBox35.TabIndex = 194
        Me.RichTextBox35.Text = ""
        '
        'RichTextBox28
        '
        Me.RichTextBox28.Location = New System.Drawing.Point(561, 103)
        Me.RichTextBox28.Name = "RichTextBox28"
        Me.RichTextBox28.Size = New System.Drawing.Size(19, 10)
        Me.RichTextBox28.TabIndex = 193
        Me.RichTextBox28.Text = resources.GetString("RichTextBox28.Text")
        '
        'RichTextBox29
        '
        Me.RichTextBox29.Location = New System.Drawing.Point(486, 103)
        Me.RichTextBox29.Name = "RichTextBox29"
        Me.RichTextBox29.Size = New System.Drawing.Size(69, 10)
        Me.RichTextBox29.TabIndex = 192
        Me.RichTextBox29.Text = resources.GetString("RichTextBox29.Text")
        '
        'RichTextBox30
        '
        Me.RichTextBox30.Location = New System.Drawing.Point(403, 103)
        Me.RichTextBox30.Name = "RichTextBox30"
        Me.RichTextBox30.Size = New System.Drawing.Size(77, 10)
        Me.RichTextBox30.TabIndex = 191
        Me.RichTextBox30.Text = resources.GetString("RichTextBox30.Text")
        '
        'RichTextBox31
        '
        Me.RichTextBox31.Location = New System.Drawing.Point(586, 103)
        Me.RichTextBox31.Name = "RichTextBox31"
        Me.RichTextBox31.Size = New System.Drawing.Size(63, 10)
        Me.RichTextBox31.TabIndex = 190
        Me.RichTextBox31.Text = ""
        '
        'RichTextBox24
        '
        Me.RichTextBox24.Location = New System.Drawing.Point(561, 87)
        Me.RichTextBox24.Name = "RichTextBox24"
        Me.RichTextBox24.Size = New System.Drawing.Size(19, 10)
        Me.RichTextBox24.TabIndex = 189
        Me.RichTextBox24.Text = resources.GetString("RichTextBox24.Text")
        '
        'RichTextBox25
        '
        Me.RichTextBox25.Location = New System.Drawing.Point(486, 87)
        Me.RichTextBox25.Name = "RichTextBox25"
        Me.RichTextBox25.Size = New System.Drawing.Size(69, 10)
        Me.RichTextBox25.TabIndex = 188
        Me.RichTextBox25.Text = resources.GetString("RichTextBox25.Text")
        '
        'RichTextBox26
        '
        Me.RichTextBox26.Location = New System.Drawing.Point(403, 87)
        Me.RichTextBox26.Name = "RichTextBox26"
        Me.RichTextBox26.Size = New System.Drawing.Size(77, 10)
        Me.RichTextBox26.TabIndex = 187
        Me.RichTextBox26.Text = resources.GetString("RichTextBox26.Text")
        '
        'RichTextBox27
        '
        Me.RichTextBox27.Location = New System.Drawing.Point(586, 87)
        Me.RichTextBox27.Name = "RichTextBox27"
        Me.RichTextBox27.Size = New System.Drawing.Size(63, 10)
        Me.RichTextBox27.TabIndex = 186
        Me.RichTextBox27.Text = ""
        '
        'RichTextBox20
        '
        Me.RichTextBox20.Location = New System.Drawing.Point(561, 71)
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.Size = New System.Drawing.Size(19, 10)
        Me.RichTextBox20.TabIndex = 185
        Me.RichTextBox20.Text = resources.GetString("RichTextBox20.Text")
        '
        'RichTextBox21
        '
        Me.RichTextBox21.Location = New System.Drawing.Point(486, 71)
        Me.RichTextBox21.Name = "RichTextBox21"
        Me.RichTextBox21.Size = New System.Drawing.Size(69, 10)
        Me.RichTextBox21.TabIndex = 184
        Me.RichTextBox21.Text = resources.GetString("RichTextBox21.Text")
        '
        'RichTextBox22
        '
        Me.RichTextBox22.Location = New System.Drawing.Point(403, 71)
        Me.RichTextBox22.Name = "RichTextBox22"
        Me.RichTextBox22.Size = New System.Drawing.Size(77, 10)
        Me.RichTextBox22.TabIndex = 183
        Me.RichTextBox22.Text = resources.GetString("RichTextBox22.Text")
        '
        'RichTextBox23
        '
        Me.RichTextBox23.Location = New System.Drawing.Point(586, 71)
        Me.RichTextBox23.Name = "RichTextBox23"
        Me.RichTextBox23.Size = New System.Drawing.Size(63, 10)
        Me.RichTextBox23.TabIndex = 182
        Me.RichTextBox23.Text = ""
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Home", "Image Gallery", "About Us", "Contact", "Information"})
        Me.ComboBox6.Location = New System.Drawing.Point(22, 302)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox6.TabIndex = 181
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Home", "Image Gallery", "About Us", "Contact", "Information"})
        Me.ComboBox7.Location = New System.Drawing.Point(22, 242)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox7.TabIndex = 180
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Home", "Image Gallery", "About Us", "Contact", "Information"})
        Me.ComboBox8.Location = New System.Drawing.Point(22, 189)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox8.TabIndex = 179
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Home", "Image Gallery", "About Us", "Contact", "Information"})
        Me.ComboBox9.Location = New System.Drawing.Point(22, 136)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox9.TabIndex = 178
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"Home", "Image Gallery", "About Us", "Contact", "Information"})
        Me.ComboBox10.Location = New System.Drawing.Point(22, 83)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox10.TabIndex = 177
        '
        'RichTextBox16
        '
        Me.RichTextBox16.Location = New System.Drawing.Point(561, 55)
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.Size = New System.Drawing.Size(19, 10)
        Me.RichTextBox16.TabIndex = 176
        Me.RichTextBox16.Text = resources.GetString("RichTextBox16.Text")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Location = New System.Drawing.Point(418, 290)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(174, 107)
        Me.GroupBox3.TabIndex = 175
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Optimised For: "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(112, 87)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 13)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "✓"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(112, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "✓"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(112, 41)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "✓"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(112, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "✓"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(7, 87)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Firefox"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(7, 64)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 13)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Safari"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(7, 41)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(80, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Google Chrome"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(7, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(84, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Internet Explorer"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(415, 141)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(188, 143)
        Me.Label35.TabIndex = 174
        Me.Label35.Text = resources.GetString("Label35.Text")
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(22, 360)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(360, 20)
        Me.TextBox8.TabIndex = 173
        Me.TextBox8.Text = "http://www.sitebuilder.example/logo.png"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(22, 424)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(360, 20)
        Me.TextBox9.TabIndex = 172
        Me.TextBox9.Text = "mywebsite"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(400, 39)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(127, 13)
        Me.Label36.TabIndex = 171
        Me.Label36.Text = "For testing purposes only:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(22, 276)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(360, 20)
        Me.TextBox10.TabIndex = 170
        Me.TextBox10.Text = "Tutorials"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(22, 216)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(360, 20)
        Me.TextBox11.TabIndex = 169
        Me.TextBox11.Text = "Contact"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(23, 393)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(321, 26)
        Me.Label37.TabIndex = 168
        Me.Label37.Text = "Folder Options(Replace text with folder you want to create to save " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your website. eg mywebsite):"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(22, 163)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(360, 20)
        Me.TextBox12.TabIndex = 167
        Me.TextBox12.Text = "About"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(23, 332)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(304, 26)
        Me.Label38.TabIndex = 166
        Me.Label38.Text = "Advanced Options (Replace text with an image url of your logo," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " you can do this later):"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(22, 110)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(360, 20)
        Me.TextBox13.TabIndex = 165
        Me.TextBox13.Text = "News"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(23, 28)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(326, 26)
        Me.Label39.TabIndex = 164
        Me.Label39.Text = "Navbar(Edit these to the name of each page that you want created " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for your website):"
        '
        'RichTextBox17
        '
        Me.RichTextBox17.Location = New System.Drawing.Point(486, 55)
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.Size = New System.Drawing.Size(69, 10)
        Me.RichTextBox17.TabIndex = 163
        Me.RichTextBox17.Text = resources.GetString("RichTextBox17.Text")
        '
        'RichTextBox18
        '
        Me.RichTextBox18.Location = New System.Drawing.Point(403, 55)
        Me.RichTextBox18.Name = "RichTextBox18"
        Me.RichTextBox18.Size = New System.Drawing.Size(77, 10)
        Me.RichTextBox18.TabIndex = 162
        Me.RichTextBox18.Text = resources.GetString("RichTextBox18.Text")
        '
        'RichTextBox19
        '
        Me.RichTextBox19.Location = New System.Drawing.Point(586, 55)
        Me.RichTextBox19.Name = "RichTextBox19"
        Me.RichTextBox19.Size = New System.Drawing.Size(63, 10)
        Me.RichTextBox19.TabIndex = 161
        Me.RichTextBox19.Text = ""
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(22, 453)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(602, 23)
        Me.Button2.TabIndex = 160
        Me.Button2.Text = "Create My Website!"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(22, 57)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(360, 20)
        Me.TextBox14.TabIndex = 159
        Me.TextBox14.Text = "Home"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RichTextBox40)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.RichTextBox36)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.TextBox15)
        Me.TabPage3.Controls.Add(Me.TextBox16)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.TextBox17)
        Me.TabPage3.Controls.Add(Me.TextBox18)
        Me.TabPage3.Controls.Add(Me.TextBox19)
        Me.TabPage3.Controls.Add(Me.TextBox20)
        Me.TabPage3.Controls.Add(Me.RichTextBox37)
        Me.TabPage3.Controls.Add(Me.RichTextBox38)
        Me.TabPage3.Controls.Add(Me.RichTextBox39)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.TextBox21)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(671, 482)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Theme 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(16, 294)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(321, 26)
        Me.Label40.TabIndex = 195
        Me.Label40.Text = "Folder Options(Replace text with folder you want to create to save " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your website. eg mywebsite):"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(16, 233)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(304, 26)
        Me.Label41.TabIndex = 194
        Me.Label41.Text = "Advanced Options (Replace text with an image url of your logo," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " you can do this later):"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(16, 14)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(326, 26)
        Me.Label42.TabIndex = 193
        Me.Label42.Text = "Navbar(Edit these to the name of each page that you want created " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for your website):"
        '
        'RichTextBox36
        '
        Me.RichTextBox36.Location = New System.Drawing.Point(554, 30)
        Me.RichTextBox36.Name = "RichTextBox36"
        Me.RichTextBox36.Size = New System.Drawing.Size(19, 63)
        Me.RichTextBox36.TabIndex = 192
        Me.RichTextBox36.Text = resources.GetString("RichTextBox36.Text")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Location = New System.Drawing.Point(411, 265)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(174, 107)
        Me.GroupBox4.TabIndex = 191
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Optimised For: "
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(112, 87)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(19, 13)
        Me.Label43.TabIndex = 7
        Me.Label43.Text = "✓"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(112, 64)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(19, 13)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "✓"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(112, 41)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(19, 13)
        Me.Label45.TabIndex = 5
        Me.Label45.Text = "✓"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(112, 20)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 13)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "✓"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(7, 87)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(38, 13)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "Firefox"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(7, 64)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(34, 13)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "Safari"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(7, 41)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 13)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Google Chrome"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(7, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(84, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Internet Explorer"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(408, 116)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(188, 143)
        Me.Label51.TabIndex = 190
        Me.Label51.Text = resources.GetString("Label51.Text")
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(15, 265)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(360, 20)
        Me.TextBox15.TabIndex = 189
        Me.TextBox15.Text = "http://www.sitebuilder.example/logo.png"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(15, 322)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(360, 20)
        Me.TextBox16.TabIndex = 188
        Me.TextBox16.Text = "mywebsite"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(393, 14)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(127, 13)
        Me.Label52.TabIndex = 187
        Me.Label52.Text = "For testing purposes only:"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(15, 195)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(360, 20)
        Me.TextBox17.TabIndex = 186
        Me.TextBox17.Text = "Tutorials"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(15, 156)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(360, 20)
        Me.TextBox18.TabIndex = 185
        Me.TextBox18.Text = "Contact"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(15, 119)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(360, 20)
        Me.TextBox19.TabIndex = 184
        Me.TextBox19.Text = "About"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(15, 80)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(360, 20)
        Me.TextBox20.TabIndex = 183
        Me.TextBox20.Text = "News"
        '
        'RichTextBox37
        '
        Me.RichTextBox37.Location = New System.Drawing.Point(479, 30)
        Me.RichTextBox37.Name = "RichTextBox37"
        Me.RichTextBox37.Size = New System.Drawing.Size(69, 63)
        Me.RichTextBox37.TabIndex = 182
        Me.RichTextBox37.Text = resources.GetString("RichTextBox37.Text")
        '
        'RichTextBox38
        '
        Me.RichTextBox38.Location = New System.Drawing.Point(396, 30)
        Me.RichTextBox38.Name = "RichTextBox38"
        Me.RichTextBox38.Size = New System.Drawing.Size(77, 63)
        Me.RichTextBox38.TabIndex = 181
        Me.RichTextBox38.Text = resources.GetString("RichTextBox38.Text")
        '
        'RichTextBox39
        '
        Me.RichTextBox39.Location = New System.Drawing.Point(579, 30)
        Me.RichTextBox39.Name = "RichTextBox39"
        Me.RichTextBox39.Size = New System.Drawing.Size(63, 63)
        Me.RichTextBox39.TabIndex = 180
        Me.RichTextBox39.Text = ""
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(15, 378)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(602, 23)
        Me.Button3.TabIndex = 179
        Me.Button3.Text = "Create My Website!"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(15, 43)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(360, 20)
        Me.TextBox21.TabIndex = 178
        Me.TextBox21.Text = "Home"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(13, 13)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(187, 123)
        Me.WebBrowser1.TabIndex = 1
        Me.WebBrowser1.Url = New System.Uri("http://help.sitebuilder.example/th1.html", System.UriKind.Absolute)
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(13, 140)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(187, 123)
        Me.WebBrowser2.TabIndex = 2
        Me.WebBrowser2.Url = New System.Uri("http://help.sitebuilder.example/th2.html", System.UriKind.Absolute)
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Location = New System.Drawing.Point(13, 269)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScrollBarsEnabled = False
        Me.WebBrowser3.Size = New System.Drawing.Size(187, 123)
        Me.WebBrowser3.TabIndex = 3
        Me.WebBrowser3.Url = New System.Uri("http://help.sitebuilder.example/th3.html", System.UriKind.Absolute)
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Location = New System.Drawing.Point(13, 398)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.ScrollBarsEnabled = False
        Me.WebBrowser4.Size = New System.Drawing.Size(187, 123)
        Me.WebBrowser4.TabIndex = 4
        Me.WebBrowser4.Url = New System.Uri("http://help.sitebuilder.example/th4.html", System.UriKind.Absolute)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 13)
        Me.Label18.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(7, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 13)
        Me.Label17.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(7, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 87)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(112, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(112, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(112, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 13)
        Me.Label5.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(112, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 7
        '
        'RichTextBox40
        '
        Me.RichTextBox40.Location = New System.Drawing.Point(0, 3)
        Me.RichTextBox40.Name = "RichTextBox40"
        Me.RichTextBox40.Size = New System.Drawing.Size(668, 476)
        Me.RichTextBox40.TabIndex = 196
        Me.RichTextBox40.Text = "Coming Soon!"
        '
        'RichTextBox41
        '
        Me.RichTextBox41.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox41.Name = "RichTextBox41"
        Me.RichTextBox41.Size = New System.Drawing.Size(668, 476)
        Me.RichTextBox41.TabIndex = 197
        Me.RichTextBox41.Text = "Coming Soon!"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(644, 523)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Theme 1"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(725, 523)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Theme 2"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(806, 523)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Theme 3"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(166, 528)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(472, 13)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "This is the new beta website creator, only 1 theme is currently in working order." & _
            " Old theme creators:"
        '
        'RichTextBox42
        '
        Me.RichTextBox42.Location = New System.Drawing.Point(63, 525)
        Me.RichTextBox42.Name = "RichTextBox42"
        Me.RichTextBox42.Size = New System.Drawing.Size(87, 26)
        Me.RichTextBox42.TabIndex = 9
        Me.RichTextBox42.Text = ""
        '
        'themes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 556)
        Me.Controls.Add(Me.RichTextBox42)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.WebBrowser4)
        Me.Controls.Add(Me.WebBrowser3)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "themes"
        Me.Text = "themes"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox14 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox15 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox10 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox12 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox32 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox33 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox34 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox35 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox28 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox29 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox30 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox16 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox17 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox18 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox19 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
