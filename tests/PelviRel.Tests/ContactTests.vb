Public Class ContactTests
    <Fact>
    Sub SendMailDeliversTheBoxTextAndTheButtonReadsSent()
        ' tests/run starts the stand-in mail server (stubs/smtp_server.py) with this maildir.
        Dim received = Path.Combine(Environment.GetEnvironmentVariable("MAILDIR"), "new")
        PelviRel.My.MySettings.Default("SmtpHost") = "localhost"
        Dim menu = OpenMenu()
        ' The menu's Load turns the checks off: back on, a control touched off its own thread throws.
        Control.CheckForIllegalCrossThreadCalls = True
        Raise(menu.PictureBoxContact, "OnClick", EventArgs.Empty)
        menu.RichTextBoxMail.Text &= "Hello from the tests"

        ' SendMail shows a message box when the send fails: on a background thread, that ends in a
        ' failed wait here instead of a run that never ends. The wait keeps taking this thread's
        ' messages, which carry SendMail's work on the controls.
        Dim send As New Threading.Thread(AddressOf menu.SendMail) With {.IsBackground = True}
        send.Start()
        Dim deadline = Now.AddSeconds(30)
        While send.IsAlive AndAlso Now < deadline
            Application.DoEvents()
        End While
        Assert.False(send.IsAlive, "the send failed")
        Assert.Equal("Sent!", menu.ButtonSend.Text)

        Dim mail = File.ReadAllText(Directory.GetFiles(received).Single())
        Dim blankLine = mail.IndexOf(vbLf & vbLf)
        Dim headers = mail.Substring(0, blankLine).Split(ControlChars.Lf)
        Assert.Contains("From: forceful4_contact@mail.example", headers)
        Assert.Contains("To: games@studio.example", headers)
        Assert.Contains("Subject: User Contact", headers)
        Assert.Equal(menu.RichTextBoxMail.Text, mail.Substring(blankLine + 2).TrimEnd(ControlChars.Lf))
        menu.Close()
    End Sub
End Class
