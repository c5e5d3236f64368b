''' <summary>
''' Stores the typed name and key in the user settings, then checks them with ValidateRegistration
''' and closes only if the key is valid. Cancel closes without storing anything.
''' </summary>
Public Class FormRegistration
    Private Sub ButtonRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRegister.Click
        If TextName.Text = "" Or TextKey.Text = "" Then
            MsgBox("Please type in both your name and your registration key.", MsgBoxStyle.Exclamation, "Registration Incomplete")
            Return
        End If

        ' These are saved before the check, so a refused key stays in the settings; the
        ' registration test reloads the settings and confirms this.
        My.Settings.RegistrationName = TextName.Text
        My.Settings.RegistrationKey = TextKey.Text
        My.Settings.Save()

        If ValidateRegistration() Then
            MsgBox("Thank you for registering " & My.Application.Info.ProductName & ".", MsgBoxStyle.Information, "Registration")
            Me.Close()
        Else
            MsgBox("The registration key is not valid for this name.", MsgBoxStyle.Exclamation, "Invalid Key")
        End If
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
End Class
