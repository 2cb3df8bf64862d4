''' <summary>
''' Sends mail through EmailForm to a local SMTP server and reads that server's log to see what
''' arrived, and hands a message to Outlook, whose Display writes it to outlook.log. Received polls
''' the log every 200 ms for up to 10 seconds, so a late delivery is still found. Unique file and
''' sender names keep matches from earlier runs sharing the log out of the result.
''' </summary>
Public Class MailTests
    ' What the local mail server (aiosmtpd) printed of the messages it received.
    Private Shared Function Received(text As String) As Boolean
        Dim log = If(Environment.GetEnvironmentVariable("MAIL_LOG"), "/tmp/mail.log")
        Dim deadline = Now.AddSeconds(10)
        Do Until File.ReadAllText(log).Contains(text) Or Now > deadline
            Threading.Thread.Sleep(200)
        Loop
        Return File.ReadAllText(log).Contains(text)
    End Function

    <Fact>
    Sub SmtpDeliversWithAnAttachment()
        Started()
        Dim order = Path.Combine(Root, "order" & Guid.NewGuid().ToString("N") & ".txt")
        File.WriteAllText(order, "two boxes")
        ' The order file's name carries a fresh GUID, so finding it in the shared log shows this
        ' send delivered it.
        Assert.Equal(EmailForm.EmailModError.None, EmailForm.SendSMTPEmail("localhost", "<html>hello</html>", "office@sample.example", "info@vendor.example", "Order", order))
        Assert.True(Received(Path.GetFileName(order)))
        Assert.Equal(EmailForm.EmailModError.OtherError, EmailForm.SendSMTPEmail("", "<html>hello</html>", "office@sample.example", "info@vendor.example", "Order"))
        ' This server offers no encryption, so a stored login is not sent to it.
        pinSetup0.smtpUser0 = "office"
        pinSetup0.smtpPassword0 = "secret"
        Assert.Equal(EmailForm.EmailModError.OtherError, EmailForm.SendSMTPEmail("localhost", "<html>hello</html>", "office@sample.example", "info@vendor.example", "Order"))
    End Sub

    <Fact>
    Sub VendorEmailUsesTheSavedSettings()
        Started()
        Dim mail = Global.mainmenu.My.MyProject.Forms.EmailForm
        Dim sender = "me" & Guid.NewGuid().ToString("N").Substring(0, 8) & "@sample.example"
        mail.HostnameTxt.Text = "127.0.0.1"
        mail.FromTxt.Text = sender
        Run(mail, "SaveSettingsbut_Click")
        Run(mail, "credOkBut_Click")
        ' Cleared so the check after EmailCust shows the host was taken back from the saved
        ' settings.
        pinSetup0.EmailSMTP0 = ""
        Dim user As New Timer With {.Interval = 500, .Enabled = True}
        ' A timer plays the user, pressing Send every 500 ms once the form is visible while
        ' EmailCust runs.
        AddHandler user.Tick, Sub() If mail.Visible Then Run(mail, "SendMessageBut_Click")
        message = " "
        EmailCust()
        user.Dispose()
        Assert.Equal("127.0.0.1", Trim(pinSetup0.EmailSMTP0))
        Assert.True(Received("From: " & sender))
        Assert.True(Received("Mail From Sample Company"))
        ' =3D is the quoted-printable form of =, so the body arrives quoted-printable and holds
        ' "Serial No. = TRIAL".
        Assert.True(Received("Serial No. =3D TRIAL"))
    End Sub

    <Fact>
    Sub OutlookIsHandedTheMessageAndItsAttachments()
        Started()
        Dim mail = Global.mainmenu.My.MyProject.Forms.EmailForm
        mail.ToTxt.Text = "info@vendor.example"
        mail.SubjectTxt.Text = "Order"
        mail.MessageTxt.Text = "Two boxes please"
        mail.Attachments = {Path.Combine(Company, "lhead2.fil")}
        Run(mail, "outlookbut_Click")
        Dim log = File.ReadAllText("outlook.log")
        Assert.Contains("To: info@vendor.example", log)
        Assert.Contains("Subject: Order", log)
        ' The given attachment is followed by ..\Company1\white.jpg, and the message text is
        ' wrapped in html with a <BR> after it.
        Assert.Contains("lhead2.fil; ..\Company1\white.jpg", log)
        Assert.Contains("<html>Two boxes please<BR>", log)
    End Sub
End Class
