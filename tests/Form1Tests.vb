<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from the default settings that FormsTest saves before it, and shows the default
''' Form1 instance.
''' </summary>
Public Class Form1Tests
    Inherits FormsTest

    <Fact>
    Public Sub NewMessageLinkClearsTheMessage()
        Dim f = My.MyProject.Forms.Form1
        f.Show()
        f.TextBox9.Text = "Hello"
        f.TextBox13.Text = "5550100"
        f.Label14.Text = "Send this text to 5550100"
        ' LinkLabel3 cannot be clicked from outside, so its protected OnLinkClicked is called with
        ' the label's first link.
        Raise(f.LinkLabel3, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel3.Links(0)))
        Assert.Equal("", f.TextBox9.Text)
        Assert.Equal("", f.TextBox13.Text)
        ' The phone number is dropped from the label, leaving only its leading words.
        Assert.Equal("Send this text to", f.Label14.Text)
        Assert.Same(f.TextBox9, f.ActiveControl)
    End Sub

    <Fact>
    Public Sub Label28SavesFiftyTexts()
        Dim f = My.MyProject.Forms.Form1
        f.Show()
        Raise(f.Label28, "OnClick", EventArgs.Empty)
        ' A fresh settings object reads the stored value, so this proves the click saved the count
        ' rather than just setting it.
        Assert.Equal("50", New My.MySettings().SMSremaining)
    End Sub

    <Fact>
    Public Sub Button10HidesPanel5()
        Dim f = My.MyProject.Forms.Form1
        f.Show()
        f.Button10.PerformClick()
        Assert.False(f.Panel5.Visible)
    End Sub
End Class
