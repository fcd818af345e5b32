Namespace App.Connection
Friend Class ConnectionDialog
    Public Accepted As Boolean
    Public ResultServer As String
    Public ResultDatabase As String
    Private Shared defaultInstance As ConnectionDialog

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CommandButton_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_OK.Click
        ' CanConnect always returns True here, so OK always saves and closes.
        If Not CanConnect() Then Exit Sub
        SaveSettings()
        Close()
    End Sub

    Private Sub CommandButton_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_Cancel.Click
        Close()
    End Sub
    Private Sub CommandButton_Help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_Help.Click
        ShowConnectionHelp()
    End Sub

    Public Sub ApplyInput()
        Dim i As String
        ' A key missing from the settings yields an empty string, leaving its box blank.
        i = AppConfig.ReadAppConfig(ServerConnection.Section, "Server", "")
        TextBox_Server.Text = i
        i = AppConfig.ReadAppConfig(ServerConnection.Section, "DB_Name", "")
        TextBox_Database.Text = i
        i = AppConfig.ReadAppConfig(ServerConnection.Section, "Portno", "")
        TextBox_Port.Text = i
        i = AppConfig.ReadAppConfig(ServerConnection.Section, "User_ID", "")
        TextBox_UserID.Text = i
        ' The stored password passes through DecodePassword before it is shown.
        i = ServerConnection.DecodePassword(, AppConfig.ReadAppConfig(ServerConnection.Section, "Password", ""))
        TextBox_Password.Text = i
    End Sub
    ''' <summary>
    ''' Reads the boxes of the form GetInstance returns, which is a new, empty one when none exists
    ''' or the last was disposed. The password is written only after EncodePassword.
    ''' </summary>
    Public Sub SaveSettings()
        Dim i As String
        i = GetInstance().TextBox_Database.Text
        AppConfig.ApplyAppConfig(ServerConnection.Section, "DB_Name", i)
        i = GetInstance().TextBox_Server.Text
        AppConfig.ApplyAppConfig(ServerConnection.Section, "Server", i)
        i = GetInstance().TextBox_Port.Text
        AppConfig.ApplyAppConfig(ServerConnection.Section, "Portno", i)
        i = GetInstance().TextBox_UserID.Text
        AppConfig.ApplyAppConfig(ServerConnection.Section, "User_ID", i)
        i = GetInstance().TextBox_Password.Text
        i = ServerConnection.EncodePassword(i)
        AppConfig.ApplyAppConfig(ServerConnection.Section, "Password", i)
    End Sub

    Public Sub LoadSettings()
        TextBox_Database.Select()
    End Sub
    ''' <summary>
    ''' KeyPreview is set on the form, so F1 reaches this handler even while a text box has focus.
    ''' </summary>
    Private Sub Form_ServerSettings_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1
                ShowConnectionHelp()
        End Select
    End Sub

    Private Sub Form_ServerSettings_Resize(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
    End Sub


    Public Sub ProcessKeyDown(ByVal eventArgs As System.Windows.Forms.KeyEventArgs)
    End Sub

    Public Sub SetFocusTo(ByVal Index As Integer)
    End Sub
    Private Sub TextBox_DB3_Name_OLD_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub

    Friend Shared Function CanConnect() As Boolean
        Return True
    End Function

    Friend Shared Function GetInstance() As ConnectionDialog
        ' A form closed after Show is disposed, so a fresh one replaces it.
        If defaultInstance Is Nothing OrElse defaultInstance.IsDisposed Then
            defaultInstance = New ConnectionDialog()
        End If
        Return defaultInstance
    End Function

End Class
End Namespace
