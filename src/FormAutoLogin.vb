''' <summary>
''' Records a site's login so it can be replayed. The user marks the shown page as a login form. The
''' first submit is cancelled, its target URL is kept in sAction, and every form is switched to GET.
''' The second submit is also cancelled, and its query string becomes sPost. AutoLoginTest posts
''' sPost to sAction, then DocumentCompleted asks whether it worked: it either sets bSuccess and
''' closes, or clears the captured values.
''' </summary>
Public Class FormAutoLogin
    Public sAction As String = ""
    Public sPost As String = ""
    Public bLoginForm As Boolean = False
    Public bSuccess As Boolean = False
    Private Sub ButtonGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGo.Click
        WB.Navigate(TextBoxURL.Text)
    End Sub

    Private Sub WB_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WB.DocumentCompleted
        ButtonIsLogin.Enabled = True
        TextBoxURL.Text = WB.Url.ToString
        ToolStripProgressBar.Visible = False

        ' Both values are non-empty only after a full capture, so ordinary page loads skip the
        ' prompt.
        If sAction > "" And sPost > "" Then
            Dim x As MsgBoxResult = MsgBox("Were you logged in correctly?", MsgBoxStyle.YesNo, "Auto Login Test")
            If x = MsgBoxResult.Yes Then
                bSuccess = True
                Me.Close()
            Else
                bSuccess = False
                ' Clearing the captured values and blanking the page lets the user repeat the
                ' capture from ButtonIsLogin.
                sAction = ""
                sPost = ""
                bLoginForm = False
                WB.Navigate("about:blank")
            End If
        End If

    End Sub

    Private Sub WB_EncryptionLevelChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WB.EncryptionLevelChanged
        StatusLabel2.Text = "Encryption: " & WB.EncryptionLevel.ToString

    End Sub

    Private Sub WB_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WB.Navigating
        ButtonIsLogin.Enabled = False
        ToolStripProgressBar.Visible = True

        If bLoginForm Then
            ' Both captured submissions are cancelled, so the typed form data is not sent to the
            ' site during capture.
            e.Cancel = True
            If sAction = "" Then
                sAction = e.Url.ToString
                MsgBox("The first of two steps have been completed.  Please press the submit button one more time.", MsgBoxStyle.Information, "Step Once Complete")
                Dim el As HtmlElement
                For Each el In WB.Document.Forms
                    ' Switching the forms to GET puts the second submission's fields into its URL,
                    ' where this handler can read them.
                    el.DomElement.method = "get"
                Next
            Else
                ' Mid from position 2 drops the leading "?", so "?user=a&pw=b" becomes
                ' "user=a&pw=b".
                sPost = Mid(e.Url.Query, 2)
                MsgBox("Your login information has been collected.  I will now attempt to log you into the site...", MsgBoxStyle.Information, "Auto Login Information Collected")
                ' The flag is cleared before AutoLoginTest so this handler does not cancel that
                ' navigation too.
                bLoginForm = False
                AutoLoginTest()
            End If
        End If
    End Sub

    Private Sub ButtonIsLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIsLogin.Click
        MsgBox("If the page that you login with is showing, type your username & password into the form and click the submit button once", MsgBoxStyle.Information, "Auto Login Details")
        bLoginForm = True
        ButtonIsLogin.Enabled = False
    End Sub

    Public Sub AutoLoginTest()
        Dim bLogin() As Byte
        Dim sHeaders As String
        Dim ae As New System.Text.ASCIIEncoding()
        bLogin = ae.GetBytes(sPost)

        sHeaders = "Content-Type: application/x-www-form-urlencoded" & vbCrLf _
        & "Method: POST /posttest.php HTTP/1.1" & vbNewLine
        ' Supplying post data makes the browser control send a POST to sAction with sPost as the
        ' body.
        WB.Navigate(sAction, "", bLogin, sHeaders)

    End Sub

    Private Sub FormAutoLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When FormAddEdit already holds a site address, the browser opens on that address.
        If FormAddEdit.TextSite.Text > "" Then
            WB.Navigate(FormAddEdit.TextSite.Text)
        End If
        TextBoxURL.Focus()
    End Sub

    Private Sub WB_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WB.ProgressChanged
        ' Progress values that are negative or above the maximum are skipped, since the progress
        ' bar would reject them.
        If e.CurrentProgress >= 0 AndAlso e.CurrentProgress <= e.MaximumProgress Then
            ToolStripProgressBar.Maximum = CInt(e.MaximumProgress)
            ToolStripProgressBar.Value = CInt(e.CurrentProgress)
        End If
    End Sub

    Private Sub WB_StatusTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WB.StatusTextChanged
        StatusLabel.Text = WB.StatusText
    End Sub
End Class
