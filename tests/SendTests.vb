''' <summary>
''' Sends through the SMTP stand-in that the test command starts: its folder and port come in
''' SMTP_STAND_IN_FOLDER and SMTP_STAND_IN_PORT, and it takes the account me@localhost, secret.
''' </summary>
Public Class SendTests
    Inherits FormsTest

    ''' <summary>
    ''' Folder where each delivered message lands as a file, read by Delivered.
    ''' </summary>
    Private ReadOnly Folder As String = Environment.GetEnvironmentVariable("SMTP_STAND_IN_FOLDER")

    ''' <summary>
    ''' Runs after FormsTest's constructor, so every send test starts with this account, subject and
    ''' body.
    ''' </summary>
    Public Sub New()
        MySettings.Default.Email = "me@localhost"
        MySettings.Default.Password = "secret"
        MySettings.Default.smtp = "localhost"
        MySettings.Default.smtpPort = Environment.GetEnvironmentVariable("SMTP_STAND_IN_PORT")
        Main.TextBoxSubject.Text = "Lunch"
        Main.RichTextBoxContent.Text = "At noon?"
    End Sub

    ''' <summary>
    ''' Returns the file contents sorted by file name; tests index the new deliveries in that order.
    ''' </summary>
    Private Function Delivered() As String()
        Return Directory.GetFiles(Folder).OrderBy(Function(name) name).Select(Function(name) File.ReadAllText(name)).ToArray()
    End Function

    <Fact>
    Public Sub SendDeliversToTheExtraAddressesThenTheMainOne()
        ' The folder keeps earlier tests' files, so only files beyond this count belong to this
        ' test.
        Dim before = Delivered().Length
        Main.TextBoxSendMailTo.Text = "main@localhost"
        Main.BTNSendMoreEmails.PerformClick()
        MyProject.Forms.SendMore.TextBoxSendto3.Text = "three@localhost"
        MyProject.Forms.SendMore.TextBoxSendto6.Text = "six@localhost"
        MyProject.Forms.SendMore.BTNApply.PerformClick()

        Dim shown = MessagesShownBy(
            Sub()
                Main.BTNSendMail.PerformClick()
                ' The button turns off at once, so the send carries on while this loop pumps
                ' messages until SendMail is disabled.
                Assert.False(Main.BTNSendMail.Enabled)
                Do While Main.SendMail.Enabled
                    Application.DoEvents()
                Loop
            End Sub)

        Dim mails = Delivered().Skip(before).ToArray()
        ' Three mails are expected: the two extra addresses in box order, then the main address
        ' last.
        Assert.Equal(3, mails.Length)
        Assert.Contains("To: three@localhost", mails(0))
        Assert.Contains("To: six@localhost", mails(1))
        Assert.Contains("To: main@localhost", mails(2))
        Assert.All(mails, Sub(mail) Assert.Contains("Subject: Lunch", mail))
        Assert.All(mails, Sub(mail) Assert.EndsWith("At noon?" & vbCrLf, mail))
        ' One confirmation box lists the main address first, then the extra addresses.
        Assert.StartsWith("Your E-mail was send to main@localhost  three@localhost", Assert.Single(shown))
        Assert.True(Main.BTNSendMail.Enabled AndAlso Main.TextBoxSubject.Enabled AndAlso Main.ToolStrip1.Enabled)
        Assert.Equal(0, Main.ProgressBarSending.Value)
    End Sub

    <Fact>
    Public Sub SendWithARefusedLoginShowsTheErrorAndUnlocksTheWindow()
        Dim before = Delivered().Length
        ' This changes only the in-memory password that the constructor set, so this send's login
        ' is refused.
        MySettings.Default.Password = "wrong"
        Main.TextBoxSendMailTo.Text = "main@localhost"

        Dim shown = MessagesShownBy(
            Sub()
                Main.BTNSendMail.PerformClick()
                Do While Main.SendMail.Enabled
                    Application.DoEvents()
                Loop
            End Sub)

        Assert.Contains("535", Assert.Single(shown))
        ' Nothing is delivered, yet the window unlocks and the progress bar resets just as after a
        ' successful send.
        Assert.Equal(before, Delivered().Length)
        Assert.True(Main.BTNSendMail.Enabled AndAlso Main.TextBoxSubject.Enabled AndAlso Main.ToolStrip1.Enabled)
        Assert.Equal(0, Main.ProgressBarSending.Value)
    End Sub

    <Fact>
    Public Sub SendWithNoAddressWarnsAndSendsNothing()
        Dim before = Delivered().Length
        ' With no address the click only warns: SendMail is never enabled and the send button
        ' stays usable.
        Main.TextBoxSendMailTo.Text = ""

        Dim shown = MessagesShownBy(Sub() Main.BTNSendMail.PerformClick())

        Assert.Equal({"Please put a destination in!"}, shown)
        Assert.False(Main.SendMail.Enabled)
        Assert.True(Main.BTNSendMail.Enabled)
        Assert.Equal(before, Delivered().Length)
    End Sub
End Class
