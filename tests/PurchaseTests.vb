''' <summary>
''' Drives purchases end to end: Buy opens Dialog1 from Form1, selects a product and clicks OK,
''' which shows Form3 on the checkout page. Land then fakes Form3's browser reaching a result page,
''' and each test checks the settings reloaded from disk and the text left in Dialog10. Success
''' applies the product; the cancel page, unlike other pages, closes Form3 and saves nothing.
''' </summary>
Public Class PurchaseTests
    Inherits FormsTest

    ''' <summary>
    ''' Result pages are this prefix plus a page name, the same folder as the checkout page Dialog1
    ''' opens.
    ''' </summary>
    Const Pages = "http://www.payments.example/business/"

    'Opens Dialog1 from Form1 and pays for a product there with OK.
    Private Shared Function Buy(product As String) As Form3
        My.MyProject.Forms.Form1.Show()
        My.MyProject.Forms.Form1.Button1.PerformClick()
        Dim d = My.MyProject.Forms.Dialog1
        d.ListBox1.SelectedItem = product
        d.OK_Button.PerformClick()
        Return My.MyProject.Forms.Form3
    End Function

    <Fact>
    Public Sub PaidTextsPlanIsApplied()
        ' Dialog1 is taken before buying so the test can check it gets disposed once Form3 lands
        ' on success.
        Dim d = My.MyProject.Forms.Dialog1
        Dim f = Buy("100 Texts/One Time")
        Assert.True(f.Visible)
        Land(f, Pages & "paymentsuccess.html")
        Assert.Equal("100", New My.MySettings().SMSremaining)
        Assert.Equal("100 Texts for $1.99", My.MyProject.Forms.Dialog10.Label3.Text)
        Assert.Equal("Your plan has been applied.", My.MyProject.Forms.Dialog10.Label4.Text)
        Assert.True(f.IsDisposed)
        Assert.True(d.IsDisposed)
    End Sub

    <Fact>
    Public Sub PaidProEditionIsSetUp()
        Land(Buy("buy"), Pages & "paymentsuccess.html")
        Dim s As New My.MySettings
        Assert.Equal({"800", "pro", "true"}, {s.SMSremaining, s.edition, s.setup})
        Assert.True(My.MyProject.Forms.Form1.Visible)
        Assert.Equal("You're setup and now have 800 texts.", My.MyProject.Forms.Dialog10.Label4.Text)
    End Sub

    <Fact>
    Public Sub CancelledOrOtherPagesApplyNothing()
        Dim f = Buy("buy")
        Land(f, Pages & "checkout.html")
        Assert.False(f.IsDisposed)
        Land(f, Pages & "paymentcancelled.html")
        Assert.Equal("setup cancel", f.Label3.Text)
        Assert.True(f.IsDisposed)
        Dim s As New My.MySettings
        Assert.Equal({"0", "", "false"}, {s.SMSremaining, s.edition, s.setup})
    End Sub

    <Fact>
    Public Sub PaidPhoneNumberMailsTheActivationRequest()
        Dim s As New My.MySettings
        s.UIN = "UIN-4711"
        s.Save()
        Land(Buy("Texting Phone Number"), Pages & "paymentsuccess.html")
        ' MAILBOX names a mail folder, and exactly one message must have arrived in its new
        ' subfolder.
        Dim mail = IO.File.ReadAllText(Assert.Single(IO.Directory.GetFiles(Environment.GetEnvironmentVariable("MAILBOX") & "/new")))
        Assert.Contains("Subject: Telephone Activation Request", mail)
        Assert.Contains("From: registration@messaging.example", mail)
        Assert.Contains("To: registration@messaging.example", mail)
        ' The body after the first blank line, once trimmed, must be exactly the saved UIN.
        Assert.Equal("UIN-4711", mail.Substring(mail.IndexOf(vbLf & vbLf)).Trim())
        s = New My.MySettings
        Assert.Equal({"true", "false"}, {s.PhoneNumberBuy, s.PhoneNumberActivated})
        Assert.Equal("Your number will be activated in the next 24 hours.", My.MyProject.Forms.Dialog10.Label4.Text)
    End Sub
End Class
