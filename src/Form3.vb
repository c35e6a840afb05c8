Imports System.Net.Mail
Public Class Form3
    ''' <summary>
    ''' Separate settings instance. Each purchase branch below saves it straight away, so the credit
    ''' is kept even though the form then closes.
    ''' </summary>
    Dim Settings As New My.MySettings

    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Runs after every page load in the embedded browser. It fills and submits the first form,
    ''' then reads the resulting URL. On the success page it credits the plan named in Label3, and
    ''' on the cancel page it marks Label3 and closes.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        'enter uin
        If Label6.Text = "1" Then
            ' When Label6 reads "1", the os0 field gets Label7's text instead of the saved UIN.
            ' Any failure, such as a page without an os0 element, is swallowed so the checks below
            ' still run.
            Try
                WebBrowser1.Document.GetElementById("os0").InnerText = Label7.Text
                WebBrowser1.Document.Forms(0).InvokeMember("submit")

            Catch ex As Exception
            End Try
        Else
            Try
                WebBrowser1.Document.GetElementById("os0").InnerText = Settings.UIN
                WebBrowser1.Document.Forms(0).InvokeMember("submit")

            Catch ex As Exception
            End Try
        End If

        ' Get the current url
        Label2.Text = WebBrowser1.Url.ToString

        'payment success now
        If Label2.Text = "http://www.payments.example/business/paymentsuccess.html" Then
            ' Hides the close box once payment succeeds. The check at the end of this method may
            ' turn it back on.
            ControlBox = False
            If Label3.Text = "50 Texts/One Time" Then
                ' Val turns the sum back into a number. With the count stored as "120", adding 50
                ' gives 170, which is written back and saved.
                Settings.SMSremaining = Val(Settings.SMSremaining + 50)
                Settings.Save()
                Dialog10.Show()
                Dialog1.Close()
                Dialog10.Label3.Text = "50 Texts for $0.99"
                Dialog10.Label4.Text = "Your plan has been applied."
                Me.Close()

            ElseIf Label3.Text = "buy" Then
                ' The "buy" plan grants 800 texts, marks the edition as pro and setup as done,
                ' then shows Form1 with the confirmation dialog.
                Settings.SMSremaining = Val(Settings.SMSremaining + 800)
                Settings.edition = "pro"
                Settings.setup = "true"
                Settings.Save()
                Dialog1.Close()
                Me.Hide()
                Form1.Show()
                Dialog10.Show()
                Dialog10.Label3.Text = "BusinessMessage Pro w/ 800 free texts"
                Dialog10.Label4.Text = "You're setup and now have 800 texts."
                Me.Close()
            ElseIf Label3.Text = "100 Texts/One Time" Then
                Settings.SMSremaining = Val(Settings.SMSremaining + 100)
                Settings.Save()
                Dialog10.Show()
                Dialog1.Close()
                Dialog10.Label3.Text = "100 Texts for $1.99"
                Dialog10.Label4.Text = "Your plan has been applied."
                Me.Close()
            ElseIf Label3.Text = "200 Texts/One Time" Then
                Settings.SMSremaining = Val(Settings.SMSremaining + 200)
                Settings.Save()
                Dialog10.Show()
                Dialog1.Close()
                Dialog10.Label3.Text = "200 Texts for $3.99"
                Dialog10.Label4.Text = "Your plan has been applied."
                Me.Close()
            ElseIf Label3.Text = "400 Texts/One Time" Then
                Settings.SMSremaining = Val(Settings.SMSremaining + 400)
                Settings.Save()
                Dialog10.Show()
                Dialog1.Close()
                Dialog10.Label3.Text = "400 texts for $7.99"
                Dialog10.Label4.Text = "Your plan has been applied."
                Me.Close()
            ElseIf Label3.Text = "800 Texts/One Time" Then
                Settings.SMSremaining = Val(Settings.SMSremaining + 800)
                Settings.Save()
                Dialog10.Show()
                Dialog1.Close()
                Dialog10.Label3.Text = "800 Texts for $14.99"
                Dialog10.Label4.Text = "Your plan has been applied."
                Me.Close()

            ElseIf Label3.Text = "Texting Phone Number" Then
                ' For a phone-number purchase, Label7's text is mailed over SMTP with SSL on port
                ' 587. If Send throws, the flags below are not saved and the exception leaves this
                ' handler.
                Dim SmtpServer As New SmtpClient("smtp.gmail.com", "587")
                Dim mail As MailMessage
                mail = New MailMessage("registration@messaging.example", "registration@messaging.example", "Telephone Activation Request", Label7.Text)
                SmtpServer.EnableSsl = True
                SmtpServer.Credentials = New System.Net.NetworkCredential("registration@messaging.example", "YOUR_SMTP_PASSWORD")
                SmtpServer.Send(mail)

                ' Activation is left false here. Nothing in this handler sets it to true.
                Settings.PhoneNumberBuy = "true"
                Settings.PhoneNumberActivated = "false"
                Settings.Save()
                Dialog10.Show()
                Dialog10.Label3.Text = "Texting Phone Number / Year"
                Dialog10.Label4.Text = "Your number will be activated in the next 24 hours."
                Me.Close()
            End If
        Else


        End If

        ' On the cancel page, Label3 is replaced so its earlier plan text no longer matches any
        ' credit branch, and then the form closes.
        If Label2.Text = "http://www.payments.example/business/paymentcancelled.html" Then
            Label3.Text = "setup cancel"
            Me.Close()
        Else


        End If

        ' Runs on every load. The close box is shown unless the page text contains the
        ' order-thanks phrase, and any failure reading DocumentText is ignored.
        Try
            If WebBrowser1.DocumentText.Contains("Thanks for your order") Then
                ControlBox = False
            Else
                ControlBox = True
            End If

        Catch ex As Exception

        End Try

    End Sub
    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        ' Loading the success URL directly makes DocumentCompleted take its crediting branch for
        ' whatever plan Label3 names.
        WebBrowser1.Navigate("http://www.payments.example/business/paymentsuccess.html")
    End Sub

    Private Sub Form3_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub
End Class
