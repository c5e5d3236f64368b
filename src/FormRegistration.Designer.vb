<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRegistration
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextKey = New System.Windows.Forms.TextBox
        Me.ButtonRegister = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.Text = "Name:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'TextName
        '
        Me.TextName.Location = New System.Drawing.Point(110, 12)
        Me.TextName.Size = New System.Drawing.Size(220, 20)
        Me.TextName.Name = "TextName"
        Me.TextName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.Text = "Registration key:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'TextKey
        '
        Me.TextKey.Location = New System.Drawing.Point(110, 38)
        Me.TextKey.Size = New System.Drawing.Size(220, 20)
        Me.TextKey.Name = "TextKey"
        Me.TextKey.TabIndex = 3
        '
        'ButtonRegister
        '
        Me.ButtonRegister.Location = New System.Drawing.Point(174, 70)
        Me.ButtonRegister.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRegister.Text = "&Register"
        Me.ButtonRegister.UseVisualStyleBackColor = True
        Me.ButtonRegister.Name = "ButtonRegister"
        Me.ButtonRegister.TabIndex = 4
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(255, 70)
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.Text = "&Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.TabIndex = 5
        '
        'FormRegistration
        '
        Me.AcceptButton = Me.ButtonRegister
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(342, 105)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Registration"
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextKey)
        Me.Controls.Add(Me.ButtonRegister)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Name = "FormRegistration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextKey As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRegister As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
