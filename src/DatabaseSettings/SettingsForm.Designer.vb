Namespace DatabaseSettings
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.Frame_UserData = New System.Windows.Forms.GroupBox()
        Me.Label_Server = New System.Windows.Forms.Label()
        Me.TextBox_Server = New System.Windows.Forms.TextBox()
        Me.Label_Port = New System.Windows.Forms.Label()
        Me.TextBox_Port = New System.Windows.Forms.TextBox()
        Me.Label_UserID = New System.Windows.Forms.Label()
        Me.TextBox_UserID = New System.Windows.Forms.TextBox()
        Me.Label_Password = New System.Windows.Forms.Label()
        Me.TextBox_Password = New System.Windows.Forms.TextBox()
        Me.Label_DBprofile = New System.Windows.Forms.Label()
        Me.ListBox_DBprofiles = New System.Windows.Forms.ListBox()
        Me.CommandButton_GetDBprofiles = New System.Windows.Forms.Button()
        Me.Frame_ServerData = New System.Windows.Forms.GroupBox()
        Me.Frame_Options = New System.Windows.Forms.GroupBox()
        Me.CheckBox_ShowConnDialog = New System.Windows.Forms.CheckBox()
        Me.Label_MaxTimeSingle = New System.Windows.Forms.Label()
        Me.TextBox_MaxTimeSingle = New System.Windows.Forms.TextBox()
        Me.Label_MaxTimeComplex = New System.Windows.Forms.Label()
        Me.TextBox_MaxTimeComplex = New System.Windows.Forms.TextBox()
        Me.CommandButton_EditUserData = New System.Windows.Forms.Button()
        Me.Label_EncodingMethod = New System.Windows.Forms.Label()
        Me.ComboBox_EncodingMethod = New System.Windows.Forms.ComboBox()
        Me.Label_ServerClient = New System.Windows.Forms.Label()
        Me.TextBox_ServerClient = New System.Windows.Forms.TextBox()
        Me.Label_PasswordEncoding = New System.Windows.Forms.Label()
        Me.ComboBox_PasswordEncoding = New System.Windows.Forms.ComboBox()
        Me.CheckBox_SinglePortAccess = New System.Windows.Forms.CheckBox()
        Me.Frame_UserData.SuspendLayout()
        Me.Frame_ServerData.SuspendLayout()
        Me.Frame_Options.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(421, 425)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_Help.TabIndex = 0
        Me.CommandButton_Help.Text = "Help..."
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(340, 425)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_Cancel.TabIndex = 1
        Me.CommandButton_Cancel.Text = "Cancel"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Location = New System.Drawing.Point(259, 425)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_OK.TabIndex = 2
        Me.CommandButton_OK.Text = "OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = True
        '
        'Frame_UserData
        '
        Me.Frame_UserData.Controls.Add(Me.Label_Server)
        Me.Frame_UserData.Controls.Add(Me.TextBox_Server)
        Me.Frame_UserData.Controls.Add(Me.Label_Port)
        Me.Frame_UserData.Controls.Add(Me.TextBox_Port)
        Me.Frame_UserData.Controls.Add(Me.Label_UserID)
        Me.Frame_UserData.Controls.Add(Me.TextBox_UserID)
        Me.Frame_UserData.Controls.Add(Me.Label_Password)
        Me.Frame_UserData.Controls.Add(Me.TextBox_Password)
        Me.Frame_UserData.Location = New System.Drawing.Point(3, 3)
        Me.Frame_UserData.Name = "Frame_UserData"
        Me.Frame_UserData.Size = New System.Drawing.Size(239, 172)
        Me.Frame_UserData.TabIndex = 3
        Me.Frame_UserData.TabStop = False
        Me.Frame_UserData.Text = "User data"
        '
        'Label_Server
        '
        Me.Label_Server.Location = New System.Drawing.Point(11, 75)
        Me.Label_Server.Name = "Label_Server"
        Me.Label_Server.Size = New System.Drawing.Size(80, 24)
        Me.Label_Server.TabIndex = 0
        Me.Label_Server.Text = "Server :"
        Me.Label_Server.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Server
        '
        Me.TextBox_Server.Location = New System.Drawing.Point(97, 75)
        Me.TextBox_Server.Name = "TextBox_Server"
        Me.TextBox_Server.Size = New System.Drawing.Size(129, 22)
        Me.TextBox_Server.TabIndex = 2
        '
        'Label_Port
        '
        Me.Label_Port.Location = New System.Drawing.Point(11, 104)
        Me.Label_Port.Name = "Label_Port"
        Me.Label_Port.Size = New System.Drawing.Size(80, 24)
        Me.Label_Port.TabIndex = 13
        Me.Label_Port.Text = "Port :"
        Me.Label_Port.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Port
        '
        Me.TextBox_Port.Location = New System.Drawing.Point(97, 104)
        Me.TextBox_Port.Name = "TextBox_Port"
        Me.TextBox_Port.Size = New System.Drawing.Size(129, 22)
        Me.TextBox_Port.TabIndex = 2
        '
        'Label_UserID
        '
        Me.Label_UserID.Location = New System.Drawing.Point(11, 17)
        Me.Label_UserID.Name = "Label_UserID"
        Me.Label_UserID.Size = New System.Drawing.Size(80, 24)
        Me.Label_UserID.TabIndex = 0
        Me.Label_UserID.Text = "User ID :"
        Me.Label_UserID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_UserID
        '
        Me.TextBox_UserID.Location = New System.Drawing.Point(97, 17)
        Me.TextBox_UserID.Name = "TextBox_UserID"
        Me.TextBox_UserID.Size = New System.Drawing.Size(129, 22)
        Me.TextBox_UserID.TabIndex = 2
        '
        'Label_Password
        '
        Me.Label_Password.Location = New System.Drawing.Point(11, 46)
        Me.Label_Password.Name = "Label_Password"
        Me.Label_Password.Size = New System.Drawing.Size(80, 24)
        Me.Label_Password.TabIndex = 5
        Me.Label_Password.Text = "Password :"
        Me.Label_Password.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Password
        '
        Me.TextBox_Password.Location = New System.Drawing.Point(97, 46)
        Me.TextBox_Password.Name = "TextBox_Password"
        Me.TextBox_Password.Size = New System.Drawing.Size(129, 22)
        Me.TextBox_Password.TabIndex = 6
        Me.TextBox_Password.UseSystemPasswordChar = True
        '
        'Label_DBprofile
        '
        Me.Label_DBprofile.Location = New System.Drawing.Point(11, 159)
        Me.Label_DBprofile.Name = "Label_DBprofile"
        Me.Label_DBprofile.Size = New System.Drawing.Size(105, 48)
        Me.Label_DBprofile.TabIndex = 0
        Me.Label_DBprofile.Text = "Repository to log on to :"
        Me.Label_DBprofile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox_DBprofiles
        '
        Me.ListBox_DBprofiles.FormattingEnabled = True
        Me.ListBox_DBprofiles.Location = New System.Drawing.Point(165, 159)
        Me.ListBox_DBprofiles.Name = "ListBox_DBprofiles"
        Me.ListBox_DBprofiles.Size = New System.Drawing.Size(249, 56)
        Me.ListBox_DBprofiles.TabIndex = 2
        '
        'CommandButton_GetDBprofiles
        '
        Me.CommandButton_GetDBprofiles.Location = New System.Drawing.Point(419, 159)
        Me.CommandButton_GetDBprofiles.Name = "CommandButton_GetDBprofiles"
        Me.CommandButton_GetDBprofiles.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_GetDBprofiles.TabIndex = 2
        Me.CommandButton_GetDBprofiles.Text = "List..."
        Me.CommandButton_GetDBprofiles.UseVisualStyleBackColor = True
        '
        'Frame_ServerData
        '
        Me.Frame_ServerData.Controls.Add(Me.Label_EncodingMethod)
        Me.Frame_ServerData.Controls.Add(Me.ComboBox_EncodingMethod)
        Me.Frame_ServerData.Controls.Add(Me.Label_PasswordEncoding)
        Me.Frame_ServerData.Controls.Add(Me.ComboBox_PasswordEncoding)
        Me.Frame_ServerData.Controls.Add(Me.Label_ServerClient)
        Me.Frame_ServerData.Controls.Add(Me.TextBox_ServerClient)
        Me.Frame_ServerData.Controls.Add(Me.Label_DBprofile)
        Me.Frame_ServerData.Controls.Add(Me.ListBox_DBprofiles)
        Me.Frame_ServerData.Controls.Add(Me.CommandButton_GetDBprofiles)
        Me.Frame_ServerData.Location = New System.Drawing.Point(3, 203)
        Me.Frame_ServerData.Name = "Frame_ServerData"
        Me.Frame_ServerData.Size = New System.Drawing.Size(504, 218)
        Me.Frame_ServerData.TabIndex = 4
        Me.Frame_ServerData.TabStop = False
        Me.Frame_ServerData.Text = "Server data"
        '
        'Frame_Options
        '
        Me.Frame_Options.Controls.Add(Me.CheckBox_ShowConnDialog)
        Me.Frame_Options.Controls.Add(Me.Label_MaxTimeSingle)
        Me.Frame_Options.Controls.Add(Me.TextBox_MaxTimeSingle)
        Me.Frame_Options.Controls.Add(Me.Label_MaxTimeComplex)
        Me.Frame_Options.Controls.Add(Me.TextBox_MaxTimeComplex)
        Me.Frame_Options.Location = New System.Drawing.Point(249, 3)
        Me.Frame_Options.Name = "Frame_Options"
        Me.Frame_Options.Size = New System.Drawing.Size(258, 172)
        Me.Frame_Options.TabIndex = 5
        Me.Frame_Options.TabStop = False
        Me.Frame_Options.Text = "Options"
        '
        'CheckBox_ShowConnDialog
        '
        Me.CheckBox_ShowConnDialog.Location = New System.Drawing.Point(12, 24)
        Me.CheckBox_ShowConnDialog.Name = "CheckBox_ShowConnDialog"
        Me.CheckBox_ShowConnDialog.Size = New System.Drawing.Size(244, 25)
        Me.CheckBox_ShowConnDialog.TabIndex = 7
        Me.CheckBox_ShowConnDialog.Text = "The connection dialog is shown on startup"
        '
        'Label_MaxTimeSingle
        '
        Me.Label_MaxTimeSingle.Location = New System.Drawing.Point(12, 81)
        Me.Label_MaxTimeSingle.Name = "Label_MaxTimeSingle"
        Me.Label_MaxTimeSingle.Size = New System.Drawing.Size(79, 20)
        Me.Label_MaxTimeSingle.TabIndex = 4
        Me.Label_MaxTimeSingle.Text = "Max time single :"
        Me.Label_MaxTimeSingle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_MaxTimeSingle
        '
        Me.TextBox_MaxTimeSingle.Location = New System.Drawing.Point(97, 81)
        Me.TextBox_MaxTimeSingle.Name = "TextBox_MaxTimeSingle"
        Me.TextBox_MaxTimeSingle.Size = New System.Drawing.Size(146, 22)
        Me.TextBox_MaxTimeSingle.TabIndex = 5
        '
        'Label_MaxTimeComplex
        '
        Me.Label_MaxTimeComplex.Location = New System.Drawing.Point(12, 124)
        Me.Label_MaxTimeComplex.Name = "Label_MaxTimeComplex"
        Me.Label_MaxTimeComplex.Size = New System.Drawing.Size(79, 20)
        Me.Label_MaxTimeComplex.TabIndex = 6
        Me.Label_MaxTimeComplex.Text = "Max time complex :"
        Me.Label_MaxTimeComplex.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_MaxTimeComplex
        '
        Me.TextBox_MaxTimeComplex.Location = New System.Drawing.Point(97, 124)
        Me.TextBox_MaxTimeComplex.Name = "TextBox_MaxTimeComplex"
        Me.TextBox_MaxTimeComplex.Size = New System.Drawing.Size(146, 22)
        Me.TextBox_MaxTimeComplex.TabIndex = 7
        '
        'CommandButton_EditUserData
        '
        Me.CommandButton_EditUserData.Location = New System.Drawing.Point(12, 425)
        Me.CommandButton_EditUserData.Name = "CommandButton_EditUserData"
        Me.CommandButton_EditUserData.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_EditUserData.TabIndex = 2
        Me.CommandButton_EditUserData.Text = "Delete..."
        Me.CommandButton_EditUserData.UseVisualStyleBackColor = True
        '
        'Label_EncodingMethod
        '
        Me.Label_EncodingMethod.Location = New System.Drawing.Point(7, 21)
        Me.Label_EncodingMethod.Name = "Label_EncodingMethod"
        Me.Label_EncodingMethod.Size = New System.Drawing.Size(148, 23)
        Me.Label_EncodingMethod.TabIndex = 9
        Me.Label_EncodingMethod.Text = "Text encoding method :"
        Me.Label_EncodingMethod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_EncodingMethod
        '
        Me.ComboBox_EncodingMethod.FormattingEnabled = True
        Me.ComboBox_EncodingMethod.Location = New System.Drawing.Point(161, 21)
        Me.ComboBox_EncodingMethod.Name = "ComboBox_EncodingMethod"
        Me.ComboBox_EncodingMethod.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_EncodingMethod.TabIndex = 10
        '
        'Label_ServerClient
        '
        Me.Label_ServerClient.Location = New System.Drawing.Point(7, 111)
        Me.Label_ServerClient.Name = "Label_ServerClient"
        Me.Label_ServerClient.Size = New System.Drawing.Size(148, 23)
        Me.Label_ServerClient.TabIndex = 7
        Me.Label_ServerClient.Text = "Prog ID of server / client :"
        Me.Label_ServerClient.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_ServerClient
        '
        Me.TextBox_ServerClient.Location = New System.Drawing.Point(161, 111)
        Me.TextBox_ServerClient.Name = "TextBox_ServerClient"
        Me.TextBox_ServerClient.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_ServerClient.TabIndex = 8
        '
        'Label_PasswordEncoding
        '
        Me.Label_PasswordEncoding.Location = New System.Drawing.Point(7, 51)
        Me.Label_PasswordEncoding.Name = "Label_PasswordEncoding"
        Me.Label_PasswordEncoding.Size = New System.Drawing.Size(148, 23)
        Me.Label_PasswordEncoding.TabIndex = 14
        Me.Label_PasswordEncoding.Text = "Password encoding :"
        Me.Label_PasswordEncoding.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_PasswordEncoding
        '
        Me.ComboBox_PasswordEncoding.FormattingEnabled = True
        Me.ComboBox_PasswordEncoding.Location = New System.Drawing.Point(161, 51)
        Me.ComboBox_PasswordEncoding.Name = "ComboBox_PasswordEncoding"
        Me.ComboBox_PasswordEncoding.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_PasswordEncoding.TabIndex = 15
        '
        'CheckBox_SinglePortAccess
        '
        Me.CheckBox_SinglePortAccess.AutoSize = True
        Me.CheckBox_SinglePortAccess.Location = New System.Drawing.Point(12, 180)
        Me.CheckBox_SinglePortAccess.Name = "CheckBox_SinglePortAccess"
        Me.CheckBox_SinglePortAccess.Size = New System.Drawing.Size(167, 17)
        Me.CheckBox_SinglePortAccess.TabIndex = 16
        Me.CheckBox_SinglePortAccess.Text = "Database is accessed via port"
        Me.CheckBox_SinglePortAccess.UseVisualStyleBackColor = True
        '
        'SettingsForm
        '
        Me.AcceptButton = Me.CommandButton_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CommandButton_Cancel
        Me.ClientSize = New System.Drawing.Size(510, 455)
        Me.Controls.Add(Me.CheckBox_SinglePortAccess)
        Me.Controls.Add(Me.Frame_Options)
        Me.Controls.Add(Me.Frame_ServerData)
        Me.Controls.Add(Me.Frame_UserData)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_EditUserData)
        Me.Name = "SettingsForm"
        Me.Text = "Connection dialog"
        Me.Frame_UserData.ResumeLayout(False)
        Me.Frame_UserData.PerformLayout()
        Me.Frame_ServerData.ResumeLayout(False)
        Me.Frame_ServerData.PerformLayout()
        Me.Frame_Options.ResumeLayout(False)
        Me.Frame_Options.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents Frame_UserData As System.Windows.Forms.GroupBox
    Public WithEvents Label_Server As System.Windows.Forms.Label
    Public WithEvents TextBox_Server As System.Windows.Forms.TextBox
    Public WithEvents Label_Port As System.Windows.Forms.Label
    Public WithEvents TextBox_Port As System.Windows.Forms.TextBox
    Public WithEvents Label_UserID As System.Windows.Forms.Label
    Public WithEvents TextBox_UserID As System.Windows.Forms.TextBox
    Public WithEvents Label_Password As System.Windows.Forms.Label
    Public WithEvents TextBox_Password As System.Windows.Forms.TextBox
    Public WithEvents Label_DBprofile As System.Windows.Forms.Label
    Public WithEvents ListBox_DBprofiles As System.Windows.Forms.ListBox
    Public WithEvents CommandButton_GetDBprofiles As System.Windows.Forms.Button
    Public WithEvents Frame_ServerData As System.Windows.Forms.GroupBox
    Public WithEvents Frame_Options As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox_ShowConnDialog As System.Windows.Forms.CheckBox
    Public WithEvents Label_MaxTimeSingle As System.Windows.Forms.Label
    Public WithEvents TextBox_MaxTimeSingle As System.Windows.Forms.TextBox
    Public WithEvents Label_MaxTimeComplex As System.Windows.Forms.Label
    Public WithEvents TextBox_MaxTimeComplex As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_EditUserData As System.Windows.Forms.Button
    Public WithEvents Label_EncodingMethod As System.Windows.Forms.Label
    Public WithEvents ComboBox_EncodingMethod As System.Windows.Forms.ComboBox
    Public WithEvents Label_ServerClient As System.Windows.Forms.Label
    Public WithEvents TextBox_ServerClient As System.Windows.Forms.TextBox
    Public WithEvents Label_PasswordEncoding As System.Windows.Forms.Label
    Public WithEvents ComboBox_PasswordEncoding As System.Windows.Forms.ComboBox
    Public WithEvents CheckBox_SinglePortAccess As System.Windows.Forms.CheckBox
End Class
End Namespace
