Namespace App.Connection
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConnectionDialog
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.Label_Server.Location = New System.Drawing.Point(12, 15)
        Me.Label_Server.Name = "Label_Server"
        Me.Label_Server.TabIndex = 0
        Me.Label_Server.Text = "Server"
        '
        'TextBox_Server
        '
        Me.TextBox_Server.Location = New System.Drawing.Point(100, 12)
        Me.TextBox_Server.Name = "TextBox_Server"
        Me.TextBox_Server.Size = New System.Drawing.Size(220, 20)
        Me.TextBox_Server.TabIndex = 1
        '
        'Label_Port
        '
        Me.Label_Port.AutoSize = True
        Me.Label_Port.Location = New System.Drawing.Point(12, 41)
        Me.Label_Port.Name = "Label_Port"
        Me.Label_Port.TabIndex = 2
        Me.Label_Port.Text = "Port"
        '
        'TextBox_Port
        '
        Me.TextBox_Port.Location = New System.Drawing.Point(100, 38)
        Me.TextBox_Port.Name = "TextBox_Port"
        Me.TextBox_Port.Size = New System.Drawing.Size(220, 20)
        Me.TextBox_Port.TabIndex = 3
        '
        'Label_UserID
        '
        Me.Label_UserID.AutoSize = True
        Me.Label_UserID.Location = New System.Drawing.Point(12, 67)
        Me.Label_UserID.Name = "Label_UserID"
        Me.Label_UserID.TabIndex = 4
        Me.Label_UserID.Text = "User ID"
        '
        'TextBox_UserID
        '
        Me.TextBox_UserID.Location = New System.Drawing.Point(100, 64)
        Me.TextBox_UserID.Name = "TextBox_UserID"
        Me.TextBox_UserID.Size = New System.Drawing.Size(220, 20)
        Me.TextBox_UserID.TabIndex = 5
        '
        'Label_Password
        '
        Me.Label_Password.AutoSize = True
        Me.Label_Password.Location = New System.Drawing.Point(12, 93)
        Me.Label_Password.Name = "Label_Password"
        Me.Label_Password.TabIndex = 6
        Me.Label_Password.Text = "Password"
        '
        'TextBox_Password
        '
        Me.TextBox_Password.Location = New System.Drawing.Point(100, 90)
        Me.TextBox_Password.Name = "TextBox_Password"
        Me.TextBox_Password.PasswordChar = "*"c
        Me.TextBox_Password.Size = New System.Drawing.Size(220, 20)
        Me.TextBox_Password.TabIndex = 7
        '
        'Label_Database
        '
        Me.Label_Database.AutoSize = True
        Me.Label_Database.Location = New System.Drawing.Point(12, 119)
        Me.Label_Database.Name = "Label_Database"
        Me.Label_Database.TabIndex = 8
        Me.Label_Database.Text = "Database"
        '
        'TextBox_Database
        '
        Me.TextBox_Database.Location = New System.Drawing.Point(100, 116)
        Me.TextBox_Database.Name = "TextBox_Database"
        Me.TextBox_Database.Size = New System.Drawing.Size(220, 20)
        Me.TextBox_Database.TabIndex = 9
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Location = New System.Drawing.Point(83, 150)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_OK.TabIndex = 10
        Me.CommandButton_OK.Text = "OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(164, 150)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_Cancel.TabIndex = 11
        Me.CommandButton_Cancel.Text = "Cancel"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(245, 150)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_Help.TabIndex = 12
        Me.CommandButton_Help.Text = "Help"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'ConnectionDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CommandButton_Cancel
        Me.ClientSize = New System.Drawing.Size(334, 185)
        Me.Controls.Add(Me.Label_Server)
        Me.Controls.Add(Me.TextBox_Server)
        Me.Controls.Add(Me.Label_Port)
        Me.Controls.Add(Me.TextBox_Port)
        Me.Controls.Add(Me.Label_UserID)
        Me.Controls.Add(Me.TextBox_UserID)
        Me.Controls.Add(Me.Label_Password)
        Me.Controls.Add(Me.TextBox_Password)
        Me.Controls.Add(Me.Label_Database)
        Me.Controls.Add(Me.TextBox_Database)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConnectionDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Server Settings"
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
