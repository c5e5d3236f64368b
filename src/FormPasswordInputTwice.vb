''' <summary>
''' Asks for a password twice and hands it back in FormResult. Each showing resets FormResult, and
''' only an OK with matching boxes fills it, so callers read "" as cancelled.
''' </summary>
Public Class FormPasswordInputTwice
    ' The password typed twice, or "" when the dialog is closed without OK.
    Public FormResult As String = ""

    Private Sub FormPasswordInputTwice_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then FormResult = ""
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' A mismatch keeps the dialog open with both texts, so the user can try again.
        If PasswordTextBox.Text <> PasswordRepeatTextBox.Text Then
            MsgBox("The two passwords do not match - please type the same password twice.", MsgBoxStyle.Exclamation, "Passwords Differ")
            Return
        End If
        FormResult = PasswordTextBox.Text
        Me.Close()
    End Sub
End Class
