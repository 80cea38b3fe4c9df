''' <summary>
''' Round-trips one contacts text: loading fills the box from settings, and Save writes it back.
''' </summary>
Public Class Contacts
    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        My.Settings.Contacts = RichtextboxContacts.Text
        ' Persists the setting; without this call the edited text would not survive a restart.
        My.Settings.Save()
    End Sub

    Private Sub Contacts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichtextboxContacts.Text = My.Settings.Contacts
    End Sub
End Class
