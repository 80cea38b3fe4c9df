''' <summary>
''' Copies the mail-sending settings (address, password, SMTP host and port) between this form's
''' text boxes and My.Settings, filling the boxes on load and writing them back when saved.
''' </summary>
Public Class Settings

    Private Sub BTNSettingsSave_Click(sender As System.Object, e As System.EventArgs) Handles BTNSettingsSave.Click
        My.Settings.Email = TextBoxEmailAdress.Text
        My.Settings.Password = TextBoxPassword.Text
        My.Settings.smtp = TextBoxSMTP.Text
        My.Settings.smtpPort = TextBoxSMTP_PORT.Text
        ' Without Save the assignments above last only for the current run.
        My.Settings.Save()
    End Sub

    Private Sub Settings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBoxEmailAdress.Text = My.Settings.Email
        TextBoxPassword.Text = My.Settings.Password
        TextBoxSMTP.Text = My.Settings.smtp
        TextBoxSMTP_PORT.Text = My.Settings.smtpPort
    End Sub
End Class
