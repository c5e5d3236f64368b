''' <summary>
''' Dialog for creating or editing one password entry, driven by its Tag, which is "New" or "Edit".
''' On load in Edit mode it copies the DataRow behind the selected tree node in FormStartup into the
''' controls. OK validates the description, applies the clipboard choice, works out the owning
''' folder from the tree selection, then either adds a new PasswordSets row plus a tree node or
''' updates the existing row and node, and finally saves. Helper handlers keep the two clipboard
''' checkboxes mutually exclusive, generate random passwords from settings and fetch auto-login data
''' from FormAutoLogin.
''' </summary>
Public Class FormAddEdit
    Private Sub FormAddEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'configure presentation based on new, or editing an existing entry
        Me.Text = Me.Tag & " " & Me.Text

        If Me.Tag = "Edit" Then
            ' The filter is built from the selected node's Tag, so that Tag must hold the entry's
            ' numeric ID; rows(0) assumes exactly one match.
            Dim rows() As DataRow = DS.Tables("PasswordSets").Select("IDPasswordSet = " & FormStartup.TreeView.SelectedNode.Tag)
            Dim row As DataRow = rows(0)

            TextDescription.Text = row("Description").ToString
            TextSite.Text = row("SiteApplication").ToString
            TextUsername.Text = row("Username").ToString
            TextPassword.Text = row("Password").ToString
            TextNotes.Text = row("Notes").ToString

            ' ClipboardCopy holds "username", "password" or "none"; any other value leaves both
            ' boxes unchecked.
            If row("ClipboardCopy").ToString = "username" Then
                CheckBoxClipboardUsername.Checked = True
            ElseIf row("ClipboardCopy").ToString = "password" Then
                CheckBoxClipboardPassword.Checked = True
            End If

            ' Setting Checked here raises CheckBoxAutoLogin_CheckedChanged when the value changes,
            ' so the group box's enabled state follows the stored flag.
            CheckBoxAutoLogin.Checked = CBool(row("AutoLoginEnabled"))
            TextBoxAutoLoginURL.Text = row("AutoLoginURL").ToString
            TextBoxAutoLoginPOST.Text = row("AutoLoginPostString").ToString

            TextDescription.Focus()
        End If
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        'save current entry to memory
        Dim ClipboardValue As String = "none"
        Dim FolderSelect As Integer

        If TextDescription.Text = "" Then
            MsgBox("Please type in a description before adding a new record.", MsgBoxStyle.Exclamation, "Description Required")
            Return
        End If

        If CheckBoxClipboardUsername.Checked Then
            ClipboardValue = "username"
            ' A String compared with > "" is true for any non-empty text, so an empty field leaves
            ' the clipboard untouched.
            If TextUsername.Text > "" Then Clipboard.SetText(TextUsername.Text)
        End If

        ' The CheckedChanged handlers allow only one box to be checked; if both somehow were, this
        ' later block would win and store "password".
        If CheckBoxClipboardPassword.Checked Then
            ClipboardValue = "password"
            If TextPassword.Text > "" Then Clipboard.SetText(TextPassword.Text)
        End If


        'check and save Folder
        FolderSelect = DS.Tables("Folders").Rows(0)("IDFolder")

        ' The first Folders row is the fallback. At level 0 the selection is a folder, so its Tag
        ' is the folder ID; deeper down it is an entry, so the parent folder's Tag is used.
        If FormStartup.TreeView.SelectedNode Is Nothing Then
            'no node selected, use default folder
        ElseIf FormStartup.TreeView.SelectedNode.Level > 0 Then
            FolderSelect = FormStartup.TreeView.SelectedNode.Parent.Tag
        Else
            FolderSelect = FormStartup.TreeView.SelectedNode.Tag
        End If


        If Me.Tag = "New" Then
            Dim r As DataRow = DS.Tables("PasswordSets").NewRow

            r("Description") = TextDescription.Text
            r("Username") = TextUsername.Text
            r("Password") = TextPassword.Text
            r("SiteApplication") = TextSite.Text
            r("Notes") = TextNotes.Text
            r("ClipboardCopy") = ClipboardValue
            r("IDFolder") = FolderSelect
            r("AutoLoginEnabled") = CheckBoxAutoLogin.Checked
            r("AutoLoginURL") = TextBoxAutoLoginURL.Text
            r("AutoLoginPostString") = TextBoxAutoLoginPOST.Text

            DS.Tables("PasswordSets").Rows.Add(r)

            'add to treeview
            Dim NewNode As New TreeNode

            If FormStartup.TreeView.SelectedNode Is Nothing Then
                ' IDPasswordSet is read only after Rows.Add, so the node gets whatever value the
                ' row holds once it is in the table. It becomes the node key, uses image index 2
                ' and goes into the first root folder, the selected folder or the selected entry's
                ' folder.
                NewNode = FormStartup.TreeView.Nodes(0).Nodes.Add(r.Item("IDPasswordSet"), TextDescription.Text, 2, 2)
            ElseIf FormStartup.TreeView.SelectedNode.Level = 0 Then
                NewNode = FormStartup.TreeView.SelectedNode.Nodes.Add(r.Item("IDPasswordSet"), TextDescription.Text, 2, 2)
            ElseIf FormStartup.TreeView.SelectedNode.Level = 1 Then
                NewNode = FormStartup.TreeView.SelectedNode.Parent.Nodes.Add(r.Item("IDPasswordSet"), TextDescription.Text, 2, 2)
            End If


            ' The Tag carries the ID that later Select filters and ShowDetails rely on.
            NewNode.Tag = r.Item("IDPasswordSet")

            'selects new node
            FormStartup.TreeView.SelectedNode = NewNode
            FormStartup.TreeView.Focus()
        Else
            'update record in memory
            'change detail, close
            Dim rows() As DataRow = DS.Tables("PasswordSets").Select("IDPasswordSet = " & FormStartup.TreeView.SelectedNode.Tag)
            Dim r As DataRow = rows(0)
            r("Description") = TextDescription.Text
            r("SiteApplication") = TextSite.Text
            r("Username") = TextUsername.Text
            r("Password") = TextPassword.Text
            r("Notes") = TextNotes.Text
            r("ClipboardCopy") = ClipboardValue
            r("IDFolder") = FolderSelect
            r("AutoLoginEnabled") = CheckBoxAutoLogin.Checked
            r("AutoLoginURL") = TextBoxAutoLoginURL.Text
            r("AutoLoginPostString") = TextBoxAutoLoginPOST.Text

            ' Only the node text changes; the node stays under its current parent in the tree.
            FormStartup.TreeView.SelectedNode.Text = TextDescription.Text

            Call ShowDetails(FormStartup.TreeView.SelectedNode.Tag)
        End If

        ' The form is hidden before SaveFile and SaveToggle(True) run and is closed only after
        ' they return.
        Me.Hide()
        Call SaveFile()
        Call SaveToggle(True)

        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub CheckBoxClipboardUsername_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxClipboardUsername.CheckedChanged
        ' Unchecking the other box raises its handler too, but that handler does nothing when
        ' unchecked, so the two never loop.
        If CheckBoxClipboardUsername.Checked Then
            CheckBoxClipboardPassword.Checked = False
        End If
    End Sub

    Private Sub CheckBoxClipboardPassword_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxClipboardPassword.CheckedChanged
        If CheckBoxClipboardPassword.Checked Then
            CheckBoxClipboardUsername.Checked = False
        End If
    End Sub

    Private Sub ButtonBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse.Click
        ' A cancelled dialog leaves the site text as it was; a chosen file's full path replaces
        ' it.
        If OpenFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub

        If OpenFileDialog.FileName > "" Then
            TextSite.Text = OpenFileDialog.FileName
        End If

    End Sub

    Private Sub TextSite_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSite.TextChanged
        ' The tooltip shows the full site text, which can be longer than the box.
        ToolTip1.SetToolTip(TextSite, TextSite.Text)

    End Sub

    Private Sub ButtonGeneratePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGeneratePassword.Click
        ' Static keeps a single generator for the form's lifetime instead of creating one per
        ' click.
        Static MyRandomGenerator As New System.Security.Cryptography.RNGCryptoServiceProvider
        Dim NewChar, AvailableLength As Integer
        AvailableLength = My.Settings.AutoPasswordLength

        Dim NewPassword As New System.Text.StringBuilder(AvailableLength)
        ' Values are stored as Integer character codes from Asc, so Contains below compares them
        ' with the Integer made from each random byte.
        Dim AvailableChars As New ArrayList

        If My.Settings.AutoGenerateCaps Then
            For NewChar = Asc("A") To Asc("Z")
                AvailableChars.Add(NewChar)
            Next
        End If
        If My.Settings.AutoGenerateLowerCase Then
            For NewChar = Asc("a") To Asc("z")
                AvailableChars.Add(NewChar)
            Next
        End If

        If My.Settings.AutoGenerateNumbers Then
            For NewChar = Asc("0") To Asc("9")
                AvailableChars.Add(NewChar)
            Next
        End If

        If My.Settings.AutoGenerateExtended Then
            AvailableChars.Add(Asc("!"))
            AvailableChars.Add(Asc("#"))
            AvailableChars.Add(Asc("$"))
            AvailableChars.Add(Asc("%"))
            AvailableChars.Add(Asc("&"))
            AvailableChars.Add(Asc("@"))
        End If


        ' Each character comes from rejection sampling: a random byte from 0 to 255 is drawn until
        ' it matches an allowed code, which gives every allowed character the same chance. With
        ' only digits enabled, 10 of 256 byte values are accepted, so about 26 draws are needed
        ' per character.
        For i As Integer = 1 To AvailableLength
            Dim RandomChar As Integer
            Dim RandomByte(0) As Byte
            Do
                MyRandomGenerator.GetBytes(RandomByte)
                RandomChar = RandomByte(0)
            Loop While Not AvailableChars.Contains(RandomChar)
            NewPassword.Append(Convert.ToChar(RandomChar))
            NewChar = NewChar + 1
        Next

        TextPassword.Text = NewPassword.ToString


    End Sub

    Private Sub ButtonAutoLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAutoLogin.Click
        'show setup dialog
        FormAutoLogin.ShowDialog()

        ' The URL and POST fields change only when the dialog reports success through bSuccess.
        If FormAutoLogin.bSuccess Then
            'copy post data to Addedit form
            TextBoxAutoLoginURL.Text = FormAutoLogin.sAction
            TextBoxAutoLoginPOST.Text = FormAutoLogin.sPost
        End If

        FormAutoLogin.Dispose()
    End Sub

    Private Sub CheckBoxAutoLogin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoLogin.CheckedChanged
        GroupBoxAutoLogin.Enabled = CheckBoxAutoLogin.Checked

    End Sub
End Class
