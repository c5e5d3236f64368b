<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests share the program's form instances and settings, which is why the assembly attribute
''' runs them one at a time.
''' </summary>
Public Class StartupTests
    Inherits UiTest

    <Fact>
    Public Sub ProgramStartShowsMainWindowWithDefaultFolder()
        Dim Window As ActiveKeyring.FormStartup = Main
        Dim Title As String = "", Folders As String = ""
        ' Reads the window once it is shown, then closes it through BeginInvoke, so the close runs
        ' after the Shown handler returns and Run can end.
        AddHandler Window.Shown, Sub()
                                     Title = Window.Text
                                     Folders = String.Join(",", Window.TreeView.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                                     Window.BeginInvoke(New MethodInvoker(AddressOf Window.Close))
                                 End Sub
        Answer(Click("ButtonCancel"))

        ' Runs the program's own startup, which shows the registration dialog first.
        Call New MyApplication().Run(New String() {})

        Assert.Equal({"Registration"}, Seen)
        Assert.Equal("Active Keyring", Title)
        Assert.Equal("Passwords", Folders)
    End Sub

    <Fact>
    Public Sub PreferencesAreKeptAfterRestart()
        Start(Sub(Dialog)
                  Dim Options As ActiveKeyring.FormOptions = Dialog
                  Options.NumericClearClipboardTime.Value = 45
                  Options.ButtonOK.PerformClick()
              End Sub)
        Main.OptionsToolStripMenuItem.PerformClick()

        MySettings.Default.Reload()
        Assert.Equal(45, MySettings.Default.TimerInterval)
        ' The setting is in seconds and the timer in milliseconds: 45 gives 45000.
        Assert.Equal(45000, Main.Timer1.Interval)

        ' The clipboard time goes down to one second, no further
        Answer(Sub(Dialog)
                   Dim Options As ActiveKeyring.FormOptions = Dialog
                   Options.NumericClearClipboardTime.Value = 1
                   ' The down button can't go below 1, so the interval stays at 1000 ms.
                   Options.NumericClearClipboardTime.DownButton()
                   Options.ButtonOK.PerformClick()
               End Sub)
        Main.OptionsToolStripMenuItem.PerformClick()
        Assert.Equal(1000, Main.Timer1.Interval)
    End Sub

    <Fact>
    Public Sub MinimizeToTrayHidesTheWindowUntilTheTrayIconIsDoubleClicked()
        MySettings.Default.MinimizeToTray = True
        Start()
        Main.WindowState = FormWindowState.Minimized
        ' The window manager iconifies the window a moment later
        For Wait As Integer = 1 To 50
            ' Up to 50 waits of 20 ms, about one second, handling pending messages each time.
            Application.DoEvents()
            If Not Main.Visible Then Exit For
            Threading.Thread.Sleep(20)
        Next
        Assert.False(Main.Visible)
        Assert.True(Main.NotifyIcon.Visible)

        ' Calls the private double-click handler directly; it shows the window again and hides the
        ' tray icon.
        Main.GetType().GetMethod("NotifyIcon_MouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main, {Main.NotifyIcon, Nothing})
        Assert.True(Main.Visible)
        Assert.False(Main.NotifyIcon.Visible)
    End Sub
End Class
