' Works the program as a user would, on the test's thread: opens the main window and answers
' each modal window (a message box or a dialog) that the program shows, in order. A modal
' window with no answer left is cancelled, so that no test waits for a person.
Public MustInherit Class UiTest
    Implements IDisposable

    ' The captions of the modal windows, in the order they were answered.
    Protected ReadOnly Seen As New List(Of String)
    Private ReadOnly Replies As New Queue(Of Action(Of Form))
    Private WithEvents Ticker As New Timer With {.Interval = 50}
    Private Answering As Form
    ' A new folder for the files that the test saves.
    Protected ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Protected Sub New()
        MySettings.Default.Reset()
        ActiveKeyring.sPassword = ""
        ActiveKeyring.sFileLocation = ""
        Ticker.Start()
    End Sub

    Protected ReadOnly Property Main() As ActiveKeyring.FormStartup
        Get
            Return MyProject.Forms.FormStartup
        End Get
    End Property

    ' Opens the main window as the program starts it; the registration dialog is cancelled.
    Protected Sub Start(ParamArray Answers() As Action(Of Form))
        Answer(Click("ButtonCancel"))
        Answer(Answers)
        Main.Show()
    End Sub

    Protected Sub Answer(ParamArray Answers() As Action(Of Form))
        For Each Reply As Action(Of Form) In Answers
            Replies.Enqueue(Reply)
        Next
    End Sub

    Protected Shared Function Press(ByVal Result As DialogResult) As Action(Of Form)
        Return Sub(Dialog) Dialog.DialogResult = Result
    End Function

    Protected Shared Function Click(ByVal Button As String) As Action(Of Form)
        Return Sub(Dialog) CType(Dialog.Controls.Find(Button, True)(0), Button).PerformClick()
    End Function

    ' Types the password twice (or two different ones) and presses OK.
    Protected Shared Function TypePassword(ByVal Password As String, Optional ByVal Repeat As String = Nothing) As Action(Of Form)
        Return Sub(Dialog)
                   Dim Input As ActiveKeyring.FormPasswordInputTwice = Dialog
                   Input.PasswordTextBox.Text = Password
                   Input.PasswordRepeatTextBox.Text = If(Repeat, Password)
                   Input.ButtonOK.PerformClick()
               End Sub
    End Function

    ' Fills in the entry dialog as a user would and accepts it.
    Protected Shared Function FillEntry(ByVal Description As String, ByVal Username As String, ByVal Password As String, Optional ByVal CopyPassword As Boolean = False) As Action(Of Form)
        Return Sub(Dialog)
                   Dim Entry As ActiveKeyring.FormAddEdit = Dialog
                   Entry.TextDescription.Text = Description
                   Entry.TextUsername.Text = Username
                   Entry.TextPassword.Text = Password
                   Entry.CheckBoxClipboardPassword.Checked = CopyPassword
                   Entry.ButtonOK.PerformClick()
               End Sub
    End Function

    ' Adds an entry through Password Entrys > New Entry, then answers what follows.
    Protected Sub AddEntry(ByVal Description As String, ByVal Username As String, ByVal Password As String, ParamArray Answers() As Action(Of Form))
        Answer(FillEntry(Description, Username, Password))
        Answer(Answers)
        Main.MenuNewEntry.PerformClick()
    End Sub

    ' Adds the entry Mail (joe, secret) and saves the list as list.xml with the password.
    Protected Sub SaveMailList(ByVal Password As String)
        AddEntry("Mail", "joe", "secret")
        PickFile(Main.SaveFileDialog, "list.xml", TypePassword(Password))
        Main.MenuSaveAs.PerformClick()
    End Sub

    ' Picks a file in the next file dialog with its Open or Save button, then answers what follows.
    Protected Sub PickFile(ByVal Dialog As FileDialog, ByVal Name As String, ParamArray Answers() As Action(Of Form))
        Dialog.FileName = Path.Combine(Folder, Name)
        Answer(Sub(Picker) CType(Picker.AcceptButton, Button).PerformClick())
        Answer(Answers)
    End Sub

    ' The reply runs after the tick, so that a message box which it opens is answered in turn.
    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        Dim Dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If Dialog Is Nothing OrElse Dialog Is Answering Then Return
        Answering = Dialog
        Seen.Add(Dialog.Text)
        Dim Reply As Action(Of Form) = If(Replies.Count > 0, Replies.Dequeue(), Press(DialogResult.Cancel))
        Dialog.BeginInvoke(New MethodInvoker(Sub()
                                                 Try
                                                     Reply(Dialog)
                                                 Catch ex As Exception
                                                     Seen.Add("Reply failed: " & ex.Message)
                                                     Dialog.DialogResult = DialogResult.Cancel
                                                 End Try
                                                 Answering = Nothing
                                             End Sub))
    End Sub

    ' Every form of the test is disposed with the forms it owns (message boxes, file dialogs):
    ' Mono fails when its finalizer disposes a form that still has an owner.
    Private Shared Sub DisposeWithOwned(ByVal Owner As Form)
        For Each Owned As Form In Owner.OwnedForms
            DisposeWithOwned(Owned)
        Next
        Owner.Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
        For Each Field As FieldInfo In MyProject.Forms.GetType().GetFields()
            Dim Instance As Form = Field.GetValue(MyProject.Forms)
            If Instance IsNot Nothing Then DisposeWithOwned(Instance)
        Next
        Directory.Delete(Folder, True)
    End Sub
End Class
