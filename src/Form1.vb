' A single window composes one message (subject, body, main address) and mails it over SMTP with
' the server, port, account and password kept in My.Settings. The send button checks the main
' address, locks the inputs and starts the SendMail timer. Each tick advances ProgressBarSending
' by one, and the bar's value acts as a step counter: steps 10 to 70 mail up to seven extra
' addresses read from the SendMore form, step 85 mails the main address, and step 100 unlocks the
' window, reports and closes SendMore. Any exception during a tick stops the run the same way. The
' other handlers open companion windows or edit the body text.
Imports System.Net.Mail
Public Class Form1

    Private Sub ToolStripSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSettings.Click
        Settings.Show()
    End Sub

    Private Sub ToolStripAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAbout.Click
        About.Show()
    End Sub

    ''' <summary>
    ''' Only an exactly empty main address is refused here. Any other text goes on to the timer,
    ''' where a malformed address surfaces through the Catch in SendMail_Tick.
    ''' </summary>
    Private Sub BTNSendMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSendMail.Click
        If TextBoxSendMailTo.Text = "" Then
            MsgBox("Please put a destination in!", MsgBoxStyle.Information)
        Else
            ' The inputs are locked because every tick reads the subject and body again. Editing
            ' them mid-run would send different text to different recipients. The body box itself
            ' stays editable; only its auto drag-drop is switched off.
            SendMail.Start()
            TextBoxSendMailTo.Enabled = False
            TextBoxSubject.Enabled = False
            RichTextBoxContent.EnableAutoDragDrop = False
            BTNSendMail.Enabled = False
            ToolStripSettings.Enabled = False
            ToolStrip1.Enabled = False
            BTNContacts.Enabled = False
            BTNSendMoreEmails.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The bar's Maximum must be at least 100. Increment stops at Maximum, so with a lower Maximum
    ''' the finishing step would never run and the timer would keep ticking. A run therefore lasts
    ''' 100 ticks, whatever the timer interval is.
    ''' </summary>
    Private Sub SendMail_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendMail.Tick
        Try
            ' The bar starts each run at 0, set by either reset below, so the values 1 to 100 are
            ' reached one per tick and each send step fires exactly once.
            ProgressBarSending.Increment(1)
            If ProgressBarSending.Value = 10 Then
                ' An empty extra box skips its step, but the tick still counts. The spacing
                ' between sends stays fixed at ten ticks whatever is filled in.
                If SendMore.TextBoxSendto2.Text = "" Then
                Else
                    ' Each step builds its own MailMessage and SmtpClient from the current
                    ' settings. A change to the account or server must be made in all eight
                    ' identical blocks.
                    Dim Message As New System.Net.Mail.MailMessage
                    Message.Subject = TextBoxSubject.Text
                    Message.To.Add(SendMore.TextBoxSendto2.Text)
                    Message.From = New System.Net.Mail.MailAddress(My.Settings.Email)
                    Message.Body = RichTextBoxContent.Text
                    ' SmtpClient.Send is synchronous, so the window stops responding while each
                    ' message is delivered. The timer cannot re-enter meanwhile, because its ticks
                    ' run on the same UI thread.
                    Dim smtp As New SmtpClient(My.Settings.smtp)
                    smtp.EnableSsl = True
                    smtp.Credentials = New System.Net.NetworkCredential(My.Settings.Email, My.Settings.Password)
                    ' The port comes from My.Settings.smtpPort and is applied after construction.
                    ' SSL and the stored credentials are used for every send.
                    smtp.Port = My.Settings.smtpPort
                    smtp.Send(Message)
                End If
            End If
            If ProgressBarSending.Value = 20 Then
                If SendMore.TextBoxSendto3.Text = "" Then
                Else
                    Dim Message As New System.Net.Mail.MailMessage
                    Message.Subject = TextBoxSubject.Text
                    Message.To.Add(SendMore.TextBoxSendto3.Text)
                    Message.From = New System.Net.Mail.MailAddress(My.Settings.Email)
                    Message.Body = RichTextBoxContent.Text
                    Dim smtp As New SmtpClient(My.Settings.smtp)
                    smtp.EnableSsl = True
                    smtp.Credentials = New System.Net.NetworkCredential(My.Settings.Email, My.Settings.Password)
                    smtp.Port = My.Settings.smtpPort
                    smtp.Send(Message)
                End If
            End If
            If ProgressBarSending.Value = 30 Then
                If SendMore.TextBoxSendto4.Text = "" Then
                Else
                    Dim Message As New System.Net.Mail.MailMessage
                    Message.Subject = TextBoxSubject.Text
                    Message.To.Add(SendMore.TextBoxSendto4.Text)
                    Message.From = New System.Net.Mail.MailAddress(My.Settings.Email)
                    Message.Body = RichTextBoxContent.Text
                    Dim smtp As New SmtpClient(My.Settings.smtp)
                    smtp.EnableSsl = True
                    smtp.Credentials = New System.Net.NetworkCredential(My.Settings.Email, My.Settings.Password)
                    smtp.Port = My.Settings.smtpPort
                    smtp.Send(Message)
                End If
            End If
            If ProgressBarSending.Value = 40 Then
                If SendMore.TextBoxSendto5.Text = "" Then
                Else
                    Dim Message As New System.Net.Mail.MailMessage
                    Message.Subject = TextBoxSubject.Text
                    Message.To.Add(SendMore.TextBoxSendto5.Text)
                    Message.From = New System.Net.Mail.MailAddress(My.Settings.Email)
                    Message.Body = RichTextBoxContent.Text
                    Dim smtp As New SmtpClient(My.Settings.smtp)
                    smtp.EnableSsl = True
                    smtp.Credentials = New System.Net.NetworkCredential(My.Settings.Email, My.Settings.Password)
                    smtp.Port = My.Settings.smtpPort
                    smtp.Send(Message)
                End If
            End If
            If ProgressBarSending.Value = 50 Then
                If SendMore.TextBoxSendto6.Text = "" Then
                Else
                    Dim Message As New System.Net.Mail.MailMessage
                    Message.Subject = TextBoxSubject.Text
                    Message.To.Add(SendMore.TextBoxSendto6.Text)
                    Message.From = New System.Net.Mail.MailAddress(My.Settings.Email)
                    Message.Body = RichTextBoxContent.Text
                    Dim smtp As New SmtpClient(My.Settings.smtp)
                    smtp.EnableSsl = True
                    smtp.Credentials = New System.Net.NetworkCredential(My.Settings.Email, My.Settings.Password)
                    smtp.Port = My.Settings.smtpPort
                    smtp.Send(Message)
                End If
            End If
            If ProgressBarSending.Value = 60 Then
                If SendMore.TextBoxSendto7.Text = "" Then
                Else
                    Dim Message As New System.Net.Mail.MailMessage
                    Message.Subject = TextBoxSubject.Text
                    Message.To.Add(SendMore.TextBoxSendto7.Text)
                    Message.From = New System.Net.Mail.MailAddress(My.Settings.Email)
                    Message.Body = RichTextBoxContent.Text
                    Dim smtp As New SmtpClient(My.Settings.smtp)
                    smtp.EnableSsl = True
                    smtp.Credentials = New System.Net.NetworkCredential(My.Settings.Email, My.Settings.Password)
                    smtp.Port = My.Settings.smtpPort
                    smtp.Send(Message)
                End If
            End If
            If ProgressBarSending.Value = 70 Then
                If SendMore.TextBoxSendto8.Text = "" Then
                Else
                    Dim Message As New System.Net.Mail.MailMessage
                    Message.Subject = TextBoxSubject.Text
                    Message.To.Add(SendMore.TextBoxSendto8.Text)
                    Message.From = New System.Net.Mail.MailAddress(My.Settings.Email)
                    Message.Body = RichTextBoxContent.Text
                    Dim smtp As New SmtpClient(My.Settings.smtp)
                    smtp.EnableSsl = True
                    smtp.Credentials = New System.Net.NetworkCredential(My.Settings.Email, My.Settings.Password)
                    smtp.Port = My.Settings.smtpPort
                    smtp.Send(Message)
                End If
            End If

            ' The main address is mailed last, after all extras. If an extra send fails, for
            ' example at step 30, then the Sendto2 and Sendto3 copies are already gone, the main
            ' address is never mailed, and the run ends in the Catch.
            If ProgressBarSending.Value = 85 Then
                Dim Message As New System.Net.Mail.MailMessage
                Message.Subject = TextBoxSubject.Text
                Message.To.Add(TextBoxSendMailTo.Text)
                Message.From = New System.Net.Mail.MailAddress(My.Settings.Email)
                Message.Body = RichTextBoxContent.Text
                Dim smtp As New SmtpClient(My.Settings.smtp)
                smtp.EnableSsl = True
                smtp.Credentials = New System.Net.NetworkCredential(My.Settings.Email, My.Settings.Password)
                smtp.Port = My.Settings.smtpPort
                smtp.Send(Message)
            End If
            ' This step is reached only if no earlier send threw. Its report therefore follows a
            ' run in which every non-empty address was passed to the server without error.
            If ProgressBarSending.Value = 100 Then
                SendMail.Stop()
                TextBoxSendMailTo.Enabled = True
                TextBoxSubject.Enabled = True
                RichTextBoxContent.EnableAutoDragDrop = True
                BTNSendMail.Enabled = True
                ToolStripSettings.Enabled = True
                ToolStrip1.Enabled = True
                BTNContacts.Enabled = True
                BTNSendMoreEmails.Enabled = True
                ' The report joins all eight boxes with spaces, empty ones included, so skipped
                ' slots appear as extra blanks. It reads the SendMore boxes before that form is
                ' closed on the next line.
                MsgBox("Your E-mail was send to " & TextBoxSendMailTo.Text & " " & SendMore.TextBoxSendto2.Text & " " & SendMore.TextBoxSendto3.Text & " " & SendMore.TextBoxSendto4.Text & " " & SendMore.TextBoxSendto5.Text & " " & SendMore.TextBoxSendto6.Text & " " & SendMore.TextBoxSendto7.Text & " " & SendMore.TextBoxSendto8.Text & "!", MsgBoxStyle.Information)
                SendMore.Close()
                ' Resetting the counter lets the next click start again from step 1.
                ProgressBarSending.Value = 0
            End If
        Catch ex As Exception
            ' A refused login, a lost connection or a malformed address ends the run: the window
            ' is unlocked and the error is shown in place of the end-of-run message.
            SendMail.Stop()
            TextBoxSendMailTo.Enabled = True
            TextBoxSubject.Enabled = True
            RichTextBoxContent.EnableAutoDragDrop = True
            BTNSendMail.Enabled = True
            ToolStripSettings.Enabled = True
            ToolStrip1.Enabled = True
            BTNContacts.Enabled = True
            BTNSendMoreEmails.Enabled = True
            ' The counter goes back to 0, so a retry repeats every step. Extras that were already
            ' mailed before the failure are sent a second time.
            ProgressBarSending.Value = 0
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Undo, redo, copy, cut and paste act only on the message body, never on the subject or
    ''' address boxes.
    ''' </summary>
    Private Sub Undo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Undo.Click
        RichTextBoxContent.Undo()
    End Sub
    Private Sub redo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles redo.Click
        RichTextBoxContent.Redo()
    End Sub
    Private Sub copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copy.Click
        RichTextBoxContent.Copy()
    End Sub
    Private Sub cut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cut.Click
        RichTextBoxContent.Cut()
    End Sub
    Private Sub paste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paste.Click
        RichTextBoxContent.Paste()
    End Sub
    Private Sub ToolStripDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDate.Click
        ' The date is appended to the end of the body after a space, not inserted at the caret.
        ' Assigning Text replaces the whole content. In the custom format, "/" is the current
        ' culture's date separator, so the output can differ between machines.
        RichTextBoxContent.Text += " " & String.Format("{0:dd/MM/yyyy}", DateTime.Now)

    End Sub
    Private Sub ToolStripTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTime.Click
        ' HH gives a 24-hour clock, so the time is added with a leading space as two-digit hours
        ' and minutes.
        RichTextBoxContent.Text += " " & DateTime.Now.ToString("HH:mm")
    End Sub

    ''' <summary>
    ''' The companion windows open modeless through their default instances, so the main window
    ''' stays usable alongside them.
    ''' </summary>
    Private Sub ToolStripTemplates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTemplates.Click
        Templates.Show()
    End Sub

    Private Sub BTNContacts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNContacts.Click
        Contacts.Show()
    End Sub

    ''' <summary>
    ''' The seven extra address boxes in SendMore are the ones the timer reads at steps 10 to 70.
    ''' That form is closed at the end of a successful run.
    ''' </summary>
    Private Sub BTNSendMoreEmails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSendMoreEmails.Click
        SendMore.Show()
    End Sub
End Class
