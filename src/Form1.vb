Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Own instance of the application settings; changes reach disk only when Save is called, as in
    ''' Label28_Click.
    ''' </summary>
    Private Settings As New My.MySettings
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label

    ''' <summary>
    ''' Resets the compose area by clearing both text boxes and restoring the recipient prompt, then
    ''' puts the caret in TextBox9.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        TextBox9.Text = ""
        Label14.Text = "Send this text to"
        TextBox13.Text = ""
        TextBox9.Select()
    End Sub
    ''' <summary>
    ''' Sets the remaining-text count to 50 whatever its current value, and saves it at once.
    ''' </summary>
    Private Sub Label28_Click(sender As System.Object, e As System.EventArgs) Handles Label28.Click
        Settings.SMSremaining = "50"
        Settings.Save()
    End Sub
    Private Sub TextBox1_TextChanged_1(sender As System.Object, e As System.EventArgs)

    End Sub
    Private Sub Button10_Click_1(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Panel5.Hide()
    End Sub

    ''' <summary>
    ''' Shows Dialog1 without blocking, so Form1 stays usable. Form3 closes this same default
    ''' instance after a purchase.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dialog1.Show()
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

End Class
