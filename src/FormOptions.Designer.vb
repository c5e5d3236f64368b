<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOptions))
        Me.CheckRememberPassword = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonUseCurrent = New System.Windows.Forms.Button
        Me.ButtonBrowse = New System.Windows.Forms.Button
        Me.TextLoadFile = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.NumericClearClipboardTime = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckBoxObfuscatePassword = New System.Windows.Forms.CheckBox
        Me.NumericAutoPasswordLength = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckWindowLocation = New System.Windows.Forms.CheckBox
        Me.CheckBoxMinimize = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBoxAutoGenerateExtended = New System.Windows.Forms.CheckBox
        Me.CheckBoxAutoGenerateNumbers = New System.Windows.Forms.CheckBox
        Me.CheckBoxAutoGenerateLowerCase = New System.Windows.Forms.CheckBox
        Me.CheckBoxAutoGenerateCaps = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericClearClipboardTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericAutoPasswordLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckRememberPassword
        '
        Me.CheckRememberPassword.AutoSize = True
        Me.CheckRememberPassword.Enabled = False
        Me.CheckRememberPassword.Location = New System.Drawing.Point(9, 18)
        Me.CheckRememberPassword.Name = "CheckRememberPassword"
        Me.CheckRememberPassword.Size = New System.Drawing.Size(161, 17)
        Me.CheckRememberPassword.TabIndex = 4
        Me.CheckRememberPassword.Text = "Remember current password"
        Me.ToolTip.SetToolTip(Me.CheckRememberPassword, resources.GetString("CheckRememberPassword.ToolTip"))
        Me.CheckRememberPassword.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonUseCurrent)
        Me.GroupBox1.Controls.Add(Me.ButtonBrowse)
        Me.GroupBox1.Controls.Add(Me.TextLoadFile)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(463, 90)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "File Options"
        '
        'ButtonUseCurrent
        '
        Me.ButtonUseCurrent.Enabled = False
        Me.ButtonUseCurrent.Location = New System.Drawing.Point(84, 59)
        Me.ButtonUseCurrent.Name = "ButtonUseCurrent"
        Me.ButtonUseCurrent.Size = New System.Drawing.Size(75, 23)
        Me.ButtonUseCurrent.TabIndex = 3
        Me.ButtonUseCurrent.Text = "Use Current"
        Me.ButtonUseCurrent.UseVisualStyleBackColor = True
        '
        'ButtonBrowse
        '
        Me.ButtonBrowse.Image = My.Resources.Resources.folder_open_161
        Me.ButtonBrowse.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonBrowse.Location = New System.Drawing.Point(9, 59)
        Me.ButtonBrowse.Name = "ButtonBrowse"
        Me.ButtonBrowse.Size = New System.Drawing.Size(69, 23)
        Me.ButtonBrowse.TabIndex = 2
        Me.ButtonBrowse.Text = "Browse"
        Me.ButtonBrowse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonBrowse.UseVisualStyleBackColor = True
        '
        'TextLoadFile
        '
        Me.TextLoadFile.Location = New System.Drawing.Point(9, 33)
        Me.TextLoadFile.Name = "TextLoadFile"
        Me.TextLoadFile.Size = New System.Drawing.Size(443, 20)
        Me.TextLoadFile.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Load this file on startup:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NumericClearClipboardTime)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.CheckBoxObfuscatePassword)
        Me.GroupBox2.Controls.Add(Me.CheckRememberPassword)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 109)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(463, 66)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Password Options"
        '
        'NumericClearClipboardTime
        '
        Me.NumericClearClipboardTime.BackColor = System.Drawing.SystemColors.Window
        Me.NumericClearClipboardTime.Location = New System.Drawing.Point(371, 18)
        Me.NumericClearClipboardTime.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericClearClipboardTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericClearClipboardTime.Name = "NumericClearClipboardTime"
        Me.NumericClearClipboardTime.ReadOnly = True
        Me.NumericClearClipboardTime.Size = New System.Drawing.Size(39, 20)
        Me.NumericClearClipboardTime.TabIndex = 6
        Me.NumericClearClipboardTime.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(410, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "seconds"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(224, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Clear data from clipboard after"
        '
        'CheckBoxObfuscatePassword
        '
        Me.CheckBoxObfuscatePassword.AutoSize = True
        Me.CheckBoxObfuscatePassword.Location = New System.Drawing.Point(9, 41)
        Me.CheckBoxObfuscatePassword.Name = "CheckBoxObfuscatePassword"
        Me.CheckBoxObfuscatePassword.Size = New System.Drawing.Size(128, 17)
        Me.CheckBoxObfuscatePassword.TabIndex = 5
        Me.CheckBoxObfuscatePassword.Text = "Obfuscate passwords"
        Me.CheckBoxObfuscatePassword.UseVisualStyleBackColor = True
        '
        'NumericAutoPasswordLength
        '
        Me.NumericAutoPasswordLength.BackColor = System.Drawing.SystemColors.Window
        Me.NumericAutoPasswordLength.Location = New System.Drawing.Point(357, 18)
        Me.NumericAutoPasswordLength.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.NumericAutoPasswordLength.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericAutoPasswordLength.Name = "NumericAutoPasswordLength"
        Me.NumericAutoPasswordLength.ReadOnly = True
        Me.NumericAutoPasswordLength.Size = New System.Drawing.Size(39, 20)
        Me.NumericAutoPasswordLength.TabIndex = 7
        Me.NumericAutoPasswordLength.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(398, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "characters"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(236, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Auto generate password"
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "XML Files|*.xml"
        '
        'ButtonOK
        '
        Me.ButtonOK.Image = My.Resources.Resources.add_161
        Me.ButtonOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOK.Location = New System.Drawing.Point(12, 301)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(68, 25)
        Me.ButtonOK.TabIndex = 9
        Me.ButtonOK.Text = "&OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Image = My.Resources.Resources.delete_161
        Me.ButtonCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonCancel.Location = New System.Drawing.Point(88, 301)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(68, 25)
        Me.ButtonCancel.TabIndex = 10
        Me.ButtonCancel.Text = "&Cancel"
        Me.ButtonCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckWindowLocation)
        Me.GroupBox3.Controls.Add(Me.CheckBoxMinimize)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 245)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(463, 45)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Application Settings"
        '
        'CheckWindowLocation
        '
        Me.CheckWindowLocation.AutoSize = True
        Me.CheckWindowLocation.Location = New System.Drawing.Point(227, 20)
        Me.CheckWindowLocation.Name = "CheckWindowLocation"
        Me.CheckWindowLocation.Size = New System.Drawing.Size(170, 17)
        Me.CheckWindowLocation.TabIndex = 9
        Me.CheckWindowLocation.Text = "Remember application position"
        Me.CheckWindowLocation.UseVisualStyleBackColor = True
        '
        'CheckBoxMinimize
        '
        Me.CheckBoxMinimize.AutoSize = True
        Me.CheckBoxMinimize.Location = New System.Drawing.Point(9, 20)
        Me.CheckBoxMinimize.Name = "CheckBoxMinimize"
        Me.CheckBoxMinimize.Size = New System.Drawing.Size(139, 17)
        Me.CheckBoxMinimize.TabIndex = 8
        Me.CheckBoxMinimize.Text = "Minimize to System Tray"
        Me.CheckBoxMinimize.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBoxAutoGenerateExtended)
        Me.GroupBox4.Controls.Add(Me.NumericAutoPasswordLength)
        Me.GroupBox4.Controls.Add(Me.CheckBoxAutoGenerateNumbers)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.CheckBoxAutoGenerateLowerCase)
        Me.GroupBox4.Controls.Add(Me.CheckBoxAutoGenerateCaps)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 184)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(463, 48)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Auto Generate Password Options"
        '
        'CheckBoxAutoGenerateExtended
        '
        Me.CheckBoxAutoGenerateExtended.AutoSize = True
        Me.CheckBoxAutoGenerateExtended.Location = New System.Drawing.Point(153, 20)
        Me.CheckBoxAutoGenerateExtended.Name = "CheckBoxAutoGenerateExtended"
        Me.CheckBoxAutoGenerateExtended.Size = New System.Drawing.Size(73, 17)
        Me.CheckBoxAutoGenerateExtended.TabIndex = 3
        Me.CheckBoxAutoGenerateExtended.Text = "!@#$?%&&"
        Me.CheckBoxAutoGenerateExtended.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoGenerateNumbers
        '
        Me.CheckBoxAutoGenerateNumbers.AutoSize = True
        Me.CheckBoxAutoGenerateNumbers.Location = New System.Drawing.Point(108, 20)
        Me.CheckBoxAutoGenerateNumbers.Name = "CheckBoxAutoGenerateNumbers"
        Me.CheckBoxAutoGenerateNumbers.Size = New System.Drawing.Size(41, 17)
        Me.CheckBoxAutoGenerateNumbers.TabIndex = 2
        Me.CheckBoxAutoGenerateNumbers.Text = "0-9"
        Me.CheckBoxAutoGenerateNumbers.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoGenerateLowerCase
        '
        Me.CheckBoxAutoGenerateLowerCase.AutoSize = True
        Me.CheckBoxAutoGenerateLowerCase.Location = New System.Drawing.Point(64, 20)
        Me.CheckBoxAutoGenerateLowerCase.Name = "CheckBoxAutoGenerateLowerCase"
        Me.CheckBoxAutoGenerateLowerCase.Size = New System.Drawing.Size(40, 17)
        Me.CheckBoxAutoGenerateLowerCase.TabIndex = 1
        Me.CheckBoxAutoGenerateLowerCase.Text = "a-z"
        Me.CheckBoxAutoGenerateLowerCase.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoGenerateCaps
        '
        Me.CheckBoxAutoGenerateCaps.AutoSize = True
        Me.CheckBoxAutoGenerateCaps.Location = New System.Drawing.Point(17, 20)
        Me.CheckBoxAutoGenerateCaps.Name = "CheckBoxAutoGenerateCaps"
        Me.CheckBoxAutoGenerateCaps.Size = New System.Drawing.Size(43, 17)
        Me.CheckBoxAutoGenerateCaps.TabIndex = 0
        Me.CheckBoxAutoGenerateCaps.Text = "A-Z"
        Me.CheckBoxAutoGenerateCaps.UseVisualStyleBackColor = True
        '
        'FormOptions
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(489, 334)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOptions"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferences"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericClearClipboardTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericAutoPasswordLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckRememberPassword As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBoxObfuscatePassword As System.Windows.Forms.CheckBox
    Friend WithEvents TextLoadFile As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonUseCurrent As System.Windows.Forms.Button
    Friend WithEvents ButtonBrowse As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxMinimize As System.Windows.Forms.CheckBox
    Friend WithEvents CheckWindowLocation As System.Windows.Forms.CheckBox
    Friend WithEvents NumericAutoPasswordLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericClearClipboardTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxAutoGenerateExtended As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoGenerateNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoGenerateLowerCase As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoGenerateCaps As System.Windows.Forms.CheckBox
End Class
