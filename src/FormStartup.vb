''' <summary>
''' Main window of a password list: a TreeView of folders (level 0) and entries (level 1) mirrors
''' the "Folders" and "PasswordSets" tables of the shared DataSet DS, with each node's Tag holding
''' the row's ID. Edits, renames, drags and deletions first change DS rows, then usually call
''' SaveFile, and finally adjust the tree and the menu state through SaveToggle. The file path and
''' master password live in the shared sFileLocation and sPassword, which Save As, New, Open, Import
''' and closing all read or reset. Buttons and labels mostly forward to menu items through
''' PerformClick, so each action's logic lives in one menu handler. Copying to the clipboard starts
''' Timer1, which clears the clipboard once after the configured delay.
''' </summary>
Public Class FormStartup

    Private Sub MenuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOpen.Click
        If OpenFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Only a non-empty FileName leads to OpenFile.
        If OpenFileDialog.FileName.Length > 0 Then OpenFile(OpenFileDialog.FileName)

    End Sub

    Private Sub MenuSaveAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuSaveAs.Click

        ' A master password is asked for only when none is set yet; an already set password is
        ' reused for the new file.
        If SaveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        If SaveFileDialog.FileName.Length > 0 Then
            If sPassword = "" Then
                FormPasswordInputTwice.ShowDialog()
                ' FormResult is an Object, so it is compared loosely with an empty string; an
                ' empty result cancels the save before anything is written.
                Dim Result As Object = FormPasswordInputTwice.FormResult
                If Result = "" Then
                    MsgBox("File not saved - password empty", MsgBoxStyle.Information, "Operation Canceled")
                    Exit Sub
                End If
                sPassword = CStr(Result)
            End If

            WriteFile(SaveFileDialog.FileName)

            ' The file location is recorded only after WriteFile has returned.
            sFileLocation = SaveFileDialog.FileName

            ' After a successful write the save state is reset to unchanged.
            SaveToggle(False)
        End If

    End Sub

    Private Sub MenuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuExit.Click

        ' Closing the form runs FormClosing's save question and autosave.
        Me.Close()

    End Sub

    Private Sub ButtonNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewItem.Click

        MenuNewEntry.PerformClick()

    End Sub

    Private Sub ButtonDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteItem.Click

        MenuDeleteEntry.PerformClick()

    End Sub

    Private Sub ButtonEditItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditItem.Click

        MenuEditEntry.PerformClick()

    End Sub

    Private Sub ButtonOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpen.Click

        MenuOpen.PerformClick()

    End Sub

    Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click

        MenuNew.PerformClick()

    End Sub

    Private Sub MenuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuNew.Click

        ' Clearing the saved StartupFilename and Password settings as well as the fields stops the
        ' next launch from reopening or unlocking the old file.
        Dim Response As MsgBoxResult = MsgBox("Are you sure you want to start a new list of passwords?  Any saved password and file location will be cleared.", MsgBoxStyle.YesNo, "New List?")
        If Response = MsgBoxResult.No Then Exit Sub
        NewDatabase(False)
        sFileLocation = ""
        My.Settings.StartupFilename = ""
        sPassword = ""
        My.Settings.Password = ""
        SaveToggle(False)

    End Sub

    Private Sub LinkLabelSite_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSite.LinkClicked

        ' Any error while parsing or launching the link is ignored, so a bad link text cannot
        ' crash the form.
        On Error Resume Next
        Dim SiteUri As Uri = Nothing
        ' Only an absolute http or https address reaches Process.Start; other schemes or relative
        ' text are ignored.
        If Uri.TryCreate(Me.LinkLabelSite.Text.Trim(), UriKind.Absolute, SiteUri) AndAlso _
            (SiteUri.Scheme = Uri.UriSchemeHttp OrElse SiteUri.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(SiteUri.AbsoluteUri)
        End If

    End Sub

    Private Sub LinkLabelSite_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabelSite.TextChanged

        ' The single link is rebuilt over the whole text, so a 20 character text gets a link from
        ' 0 to 20 whose LinkData is the text itself.
        LinkLabelSite.Links.Clear()
        LinkLabelSite.Links.Add(0, LinkLabelSite.Text.Length, LinkLabelSite.Text)
        ToolTipT.SetToolTip(LinkLabelSite, LinkLabelSite.Text)

    End Sub

    Private Sub MenuNewEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuNewEntry.Click

        ' The Tag string tells the shared FormAddEdit whether it is adding or editing.
        FormAddEdit.Tag = "New"
        FormAddEdit.ShowDialog()
        ' Disposing the default instance makes the next access create a fresh form, so no state
        ' from this dialog carries over.
        FormAddEdit.Dispose()

    End Sub

    Private Sub MenuDeleteEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDeleteEntry.Click

        Dim Response As MsgBoxResult = MsgBox("Are you sure that you want to delete this entry?", MsgBoxStyle.YesNo, "Delete Entry")
        If Response = MsgBoxResult.Yes Then
            'Deletes row in DataTable from DataSet
            Dim rowselect() As Data.DataRow
            ' The selected node's Tag is the IDPasswordSet; rowselect(0) relies on exactly one row
            ' matching it.
            rowselect = DS.Tables("PasswordSets").Select("IDPasswordSet = " & TreeView.SelectedNode.Tag)
            With rowselect(0)
                .Delete()
            End With

            ' The DataSet is saved before the node is removed from the tree.
            SaveFile()

            'Deletes item from Treeview
            TreeView.SelectedNode.Remove()

            'Adjusts menu options
            If DS.Tables("PasswordSets").Rows.Count = 0 Then
                SaveToggle(False)
            Else
                SaveToggle(True)
            End If
        End If

    End Sub

    Private Sub MenuEditEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEditEntry.Click

        FormAddEdit.Tag = "Edit"
        FormAddEdit.ShowDialog()
        FormAddEdit.Dispose()

    End Sub

    Private Sub MenuSetPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSetPassword.Click

        ' Setting a password only updates sPassword; nothing is written until the next save.
        FormPasswordInputTwice.ShowDialog()

        Dim Result As Object = FormPasswordInputTwice.FormResult
        If Result = "" Then
            MsgBox("No password entered - password not saved.", MsgBoxStyle.Information, "Operation Cancelled")
            Exit Sub
        End If

        sPassword = CStr(Result)

    End Sub

    Private Sub MenuClearPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClearPassword.Click

        sPassword = ""
        My.Settings.Password = ""

        ' The default instance of the password dialog keeps its text, so both boxes are cleared
        ' too, or the old password would appear again next time.
        FormPasswordInputTwice.PasswordTextBox.Clear()
        FormPasswordInputTwice.PasswordRepeatTextBox.Clear()

    End Sub

    Private Sub FormStartup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        'Checks to see if work already saved
        If DS.Tables("PasswordSets").Rows.Count And CInt((sFileLocation = "")) Then
            ' Reached when rows exist and no file location is set: CInt(True) is -1 with all bits
            ' set, so 3 rows And -1 gives 3 (true), while CInt(False) is 0 and makes the test
            ' false.
            Dim SaveFileQuery As MsgBoxResult = MsgBox("Would you like to save these entries to a file?", MsgBoxStyle.YesNo, "Save File?")
            If SaveFileQuery = MsgBoxResult.Yes Then
                MenuSaveAs.Enabled = True
                ' Save As is enabled first so PerformClick has an effect, and it runs the usual
                ' password prompt and write.
                MenuSaveAs.PerformClick()
            End If
        End If

        'Attempts to save to new filename
        Try
            ' A silent save runs only when both a file location and a password are known; any
            ' exception is swallowed so the form still closes.
            If sFileLocation.Length > 0 And sPassword.Length > 0 Then
                SaveFile()
            End If
        Catch ex As Exception
        End Try

        ' When maximized or minimized, RestoreBounds gives the normal-state position, so that
        ' position is what gets stored.
        My.Settings.Location = If(Me.WindowState = FormWindowState.Normal, Me.Location, Me.RestoreBounds.Location)
        My.Settings.Save()

    End Sub


    Private Sub FormStartup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        My.Settings.Su = Int(My.Settings.Su) + 1

        'Retrieves windows location
        If My.Settings.RememberLocation Then Me.Location = My.Settings.Location

        ' The form is shown and the tree focused before the database is built and the startup file
        ' opened.
        Me.Show()
        Me.TreeView.Focus()

        'Open file if set in configuration
        NewDatabase(False)
        ' String comparison with "" is true for any non-empty filename.
        If My.Settings.StartupFilename > "" Then
            sFileLocation = My.Settings.StartupFilename
            OpenFile(sFileLocation)
        End If

        'Set properties if attached to configuration 
        TextBoxPassword.UseSystemPasswordChar = My.Settings.ObfuscatePassword
        ' The setting is in seconds and the timer wants milliseconds, so a setting of 30 gives
        ' 30000.
        Timer1.Interval = My.Settings.TimerInterval * 1000

        ' The tree is filled from DS after the optional file open and then sorted alphabetically.
        LoadTreeView()
        TreeView.Sort()

        'Display registration menu if unregistered
        If Not ValidateRegistration() Then FormRegistration.ShowDialog()

    End Sub

    Private Sub LabelUsername_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelUsername.Click

        ButtonClipboardUsername.PerformClick()

    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click

        FormOptions.ShowDialog()

    End Sub

    Private Sub ButtonClearClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearClipboard.Click

        MenuClearClipboard.PerformClick()

    End Sub

    Private Sub MenuClearClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClearClipboard.Click

        Clipboard.Clear()

    End Sub

    Private Sub TextBoxPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPassword.Click

        ButtonClipboardPassword.PerformClick()

    End Sub

    Private Sub LabelUName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelUName.Click

        ButtonClipboardUsername.PerformClick()

    End Sub

    Private Sub LabelPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelPassword.Click

        ButtonClipboardPassword.PerformClick()

    End Sub

    Private Sub LabelDescription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelDescription.TextChanged

        ToolTipT.SetToolTip(LabelDescription, LabelDescription.Text)

    End Sub

    Private Sub ButtonClipboardUsername_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClipboardUsername.Click

        If LabelUsername.Text > "" Then
            ' The copy only happens when there is text, and it starts Timer1 so the clipboard is
            ' cleared later.
            Clipboard.SetText(LabelUsername.Text)
            Timer1.Enabled = True
        End If

    End Sub

    Private Sub ButtonClipboardPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClipboardPassword.Click

        If TextBoxPassword.Text > "" Then
            Clipboard.SetText(TextBoxPassword.Text)
            Timer1.Enabled = True
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The timer disables itself after one tick, so each copy clears the clipboard once.
        Clipboard.Clear()
        Timer1.Enabled = False

    End Sub

    Private Sub NotifyIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon.MouseDoubleClick

        Me.Show()
        Me.WindowState = FormWindowState.Normal
        ' Hiding the tray icon again lets FormStartup_Resize send the window back to the tray the
        ' next time it is minimized.
        Me.NotifyIcon.Visible = False

    End Sub

    Private Sub TreeView_AfterCollapse(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterCollapse

        ' Image index 0 is the collapsed folder picture and 1 the expanded one; the state is also
        ' stored in the row's Expanded column.
        e.Node.ImageIndex = 0
        e.Node.SelectedImageIndex = 0

        'Sets node to collapsed in datatable
        Dim rowselect() As Data.DataRow
        rowselect = DS.Tables("Folders").Select("IDFolder = " & e.Node.Tag)
        ' A folder that Delete Folder removes is collapsed (under Mono) after its row is gone.
        If rowselect.Length > 0 Then rowselect(0).Item("Expanded") = e.Node.IsExpanded

    End Sub

    Private Sub TreeView_AfterExpand(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterExpand

        ' Unlike AfterCollapse, this assumes the folder row exists.
        e.Node.ImageIndex = 1
        e.Node.SelectedImageIndex = 1

        'Sets node to expanded in datatable
        Dim rowselect() As Data.DataRow
        rowselect = DS.Tables("Folders").Select("IDFolder = " & e.Node.Tag)
        rowselect(0).Item("Expanded") = e.Node.IsExpanded

    End Sub

    Private Sub TreeView_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles TreeView.AfterLabelEdit

        'Avoids blank entries
        If e.Label = vbNullString Then
            ' e.Label is Nothing when the edit is cancelled or unchanged, and in VB it compares
            ' equal to vbNullString, so both cases keep the old label.
            e.CancelEdit = True
            Exit Sub
        Else
            'Updates tag in dataset
            Dim rowselect() As Data.DataRow
            ' Level 0 nodes are folders and level 1 nodes are entries.
            If e.Node.Level = 0 Then
                rowselect = DS.Tables("Folders").Select("IDFolder = " & e.Node.Tag)
                rowselect(0).Item("FolderName") = e.Label
            ElseIf e.Node.Level = 1 Then
                rowselect = DS.Tables("PasswordSets").Select("IDPasswordSet = " & e.Node.Tag)
                rowselect(0).Item("Description") = e.Label
            End If
        End If

        If e.Node.Level = 1 Then
            ' The details pane is refreshed so an entry's new description shows at once.
            ShowDetails(e.Node.Tag)
        End If

    End Sub

    Private Sub TreeView_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterSelect

        'Only enable edit and delete buttons for the node if a password entry is selected
        If e.Node.Tag > 0 And e.Node.Level > 0 Then
            ShowDetails(e.Node.Tag)

            Dim rowselect() As Data.DataRow
            rowselect = DS.Tables("PasswordSets").Select("IDPasswordSet = " & e.Node.Tag)
            ' The entry's ClipboardCopy value "username" or "password" copies that field on
            ' selection and starts the clear timer; any other value copies nothing.
            Dim ClipboardCpy As String = rowselect(0)("ClipboardCopy").ToString
            If ClipboardCpy = "username" Then
                ButtonClipboardUsername.PerformClick()
            ElseIf ClipboardCpy = "password" Then
                ButtonClipboardPassword.PerformClick()
            End If

            EditDeleteToggle(True)
        Else
            EditDeleteToggle(False)
            ' With no entry selected, the auto-login button is hidden too.
            ButtonAutoLogin.Visible = False
            Exit Sub
        End If

    End Sub

    Private Sub TreeView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView.DoubleClick

        ButtonEditItem.PerformClick()

    End Sub

    Private Sub TreeView_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView.DragDrop

        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then

            'Retrieve the target node
            Dim TargetNode As TreeNode = TreeView.GetNodeAt(TreeView.PointToClient(New Point(e.X, e.Y)))
            ' A drop on empty space does nothing.
            If TargetNode Is Nothing Then Exit Sub
            'If target node is a password item, retrieve its parent
            If TargetNode.Level > 0 Then TargetNode = TargetNode.Parent
            'Retrieve the dragged node
            Dim DragNode As TreeNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)
            'Prevents drag and drop of folders
            If DragNode.Level = 0 Then Exit Sub
            'Retrieve underlying value of folderID in tree
            Dim intIDPasswordSet As Integer = DragNode.Tag
            Dim intIDFolder As Integer = TargetNode.Tag

            'Create a new node from the source (but only if SourceNode and DestinationNode are not the same)
            If Not TargetNode.Equals(DragNode) Then
                ' The node is cloned into the target and the original removed, because a node
                ' cannot belong to two parents at once.
                TargetNode.Nodes.Add(DragNode.Clone)
                TargetNode.Expand()

                DragNode.Remove()
            End If

            'Change drop target in dataset
            Dim rowselect() As Data.DataRow
            ' The row's IDFolder is updated even when the node was dropped onto its own folder,
            ' and then the file is saved.
            rowselect = DS.Tables("PasswordSets").Select("IDPasswordSet = " & intIDPasswordSet)
            rowselect(0).Item("IDFolder") = intIDFolder

            SaveFile()
        End If

    End Sub

    Private Sub TreeView_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView.DragEnter

        ' Every drag over the tree shows as a move; what is really allowed is checked in DragDrop.
        e.Effect = DragDropEffects.Move

    End Sub

    Private Sub TreeView_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeView.ItemDrag

        Me.DoDragDrop(e.Item, DragDropEffects.Move)

    End Sub

    Private Sub FormStartup_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' The NotifyIcon.Visible check stops a second hide when the form is already in the tray.
        If Me.WindowState = FormWindowState.Minimized AndAlso My.Settings.MinimizeToTray AndAlso Not Me.NotifyIcon.Visible Then
            Me.NotifyIcon.Visible = True
            Me.Hide()
        End If

    End Sub

    Private Sub MenuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuExport.Click
        If SaveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The whole DataSet is written as XML without the password prompt that Save As uses.
        If SaveFileDialog.FileName > "" Then DS.WriteXml(SaveFileDialog.FileName)

    End Sub

    Private Sub AddEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEntryToolStripMenuItem.Click
        MenuNewEntry.PerformClick()

    End Sub

    Private Sub AddFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFolderToolStripMenuItem.Click

        ' A folder is added to DS first; its IDFolder is read back after Rows.Add and used as both
        ' node key and Tag.
        Dim row As DataRow = DS.Tables("Folders").NewRow
        row.Item("FolderName") = "New Password Folder"
        DS.Tables("Folders").Rows.Add(row)

        ' Image index 1 is the expanded folder picture, matching TreeView_AfterExpand.
        Dim MyNode As TreeNode = TreeView.Nodes.Add(row.Item("IDFolder"), row.Item("FolderName"), 1, 1)
        MyNode.Tag = row.Item("IDFolder")

        ' The label is opened for editing at once, and TreeView_AfterLabelEdit writes the name
        ' back to FolderName.
        MyNode.BeginEdit()
    End Sub

    Private Sub DeleteFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteFolderToolStripMenuItem.Click

        ' Only a selected top-level node, meaning a folder, can be deleted here.
        If TreeView.SelectedNode Is Nothing OrElse TreeView.SelectedNode.Level <> 0 Then Exit Sub

        Dim Response As MsgBoxResult = MsgBox("Are you sure that you want to delete this folder?  All password lists in it will be lost", MsgBoxStyle.YesNo, "Delete Entry")
        If Response = MsgBoxResult.Yes Then
            'Deletes row in DataTable from DataSet
            Dim rowselect() As Data.DataRow
            rowselect = DS.Tables("Folders").Select("IDFolder = " & TreeView.SelectedNode.Tag)
            With rowselect(0)
                .Delete()
            End With

            ' All entries whose IDFolder matches the folder are deleted along with it, before the
            ' node is removed, while SelectedNode.Tag is still readable.
            rowselect = DS.Tables("PasswordSets").Select("IDFolder = " & TreeView.SelectedNode.Tag)
            For Each row As DataRow In rowselect
                row.Delete()
            Next

            SaveFile()

            'Deletes item from Treeview
            TreeView.SelectedNode.Remove()

            'Adjusts menu options
            If DS.Tables("PasswordSets").Rows.Count = 0 Then
                SaveToggle(False)
            Else
                SaveToggle(True)
            End If
        End If

    End Sub

    Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click

        MenuDeleteEntry.PerformClick()

    End Sub

    Private Sub MenuImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuImport.Click

        If OpenFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        If OpenFileDialog.FileName.Length > 0 Then
            Dim filename As String = OpenFileDialog.FileName
            If filename.Length = 0 Then Exit Sub
            ' NewDatabase(True) prepares DS before ReadXml; on a read error or an empty
            ' PasswordSets table, NewDatabase(False) resets it and the old path is not kept.
            NewDatabase(True)
            Try
                DS.ReadXml(filename)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                NewDatabase(False)
                Exit Sub
            End Try
            If DS.Tables("PasswordSets").Rows.Count = 0 Then
                MsgBox("The file has no records - could not open file.", MsgBoxStyle.Exclamation, "Empty File")
                sFileLocation = ""
                NewDatabase(False)
                Exit Sub
            End If

            LoadTreeView()
            sFileLocation = filename
            ' The imported path becomes the current file and is shown in the title bar.
            Me.Text = My.Application.Info.ProductName & " - " & filename
        End If

    End Sub

    Private Sub ButtonAutoLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAutoLogin.Click

        Dim BrowserTemp As New Windows.Forms.WebBrowser

        'Retrieve autologin strings for the current password entry
        Dim rowselect() As Data.DataRow
        ' The selected node's Tag picks the entry; its AutoLoginPostString and AutoLoginURL
        ' columns give the form data and address.
        rowselect = DS.Tables("PasswordSets").Select("IDPasswordSet = " & TreeView.SelectedNode.Tag)
        Dim AutoLoginPostData As String = rowselect(0)("AutoLoginPostString")
        Dim AutoLoginURL As String = rowselect(0)("AutoLoginURL")

        Dim encoding As System.Text.ASCIIEncoding = New System.Text.ASCIIEncoding()
        ' The post data is encoded as ASCII bytes, as Navigate takes the POST body as a byte
        ' array.
        Dim PostEncoded() As Byte = encoding.GetBytes(AutoLoginPostData)
        ' Characters 11 to 15 of the URL are passed to Navigate as the target frame name.
        Dim Target As String = Mid(AutoLoginURL, 11, 5)

        'Perform messy web browser controls
        Dim Headers As String = "Content-Type: application/x-www-form-urlencoded" & ControlChars.CrLf & "Method: POST /posttest.php HTTP/1.1" & ControlChars.CrLf
        ' Navigate with post data and a form-urlencoded Content-Type header sends the stored login
        ' as a POST request.
        BrowserTemp.Navigate(AutoLoginURL, Target, PostEncoded, Headers)

    End Sub

    Private Sub RegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem.Click

        FormRegistration.ShowDialog()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        AboutBox.ShowDialog()

    End Sub

    Private Sub HowDoIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowDoIToolStripMenuItem.Click

        ' Help is opened from the file set in HelpProvider1's HelpNamespace.
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)

    End Sub

End Class
