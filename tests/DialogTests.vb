''' <summary>
''' Works the password, auto login, about, registration and exit dialogs through the main window.
''' Each test checks the captions of the modal windows in the order they were answered, plus the
''' files and shared state left behind. Every test starts with the registration dialog cancelled, so
''' Seen begins with its caption.
''' </summary>
Public Class DialogTests
    Inherits UiTest

    ''' <summary>
    ''' Set Password stores the file password, so the later Save As writes at once without asking
    ''' again and then disables Save As.
    ''' </summary>
    <Fact>
    Public Sub SetFilePasswordIsUsedBySaveAs()
        Start(TypePassword("pw"))
        Main.MenuSetPassword.PerformClick()
        AddEntry("Mail", "joe", "secret")
        PickFile(Main.SaveFileDialog, "list.xml")
        Main.MenuSaveAs.PerformClick()

        Assert.Equal({"Registration", "File Password", "New Entry", "Save As"}, Seen)
        Assert.True(File.Exists(Path.Combine(Folder, "list.xml")))
        Assert.False(Main.MenuSaveAs.Enabled)
    End Sub

    <Fact>
    Public Sub SaveAsAsksPasswordTwiceAndCancelLeavesListUnsaved()
        Start()
        AddEntry("Mail", "joe", "secret")
        ' Two different passwords are typed first; the mismatch box is closed and the password
        ' dialog shows again, where it is cancelled. The final box has no answer left, so it is
        ' cancelled by default.
        PickFile(Main.SaveFileDialog, "list.xml", TypePassword("pw", "typo"), Press(DialogResult.OK), Click("ButtonCancel"))
        Main.MenuSaveAs.PerformClick()

        ' Cancelling the password writes nothing and keeps the list without a file.
        Assert.Equal({"Registration", "New Entry", "Save As", "File Password", "Passwords Differ", "File Password", "Operation Canceled"}, Seen)
        Assert.False(File.Exists(Path.Combine(Folder, "list.xml")))
        Assert.Equal("", ActiveKeyring.sFileLocation)
    End Sub

    <Fact>
    Public Sub FailedSaveLeavesTheEntriesReadable()
        Start()
        AddEntry("Mail", "joe", "secret")
        ' Reads the usernames straight from the table, so the result shows whether they are plain
        ' or encrypted.
        Dim Usernames = Function() String.Join(",", ActiveKeyring.DS.Tables("PasswordSets").Select().Select(Function(Row) Row("Username")))
        ' A folder stands where the list is to be written
        Directory.CreateDirectory(Path.Combine(Folder, "list.xml"))
        PickFile(Main.SaveFileDialog, "list.xml", TypePassword("pw"))
        ' WriteXml throws on the folder, but WriteFile's Finally still decrypts, so the username
        ' reads plain.
        Assert.Throws(Of UnauthorizedAccessException)(Sub() Main.MenuSaveAs.PerformClick())
        Assert.Equal("joe", Usernames())

        ' The same when an added entry is saved to the list's file
        PickFile(Main.SaveFileDialog, "other.xml")
        Main.MenuSaveAs.PerformClick()
        File.Delete(Path.Combine(Folder, "other.xml"))
        ' The first save succeeded, so the file is replaced by a folder to make the next save
        ' fail.
        Directory.CreateDirectory(Path.Combine(Folder, "other.xml"))
        AddEntry("Bank", "ann", "other")
        ' Both usernames are still plain after the failed save.
        Assert.Equal("joe,ann", Usernames())
    End Sub

    <Fact>
    Public Sub AutoLoginCapturesTheSecondSubmitAndLogsInToShortAddresses()
        Start()
        ' sAction is the address whose submits are captured.
        Using Setup As New ActiveKeyring.FormAutoLogin With {.sAction = "http://localhost/login"}
            Dim Submit = Sub(Url As String)
                             Setup.bLoginForm = True
                             ' Calls the form's private navigation handler, as the browser would
                             ' on a submit.
                             Setup.GetType().GetMethod("WB_Navigating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Setup, {Setup.WB, New WebBrowserNavigatingEventArgs(New Uri(Url), "")})
                         End Sub
            Submit("http://localhost/login?user=joe&pw=secret")
            Assert.Equal("user=joe&pw=secret", Setup.sPost)
            Submit("http://localhost/login")
            ' A submit with no query string leaves no post data.
            Assert.Equal("", Setup.sPost)
        End Using

        Answer(Sub(Dialog)
                   Dim Entry As ActiveKeyring.FormAddEdit = Dialog
                   Entry.TextDescription.Text = "Mail"
                   Entry.CheckBoxAutoLogin.Checked = True
                   Entry.TextBoxAutoLoginURL.Text = "http://a.b/"
                   Entry.ButtonOK.PerformClick()
               End Sub)
        Main.MenuNewEntry.PerformClick()
        Main.ButtonAutoLogin.PerformClick()
        ' The two collected boxes come from the two submits above, before the entry dialog opens.
        Assert.Equal({"Registration", "Auto Login Information Collected", "Auto Login Information Collected", "New Entry"}, Seen)

        ' A selected folder has no auto login of its own
        Main.TreeView.SelectedNode = Main.TreeView.Nodes(0)
        ' Selecting the folder hides the button that the auto login entry had shown.
        Assert.False(Main.ButtonAutoLogin.Visible)
    End Sub

    ''' <summary>
    ''' Clear Password forgets the held password. Saving after adding Bank must ask again with empty
    ''' boxes, and the file then opens with the new password and holds both entries.
    ''' </summary>
    <Fact>
    Public Sub ForgetFilePasswordMakesTheNextSaveAsk()
        Start()
        SaveMailList("pw")
        Main.MenuClearPassword.PerformClick()
        Dim Offered As String = Nothing
        AddEntry("Bank", "ann", "other", Sub(Dialog)
                                             Dim Input As ActiveKeyring.FormPasswordInputTwice = Dialog
                                             Offered = Input.PasswordTextBox.Text & Input.PasswordRepeatTextBox.Text
                                             TypePassword("new")(Dialog)
                                         End Sub)

        Assert.Equal("", Offered)
        Assert.Equal("File Password", Seen.Last())
        Assert.Equal("new", ActiveKeyring.sPassword)
        ActiveKeyring.sPassword = ""
        PickFile(Main.OpenFileDialog, "list.xml", TypePassword("new"))
        Main.MenuOpen.PerformClick()
        Assert.Equal(2, ActiveKeyring.DS.Tables("PasswordSets").Rows.Count)
    End Sub

    ''' <summary>
    ''' The about box takes its caption and labels from the assembly information.
    ''' </summary>
    <Fact>
    Public Sub AboutShowsProductNameAndVersion()
        Dim Product As String = "", Version As String = ""
        Start(Sub(Dialog)
                  Dim About As ActiveKeyring.AboutBox = Dialog
                  Product = About.LabelProductName.Text
                  Version = About.LabelVersion.Text
                  About.OKButton.PerformClick()
              End Sub)
        Main.AboutToolStripMenuItem.PerformClick()

        Assert.Equal("About Active Keyring", Seen.Last())
        Assert.Equal("Active Keyring", Product)
        Assert.Equal("Version 1.0.0.0", Version)
    End Sub

    <Fact>
    Public Sub RegistrationRefusesEmptyFieldsAndMadeUpKeys()
        Dim Register = Function(Name As String, Key As String) _
            Sub(Dialog As Form)
                Dim Registration As ActiveKeyring.FormRegistration = Dialog
                Registration.TextName.Text = Name
                Registration.TextKey.Text = Key
                Registration.ButtonRegister.PerformClick()
            End Sub
        ' An empty key gives the incomplete box. A key that isn't Base64 and one that decodes but
        ' fails verification both give the invalid box. The dialog is then cancelled.
        Answer(Register("Joe", ""), Press(DialogResult.OK), Register("Joe", "made-up"), Press(DialogResult.OK),
               Register("Joe", Convert.ToBase64String(New Byte(255) {})), Press(DialogResult.OK), Click("ButtonCancel"))
        Main.Show()

        Assert.Equal({"Registration", "Registration Incomplete", "Registration", "Invalid Key", "Registration", "Invalid Key", "Registration"}, Seen)
        MySettings.Default.Reload()
        ' The name was saved even though no key was accepted.
        Assert.Equal("Joe", MySettings.Default.RegistrationName)
        Assert.False(ActiveKeyring.ValidateRegistration())
        ' Refusing registration still opens the main window with the default folder.
        Assert.True(Main.Visible)
        Assert.Equal("Passwords", Main.TreeView.Nodes(0).Text)
    End Sub

    ''' <summary>
    ''' Exiting with unsaved entries asks whether to save; answering No closes the window without
    ''' saving.
    ''' </summary>
    <Fact>
    Public Sub ExitWithUnsavedEntriesAsksToSave()
        Start()
        AddEntry("Mail", "joe", "secret")
        Answer(Press(DialogResult.No))
        Main.MenuExit.PerformClick()

        Assert.Equal("Save File?", Seen.Last())
        Assert.False(Main.Visible)
    End Sub
End Class
