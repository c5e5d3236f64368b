''' <summary>
''' Holds the open password list and the logic around it. NewDatabase and LoadTreeView rebuild the
''' main window's tree from the Folders and PasswordSets tables, ShowDetails fills the detail pane,
''' and the toggles switch menus on and off. Files go through WriteFile, which encrypts the secret
''' fields only for the write, and OpenFile, which reads the XML, finds a password and decrypts. DS,
''' sPassword and sFileLocation are the state every routine shares. The password must be set before
''' FieldEncrypt runs, because every key is derived from it.
''' </summary>
Module ModuleMain

    'The open list, the file password held in memory and the list's file
    Public DS As New DataSetPasswords
    ''' <summary>
    ''' Empty means no password is held yet; SaveFile and OpenFile then ask for one.
    ''' </summary>
    Public sPassword As String = ""
    ''' <summary>
    ''' Empty while the list has no file; SaveFile then writes nothing.
    ''' </summary>
    Public sFileLocation As String = ""

    ' The secret text of each entry, encrypted in the file and plain in memory.
    Private ReadOnly SecretFields() As String = {"Username", "Password", "Notes", "AutoLoginPostString"}

    ' The registration key is an RSA signature (SHA-256) of the registration name under this public key.
    Private Const RegistrationPublicKey As String = "<RSAKeyValue><Modulus>1JsDx7lVJdOGWkpilXxY9VtNVEo94hRZckKkVjD+vHZjmZafAPyQ+34LfWTyajDhFOlPG6/DebGeDdf4AfPpzWaXC8hQEWbymWTVGh5Erre9hwSLyQD+8LazKA1iFSFQHEtAHxEIDvRAb/H+vT1v8FZKXzdQR0gf/0bFbwW9J6k/BUi9VXFPAEIAkf7/OflDXu3pxmh9AHGqC5KIXyt/UU+vOdRIrzJ2bUJXK2lyGNLnFYkbaxoYrtRcV7xu+1ZCX22stZrI0IFga6uzRAh1KPC4spQOmLJ7e4KYfS4cbbFQbdrvyqiVmXdHDCFY8VuieoJLeuEmWS0yRoX2e1EBgQ==</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"

    ''' <summary>
    ''' With bForRead True the tables stay empty for ReadXml; with False the default folder is also
    ''' added and the tree redrawn.
    ''' </summary>
    Public Sub NewDatabase(ByVal bForRead As Boolean)

        'Empties the list, the tree and the details
        FormStartup.TreeView.Nodes.Clear()
        ' Clears the rows of every table in the data set, Options included, so a password
        ' remembered from an earlier file is gone as well.
        DS.Clear()
        For Each Detail As Control In New Control() {FormStartup.LabelDescription, FormStartup.LinkLabelSite, FormStartup.LabelUsername, FormStartup.TextBoxPassword, FormStartup.TextBoxNotes}
            Detail.Text = ""
        Next
        FormStartup.ButtonAutoLogin.Visible = False
        ' With nothing selected, the edit and delete controls are disabled.
        EditDeleteToggle(False)

        ' ReadXml fills the empty tables; otherwise the list starts with one folder, which new
        ' entries use when no folder is selected.
        If bForRead Then Exit Sub
        Dim row As DataRow = DS.Tables("Folders").NewRow
        row.Item("FolderName") = "Passwords"
        DS.Tables("Folders").Rows.Add(row)
        LoadTreeView()

    End Sub

    ''' <summary>
    ''' Rebuilds the whole tree each time, so any change to the tables shows after one call.
    ''' </summary>
    Public Sub LoadTreeView()

        'Folders are level 0 and their entries level 1, each tagged with its ID
        FormStartup.TreeView.Nodes.Clear()
        For Each Folder As DataRow In DS.Tables("Folders").Select()
            ' The arguments are key, text, image and selected image: the key is the folder ID and
            ' image 0 is used for both states, while entries use image 2.
            Dim FolderNode As TreeNode = FormStartup.TreeView.Nodes.Add(Folder("IDFolder"), Folder("FolderName"), 0, 0)
            FolderNode.Tag = Folder("IDFolder")
            ' The filter is built by concatenation, e.g. "IDFolder = 3", so each folder lists only
            ' its own entries.
            For Each Entry As DataRow In DS.Tables("PasswordSets").Select("IDFolder = " & Folder("IDFolder"))
                FolderNode.Nodes.Add(Entry("IDPasswordSet"), Entry("Description"), 2, 2).Tag = Entry("IDPasswordSet")
            Next
            ' Expanded keeps whether the folder was open, as saved with the list.
            If Folder("Expanded") Then FolderNode.Expand()
        Next

    End Sub

    ''' <summary>
    ''' The ID must exist; with no match, indexing the empty Select result throws.
    ''' </summary>
    Public Sub ShowDetails(ByVal ID As Integer)

        Dim row As DataRow = DS.Tables("PasswordSets").Select("IDPasswordSet = " & ID)(0)
        FormStartup.LabelDescription.Text = row("Description").ToString
        FormStartup.LinkLabelSite.Text = row("SiteApplication").ToString
        FormStartup.LabelUsername.Text = row("Username").ToString
        FormStartup.TextBoxPassword.Text = row("Password").ToString
        FormStartup.TextBoxNotes.Text = row("Notes").ToString
        ' The auto login button shows only for entries whose AutoLoginEnabled is set.
        FormStartup.ButtonAutoLogin.Visible = row("AutoLoginEnabled")

    End Sub

    ''' <summary>
    ''' Sets all five edit and delete controls together, so the menus, the buttons and the context
    ''' menu item always agree.
    ''' </summary>
    Public Sub EditDeleteToggle(ByVal bEnabled As Boolean)

        FormStartup.MenuEditEntry.Enabled = bEnabled
        FormStartup.MenuDeleteEntry.Enabled = bEnabled
        FormStartup.ButtonEditItem.Enabled = bEnabled
        FormStartup.ButtonDeleteItem.Enabled = bEnabled
        FormStartup.DeleteEntryToolStripMenuItem.Enabled = bEnabled

    End Sub

    Public Sub SaveToggle(ByVal bEnabled As Boolean)

        FormStartup.MenuSaveAs.Enabled = bEnabled

    End Sub

    ''' <summary>
    ''' With True, each non-empty secret field becomes Base64 of HMAC, IV and AES ciphertext; with
    ''' False, that is reversed in place. Both directions derive the same keys from sPassword, so a
    ''' list opens only with the password it was saved with.
    ''' </summary>
    Public Sub FieldEncrypt(ByVal bEncrypt As Boolean)

        ' AES with a key derived from the file password; an HMAC over each value makes a wrong
        ' password fail instead of giving garbled text.
        Dim Keys As New Security.Cryptography.Rfc2898DeriveBytes(sPassword, Text.Encoding.UTF8.GetBytes("Active Keyring"), 10000)
        ' The first 32 derived bytes key the HMAC and the next 32 key AES. These two GetBytes
        ' calls must stay in this order, or files saved earlier will no longer open.
        Using Cipher As New Security.Cryptography.AesManaged, Mac As New Security.Cryptography.HMACSHA256(Keys.GetBytes(32))
            Cipher.Key = Keys.GetBytes(32)
            For Each row As DataRow In DS.Tables("PasswordSets").Select()
                For Each Field As String In SecretFields
                    ' Empty values stay empty in both directions.
                    If row(Field).ToString = "" Then Continue For
                    If bEncrypt Then
                        ' A fresh IV for each value, so equal secrets give different stored text.
                        Cipher.GenerateIV()
                        Dim Plain() As Byte = Text.Encoding.UTF8.GetBytes(row(Field).ToString)
                        ' The IV (16 bytes) comes first, then the ciphertext. For example,
                        ' "secret" is 6 bytes, padded to one 16-byte block, giving 32 bytes.
                        Dim Data() As Byte = Cipher.IV.Concat(Cipher.CreateEncryptor.TransformFinalBlock(Plain, 0, Plain.Length)).ToArray
                        ' The 32-byte HMAC is placed in front; for "secret" that makes 64 bytes,
                        ' or 88 Base64 characters.
                        row(Field) = Convert.ToBase64String(Mac.ComputeHash(Data).Concat(Data).ToArray)
                    Else
                        Dim Data() As Byte = Convert.FromBase64String(row(Field).ToString)
                        ' 64 bytes is the shortest valid value: MAC, IV and one block. The MAC is
                        ' checked over byte 32 onward before anything is decrypted.
                        If Data.Length < 64 OrElse Not Mac.ComputeHash(Data, 32, Data.Length - 32).SequenceEqual(Data.Take(32)) Then
                            Throw New Security.Cryptography.CryptographicException("The password is not correct")
                        End If
                        ' Bytes 32 to 47 are the IV, and the ciphertext starts at byte 48.
                        Cipher.IV = Data.Skip(32).Take(16).ToArray
                        row(Field) = Text.Encoding.UTF8.GetString(Cipher.CreateDecryptor.TransformFinalBlock(Data, 48, Data.Length - 48))
                    End If
                Next
            Next
        End Using

    End Sub

    ''' <summary>
    ''' Reversible Base64 of the UTF-8 text, used for the password kept in the Options table; e.g.
    ''' "pw" becomes "cHc=" and decodes back to "pw".
    ''' </summary>
    Public Function EncodePassword(ByVal Password As String, ByVal bEncode As Boolean) As String

        If bEncode Then Return Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(Password))
        Return Text.Encoding.UTF8.GetString(Convert.FromBase64String(Password))

    End Function

    Public Sub SaveFile()

        'Without a file the list waits for Save As
        If sFileLocation = "" Then Exit Sub
        ' A list with a file but no password asks for one; cancelling writes nothing and leaves
        ' sPassword empty.
        If sPassword = "" Then
            FormPasswordInputTwice.ShowDialog()
            If FormPasswordInputTwice.FormResult = "" Then Exit Sub
            sPassword = FormPasswordInputTwice.FormResult
        End If

        WriteFile(sFileLocation)

    End Sub

    Public Sub WriteFile(ByVal filename As String)

        'The rows are encrypted only while they are written, and go back to plain text even when the write fails
        FieldEncrypt(True)
        Try
            ' WriteXml writes every table of the data set, Options included.
            DS.WriteXml(filename)
        Finally
            FieldEncrypt(False)
        End Try

    End Sub

    ''' <summary>
    ''' Reads a list file and makes it the current one. On any failure it shows the error and falls
    ''' back to an empty list with no file.
    ''' </summary>
    Public Sub OpenFile(ByVal filename As String)

        ' Clears with bForRead True, so the file's folders are not joined by an extra default
        ' folder.
        NewDatabase(True)
        Try
            DS.ReadXml(filename)

            'A remembered password opens the file without asking
            If sPassword = "" Then
                ' FP holds a remembered password, encoded with EncodePassword.
                Dim Options() As DataRow = DS.Tables("Options").Select("FP IS NOT NULL")
                If Options.Length > 0 Then
                    sPassword = EncodePassword(Options(0)("FP"), False)
                Else
                    FormPasswordInputTwice.ShowDialog()
                    ' Cancelling returns "", which the next check turns into a failed open.
                    sPassword = FormPasswordInputTwice.FormResult
                End If
                If sPassword = "" Then Throw New Security.Cryptography.CryptographicException("The password is empty")
            End If

            ' A wrong password throws CryptographicException here, and the handler below turns it
            ' into a failed open.
            FieldEncrypt(False)
        Catch ex As Exception
            MsgBox(ex.Message & " - could not open file.", MsgBoxStyle.Critical, "Open List")
            ' Only a password failure drops the held password; an unreadable file keeps it.
            If TypeOf ex Is Security.Cryptography.CryptographicException Then sPassword = ""
            sFileLocation = ""
            ' Restores the default list with its one folder.
            NewDatabase(False)
            Exit Sub
        End Try

        ' The file becomes current only once it has been read and decrypted.
        sFileLocation = filename
        FormStartup.Text = My.Application.Info.ProductName & " - " & filename
        LoadTreeView()

    End Sub

    ''' <summary>
    ''' Any failure, such as empty settings or a key that isn't Base64, counts as not registered.
    ''' </summary>
    Public Function ValidateRegistration() As Boolean

        Try
            Using Rsa As New Security.Cryptography.RSACryptoServiceProvider
                Rsa.FromXmlString(RegistrationPublicKey)
                Return Rsa.VerifyData(Text.Encoding.UTF8.GetBytes(My.Settings.RegistrationName), "SHA256", Convert.FromBase64String(My.Settings.RegistrationKey))
            End Using
        Catch ex As Exception
            Return False
        End Try

    End Function

End Module
