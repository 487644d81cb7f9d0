Imports netDumbster.smtp

''' <summary>The Help menu's jobs: Email Support through the SMTP server here, and About.</summary>
Public Class HelpTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance has its own Form1 from NewForm1.
    ''' </summary>
    Private ReadOnly form As Ecalcv13.Form1 = NewForm1()

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copies the open forms to a list first, because closing a form removes it from
        ' Application.OpenForms; this closes any Contact or About window a test left open before
        ' its owner is disposed.
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
        form.Dispose()
    End Sub

    <Fact>
    Public Sub EmailSupportSendsTheMessageToSupportThroughTheSmtpServerHere()
        ' SimpleSmtpServer listens on port 25 of this machine, where Contact sends its mail, and
        ' records what arrives; Using stops it after the test.
        Using server As SimpleSmtpServer = SimpleSmtpServer.Start(25)
            form.EmailSupportToolStripMenuItem.PerformClick()
            Dim contact As Ecalcv13.Contact = Application.OpenForms.OfType(Of Ecalcv13.Contact)().Single()
            Dim find As Func(Of String, Control) = Function(name) contact.Controls.Find(name, True).Single()
            find("txtFrom").Text = "buyer@example.com"
            find("txtMessage").Text = "How is the store fee worked out?"
            Assert.Equal({"Email Sent Successfully"}, Answering(Sub() CType(find("btnSend"), Button).PerformClick()))
            Dim mail As SmtpMessage = server.ReceivedEmail.Single()
            Assert.Equal("buyer@example.com", mail.FromAddress.Address)
            Assert.Equal("support@product-site.example", mail.ToAddresses.Single().Address)
            Assert.Equal(contact.CyteVelEmail1.Subject, mail.Subject)
            Assert.Contains("Fee Calculator", mail.Subject)
            Assert.Equal("How is the store fee worked out?", mail.MessageParts(0).BodyData.Trim())
            ' Joining the two texts checks in one assertion that both boxes were cleared after
            ' sending.
            Assert.Equal("", find("txtFrom").Text & find("txtMessage").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheTitleAndVersionAndOKClosesIt()
        ' The product name and version come from the assembly's title and version, which
        ' AboutBox1_Load reads.
        form.AboutToolStripMenuItem1.PerformClick()
        Dim about As Ecalcv13.AboutBox1 = Application.OpenForms.OfType(Of Ecalcv13.AboutBox1)().Single()
        Assert.Equal("Ebay and PayPal Fee Calculator", about.LabelProductName.Text)
        Assert.Equal("Version 2.0.0.0", about.LabelVersion.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub
End Class
