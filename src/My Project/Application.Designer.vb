Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BusinessMessage_Pro.Form1
        End Sub
    End Class
End Namespace
