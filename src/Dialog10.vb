''' <summary>
''' Closes the dialog when OK is clicked, its only handler.
''' </summary>
Public Class Dialog10

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
