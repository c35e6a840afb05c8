''' <summary>
''' Shows Form3 for the product picked in ListBox1, filling its labels with that product and the
''' saved UIN and loading the checkout page for it; Cancel just closes.
''' </summary>
Public Class Dialog1
    Dim Settings As New My.MySettings

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Form3.Label3.Text = ListBox1.Text
        Form3.Label7.Text = Settings.UIN
        Form3.WebBrowser1.Navigate("http://www.payments.example/business/checkout.html?item=" & ListBox1.Text)
        Form3.Show()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
