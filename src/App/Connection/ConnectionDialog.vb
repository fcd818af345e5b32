' Lets the user view and store server connection settings: ApplyInput fills the text boxes from
' the ServerConnection.Section config section, and OK writes them back through SaveSettings and
' then closes. The password is decoded on load and encoded on save, so the config never receives
' the plain text from the box. F1 and the Help button lead to the same help. A shared default
' form, reached through GetInstance, is the one whose boxes are saved.
Namespace App.Connection
Friend Class ConnectionDialog
    Public Accepted As Boolean
    Public ResultServer As String
    Public ResultDatabase As String
    ''' <summary>
    ''' Holds the form GetInstance hands out, so repeated calls reach the same boxes until it is
    ''' disposed.
    ''' </summary>
    Private Shared defaultInstance As ConnectionDialog

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CommandButton_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_OK.Click
        ' CanConnect returns True, so OK always goes on to save and close.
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

    ''' <summary>
    ''' A missing key loads as empty text, because each read passes "" as its default.
    ''' </summary>
    Public Sub ApplyInput()
        TextBox_Server.Text = AppConfig.ReadAppConfig(ServerConnection.Section, "Server", "")
        TextBox_Database.Text = AppConfig.ReadAppConfig(ServerConnection.Section, "DB_Name", "")
        TextBox_Port.Text = AppConfig.ReadAppConfig(ServerConnection.Section, "Portno", "")
        TextBox_UserID.Text = AppConfig.ReadAppConfig(ServerConnection.Section, "User_ID", "")
        ' The stored password passes through DecodePassword before it is shown.
        TextBox_Password.Text = ServerConnection.DecodePassword(, AppConfig.ReadAppConfig(ServerConnection.Section, "Password", ""))
    End Sub
    ''' <summary>
    ''' Reads the boxes of the form GetInstance returns, which is a new, empty one when none exists
    ''' or the last was disposed. The password is written only after EncodePassword.
    ''' </summary>
    Public Sub SaveSettings()
        ' These key names match the ones ApplyInput reads, so saved values reappear on the next
        ' load.
        AppConfig.ApplyAppConfig(ServerConnection.Section, "DB_Name", GetInstance().TextBox_Database.Text)
        AppConfig.ApplyAppConfig(ServerConnection.Section, "Server", GetInstance().TextBox_Server.Text)
        AppConfig.ApplyAppConfig(ServerConnection.Section, "Portno", GetInstance().TextBox_Port.Text)
        AppConfig.ApplyAppConfig(ServerConnection.Section, "User_ID", GetInstance().TextBox_UserID.Text)
        AppConfig.ApplyAppConfig(ServerConnection.Section, "Password", ServerConnection.EncodePassword(GetInstance().TextBox_Password.Text))
    End Sub

    Public Sub LoadSettings()
        ' Only moves focus to the database box and reads no stored values.
        TextBox_Database.Select()
    End Sub
    Private Sub Form_ServerSettings_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case eventArgs.KeyCode
            ' Any key other than F1 is ignored here.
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
        ' A closed and disposed dialog is replaced by a fresh form whose boxes start empty.
        If defaultInstance Is Nothing OrElse defaultInstance.IsDisposed Then
            defaultInstance = New ConnectionDialog()
        End If
        Return defaultInstance
    End Function

End Class
End Namespace
