''' <summary>
''' Loads the application settings into the dialog's controls and, on OK, writes them back, also
''' applying the clipboard timer interval and password masking straight to the startup form. The
''' dialog shares DS, sPassword and sFileLocation with the rest of the program. The first row of the
''' "Options" table holds an encoded copy of the password in column FP, which OK either writes or
''' clears and then persists through SaveFile. The remember-password handler asks for a password
''' when none is set. The four character-type checkboxes are kept from all being cleared at once.
''' </summary>
Public Class FormOptions
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        My.Settings.StartupFilename = TextLoadFile.Text
        My.Settings.ObfuscatePassword = CheckBoxObfuscatePassword.Checked
        FormStartup.TextBoxPassword.UseSystemPasswordChar = CheckBoxObfuscatePassword.Checked
        My.Settings.MinimizeToTray = CheckBoxMinimize.Checked
        My.Settings.RememberLocation = CheckWindowLocation.Checked
        ' The setting is kept in seconds but the timer takes milliseconds, so 30 becomes 30000.
        FormStartup.Timer1.Interval = NumericClearClipboardTime.Value * 1000
        My.Settings.TimerInterval = NumericClearClipboardTime.Value
        My.Settings.AutoPasswordLength = NumericAutoPasswordLength.Value
        My.Settings.AutoGenerateCaps = CheckBoxAutoGenerateCaps.Checked
        My.Settings.AutoGenerateLowerCase = CheckBoxAutoGenerateLowerCase.Checked
        My.Settings.AutoGenerateNumbers = CheckBoxAutoGenerateNumbers.Checked
        My.Settings.AutoGenerateExtended = CheckBoxAutoGenerateExtended.Checked
        ' If remembering is on but sPassword is empty, FP is left untouched and the file is not
        ' saved.
        If CheckRememberPassword.Checked = True Then
            If sPassword > "" Then
                'Encode the password
                Dim sTempPassword As String = EncodePassword(sPassword, True)

                ' Only row 0 is used for options, and that row is created here when the table is
                ' still empty.
                If DS.Tables("Options").Rows.Count <> 0 Then
                    DS.Tables("Options").Rows(0).Item("FP") = sTempPassword
                Else
                    Dim RowNew As DataRow = DS.Tables("Options").NewRow()

                    RowNew("FP") = sTempPassword
                    DS.Tables("Options").Rows.Add(RowNew)
                End If

                SaveFile()
            End If
        Else
            ' When no options row exists there is nothing to clear, so the file is not rewritten.
            If DS.Tables("Options").Rows.Count <> 0 Then
                DS.Tables("Options").Rows(0).Item("FP") = Nothing
                SaveFile()
            End If
        End If

        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub CheckRememberPassword_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckRememberPassword.CheckedChanged, CheckBoxObfuscatePassword.CheckedChanged
        If CheckRememberPassword.Checked = True Then
            'Password is empty, request a new password.
            If sPassword <= "" Then
                Dim iResult As MsgBoxResult = MsgBox("The password is empty - nothing was saved.  Would you like to enter a password now?", MsgBoxStyle.OkCancel, "No Password")
                If iResult = MsgBoxResult.Ok Then
                    FormPasswordInputTwice.ShowDialog()
                    ' Result is an Object, so the comparison below is late-bound.
                    Dim Result As Object = FormPasswordInputTwice.FormResult

                    If Result = "" Then
                        MsgBox("File not saved - password empty", MsgBoxStyle.Information, "Operation Canceled")
                        ' Unchecking raises this handler again, but with Checked False the body is
                        ' skipped, so there is no loop.
                        CheckRememberPassword.Checked = False
                        Exit Sub
                    End If

                    sPassword = Result
                End If
                ' Choosing Cancel, or leaving the password blank, reverts the checkbox so
                ' remembering is never enabled without a password.
                If sPassword <= "" Then
                    CheckRememberPassword.Checked = False
                End If
            End If
        End If
    End Sub

    Private Sub FormOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no options row the checkbox keeps its designer state; a DBNull FP means no password
        ' is stored.
        If DS.Tables("Options").Rows.Count <> 0 Then
            If DS.Tables("Options").Rows(0).Item("FP") Is DBNull.Value Then
                CheckRememberPassword.Checked = False
            Else
                CheckRememberPassword.Checked = True
            End If
        End If

        TextLoadFile.Text = My.Settings.StartupFilename
        ' NumericUpDown throws if the stored value lies outside its Minimum and Maximum.
        NumericClearClipboardTime.Value = My.Settings.TimerInterval
        NumericAutoPasswordLength.Value = My.Settings.AutoPasswordLength
        CheckBoxObfuscatePassword.Checked = My.Settings.ObfuscatePassword
        CheckBoxMinimize.Checked = My.Settings.MinimizeToTray
        CheckWindowLocation.Checked = My.Settings.RememberLocation
        CheckBoxAutoGenerateCaps.Checked = My.Settings.AutoGenerateCaps
        CheckBoxAutoGenerateLowerCase.Checked = My.Settings.AutoGenerateLowerCase
        CheckBoxAutoGenerateNumbers.Checked = My.Settings.AutoGenerateNumbers
        CheckBoxAutoGenerateExtended.Checked = My.Settings.AutoGenerateExtended

        ' These lines only ever enable controls, and they need a file to be open; remembering also
        ' needs a non-empty password.
        If sFileLocation > "" Then ButtonUseCurrent.Enabled = True

        If sFileLocation > "" And sPassword > "" Then CheckRememberPassword.Enabled = True
    End Sub

    Private Sub ButtonUseCurrent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUseCurrent.Click
        TextLoadFile.Text = sFileLocation
    End Sub

    Private Sub ButtonBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse.Click
        ' Cancelling the dialog leaves the current path unchanged.
        If OpenFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        If OpenFileDialog.FileName.Length > 0 Then TextLoadFile.Text = OpenFileDialog.FileName
    End Sub

#Region "Auto Generate Password Options"
    ''' <summary>
    ''' This returns True, after warning the user, only when all four types are unchecked; the
    ''' caller then re-checks the box that was just cleared.
    ''' </summary>
    Function AutoGenerateCheckBoxesBlank() As Boolean
        If CheckBoxAutoGenerateCaps.Checked = False And CheckBoxAutoGenerateLowerCase.Checked = False And CheckBoxAutoGenerateNumbers.Checked = False And CheckBoxAutoGenerateExtended.Checked = False Then
            MsgBox("You must select at least one type of auto generate passwords character.", MsgBoxStyle.Information, "Auto Generate Passwords")
            Return True
        End If
        Return False
    End Function

    Private Sub CheckBoxAutoGenerateCaps_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoGenerateCaps.CheckedChanged
        ' Re-checking raises CheckedChanged again, but one box is now checked, so the check
        ' returns False and the recursion stops.
        If AutoGenerateCheckBoxesBlank() Then CheckBoxAutoGenerateCaps.Checked = True
    End Sub

    Private Sub CheckBoxAutoGenerateLowerCase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoGenerateLowerCase.CheckedChanged
        If AutoGenerateCheckBoxesBlank() Then CheckBoxAutoGenerateLowerCase.Checked = True
    End Sub

    Private Sub CheckBoxAutoGenerateNumbers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoGenerateNumbers.CheckedChanged
        If AutoGenerateCheckBoxesBlank() Then CheckBoxAutoGenerateNumbers.Checked = True
    End Sub

    Private Sub CheckBoxAutoGenerateExtended_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoGenerateExtended.CheckedChanged
        If AutoGenerateCheckBoxesBlank() Then CheckBoxAutoGenerateExtended.Checked = True
    End Sub
#End Region
End Class
