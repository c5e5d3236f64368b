<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStartup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStartup))
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.GroupBoxDescription = New System.Windows.Forms.GroupBox
        Me.ButtonAutoLogin = New System.Windows.Forms.Button
        Me.ButtonClipboardPassword = New System.Windows.Forms.Button
        Me.ButtonClipboardUsername = New System.Windows.Forms.Button
        Me.TextBoxPassword = New System.Windows.Forms.TextBox
        Me.TextBoxNotes = New System.Windows.Forms.TextBox
        Me.LinkLabelSite = New System.Windows.Forms.LinkLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelPassword = New System.Windows.Forms.Label
        Me.LabelUName = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelUsername = New System.Windows.Forms.Label
        Me.LabelDescription = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTipT = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TreeView = New System.Windows.Forms.TreeView
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.AddEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ToolStripItem = New System.Windows.Forms.ToolStrip
        Me.ButtonNewItem = New System.Windows.Forms.ToolStripButton
        Me.ButtonDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.ButtonEditItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTop = New System.Windows.Forms.ToolStrip
        Me.MenuFile = New System.Windows.Forms.ToolStripDropDownButton
        Me.MenuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuSetPassword = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuClearPassword = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEntrys = New System.Windows.Forms.ToolStripDropDownButton
        Me.MenuNewEntry = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEditEntry = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuDeleteEntry = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuTools = New System.Windows.Forms.ToolStripDropDownButton
        Me.MenuClearClipboard = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuImport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.RegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuHelp = New System.Windows.Forms.ToolStripDropDownButton
        Me.HowDoIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ButtonNew = New System.Windows.Forms.ToolStripButton
        Me.ButtonOpen = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonClearClipboard = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.GroupBoxDescription.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStripItem.SuspendLayout()
        Me.ToolStripTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "XML Files|*.xml"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.Filter = "XML Files|*.xml"
        '
        'GroupBoxDescription
        '
        Me.GroupBoxDescription.Controls.Add(Me.ButtonAutoLogin)
        Me.GroupBoxDescription.Controls.Add(Me.ButtonClipboardPassword)
        Me.GroupBoxDescription.Controls.Add(Me.ButtonClipboardUsername)
        Me.GroupBoxDescription.Controls.Add(Me.TextBoxPassword)
        Me.GroupBoxDescription.Controls.Add(Me.TextBoxNotes)
        Me.GroupBoxDescription.Controls.Add(Me.LinkLabelSite)
        Me.GroupBoxDescription.Controls.Add(Me.Label6)
        Me.GroupBoxDescription.Controls.Add(Me.LabelPassword)
        Me.GroupBoxDescription.Controls.Add(Me.LabelUName)
        Me.GroupBoxDescription.Controls.Add(Me.Label2)
        Me.GroupBoxDescription.Controls.Add(Me.LabelUsername)
        Me.GroupBoxDescription.Controls.Add(Me.LabelDescription)
        Me.GroupBoxDescription.Controls.Add(Me.Label1)
        Me.GroupBoxDescription.Location = New System.Drawing.Point(228, 32)
        Me.GroupBoxDescription.Name = "GroupBoxDescription"
        Me.GroupBoxDescription.Size = New System.Drawing.Size(297, 197)
        Me.GroupBoxDescription.TabIndex = 3
        Me.GroupBoxDescription.TabStop = False
        Me.GroupBoxDescription.Text = "Item Details"
        '
        'ButtonAutoLogin
        '
        Me.ButtonAutoLogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAutoLogin.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ButtonAutoLogin.Image = My.Resources.Resources.VSObject_Event1
        Me.ButtonAutoLogin.Location = New System.Drawing.Point(92, 53)
        Me.ButtonAutoLogin.Name = "ButtonAutoLogin"
        Me.ButtonAutoLogin.Size = New System.Drawing.Size(19, 21)
        Me.ButtonAutoLogin.TabIndex = 6
        Me.ButtonAutoLogin.UseVisualStyleBackColor = True
        Me.ButtonAutoLogin.Visible = False
        '
        'ButtonClipboardPassword
        '
        Me.ButtonClipboardPassword.BackColor = System.Drawing.Color.Transparent
        Me.ButtonClipboardPassword.FlatAppearance.BorderSize = 0
        Me.ButtonClipboardPassword.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonClipboardPassword.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.ButtonClipboardPassword.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClipboardPassword.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ButtonClipboardPassword.Image = CType(resources.GetObject("ButtonClipboardPassword.Image"), System.Drawing.Image)
        Me.ButtonClipboardPassword.Location = New System.Drawing.Point(75, 111)
        Me.ButtonClipboardPassword.Name = "ButtonClipboardPassword"
        Me.ButtonClipboardPassword.Size = New System.Drawing.Size(24, 24)
        Me.ButtonClipboardPassword.TabIndex = 5
        Me.ToolTipT.SetToolTip(Me.ButtonClipboardPassword, "Copy password to clipboard")
        Me.ButtonClipboardPassword.UseVisualStyleBackColor = False
        '
        'ButtonClipboardUsername
        '
        Me.ButtonClipboardUsername.FlatAppearance.BorderSize = 0
        Me.ButtonClipboardUsername.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonClipboardUsername.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.ButtonClipboardUsername.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClipboardUsername.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ButtonClipboardUsername.Image = CType(resources.GetObject("ButtonClipboardUsername.Image"), System.Drawing.Image)
        Me.ButtonClipboardUsername.Location = New System.Drawing.Point(75, 81)
        Me.ButtonClipboardUsername.Name = "ButtonClipboardUsername"
        Me.ButtonClipboardUsername.Size = New System.Drawing.Size(24, 24)
        Me.ButtonClipboardUsername.TabIndex = 5
        Me.ToolTipT.SetToolTip(Me.ButtonClipboardUsername, "Copy username to clipboard")
        Me.ButtonClipboardUsername.UseVisualStyleBackColor = True
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TextBoxPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxPassword.Location = New System.Drawing.Point(110, 117)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.ReadOnly = True
        Me.TextBoxPassword.Size = New System.Drawing.Size(178, 13)
        Me.TextBoxPassword.TabIndex = 4
        '
        'TextBoxNotes
        '
        Me.TextBoxNotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TextBoxNotes.Location = New System.Drawing.Point(110, 140)
        Me.TextBoxNotes.Multiline = True
        Me.TextBoxNotes.Name = "TextBoxNotes"
        Me.TextBoxNotes.ReadOnly = True
        Me.TextBoxNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxNotes.Size = New System.Drawing.Size(178, 51)
        Me.TextBoxNotes.TabIndex = 3
        '
        'LinkLabelSite
        '
        Me.LinkLabelSite.AutoEllipsis = True
        Me.LinkLabelSite.Location = New System.Drawing.Point(110, 57)
        Me.LinkLabelSite.Name = "LinkLabelSite"
        Me.LinkLabelSite.Size = New System.Drawing.Size(178, 13)
        Me.LinkLabelSite.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Notes:"
        '
        'LabelPassword
        '
        Me.LabelPassword.AutoSize = True
        Me.LabelPassword.Location = New System.Drawing.Point(12, 117)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(56, 13)
        Me.LabelPassword.TabIndex = 1
        Me.LabelPassword.Text = "Password:"
        '
        'LabelUName
        '
        Me.LabelUName.AutoSize = True
        Me.LabelUName.Location = New System.Drawing.Point(12, 87)
        Me.LabelUName.Name = "LabelUName"
        Me.LabelUName.Size = New System.Drawing.Size(58, 13)
        Me.LabelUName.TabIndex = 1
        Me.LabelUName.Text = "Username:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Site/Application:"
        '
        'LabelUsername
        '
        Me.LabelUsername.AutoEllipsis = True
        Me.LabelUsername.Location = New System.Drawing.Point(110, 87)
        Me.LabelUsername.Name = "LabelUsername"
        Me.LabelUsername.Size = New System.Drawing.Size(178, 13)
        Me.LabelUsername.TabIndex = 1
        '
        'LabelDescription
        '
        Me.LabelDescription.AutoEllipsis = True
        Me.LabelDescription.Location = New System.Drawing.Point(110, 27)
        Me.LabelDescription.Name = "LabelDescription"
        Me.LabelDescription.Size = New System.Drawing.Size(178, 13)
        Me.LabelDescription.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Description:"
        '
        'Timer1
        '
        Me.Timer1.Interval = 30000
        '
        'NotifyIcon
        '
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "Password Keeper"
        '
        'TreeView
        '
        Me.TreeView.AllowDrop = True
        Me.TreeView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TreeView.ImageIndex = 0
        Me.TreeView.ImageList = Me.ImageList1
        Me.TreeView.LabelEdit = True
        Me.TreeView.Location = New System.Drawing.Point(12, 32)
        Me.TreeView.Name = "TreeView"
        Me.TreeView.SelectedImageIndex = 0
        Me.TreeView.ShowPlusMinus = False
        Me.TreeView.ShowRootLines = False
        Me.TreeView.Size = New System.Drawing.Size(204, 226)
        Me.TreeView.TabIndex = 4
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddFolderToolStripMenuItem, Me.DeleteFolderToolStripMenuItem, Me.ToolStripMenuItem2, Me.AddEntryToolStripMenuItem, Me.DeleteEntryToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(144, 98)
        '
        'AddFolderToolStripMenuItem
        '
        Me.AddFolderToolStripMenuItem.Name = "AddFolderToolStripMenuItem"
        Me.AddFolderToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.AddFolderToolStripMenuItem.Text = "&Add Folder"
        '
        'DeleteFolderToolStripMenuItem
        '
        Me.DeleteFolderToolStripMenuItem.Name = "DeleteFolderToolStripMenuItem"
        Me.DeleteFolderToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.DeleteFolderToolStripMenuItem.Text = "&Delete Folder"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(140, 6)
        '
        'AddEntryToolStripMenuItem
        '
        Me.AddEntryToolStripMenuItem.Image = My.Resources.Resources.add_161
        Me.AddEntryToolStripMenuItem.Name = "AddEntryToolStripMenuItem"
        Me.AddEntryToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.AddEntryToolStripMenuItem.Text = "Add Entry"
        '
        'DeleteEntryToolStripMenuItem
        '
        Me.DeleteEntryToolStripMenuItem.Enabled = False
        Me.DeleteEntryToolStripMenuItem.Image = My.Resources.Resources.delete_161
        Me.DeleteEntryToolStripMenuItem.Name = "DeleteEntryToolStripMenuItem"
        Me.DeleteEntryToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.DeleteEntryToolStripMenuItem.Text = "Delete Entry"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageList1.Images.SetKeyName(0, "VSFolder_closed.bmp")
        Me.ImageList1.Images.SetKeyName(1, "VSFolder_open.bmp")
        Me.ImageList1.Images.SetKeyName(2, "keys.ico")
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "activekeyring_help.chm"
        '
        'ToolStripItem
        '
        Me.ToolStripItem.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripItem.BackgroundImage = My.Resources.Resources.background
        Me.ToolStripItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripItem.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripItem.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripItem.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonNewItem, Me.ButtonDeleteItem, Me.ButtonEditItem})
        Me.ToolStripItem.Location = New System.Drawing.Point(228, 232)
        Me.ToolStripItem.Name = "ToolStripItem"
        Me.ToolStripItem.Size = New System.Drawing.Size(72, 25)
        Me.ToolStripItem.TabIndex = 1
        Me.ToolStripItem.Text = "ToolStrip1"
        '
        'ButtonNewItem
        '
        Me.ButtonNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonNewItem.Image = CType(resources.GetObject("ButtonNewItem.Image"), System.Drawing.Image)
        Me.ButtonNewItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonNewItem.Name = "ButtonNewItem"
        Me.ButtonNewItem.Size = New System.Drawing.Size(23, 22)
        Me.ButtonNewItem.Text = "New Entry (F4)"
        '
        'ButtonDeleteItem
        '
        Me.ButtonDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonDeleteItem.Enabled = False
        Me.ButtonDeleteItem.Image = CType(resources.GetObject("ButtonDeleteItem.Image"), System.Drawing.Image)
        Me.ButtonDeleteItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonDeleteItem.Name = "ButtonDeleteItem"
        Me.ButtonDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.ButtonDeleteItem.Text = "Delete Entry (F5)"
        '
        'ButtonEditItem
        '
        Me.ButtonEditItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonEditItem.Enabled = False
        Me.ButtonEditItem.Image = CType(resources.GetObject("ButtonEditItem.Image"), System.Drawing.Image)
        Me.ButtonEditItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.ButtonEditItem.Name = "ButtonEditItem"
        Me.ButtonEditItem.Size = New System.Drawing.Size(23, 22)
        Me.ButtonEditItem.Text = "Edit Entry (F6)"
        '
        'ToolStripTop
        '
        Me.ToolStripTop.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripTop.BackgroundImage = My.Resources.Resources.background
        Me.ToolStripTop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripTop.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripTop.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuFile, Me.MenuEntrys, Me.MenuTools, Me.MenuHelp, Me.ButtonNew, Me.ButtonOpen, Me.toolStripSeparator, Me.ButtonClearClipboard, Me.ToolStripSeparator2})
        Me.ToolStripTop.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripTop.Name = "ToolStripTop"
        Me.ToolStripTop.Size = New System.Drawing.Size(537, 25)
        Me.ToolStripTop.TabIndex = 0
        Me.ToolStripTop.Text = "ToolStrip1"
        '
        'MenuFile
        '
        Me.MenuFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNew, Me.MenuOpen, Me.MenuSaveAs, Me.ToolStripSeparator1, Me.MenuSetPassword, Me.MenuClearPassword, Me.ToolStripMenuItem1, Me.MenuExit})
        Me.MenuFile.Image = CType(resources.GetObject("MenuFile.Image"), System.Drawing.Image)
        Me.MenuFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MenuFile.Name = "MenuFile"
        Me.MenuFile.Size = New System.Drawing.Size(38, 22)
        Me.MenuFile.Text = "&File"
        '
        'MenuNew
        '
        Me.MenuNew.Image = CType(resources.GetObject("MenuNew.Image"), System.Drawing.Image)
        Me.MenuNew.Name = "MenuNew"
        Me.MenuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.MenuNew.Size = New System.Drawing.Size(182, 22)
        Me.MenuNew.Text = "&New List"
        Me.MenuNew.ToolTipText = "New password list"
        '
        'MenuOpen
        '
        Me.MenuOpen.Image = CType(resources.GetObject("MenuOpen.Image"), System.Drawing.Image)
        Me.MenuOpen.Name = "MenuOpen"
        Me.MenuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.MenuOpen.Size = New System.Drawing.Size(182, 22)
        Me.MenuOpen.Text = "&Open List"
        Me.MenuOpen.ToolTipText = "Open password list"
        '
        'MenuSaveAs
        '
        Me.MenuSaveAs.Image = My.Resources.Resources.save_16
        Me.MenuSaveAs.Name = "MenuSaveAs"
        Me.MenuSaveAs.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.MenuSaveAs.Size = New System.Drawing.Size(182, 22)
        Me.MenuSaveAs.Text = "Save List &As"
        Me.MenuSaveAs.ToolTipText = "Save password list under new filename"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(179, 6)
        '
        'MenuSetPassword
        '
        Me.MenuSetPassword.Image = CType(resources.GetObject("MenuSetPassword.Image"), System.Drawing.Image)
        Me.MenuSetPassword.ImageTransparentColor = System.Drawing.Color.Black
        Me.MenuSetPassword.Name = "MenuSetPassword"
        Me.MenuSetPassword.Size = New System.Drawing.Size(182, 22)
        Me.MenuSetPassword.Text = "&Set File Password"
        Me.MenuSetPassword.ToolTipText = "Enter a file password required to save or open a file."
        '
        'MenuClearPassword
        '
        Me.MenuClearPassword.Image = My.Resources.Resources.Webcontrol_Pswrecovery
        Me.MenuClearPassword.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MenuClearPassword.Name = "MenuClearPassword"
        Me.MenuClearPassword.Size = New System.Drawing.Size(182, 22)
        Me.MenuClearPassword.Text = "&Forget File Password"
        Me.MenuClearPassword.ToolTipText = "File password will be forgotten by the program.  You will need to enter a passwor" & _
            "d next time you wish to open or save a file."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(179, 6)
        '
        'MenuExit
        '
        Me.MenuExit.Name = "MenuExit"
        Me.MenuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.MenuExit.Size = New System.Drawing.Size(182, 22)
        Me.MenuExit.Text = "E&xit"
        '
        'MenuEntrys
        '
        Me.MenuEntrys.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNewEntry, Me.MenuEditEntry, Me.MenuDeleteEntry})
        Me.MenuEntrys.Name = "MenuEntrys"
        Me.MenuEntrys.Size = New System.Drawing.Size(105, 22)
        Me.MenuEntrys.Text = "&Password Entrys"
        '
        'MenuNewEntry
        '
        Me.MenuNewEntry.Image = My.Resources.Resources.add_16
        Me.MenuNewEntry.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MenuNewEntry.Name = "MenuNewEntry"
        Me.MenuNewEntry.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.MenuNewEntry.Size = New System.Drawing.Size(161, 22)
        Me.MenuNewEntry.Text = "&New Entry"
        '
        'MenuEditEntry
        '
        Me.MenuEditEntry.Enabled = False
        Me.MenuEditEntry.Image = My.Resources.Resources.EditInformation
        Me.MenuEditEntry.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MenuEditEntry.Name = "MenuEditEntry"
        Me.MenuEditEntry.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.MenuEditEntry.Size = New System.Drawing.Size(161, 22)
        Me.MenuEditEntry.Text = "&Edit Entry"
        '
        'MenuDeleteEntry
        '
        Me.MenuDeleteEntry.Enabled = False
        Me.MenuDeleteEntry.Image = My.Resources.Resources.delete_16
        Me.MenuDeleteEntry.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MenuDeleteEntry.Name = "MenuDeleteEntry"
        Me.MenuDeleteEntry.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.MenuDeleteEntry.Size = New System.Drawing.Size(161, 22)
        Me.MenuDeleteEntry.Text = "&Delete Entry"
        '
        'MenuTools
        '
        Me.MenuTools.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuClearClipboard, Me.MenuExport, Me.MenuImport, Me.ToolStripMenuItem3, Me.OptionsToolStripMenuItem, Me.ToolStripMenuItem5, Me.RegistrationToolStripMenuItem})
        Me.MenuTools.Image = CType(resources.GetObject("MenuTools.Image"), System.Drawing.Image)
        Me.MenuTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MenuTools.Name = "MenuTools"
        Me.MenuTools.Size = New System.Drawing.Size(49, 22)
        Me.MenuTools.Text = "&Tools"
        '
        'MenuClearClipboard
        '
        Me.MenuClearClipboard.Name = "MenuClearClipboard"
        Me.MenuClearClipboard.Size = New System.Drawing.Size(184, 22)
        Me.MenuClearClipboard.Text = "&Clear Clipboard"
        '
        'MenuExport
        '
        Me.MenuExport.Name = "MenuExport"
        Me.MenuExport.Size = New System.Drawing.Size(184, 22)
        Me.MenuExport.Text = "E&xport Password File"
        '
        'MenuImport
        '
        Me.MenuImport.Name = "MenuImport"
        Me.MenuImport.Size = New System.Drawing.Size(184, 22)
        Me.MenuImport.Text = "&Import Password File"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(181, 6)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.OptionsToolStripMenuItem.Text = "&Preferences"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(181, 6)
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.RegistrationToolStripMenuItem.Text = "Registration"
        '
        'MenuHelp
        '
        Me.MenuHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowDoIToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuHelp.Image = CType(resources.GetObject("MenuHelp.Image"), System.Drawing.Image)
        Me.MenuHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MenuHelp.Name = "MenuHelp"
        Me.MenuHelp.Size = New System.Drawing.Size(45, 22)
        Me.MenuHelp.Text = "Help"
        '
        'HowDoIToolStripMenuItem
        '
        Me.HowDoIToolStripMenuItem.Name = "HowDoIToolStripMenuItem"
        Me.HowDoIToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.HowDoIToolStripMenuItem.Text = "&How Do I?"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ButtonNew
        '
        Me.ButtonNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonNew.Image = My.Resources.Resources.documents_16
        Me.ButtonNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonNew.Name = "ButtonNew"
        Me.ButtonNew.Size = New System.Drawing.Size(23, 22)
        Me.ButtonNew.Text = "&New"
        Me.ButtonNew.ToolTipText = "New password list"
        '
        'ButtonOpen
        '
        Me.ButtonOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonOpen.Image = My.Resources.Resources.folder_open_16
        Me.ButtonOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonOpen.Name = "ButtonOpen"
        Me.ButtonOpen.Size = New System.Drawing.Size(23, 22)
        Me.ButtonOpen.Text = "&Open"
        Me.ButtonOpen.ToolTipText = "Open password list"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'ButtonClearClipboard
        '
        Me.ButtonClearClipboard.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonClearClipboard.Image = My.Resources.Resources.VSProject_brokenlink
        Me.ButtonClearClipboard.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonClearClipboard.Name = "ButtonClearClipboard"
        Me.ButtonClearClipboard.Size = New System.Drawing.Size(23, 22)
        Me.ButtonClearClipboard.Text = "Clear Clipboard"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'FormStartup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(537, 271)
        Me.Controls.Add(Me.TreeView)
        Me.Controls.Add(Me.GroupBoxDescription)
        Me.Controls.Add(Me.ToolStripItem)
        Me.Controls.Add(Me.ToolStripTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormStartup"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Active Keyring"
        Me.GroupBoxDescription.ResumeLayout(False)
        Me.GroupBoxDescription.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStripItem.ResumeLayout(False)
        Me.ToolStripItem.PerformLayout()
        Me.ToolStripTop.ResumeLayout(False)
        Me.ToolStripTop.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripTop As System.Windows.Forms.ToolStrip
    Friend WithEvents MenuFile As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ButtonNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBoxDescription As System.Windows.Forms.GroupBox
    Friend WithEvents LabelPassword As System.Windows.Forms.Label
    Friend WithEvents LabelUName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuTools As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents LabelUsername As System.Windows.Forms.Label
    Friend WithEvents LabelDescription As System.Windows.Forms.Label
    Friend WithEvents LinkLabelSite As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonEditItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripItem As System.Windows.Forms.ToolStrip
    Friend WithEvents MenuEntrys As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents MenuNewEntry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEditEntry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDeleteEntry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNotes As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuSetPassword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuClearPassword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonClearClipboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuClearClipboard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents ToolTipT As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonClipboardUsername As System.Windows.Forms.Button
    Friend WithEvents ButtonClipboardPassword As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents TreeView As System.Windows.Forms.TreeView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonAutoLogin As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HowDoIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

End Class
