Imports System.IO

Public Class ActivateWindow

    ''' <summary>
    ''' Gives the form its dark background and the button its blue color when the form loads.
    ''' </summary>
    Private Sub ActivateWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        BackColor = Color.FromArgb(13, 21, 34)
        Activate_Button.BackColor = Color.FromArgb(22, 107, 227)
    End Sub

    Private Sub Activate_Button_Click(sender As Object, e As EventArgs) Handles Activate_Button.Click

        ' Both label texts are joined into one string, so an entered key is accepted if it appears
        ' anywhere in that combined text.
        Dim Productkeys As String = Productkeys_Lifetime_Label.Text & Productkeys_DalnoNex_Label.Text

        ' Any key of four characters or fewer, such as "ABCD", is rejected before the other checks
        ' run.
        If TextBox1.TextLength <= 4 Then
            MsgBox("Please enter a correct product key.")
            Exit Sub
        End If
        ' Activation is blocked while the main form's update label shows exactly this text.
        If Form1.Check_For_Updates_Label.Text = "New Update Available" Then
            MsgBox("A new update is avliable for LanvaNex. Please up date to the latest version before activating PRO.")
            Exit Sub
        End If
        If Productkeys.Contains(TextBox1.Text) Then
            MsgBox("Activated, LanvaNex will now restart.")
        Else
            MsgBox("Product key incorrect")
            Exit Sub
        End If
        ' The folder is created first so the StreamWriter can open the file; CreateDirectory does
        ' nothing if the folder already exists.
        Directory.CreateDirectory(globalvariables.localappdata + "\ValdaNix\LanvaNex\")
        Dim path = globalvariables.localappdata + "\ValdaNix\LanvaNex\" + "productkey.txt"
        ' StreamWriter replaces any earlier productkey.txt, and the Using block closes it before
        ' the restart.
        Using writer As StreamWriter = New StreamWriter(path)
            writer.WriteLine(TextBox1.Text)
        End Using
        Application.Restart()
    End Sub

    ''' <summary>
    ''' Opens the purchase page through explorer.exe.
    ''' </summary>
    Private Sub Activate_OpenSite_Label_Click(sender As Object, e As EventArgs) Handles Activate_OpenSite_Label.Click
        System.Diagnostics.Process.Start("explorer.exe", "https://vendor.example/downloads/pro-checkout/")
    End Sub

    Private Sub Activate_Contact_Us_Label_Click(sender As Object, e As EventArgs) Handles Activate_Contact_Us_Label.Click
        System.Diagnostics.Process.Start("explorer.exe", "https://vendor.example/contact-us/")
    End Sub

End Class
