''' <summary>
''' Drives the program's windows through their own buttons and menu items, each test on the fresh
''' main form that FormsTest shows. It checks the start-up form, then round trips through MySettings
''' for settings, contacts and templates. It also covers the extra addresses window, the editing
''' buttons and the date and time buttons. Round trips call Reload after the save button, so only
''' values the window actually persisted can pass. Tests run one at a time because they share
''' default form instances and the user settings file.
''' </summary>
Public Class JobsTests
    Inherits FormsTest

    ''' <summary>The way into the protected start of the program's own application class.</summary>
    Private Class StartedApplication
        Inherits MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected, so this subclass calls it and returns the MainForm it
        ''' set, without starting the application's message loop.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesForm1WithItsResources()
        ' IsType returns the form already cast, so the resource checks can reach Form1's controls.
        Dim form = Assert.IsType(Of Mail_It.Form1)(New StartedApplication().CreateMainForm())
        Assert.Equal("Mail It", form.Text)
        Assert.NotNull(form.Icon)
        Assert.NotNull(form.Undo.Image)
        Assert.NotNull(form.BTNSendMoreEmails.BackgroundImage)
    End Sub

    <Fact>
    Public Sub SettingsShowsTheSavedAccountAndSavesTheBoxes()
        ' Saved first, so the window shows values from disk rather than leftovers from another
        ' test.
        MySettings.Default.Email = "old@localhost"
        MySettings.Default.Password = "old"
        MySettings.Default.smtp = "old.localhost"
        MySettings.Default.smtpPort = "25"
        MySettings.Default.Save()
        Main.ToolStripSettings.PerformClick()
        Dim window = MyProject.Forms.Settings
        Assert.Equal({"old@localhost", "old", "old.localhost", "25"},
                     {window.TextBoxEmailAdress.Text, window.TextBoxPassword.Text, window.TextBoxSMTP.Text, window.TextBoxSMTP_PORT.Text})

        window.TextBoxEmailAdress.Text = "me@localhost"
        window.TextBoxPassword.Text = "secret"
        window.TextBoxSMTP.Text = "localhost"
        window.TextBoxSMTP_PORT.Text = "2525"
        window.BTNSettingsSave.PerformClick()
        ' Reload drops the in-memory values, so these asserts see only what the save button wrote.
        MySettings.Default.Reload()
        Assert.Equal({"me@localhost", "secret", "localhost", "2525"},
                     {MySettings.Default.Email, MySettings.Default.Password, MySettings.Default.smtp, MySettings.Default.smtpPort})
        ' Every user.config under local application data is scanned. The password text must appear
        ' in none of them as an element value, and the address must appear in at least one.
        Dim saved = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", SearchOption.AllDirectories)
        Assert.All(saved, Sub(file) Assert.DoesNotContain(">secret<", IO.File.ReadAllText(file)))
        Assert.Contains(saved, Function(file) IO.File.ReadAllText(file).Contains(">me@localhost<"))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Main.ToolStripAbout.PerformClick()
        Assert.True(MyProject.Forms.About.Visible)
        Assert.Equal("1.2", MyProject.Forms.About.Label2.Text)
    End Sub

    <Fact>
    Public Sub ContactsShowsAndSavesTheContacts()
        ' Set only in memory; the window is expected to read it from MySettings.Default when it
        ' opens.
        MySettings.Default.Contacts = "Ann <ann@localhost>"
        Main.BTNContacts.PerformClick()
        Dim window = MyProject.Forms.Contacts
        Assert.Equal("Ann <ann@localhost>", window.RichtextboxContacts.Text)

        window.RichtextboxContacts.Text = "Bob <bob@localhost>"
        window.BTNSave.PerformClick()
        MySettings.Default.Reload()
        Assert.Equal("Bob <bob@localhost>", MySettings.Default.Contacts)
    End Sub

    ''' <summary>
    ''' Apply must hide the window rather than close it, so the default instance stays the same
    ''' object and keeps the typed addresses that sending reads later.
    ''' </summary>
    <Fact>
    Public Sub MoreEmailsKeepsTheAddressesAfterApply()
        Main.BTNSendMoreEmails.PerformClick()
        Dim window = MyProject.Forms.SendMore
        Assert.True(window.Visible)
        window.TextBoxSendto2.Text = "two@localhost"
        window.TextBoxSendto8.Text = "eight@localhost"
        window.BTNApply.PerformClick()

        Assert.False(window.Visible)
        Assert.Same(window, MyProject.Forms.SendMore)
        Assert.Equal("two@localhost", MyProject.Forms.SendMore.TextBoxSendto2.Text)
        Assert.Equal("eight@localhost", MyProject.Forms.SendMore.TextBoxSendto8.Text)
    End Sub

    <Fact>
    Public Sub EditingButtonsActOnTheBody()
        Dim body = Main.RichTextBoxContent
        body.Text = "Hello"
        ' The caret goes after "Hello" so inserting " world" is one step that Undo removes and
        ' redo restores.
        body.Select(5, 0)
        body.SelectedText = " world"
        Main.Undo.PerformClick()
        Assert.Equal("Hello", body.Text)
        Main.redo.PerformClick()
        Assert.Equal("Hello world", body.Text)

        body.Select(0, 5)
        Main.copy.PerformClick()
        body.Select(body.TextLength, 0)
        Main.paste.PerformClick()
        Assert.Equal("Hello worldHello", body.Text)
        ' Cutting the first six characters, "Hello ", leaves "worldHello". Pasting at the end then
        ' gives "worldHelloHello " with the trailing space, because the cut replaced the earlier
        ' copy.
        body.Select(0, 6)
        Main.cut.PerformClick()
        Assert.Equal("worldHello", body.Text)
        body.Select(body.TextLength, 0)
        Main.paste.PerformClick()
        Assert.Equal("worldHelloHello ", body.Text)
    End Sub

    <Fact>
    Public Sub DateAndTimeButtonsAppendToTheBody()
        Main.RichTextBoxContent.Text = "Sent on"
        Main.ToolStripDate.PerformClick()
        ' The date button adds a space and the date as day/month/year.
        Assert.Equal("Sent on " & Date.Now.ToString("dd/MM/yyyy"), Main.RichTextBoxContent.Text)
        Main.ToolStripTime.PerformClick()
        ' The time button adds a space and a 24-hour hours:minutes time. The date is matched
        ' loosely in case the day changes between the clicks.
        Assert.Matches("^Sent on \S+ ([01][0-9]|2[0-3]):[0-5][0-9]$", Main.RichTextBoxContent.Text)
    End Sub

    <Fact>
    Public Sub TemplatesAreSavedAndFillTheBody()
        MySettings.Default.Template2 = "Dear Ann,"
        Main.ToolStripTemplates.PerformClick()
        Dim window = MyProject.Forms.Templates
        Assert.Equal("Dear Ann,", window.RichTextBoxTemplate2.Text)

        window.RichTextBoxTemplate5.Text = "Kind regards"
        window.BTNSave.PerformClick()
        ' Template2 still reads back because save rewrites all five boxes, and the window had
        ' loaded this value.
        MySettings.Default.Reload()
        Assert.Equal("Kind regards", MySettings.Default.Template5)
        Assert.Equal("Dear Ann,", MySettings.Default.Template2)

        window.BTNUseTemplate5.PerformClick()
        Assert.Equal("Kind regards", Main.RichTextBoxContent.Text)
    End Sub
End Class
