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
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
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
End Class
