''' <summary>
''' Checks how the main window handles the list through its menus and tree. Folders and entries are
''' added, renamed, moved and deleted, and lists are saved, opened, exported and imported. Each test
''' compares the tree text, the tables and the captions of the modal windows that were answered. The
''' helpers read the tree as text, find folders by name and count the current entries.
''' </summary>
Public Class ListTests
    Inherits UiTest

    ' Raises a TreeView event the way the control does, so that the form's own handler runs.
    Private Sub Raise(ByVal EventMethod As String, ByVal Args As EventArgs)
        ' TreeView's protected On methods raise the event, so the form's handler runs just as if
        ' the user had acted.
        GetType(TreeView).GetMethod(EventMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Main.TreeView, {Args})
    End Sub

    Private Function Texts(ByVal Nodes As TreeNodeCollection) As String
        ' Writes each node's text with its children in parentheses, e.g. "Passwords(Bank,Mail)"
        ' for one folder holding two entries.
        Return String.Join(",", Nodes.Cast(Of TreeNode).Select(Function(n) n.Text & If(n.Nodes.Count > 0, "(" & Texts(n.Nodes) & ")", "")))
    End Function

    Private Function FolderNode(ByVal Name As String) As TreeNode
        ' Single fails when no folder, or more than one, has the name.
        Return Main.TreeView.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = Name)
    End Function

    Private Function Entries() As Integer
        ' Select() returns current rows only, so a deleted entry no longer counts, while
        ' Rows.Count would still include it.
        Return ActiveKeyring.DS.Tables("PasswordSets").Select().Length
    End Function

    ''' <summary>
    ''' Answering Yes to the new list question clears the entries and keeps the default folder. It
    ''' also forgets both the current file and the startup file.
    ''' </summary>
    <Fact>
    Public Sub NewListEmptiesTheListAndForgetsTheFile()
        Start()
        AddEntry("Mail", "joe", "secret")
        MySettings.Default.StartupFilename = "old.xml"
        ActiveKeyring.sFileLocation = "old.xml"
        Answer(Press(DialogResult.Yes))
        Main.MenuNew.PerformClick()

        Assert.Equal({"Registration", "New Entry", "New List?"}, Seen)
        Assert.Equal("Passwords", Texts(Main.TreeView.Nodes))
        Assert.Equal(0, Entries())
        Assert.Equal("", ActiveKeyring.sFileLocation)
        Assert.Equal("", MySettings.Default.StartupFilename)
    End Sub

    <Fact>
    Public Sub AddedFolderIsRenamedAndDeletedWithItsEntries()
        Start()
        Main.AddFolderToolStripMenuItem.PerformClick()
        Dim NewFolder As TreeNode = FolderNode("New Password Folder")
        ' The label edit stores the new name in the Folders row found by the node's ID.
        Raise("OnAfterLabelEdit", New NodeLabelEditEventArgs(NewFolder, "Banking"))
        Assert.Equal("Banking", ActiveKeyring.DS.Tables("Folders").Select("IDFolder = " & NewFolder.Tag)(0)("FolderName"))

        Main.TreeView.SelectedNode = NewFolder
        AddEntry("Bank", "joe", "secret")
        Main.TreeView.SelectedNode = NewFolder
        Answer(Press(DialogResult.Yes))
        ' Deleting the folder also deletes the entry it held, leaving only the default folder.
        Main.DeleteFolderToolStripMenuItem.PerformClick()

        Assert.Equal("Passwords", Texts(Main.TreeView.Nodes))
        Assert.Equal(0, Entries())
        Assert.Single(ActiveKeyring.DS.Tables("Folders").Select())
    End Sub

    ''' <summary>
    ''' The edit dialog opens with the selected entry's values, and the new description reaches both
    ''' the tree and the detail pane.
    ''' </summary>
    <Fact>
    Public Sub EntryIsAddedEditedAndDeleted()
        Start()
        AddEntry("Mail", "joe", "secret")
        Assert.Equal("Passwords(Mail)", Texts(Main.TreeView.Nodes))

        Dim Username As String = ""
        Answer(Sub(Dialog)
                   Dim Entry As ActiveKeyring.FormAddEdit = Dialog
                   Username = Entry.TextUsername.Text
                   Entry.TextDescription.Text = "Webmail"
                   Entry.ButtonOK.PerformClick()
               End Sub)
        Main.MenuEditEntry.PerformClick()
        Assert.Equal("joe", Username)
        Assert.Equal("Passwords(Webmail)", Texts(Main.TreeView.Nodes))
        Assert.Equal("Webmail", Main.LabelDescription.Text)

        Answer(Press(DialogResult.Yes))
        Main.MenuDeleteEntry.PerformClick()
        Assert.Equal("Passwords", Texts(Main.TreeView.Nodes))
        Assert.Equal(0, Entries())
        Assert.Equal({"Registration", "New Entry", "Edit Entry", "Delete Entry"}, Seen)
    End Sub

    ''' <summary>
    ''' A missing description shows a message and reopens the entry dialog; cancelling it then adds
    ''' nothing.
    ''' </summary>
    <Fact>
    Public Sub EntryWithoutDescriptionIsRefused()
        Start()
        AddEntry("", "joe", "secret", Press(DialogResult.OK), Click("ButtonCancel"))

        Assert.Equal({"Registration", "New Entry", "Description Required", "New Entry"}, Seen)
        Assert.Equal(0, Entries())
    End Sub

    <Fact>
    Public Sub SelectedEntryShowsItsDetailsAndCopiesItsPassword()
        Start()
        Answer(FillEntry("Mail", "joe", "secret", CopyPassword:=True))
        Main.MenuNewEntry.PerformClick()
        Clipboard.Clear()
        ' The folder is selected first, so selecting the entry is a change of selection and its
        ' details load.
        Main.TreeView.SelectedNode = Main.TreeView.Nodes(0)
        Main.TreeView.SelectedNode = Main.TreeView.Nodes(0).Nodes(0)

        Assert.Equal("Mail", Main.LabelDescription.Text)
        Assert.Equal("joe", Main.LabelUsername.Text)
        Assert.Equal("secret", Main.TextBoxPassword.Text)
        Assert.True(Main.MenuEditEntry.Enabled)
        ' Selecting the entry put its password on the clipboard and started the timer.
        Assert.Equal("secret", Clipboard.GetText())
        Assert.True(Main.Timer1.Enabled)

        ' An entry that copies an empty password is still added
        Answer(FillEntry("Bank", "ann", "", CopyPassword:=True))
        Main.MenuNewEntry.PerformClick()
        Assert.Equal(2, Entries())
    End Sub

    <Fact>
    Public Sub EntryDraggedToAnotherFolderMovesThere()
        Start()
        AddEntry("Mail", "joe", "secret")
        Main.AddFolderToolStripMenuItem.PerformClick()
        Dim Target As TreeNode = FolderNode("New Password Folder")
        Dim Dragged As TreeNode = FolderNode("Passwords").Nodes(0)
        ' DragEventArgs takes screen coordinates, so the point is converted from the tree; it lies
        ' 2 pixels inside the target folder's label.
        Dim Drop As Point = Main.TreeView.PointToScreen(New Point(Target.Bounds.X + 2, Target.Bounds.Y + 2))
        Raise("OnDragDrop", New DragEventArgs(New DataObject(Dragged), 0, Drop.X, Drop.Y, DragDropEffects.Move, DragDropEffects.Move))

        ' Both the tree and the row's IDFolder follow the move.
        Assert.Equal("New Password Folder(Mail),Passwords", Texts(Main.TreeView.Nodes))
        Assert.Equal(Target.Tag, ActiveKeyring.DS.Tables("PasswordSets").Select()(0)("IDFolder"))
    End Sub

    ''' <summary>
    ''' Only the secret fields are encrypted, so the description shows in the file while the
    ''' username and password do not.
    ''' </summary>
    <Fact>
    Public Sub SavedListOpensAgainWithItsPasswordAndHidesSecrets()
        Start()
        SaveMailList("pw")
        Dim Saved As String = File.ReadAllText(Path.Combine(Folder, "list.xml"))
        Assert.Contains("Mail", Saved)
        Assert.DoesNotContain("joe", Saved)
        Assert.DoesNotContain("secret", Saved)

        ' A fresh window with no password held must ask for one to open the file.
        Main.Dispose()
        ActiveKeyring.sPassword = ""
        Start()
        PickFile(Main.OpenFileDialog, "list.xml", TypePassword("pw"))
        Main.MenuOpen.PerformClick()

        Assert.Equal("Passwords(Mail)", Texts(Main.TreeView.Nodes))
        ' The caption shows the product name and the full file path.
        Assert.Equal("Active Keyring - " & Path.Combine(Folder, "list.xml"), Main.Text)
        Main.TreeView.SelectedNode = Main.TreeView.Nodes(0).Nodes(0)
        Assert.Equal("joe", Main.LabelUsername.Text)
        Assert.Equal("secret", Main.TextBoxPassword.Text)

        ' A new entry after the open gets an id of its own
        AddEntry("Bank", "ann", "other")
        ' Both entries are listed, so the new row did not take Mail's ID.
        Assert.Equal("Passwords(Bank,Mail)", Texts(Main.TreeView.Nodes))
    End Sub

    <Fact>
    Public Sub WrongPasswordOpensNoList()
        Start()
        SaveMailList("pw")

        ActiveKeyring.sPassword = ""
        PickFile(Main.OpenFileDialog, "list.xml", TypePassword("wrong"), Press(DialogResult.OK))
        ' The HMAC check fails, so the open is refused, the held password is dropped and the
        ' default list is restored.
        Main.MenuOpen.PerformClick()

        Assert.Equal("Open List", Seen.Last())
        Assert.Equal("Passwords", Texts(Main.TreeView.Nodes))
        Assert.Equal("", ActiveKeyring.sPassword)
        Assert.Equal("", ActiveKeyring.sFileLocation)
    End Sub

    <Fact>
    Public Sub UnreadableFileOpensNoList()
        Start()
        File.WriteAllText(Path.Combine(Folder, "broken.xml"), "not a list")
        PickFile(Main.OpenFileDialog, "broken.xml", Press(DialogResult.OK))
        ' ReadXml fails before any password is asked for, so only the open dialog and the error
        ' box appear.
        Main.MenuOpen.PerformClick()

        Assert.Equal({"Registration", "Open", "Open List"}, Seen)
        Assert.Equal("Passwords", Texts(Main.TreeView.Nodes))
        Assert.Equal("", ActiveKeyring.sFileLocation)
    End Sub

    ''' <summary>
    ''' Export writes the fields unencrypted; Import reads them back and makes that file the current
    ''' one.
    ''' </summary>
    <Fact>
    Public Sub ExportedListIsPlainAndImportsBack()
        Start()
        AddEntry("Mail", "joe", "secret")
        PickFile(Main.SaveFileDialog, "plain.xml")
        Main.MenuExport.PerformClick()
        Assert.Contains("<Username>joe</Username>", File.ReadAllText(Path.Combine(Folder, "plain.xml")))

        Answer(Press(DialogResult.Yes))
        Main.MenuNew.PerformClick()
        PickFile(Main.OpenFileDialog, "plain.xml")
        Main.MenuImport.PerformClick()

        Assert.Equal("Passwords(Mail)", Texts(Main.TreeView.Nodes))
        Assert.Equal(Path.Combine(Folder, "plain.xml"), ActiveKeyring.sFileLocation)
    End Sub

    ''' <summary>
    ''' No reply is queued for the export or for the last Save As, so both dialogs are cancelled and
    ''' the file keeps its content.
    ''' </summary>
    <Fact>
    Public Sub CancelledSaveDialogsWriteNothing()
        Start()
        SaveMailList("pw")
        Dim List As String = Path.Combine(Folder, "list.xml")
        Dim Saved As String = File.ReadAllText(List)
        ' Each save dialog below is cancelled
        Main.MenuExport.PerformClick()
        Assert.Equal(Saved, File.ReadAllText(List))

        ' An added entry is saved at once and offers Save As again
        AddEntry("Bank", "ann", "other")
        Saved = File.ReadAllText(List)
        Main.MenuSaveAs.PerformClick()
        Assert.Equal(Saved, File.ReadAllText(List))
        ' The added entry is written at once because a file and a password are held, so the
        ' password dialog appears only during the first save.
        Assert.Equal({"Registration", "New Entry", "Save As", "File Password", "Save As", "New Entry", "Save As"}, Seen)
    End Sub

    <Fact>
    Public Sub StartupFileOpensAtStartAndRemembersItsPassword()
        Start()
        SaveMailList("pw")
        ' Use Current makes the open file the startup file, and the remember box keeps its
        ' password so the next start can open it.
        Answer(Sub(Dialog)
                   Dim Options As ActiveKeyring.FormOptions = Dialog
                   Options.ButtonUseCurrent.PerformClick()
                   Options.CheckRememberPassword.Checked = True
                   Options.ButtonOK.PerformClick()
               End Sub)
        Main.OptionsToolStripMenuItem.PerformClick()
        Main.Dispose()

        ' Without a password held, the remembered one opens the startup file without asking
        ActiveKeyring.sPassword = ""
        Seen.Clear()
        ' Start opens the startup file by itself, using the remembered password from the Options
        ' table.
        Start()
        Assert.Equal({"Registration"}, Seen)
        Assert.Equal("Passwords(Mail)", Texts(Main.TreeView.Nodes))
        Assert.Equal("pw", ActiveKeyring.sPassword)
    End Sub

End Class
