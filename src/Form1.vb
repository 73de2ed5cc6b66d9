Imports System.Net

''' <summary>
''' The update label compares the version text at the shared update address with the running
''' assembly's version, and the button opens the activation window.
''' </summary>
Public Class Form1

    Private Sub Check_For_Updates_Label_Click(sender As Object, e As EventArgs) Handles Check_For_Updates_Label.Click

        ' Trim drops a trailing newline; text that is not a version makes the constructor throw.
        Dim Latest As New Version(New WebClient().DownloadString(globalvariables.updateurl).Trim())
        If Latest > My.Application.Info.Version Then
            Check_For_Updates_Label.Text = "New Update Available"
        Else
            Check_For_Updates_Label.Text = "LanvaNex is up to date"
        End If
    End Sub

    Private Sub Activate_PRO_Button_Click(sender As Object, e As EventArgs) Handles Activate_PRO_Button.Click
        ActivateWindow.Show()
    End Sub

End Class
