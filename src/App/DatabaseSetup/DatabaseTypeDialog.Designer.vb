Namespace App.DatabaseSetup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatabaseTypeDialog
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	Public HelpToolTip As System.Windows.Forms.ToolTip
	Public WithEvents CommandButton_Help As System.Windows.Forms.Button
	Public WithEvents CommandButton_OK As System.Windows.Forms.Button
	Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
	Public WithEvents OptionButton_Access As System.Windows.Forms.RadioButton
	Public WithEvents OptionButton_MSSQLServer As System.Windows.Forms.RadioButton
	Public WithEvents OptionButton_MySQL As System.Windows.Forms.RadioButton
	Public WithEvents OptionButton_MySQLODBC As System.Windows.Forms.RadioButton
	Public WithEvents OptionButton_PostGreSQLODBC As System.Windows.Forms.RadioButton
	Public WithEvents Frame_Types As System.Windows.Forms.GroupBox
	Public WithEvents CheckBox_EnableInverseFeatures As System.Windows.Forms.CheckBox
	Public WithEvents CheckBox_DoNotShowAgain As System.Windows.Forms.CheckBox
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DatabaseTypeDialog))
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CommandButton_Help = New System.Windows.Forms.Button
        Me.CommandButton_OK = New System.Windows.Forms.Button
        Me.CommandButton_Cancel = New System.Windows.Forms.Button
        Me.OptionButton_Access = New System.Windows.Forms.RadioButton
        Me.OptionButton_MSSQLServer = New System.Windows.Forms.RadioButton
        Me.OptionButton_MySQL = New System.Windows.Forms.RadioButton
        Me.OptionButton_MySQLODBC = New System.Windows.Forms.RadioButton
        Me.OptionButton_PostGreSQLODBC = New System.Windows.Forms.RadioButton
        Me.Frame_Types = New System.Windows.Forms.GroupBox
        Me.CheckBox_EnableInverseFeatures = New System.Windows.Forms.CheckBox
        Me.CheckBox_DoNotShowAgain = New System.Windows.Forms.CheckBox
        Me.OptionButton_SQLite = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CommandButton_Help.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Help.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Help.Location = New System.Drawing.Point(136, 216)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_Help.Size = New System.Drawing.Size(57, 23)
        Me.CommandButton_Help.TabIndex = 11
        Me.CommandButton_Help.Text = "ヘルプ(&H)"
        Me.HelpToolTip.SetToolTip(Me.CommandButton_Help, "[ F1 ]")
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CommandButton_OK.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_OK.Location = New System.Drawing.Point(48, 216)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_OK.Size = New System.Drawing.Size(57, 23)
        Me.CommandButton_OK.TabIndex = 9
        Me.CommandButton_OK.Text = "OK"
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CommandButton_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(224, 216)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(57, 23)
        Me.CommandButton_Cancel.TabIndex = 10
        Me.CommandButton_Cancel.Text = "キャンセル"
        '
        'OptionButton_Access
        '
        Me.OptionButton_Access.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OptionButton_Access.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_Access.Checked = True
        Me.OptionButton_Access.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_Access.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_Access.Location = New System.Drawing.Point(16, 16)
        Me.OptionButton_Access.Name = "OptionButton_Access"
        Me.OptionButton_Access.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_Access.Size = New System.Drawing.Size(128, 16)
        Me.OptionButton_Access.TabIndex = 0
        Me.OptionButton_Access.TabStop = True
        Me.OptionButton_Access.Text = "Microsoft Accessを使う"
        '
        'OptionButton_MSSQLServer
        '
        Me.OptionButton_MSSQLServer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OptionButton_MSSQLServer.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_MSSQLServer.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_MSSQLServer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_MSSQLServer.Location = New System.Drawing.Point(16, 48)
        Me.OptionButton_MSSQLServer.Name = "OptionButton_MSSQLServer"
        Me.OptionButton_MSSQLServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_MSSQLServer.Size = New System.Drawing.Size(128, 16)
        Me.OptionButton_MSSQLServer.TabIndex = 1
        Me.OptionButton_MSSQLServer.TabStop = True
        Me.OptionButton_MSSQLServer.Text = "Microsoft SQL Serverを使う"
        '
        'OptionButton_MySQL
        '
        Me.OptionButton_MySQL.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OptionButton_MySQL.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_MySQL.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_MySQL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_MySQL.Location = New System.Drawing.Point(16, 80)
        Me.OptionButton_MySQL.Name = "OptionButton_MySQL"
        Me.OptionButton_MySQL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_MySQL.Size = New System.Drawing.Size(128, 16)
        Me.OptionButton_MySQL.TabIndex = 2
        Me.OptionButton_MySQL.TabStop = True
        Me.OptionButton_MySQL.Text = "MySQLをODBC経由で使う"
        '
        'OptionButton_MySQLODBC
        '
        Me.OptionButton_MySQLODBC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OptionButton_MySQLODBC.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_MySQLODBC.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_MySQLODBC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_MySQLODBC.Location = New System.Drawing.Point(16, 112)
        Me.OptionButton_MySQLODBC.Name = "OptionButton_MySQLODBC"
        Me.OptionButton_MySQLODBC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_MySQLODBC.Size = New System.Drawing.Size(128, 16)
        Me.OptionButton_MySQLODBC.TabIndex = 3
        Me.OptionButton_MySQLODBC.TabStop = True
        Me.OptionButton_MySQLODBC.Text = "MySQLをネイティブに使う"
        '
        'OptionButton_PostGreSQLODBC
        '
        Me.OptionButton_PostGreSQLODBC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OptionButton_PostGreSQLODBC.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_PostGreSQLODBC.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_PostGreSQLODBC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_PostGreSQLODBC.Location = New System.Drawing.Point(16, 144)
        Me.OptionButton_PostGreSQLODBC.Name = "OptionButton_PostGreSQLODBC"
        Me.OptionButton_PostGreSQLODBC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_PostGreSQLODBC.Size = New System.Drawing.Size(192, 16)
        Me.OptionButton_PostGreSQLODBC.TabIndex = 5
        Me.OptionButton_PostGreSQLODBC.TabStop = True
        Me.OptionButton_PostGreSQLODBC.Text = "PostGreSQLをネイティブに使う"
        '
        'Frame_Types
        '
        Me.Frame_Types.Controls.Add(Me.OptionButton_SQLite)
        Me.Frame_Types.Controls.Add(Me.OptionButton_PostGreSQLODBC)
        Me.Frame_Types.Controls.Add(Me.OptionButton_MySQLODBC)
        Me.Frame_Types.Controls.Add(Me.OptionButton_MySQL)
        Me.Frame_Types.Controls.Add(Me.OptionButton_MSSQLServer)
        Me.Frame_Types.Controls.Add(Me.OptionButton_Access)
        Me.Frame_Types.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame_Types.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_Types.Location = New System.Drawing.Point(8, 0)
        Me.Frame_Types.Name = "Frame_Types"
        Me.Frame_Types.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_Types.Size = New System.Drawing.Size(288, 176)
        Me.Frame_Types.TabIndex = 8
        Me.Frame_Types.TabStop = False
        Me.Frame_Types.Text = "使用するタイプ(&T)"
        '
        'CheckBox_EnableInverseFeatures
        '
        Me.CheckBox_EnableInverseFeatures.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CheckBox_EnableInverseFeatures.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_EnableInverseFeatures.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_EnableInverseFeatures.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_EnableInverseFeatures.Location = New System.Drawing.Point(16, 176)
        Me.CheckBox_EnableInverseFeatures.Name = "CheckBox_EnableInverseFeatures"
        Me.CheckBox_EnableInverseFeatures.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_EnableInverseFeatures.Size = New System.Drawing.Size(257, 16)
        Me.CheckBox_EnableInverseFeatures.TabIndex = 4
        Me.CheckBox_EnableInverseFeatures.Text = "この機能を有効にする(上付き／下付き要素を使用する場合)(&E)"
        Me.CheckBox_EnableInverseFeatures.UseVisualStyleBackColor = False
        '
        'CheckBox_DoNotShowAgain
        '
        Me.CheckBox_DoNotShowAgain.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CheckBox_DoNotShowAgain.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_DoNotShowAgain.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_DoNotShowAgain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_DoNotShowAgain.Location = New System.Drawing.Point(16, 192)
        Me.CheckBox_DoNotShowAgain.Name = "CheckBox_DoNotShowAgain"
        Me.CheckBox_DoNotShowAgain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_DoNotShowAgain.Size = New System.Drawing.Size(217, 16)
        Me.CheckBox_DoNotShowAgain.TabIndex = 4
        Me.CheckBox_DoNotShowAgain.Text = "オプションを変更しない"
        '
        'OptionButton_SQLite
        '
        Me.OptionButton_SQLite.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OptionButton_SQLite.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_SQLite.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_SQLite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_SQLite.Location = New System.Drawing.Point(16, 160)
        Me.OptionButton_SQLite.Name = "OptionButton_SQLite"
        Me.OptionButton_SQLite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_SQLite.Size = New System.Drawing.Size(192, 16)
        Me.OptionButton_SQLite.TabIndex = 6
        Me.OptionButton_SQLite.TabStop = True
        Me.OptionButton_SQLite.Text = "SQLiteをネイティブに使う"
        '
        'DatabaseTypeDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(304, 247)
        Me.Controls.Add(Me.CheckBox_DoNotShowAgain)
        Me.Controls.Add(Me.CheckBox_EnableInverseFeatures)
        Me.Controls.Add(Me.Frame_Types)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Location = New System.Drawing.Point(184, 233)
        Me.Name = "DatabaseTypeDialog"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "データベース設定"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents OptionButton_SQLite As System.Windows.Forms.RadioButton
#End Region 
End Class
End Namespace
