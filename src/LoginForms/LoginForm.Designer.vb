Namespace LoginForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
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
        Me.components = New System.ComponentModel.Container()
        Me.Label_Server = New System.Windows.Forms.Label()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.Label_UserID = New System.Windows.Forms.Label()
        Me.Label_Password = New System.Windows.Forms.Label()
        Me.Label_Port = New System.Windows.Forms.Label()
        Me.TextBox_Server = New System.Windows.Forms.TextBox()
        Me.TextBox_Port = New System.Windows.Forms.TextBox()
        Me.TextBox_UserID = New System.Windows.Forms.TextBox()
        Me.TextBox_Password = New System.Windows.Forms.TextBox()
        Me.Label_Database = New System.Windows.Forms.Label()
        Me.TextBox_Database = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label_Server
        '
        Me.Label_Server.AutoSize = True
        Me.Label_Server.Location = New System.Drawing.Point(43, 15)
        Me.Label_Server.Name = "Label_Server"
        Me.Label_Server.Size = New System.Drawing.Size(41, 13)
        Me.Label_Server.TabIndex = 0
        Me.Label_Server.Text = "Server:"
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(46, 147)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(76, 24)
        Me.CommandButton_Help.TabIndex = 8
        Me.CommandButton_Help.Text = "&Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(128, 147)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(76, 24)
        Me.CommandButton_Cancel.TabIndex = 9
        Me.CommandButton_Cancel.Text = "&Cancel"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Location = New System.Drawing.Point(210, 147)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(76, 24)
        Me.CommandButton_OK.TabIndex = 10
        Me.CommandButton_OK.Text = "&OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = True
        '
        'Label_UserID
        '
        Me.Label_UserID.AutoSize = True
        Me.Label_UserID.Location = New System.Drawing.Point(32, 42)
        Me.Label_UserID.Name = "Label_UserID"
        Me.Label_UserID.Size = New System.Drawing.Size(52, 13)
        Me.Label_UserID.TabIndex = 2
        Me.Label_UserID.Text = "User ID:"
        '
        'Label_Password
        '
        Me.Label_Password.AutoSize = True
        Me.Label_Password.Location = New System.Drawing.Point(24, 69)
        Me.Label_Password.Name = "Label_Password"
        Me.Label_Password.Size = New System.Drawing.Size(60, 13)
        Me.Label_Password.TabIndex = 4
        Me.Label_Password.Text = "Password:"
        '
        'Label_Port
        '
        Me.Label_Port.AutoSize = True
        Me.Label_Port.Location = New System.Drawing.Point(48, 96)
        Me.Label_Port.Name = "Label_Port"
        Me.Label_Port.Size = New System.Drawing.Size(36, 13)
        Me.Label_Port.TabIndex = 6
        Me.Label_Port.Text = "Port :"
        '
        'TextBox_Server
        '
        Me.TextBox_Server.Location = New System.Drawing.Point(90, 12)
        Me.TextBox_Server.Name = "TextBox_Server"
        Me.TextBox_Server.Size = New System.Drawing.Size(196, 20)
        Me.TextBox_Server.TabIndex = 1
        '
        'TextBox_Port
        '
        Me.TextBox_Port.Location = New System.Drawing.Point(90, 93)
        Me.TextBox_Port.Name = "TextBox_Port"
        Me.TextBox_Port.Size = New System.Drawing.Size(196, 20)
        Me.TextBox_Port.TabIndex = 7
        '
        'TextBox_UserID
        '
        Me.TextBox_UserID.Location = New System.Drawing.Point(90, 39)
        Me.TextBox_UserID.Name = "TextBox_UserID"
        Me.TextBox_UserID.Size = New System.Drawing.Size(196, 20)
        Me.TextBox_UserID.TabIndex = 3
        '
        'TextBox_Password
        '
        Me.TextBox_Password.Location = New System.Drawing.Point(90, 66)
        Me.TextBox_Password.Name = "TextBox_Password"
        Me.TextBox_Password.Size = New System.Drawing.Size(196, 20)
        Me.TextBox_Password.TabIndex = 5
        '
        'Label_Database
        '
        Me.Label_Database.AutoSize = True
        Me.Label_Database.Location = New System.Drawing.Point(34, 123)
        Me.Label_Database.Name = "Label_Database"
        Me.Label_Database.Size = New System.Drawing.Size(50, 13)
        Me.Label_Database.TabIndex = 11
        Me.Label_Database.Text = "Database:"
        '
        'TextBox_Database
        '
        Me.TextBox_Database.Location = New System.Drawing.Point(90, 120)
        Me.TextBox_Database.Name = "TextBox_Database"
        Me.TextBox_Database.Size = New System.Drawing.Size(196, 20)
        Me.TextBox_Database.TabIndex = 12
        '
        'LoginForm
        '
        Me.ClientSize = New System.Drawing.Size(299, 176)
        Me.Controls.Add(Me.TextBox_Database)
        Me.Controls.Add(Me.Label_Database)
        Me.Controls.Add(Me.TextBox_Password)
        Me.Controls.Add(Me.TextBox_UserID)
        Me.Controls.Add(Me.TextBox_Port)
        Me.Controls.Add(Me.TextBox_Server)
        Me.Controls.Add(Me.Label_Port)
        Me.Controls.Add(Me.Label_Password)
        Me.Controls.Add(Me.Label_UserID)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.Label_Server)
        Me.KeyPreview = True
        Me.Name = "LoginForm"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label_Server As System.Windows.Forms.Label
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents Label_UserID As System.Windows.Forms.Label
    Public WithEvents Label_Password As System.Windows.Forms.Label
    Public WithEvents Label_Port As System.Windows.Forms.Label
    Public WithEvents TextBox_Server As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Port As System.Windows.Forms.TextBox
    Public WithEvents TextBox_UserID As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Password As System.Windows.Forms.TextBox
    Public WithEvents Label_Database As System.Windows.Forms.Label
    Public WithEvents TextBox_Database As System.Windows.Forms.TextBox
End Class
End Namespace
