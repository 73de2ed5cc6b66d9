Public Class Form1

    Private Sub Activate_PRO_Button_Click(sender As Object, e As EventArgs) Handles Activate_PRO_Button.Click
        ActivateWindow.Show()
    End Sub

End Class
