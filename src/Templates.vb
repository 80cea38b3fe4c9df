''' <summary>
''' Keeps five reusable message bodies. Loading the window copies the five saved template settings
''' into the five boxes. The save button writes all five boxes back and persists them, so a template
''' left unchanged is rewritten with its loaded value. Each use button copies the current text of
''' its box into the main form's body.
''' </summary>
Public Class Templates
    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        My.Settings.Template1 = RichTextBoxTemplate1.Text
        My.Settings.Template2 = RichTextBoxTemplate2.Text
        My.Settings.Template3 = RichTextBoxTemplate3.Text
        My.Settings.Template4 = RichTextBoxTemplate4.Text
        My.Settings.Template5 = RichTextBoxTemplate5.Text
        ' Without this call the new values live only in memory and are gone when the program
        ' exits.
        My.Settings.Save()
    End Sub

    Private Sub Templates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBoxTemplate1.Text = My.Settings.Template1
        RichTextBoxTemplate2.Text = My.Settings.Template2
        RichTextBoxTemplate3.Text = My.Settings.Template3
        RichTextBoxTemplate4.Text = My.Settings.Template4
        RichTextBoxTemplate5.Text = My.Settings.Template5
    End Sub

    Private Sub BTNUseTemplate1_Click(sender As Object, e As EventArgs) Handles BTNUseTemplate1.Click
        ' Takes the box's current text, even if unsaved, and replaces the whole body rather than
        ' inserting at the caret.
        Form1.RichTextBoxContent.Text = RichTextBoxTemplate1.Text
    End Sub

    Private Sub BTNUseTemplate2_Click(sender As Object, e As EventArgs) Handles BTNUseTemplate2.Click
        Form1.RichTextBoxContent.Text = RichTextBoxTemplate2.Text
    End Sub

    Private Sub BTNUseTemplate3_Click(sender As Object, e As EventArgs) Handles BTNUseTemplate3.Click
        Form1.RichTextBoxContent.Text = RichTextBoxTemplate3.Text
    End Sub

    Private Sub BTNUseTemplate4_Click(sender As Object, e As EventArgs) Handles BTNUseTemplate4.Click
        Form1.RichTextBoxContent.Text = RichTextBoxTemplate4.Text
    End Sub

    Private Sub BTNUseTemplate5_Click(sender As Object, e As EventArgs) Handles BTNUseTemplate5.Click
        Form1.RichTextBoxContent.Text = RichTextBoxTemplate5.Text
    End Sub
End Class
