Public Class HelpTests
    Inherits UiTest

    <Fact>
    Public Sub HowDoIOpensTheHelpFileInTheViewer()
        Dim Program As String = AppDomain.CurrentDomain.BaseDirectory
        Assert.True(File.Exists(Path.Combine(Program, "activekeyring_help.chm")))
        ' The viewer here is touch: it makes the file that it is given in the current folder.
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", "touch")
        Environment.CurrentDirectory = Folder
        Start()
        Main.HowDoIToolStripMenuItem.PerformClick()

        Dim Waited As Integer = 0
        Do Until File.Exists(Path.Combine(Folder, "activekeyring_help.chm")) OrElse Waited > 5000
            Threading.Thread.Sleep(100)
            Waited += 100
        Loop
        Environment.CurrentDirectory = Program
        Assert.True(File.Exists(Path.Combine(Folder, "activekeyring_help.chm")))
    End Sub
End Class
