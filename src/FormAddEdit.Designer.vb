<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAddEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAddEdit))
        Me.GroupBoxDescription = New System.Windows.Forms.GroupBox
        Me.CheckBoxAutoLogin = New System.Windows.Forms.CheckBox
        Me.GroupBoxAutoLogin = New System.Windows.Forms.GroupBox
        Me.TextBoxAutoLoginPOST = New System.Windows.Forms.TextBox
        Me.TextBoxAutoLoginURL = New System.Windows.Forms.TextBox
        Me.ButtonAutoLogin = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ButtonGeneratePassword = New System.Windows.Forms.Button
        Me.ButtonBrowse = New System.Windows.Forms.Button
        Me.CheckBoxClipboardPassword = New System.Windows.Forms.CheckBox
        Me.CheckBoxClipboardUsername = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextNotes = New System.Windows.Forms.TextBox
        Me.TextPassword = New System.Windows.Forms.TextBox
        Me.TextUsername = New System.Windows.Forms.TextBox
        Me.TextSite = New System.Windows.Forms.TextBox
        Me.TextDescription = New System.Windows.Forms.TextBox
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.GroupBoxDescription.SuspendLayout()
        Me.GroupBoxAutoLogin.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxDescription
        '
        Me.GroupBoxDescription.Controls.Add(Me.CheckBoxAutoLogin)
        Me.GroupBoxDescription.Controls.Add(Me.GroupBoxAutoLogin)
        Me.GroupBoxDescription.Controls.Add(Me.ButtonGeneratePassword)
        Me.GroupBoxDescription.Controls.Add(Me.ButtonBrowse)
        Me.GroupBoxDescription.Controls.Add(Me.CheckBoxClipboardPassword)
        Me.GroupBoxDescription.Controls.Add(Me.CheckBoxClipboardUsername)
        Me.GroupBoxDescription.Controls.Add(Me.Label5)
        Me.GroupBoxDescription.Controls.Add(Me.Label4)
        Me.GroupBoxDescription.Controls.Add(Me.Label3)
        Me.GroupBoxDescription.Controls.Add(Me.Label2)
        Me.GroupBoxDescription.Controls.Add(Me.Label1)
        Me.GroupBoxDescription.Controls.Add(Me.TextNotes)
        Me.GroupBoxDescription.Controls.Add(Me.TextPassword)
        Me.GroupBoxDescription.Controls.Add(Me.TextUsername)
        Me.GroupBoxDescription.Controls.Add(Me.TextSite)
        Me.GroupBoxDescription.Controls.Add(Me.TextDescription)
        Me.GroupBoxDescription.Location = New System.Drawing.Point(12, 12)
        Me.GroupBoxDescription.Name = "GroupBoxDescription"
        Me.GroupBoxDescription.Size = New System.Drawing.Size(324, 490)
        Me.GroupBoxDescription.TabIndex = 0
        Me.GroupBoxDescription.TabStop = False
        Me.GroupBoxDescription.Text = "Item Details"
        '
        'CheckBoxAutoLogin
        '
        Me.CheckBoxAutoLogin.AutoSize = True
        Me.CheckBoxAutoLogin.Location = New System.Drawing.Point(15, 272)
        Me.CheckBoxAutoLogin.Name = "CheckBoxAutoLogin"
        Me.CheckBoxAutoLogin.Size = New System.Drawing.Size(113, 17)
        Me.CheckBoxAutoLogin.TabIndex = 12
        Me.CheckBoxAutoLogin.Text = "Enable Auto Login"
        Me.CheckBoxAutoLogin.UseVisualStyleBackColor = True
        '
        'GroupBoxAutoLogin
        '
        Me.GroupBoxAutoLogin.Controls.Add(Me.TextBoxAutoLoginPOST)
        Me.GroupBoxAutoLogin.Controls.Add(Me.TextBoxAutoLoginURL)
        Me.GroupBoxAutoLogin.Controls.Add(Me.ButtonAutoLogin)
        Me.GroupBoxAutoLogin.Controls.Add(Me.Label7)
        Me.GroupBoxAutoLogin.Controls.Add(Me.Label6)
        Me.GroupBoxAutoLogin.Enabled = False
        Me.GroupBoxAutoLogin.Location = New System.Drawing.Point(9, 272)
        Me.GroupBoxAutoLogin.Name = "GroupBoxAutoLogin"
        Me.GroupBoxAutoLogin.Size = New System.Drawing.Size(307, 207)
        Me.GroupBoxAutoLogin.TabIndex = 11
        Me.GroupBoxAutoLogin.TabStop = False
        '
        'TextBoxAutoLoginPOST
        '
        Me.TextBoxAutoLoginPOST.Location = New System.Drawing.Point(91, 99)
        Me.TextBoxAutoLoginPOST.Multiline = True
        Me.TextBoxAutoLoginPOST.Name = "TextBoxAutoLoginPOST"
        Me.TextBoxAutoLoginPOST.Size = New System.Drawing.Size(183, 68)
        Me.TextBoxAutoLoginPOST.TabIndex = 2
        '
        'TextBoxAutoLoginURL
        '
        Me.TextBoxAutoLoginURL.Location = New System.Drawing.Point(91, 20)
        Me.TextBoxAutoLoginURL.Multiline = True
        Me.TextBoxAutoLoginURL.Name = "TextBoxAutoLoginURL"
        Me.TextBoxAutoLoginURL.Size = New System.Drawing.Size(183, 68)
        Me.TextBoxAutoLoginURL.TabIndex = 0
        '
        'ButtonAutoLogin
        '
        Me.ButtonAutoLogin.Location = New System.Drawing.Point(91, 176)
        Me.ButtonAutoLogin.Name = "ButtonAutoLogin"
        Me.ButtonAutoLogin.Size = New System.Drawing.Size(113, 23)
        Me.ButtonAutoLogin.TabIndex = 10
        Me.ButtonAutoLogin.Text = "Setup Auto Login"
        Me.ButtonAutoLogin.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Post String:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Login URL:"
        '
        'ButtonGeneratePassword
        '
        Me.ButtonGeneratePassword.Image = My.Resources.Resources.HTMLPasswordHS
        Me.ButtonGeneratePassword.Location = New System.Drawing.Point(289, 123)
        Me.ButtonGeneratePassword.Name = "ButtonGeneratePassword"
        Me.ButtonGeneratePassword.Size = New System.Drawing.Size(24, 23)
        Me.ButtonGeneratePassword.TabIndex = 0
        Me.ButtonGeneratePassword.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ButtonGeneratePassword, "Generate random password")
        Me.ButtonGeneratePassword.UseVisualStyleBackColor = True
        '
        'ButtonBrowse
        '
        Me.ButtonBrowse.Image = My.Resources.Resources.folder_open_161
        Me.ButtonBrowse.Location = New System.Drawing.Point(289, 49)
        Me.ButtonBrowse.Name = "ButtonBrowse"
        Me.ButtonBrowse.Size = New System.Drawing.Size(24, 23)
        Me.ButtonBrowse.TabIndex = 0
        Me.ButtonBrowse.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ButtonBrowse, "Choose an application")
        Me.ButtonBrowse.UseVisualStyleBackColor = True
        '
        'CheckBoxClipboardPassword
        '
        Me.CheckBoxClipboardPassword.AutoSize = True
        Me.CheckBoxClipboardPassword.Location = New System.Drawing.Point(100, 148)
        Me.CheckBoxClipboardPassword.Name = "CheckBoxClipboardPassword"
        Me.CheckBoxClipboardPassword.Size = New System.Drawing.Size(180, 17)
        Me.CheckBoxClipboardPassword.TabIndex = 8
        Me.CheckBoxClipboardPassword.Text = "Copy to clipboard when selected"
        Me.CheckBoxClipboardPassword.UseVisualStyleBackColor = True
        '
        'CheckBoxClipboardUsername
        '
        Me.CheckBoxClipboardUsername.AutoSize = True
        Me.CheckBoxClipboardUsername.Location = New System.Drawing.Point(100, 102)
        Me.CheckBoxClipboardUsername.Name = "CheckBoxClipboardUsername"
        Me.CheckBoxClipboardUsername.Size = New System.Drawing.Size(180, 17)
        Me.CheckBoxClipboardUsername.TabIndex = 5
        Me.CheckBoxClipboardUsername.Text = "Copy to clipboard when selected"
        Me.CheckBoxClipboardUsername.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Notes:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Password:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Username:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Site/Application:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Description:"
        '
        'TextNotes
        '
        Me.TextNotes.AcceptsReturn = True
        Me.TextNotes.BackColor = System.Drawing.SystemColors.Window
        Me.TextNotes.Location = New System.Drawing.Point(100, 169)
        Me.TextNotes.Multiline = True
        Me.TextNotes.Name = "TextNotes"
        Me.TextNotes.Size = New System.Drawing.Size(183, 97)
        Me.TextNotes.TabIndex = 9
        '
        'TextPassword
        '
        Me.TextPassword.BackColor = System.Drawing.SystemColors.Window
        Me.TextPassword.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextPassword.Location = New System.Drawing.Point(100, 124)
        Me.TextPassword.Name = "TextPassword"
        Me.TextPassword.Size = New System.Drawing.Size(183, 22)
        Me.TextPassword.TabIndex = 6
        '
        'TextUsername
        '
        Me.TextUsername.BackColor = System.Drawing.SystemColors.Window
        Me.TextUsername.Location = New System.Drawing.Point(100, 80)
        Me.TextUsername.Name = "TextUsername"
        Me.TextUsername.Size = New System.Drawing.Size(183, 20)
        Me.TextUsername.TabIndex = 4
        '
        'TextSite
        '
        Me.TextSite.BackColor = System.Drawing.SystemColors.Window
        Me.TextSite.Location = New System.Drawing.Point(100, 50)
        Me.TextSite.Name = "TextSite"
        Me.TextSite.Size = New System.Drawing.Size(183, 20)
        Me.TextSite.TabIndex = 2
        '
        'TextDescription
        '
        Me.TextDescription.BackColor = System.Drawing.SystemColors.Window
        Me.TextDescription.Location = New System.Drawing.Point(100, 20)
        Me.TextDescription.Name = "TextDescription"
        Me.TextDescription.Size = New System.Drawing.Size(183, 20)
        Me.TextDescription.TabIndex = 1
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "Application files|*.exe|All files|*.*"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Image = CType(resources.GetObject("ButtonCancel.Image"), System.Drawing.Image)
        Me.ButtonCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonCancel.Location = New System.Drawing.Point(88, 508)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(70, 24)
        Me.ButtonCancel.TabIndex = 11
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Image = My.Resources.Resources.add_161
        Me.ButtonOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOK.Location = New System.Drawing.Point(12, 508)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(70, 24)
        Me.ButtonOK.TabIndex = 10
        Me.ButtonOK.Text = "Accept"
        Me.ButtonOK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'FormAddEdit
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(347, 538)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GroupBoxDescription)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormAddEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Entry"
        Me.GroupBoxDescription.ResumeLayout(False)
        Me.GroupBoxDescription.PerformLayout()
        Me.GroupBoxAutoLogin.ResumeLayout(False)
        Me.GroupBoxAutoLogin.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxDescription As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextPassword As System.Windows.Forms.TextBox
    Friend WithEvents TextUsername As System.Windows.Forms.TextBox
    Friend WithEvents TextSite As System.Windows.Forms.TextBox
    Friend WithEvents TextDescription As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextNotes As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxClipboardPassword As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxClipboardUsername As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonBrowse As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonGeneratePassword As System.Windows.Forms.Button
    Friend WithEvents ButtonAutoLogin As System.Windows.Forms.Button
    Friend WithEvents GroupBoxAutoLogin As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxAutoLoginPOST As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAutoLoginURL As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAutoLogin As System.Windows.Forms.CheckBox
End Class
