Namespace LoginForms
Friend Class LoginForm
    ''' <summary>
    ''' Set to True only by the OK button or the Enter key, just before saving and closing; Escape
    ''' and Cancel leave it unchanged, so a caller can read it after the form closes to tell whether
    ''' the dialog was accepted.
    ''' </summary>
    Public Confirmed As Boolean
    ''' <summary>
    ''' Used as the registry section under the program ID for every stored value, so it must be set
    ''' before the form loads or saves, and each server keeps its own values.
    ''' </summary>
    Public ConnectionServer As String
    Public ConnectionDatabase As String
    ''' <summary>
    ''' Closes without saving, so anything typed is discarded.
    ''' </summary>
    Private Sub CommandButton_Cancel_Click(sender As Object, e As EventArgs) Handles CommandButton_Cancel.Click
        Close()
    End Sub

    Private Sub CommandButton_OK_Click(sender As Object, e As EventArgs) Handles CommandButton_OK.Click
        Confirmed = True
        ' Saving before Close keeps the typed values for the next time the form opens for the same
        ' server.
        SaveSettings()
        Close()
    End Sub

    Private Sub CommandButton_Help_Click(sender As Object, e As EventArgs) Handles CommandButton_Help.Click
    End Sub

    Public Sub CommitValues()

    End Sub
    Public Sub SaveSettings()
        ' All four fields follow this pattern: a non-empty box overwrites the stored value, and an
        ' empty box removes the key only when one exists, because DeleteSetting raises an error
        ' for a missing key.
        If TextBox_Server.Text <> "" Then
            SaveSetting(My.Settings.defaultProgID, ConnectionServer, "Server", TextBox_Server.Text)
        ElseIf GetSetting(My.Settings.defaultProgID, ConnectionServer, "Server", "") <> "" Then
            DeleteSetting(My.Settings.defaultProgID, ConnectionServer, "Server")
        End If

        If TextBox_UserID.Text <> "" Then
            SaveSetting(My.Settings.defaultProgID, ConnectionServer, "UserID", TextBox_UserID.Text)
        ElseIf GetSetting(My.Settings.defaultProgID, ConnectionServer, "UserID", "") <> "" Then
            DeleteSetting(My.Settings.defaultProgID, ConnectionServer, "UserID")
        End If


        If TextBox_Port.Text <> "" Then
            SaveSetting(My.Settings.defaultProgID, ConnectionServer, "Port", TextBox_Port.Text)
        ElseIf GetSetting(My.Settings.defaultProgID, ConnectionServer, "Port", "") <> "" Then
            DeleteSetting(My.Settings.defaultProgID, ConnectionServer, "Port")
        End If

        If TextBox_Password.Text <> "" Then
            ' The password is stored protected for this Windows user only.
            SaveSetting(My.Settings.defaultProgID, ConnectionServer, "Password", Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(TextBox_Password.Text), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser)))
        ElseIf GetSetting(My.Settings.defaultProgID, ConnectionServer, "Password", "") <> "" Then
            DeleteSetting(My.Settings.defaultProgID, ConnectionServer, "Password")
        End If

    End Sub

    ''' <summary>
    ''' Only clears the four boxes and reads nothing from storage.
    ''' </summary>
    Public Sub LoadSettings()
        TextBox_Server.Text = ""
        TextBox_UserID.Text = ""
        TextBox_Port.Text = ""
        TextBox_Password.Text = ""
    End Sub

    Private Sub UserForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Values are read from the same program ID and section that SaveSettings writes, and a
        ' missing value leaves the box empty.
        TextBox_Server.Text = GetSetting(My.Settings.defaultProgID, ConnectionServer, "Server", "")
        TextBox_UserID.Text = GetSetting(My.Settings.defaultProgID, ConnectionServer, "UserID", "")
        TextBox_Port.Text = GetSetting(My.Settings.defaultProgID, ConnectionServer, "Port", "")
        TextBox_Password.Text = GetSetting(My.Settings.defaultProgID, ConnectionServer, "Password", "")
        Try
            ' Reverses the save path by turning the Base64 text into bytes, unprotecting them with
            ' the current Windows user's key and decoding them as UTF-8. If any step fails, for
            ' example on a value protected by another user, the stored text stays in the box.
            TextBox_Password.Text = System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(TextBox_Password.Text), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
        Catch
            ' An empty value, or one saved in plain text before, is shown as it is stored.
        End Try


        CommandButton_OK.Focus()

    End Sub

    Private Sub UserForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
        ' Enter takes the same path as the OK button.
        If e.KeyCode = Keys.Enter Then
            Confirmed = True
            SaveSettings()
            Close()
        End If
    End Sub

    Public Sub ProcessKeyDown(e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Public Sub ProcessKeyCode(KeyAscii As Integer)
    End Sub
End Class
End Namespace
