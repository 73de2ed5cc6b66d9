Imports System.IO
Imports System.Reflection

''' <summary>
''' UI tests that drive the shared default forms through simulated clicks, read modal message boxes
''' from a timer, and point the update address and explorer launches at temporary files and stubs.
''' </summary>
Public Class LanvaNexTests

    ' The windows as the program joins them: Form1 is the one it starts, ActivateWindow the one Form1's button opens.
    Private Shared ReadOnly Main As Form1 = My.MyProject.Forms.Form1

    ''' <summary>
    ''' Every test shares the default form instances, so the activation window returned is the one
    ''' Form1's button showed.
    ''' </summary>
    Private Shared Function OpenActivateWindow() As ActivateWindow
        Main.Show()
        Click(Main.Activate_PRO_Button)
        Return My.MyProject.Forms.ActivateWindow
    End Function

    Private Shared Sub Click(control As Control)
        ' OnClick is protected, so reflection raises Click without user input, which runs the
        ' Handles methods.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ' Enters the key, clicks Activate and returns the text of the message box it opens, closing that box.
    Private Shared Function KeyMessage(window As ActivateWindow, key As String) As String
        Dim Text As String = Nothing
        ' The modal box blocks the Activate click until it closes; this timer ticks inside the
        ' box's message loop, reads its private text field and closes it, so the click can return.
        Dim Timer As New Timer With {.Interval = 100}
        AddHandler Timer.Tick, Sub()
                                   For Each Box As Form In Application.OpenForms
                                       If Box.GetType().Name = "MessageBoxForm" Then
                                           Text = Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)
                                           Box.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        window.TextBox1.Text = key
        Timer.Start()
        Click(window.Activate_Button)
        ' If no box opened, the click returned at once and Text stays Nothing.
        Timer.Dispose()
        Return Text
    End Function

    <Fact>
    Public Sub Activation_refuses_short_and_unknown_keys()
        Dim Window = OpenActivateWindow()
        Assert.True(Window.Visible)
        Assert.Equal("Please enter a correct product key.", KeyMessage(Window, "abcd"))
        Assert.Equal("Product key incorrect", KeyMessage(Window, "abcde"))
        ' Refused keys must leave no saved key file behind.
        Assert.False(File.Exists(globalvariables.localappdata + "\ValdaNix\LanvaNex\productkey.txt"))
    End Sub

    <Fact>
    Public Sub A_newer_published_version_holds_activation_back()
        Dim Published = Path.GetTempFileName()
        ' A file URI lets WebClient read the temp file as the published version.
        globalvariables.updateurl = New Uri(Published).AbsoluteUri
        Dim Window = OpenActivateWindow()

        ' The trailing line feed checks that Trim strips it before parsing.
        File.WriteAllText(Published, "9.9.9.9" & vbLf)
        Click(Main.Check_For_Updates_Label)
        Assert.Equal("New Update Available", Main.Check_For_Updates_Label.Text)
        Assert.Equal("A new update is avliable for LanvaNex. Please up date to the latest version before activating PRO.", KeyMessage(Window, "wrong-key-123"))

        ' Publishing exactly the running version must not count as newer.
        File.WriteAllText(Published, GetType(Form1).Assembly.GetName().Version.ToString())
        Click(Main.Check_For_Updates_Label)
        Assert.NotEqual("New Update Available", Main.Check_For_Updates_Label.Text)
        File.Delete(Published)
    End Sub

    <Fact>
    Public Sub The_links_hand_their_addresses_to_explorer()
        Dim Log = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("EXPLORER_LOG", Log)
        ' The stubs folder, five levels above the output directory, goes first on the
        ' colon-separated PATH so its explorer runs, and the asserts expect one logged address per
        ' line.
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs")) & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim Window = OpenActivateWindow()

        Click(Window.Activate_OpenSite_Label)
        Assert.Equal("https://vendor.example/downloads/pro-checkout/", LastLine(Log, 1))
        Click(Window.Activate_Contact_Us_Label)
        Assert.Equal("https://vendor.example/contact-us/", LastLine(Log, 2))
        File.Delete(Log)
    End Sub

    ' Waits up to five seconds for the log to hold the given number of lines, and returns the last.
    Private Shared Function LastLine(log As String, count As Integer) As String
        Dim Lines = File.ReadAllLines(log)
        ' At most fifty tries 100 ms apart; if the count is never reached, the current last line
        ' is returned anyway, or Nothing for an empty log.
        For i = 1 To 50
            If Lines.Length >= count Then Exit For
            Threading.Thread.Sleep(100)
            Lines = File.ReadAllLines(log)
        Next
        Return Lines.LastOrDefault()
    End Function

End Class
