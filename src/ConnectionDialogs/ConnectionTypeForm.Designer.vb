Namespace ConnectionDialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConnectionTypeForm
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
        Me.Hints = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame_Types = New System.Windows.Forms.GroupBox
        Me.CommandButton_Help = New System.Windows.Forms.Button
        Me.CommandButton_OK = New System.Windows.Forms.Button
        Me.CommandButton_Cancel = New System.Windows.Forms.Button
        Me.CheckBox_DoNotShowAgain = New System.Windows.Forms.CheckBox
        Me.OptionButton_MetaTexisServer = New System.Windows.Forms.RadioButton
        Me.OptionButton_Logoport = New System.Windows.Forms.RadioButton
        Me.OptionButton_Local = New System.Windows.Forms.RadioButton
        Me.OptionButton_TradosWorkbench = New System.Windows.Forms.RadioButton
        Me.OptionButton_MySQL = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'Frame_Types
        '
        Me.Frame_Types.Controls.Add(Me.OptionButton_MySQL)
        Me.Frame_Types.Controls.Add(Me.OptionButton_Local)
        Me.Frame_Types.Controls.Add(Me.OptionButton_Logoport)
        Me.Frame_Types.Controls.Add(Me.OptionButton_MetaTexisServer)
        Me.Frame_Types.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Types.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Frame_Types.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_Types.Location = New System.Drawing.Point(8, 8)
        Me.Frame_Types.Name = "Frame_Types"
        Me.Frame_Types.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame_Types.Size = New System.Drawing.Size(226, 112)
        Me.Frame_Types.TabIndex = 279
        Me.Frame_Types.TabStop = False
        Me.Frame_Types.Text = "Database Type"
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Help.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Help.Location = New System.Drawing.Point(235, 29)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_Help.Size = New System.Drawing.Size(81, 22)
        Me.CommandButton_Help.TabIndex = 281
        Me.CommandButton_Help.Text = "Help"
        Me.CommandButton_Help.UseVisualStyleBackColor = False
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_OK.Location = New System.Drawing.Point(235, 58)
        Me.CommandButton_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_OK.Size = New System.Drawing.Size(81, 22)
        Me.CommandButton_OK.TabIndex = 282
        Me.CommandButton_OK.Text = "OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = False
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(235, 87)
        Me.CommandButton_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(81, 22)
        Me.CommandButton_Cancel.TabIndex = 283
        Me.CommandButton_Cancel.Text = "Cancel"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = False
        '
        'CheckBox_DoNotShowAgain
        '
        Me.CheckBox_DoNotShowAgain.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_DoNotShowAgain.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_DoNotShowAgain.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.CheckBox_DoNotShowAgain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_DoNotShowAgain.Location = New System.Drawing.Point(8, 124)
        Me.CheckBox_DoNotShowAgain.Name = "CheckBox_DoNotShowAgain"
        Me.CheckBox_DoNotShowAgain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_DoNotShowAgain.Size = New System.Drawing.Size(141, 22)
        Me.CheckBox_DoNotShowAgain.TabIndex = 280
        Me.CheckBox_DoNotShowAgain.Text = "Do not show this again."
        Me.CheckBox_DoNotShowAgain.UseVisualStyleBackColor = False
        '
        'OptionButton_MetaTexisServer
        '
        Me.OptionButton_MetaTexisServer.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_MetaTexisServer.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_MetaTexisServer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_MetaTexisServer.Location = New System.Drawing.Point(16, 62)
        Me.OptionButton_MetaTexisServer.Name = "OptionButton_MetaTexisServer"
        Me.OptionButton_MetaTexisServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_MetaTexisServer.Size = New System.Drawing.Size(208, 20)
        Me.OptionButton_MetaTexisServer.TabIndex = 273
        Me.OptionButton_MetaTexisServer.Text = "MetaTexis Server"
        Me.OptionButton_MetaTexisServer.UseVisualStyleBackColor = False
        '
        'OptionButton_Logoport
        '
        Me.OptionButton_Logoport.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_Logoport.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_Logoport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_Logoport.Location = New System.Drawing.Point(16, 84)
        Me.OptionButton_Logoport.Name = "OptionButton_Logoport"
        Me.OptionButton_Logoport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_Logoport.Size = New System.Drawing.Size(208, 21)
        Me.OptionButton_Logoport.TabIndex = 274
        Me.OptionButton_Logoport.Text = "Logoport"
        Me.OptionButton_Logoport.UseVisualStyleBackColor = False
        '
        'OptionButton_Local
        '
        Me.OptionButton_Local.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_Local.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_Local.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_Local.Location = New System.Drawing.Point(16, 18)
        Me.OptionButton_Local.Name = "OptionButton_Local"
        Me.OptionButton_Local.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_Local.Size = New System.Drawing.Size(208, 21)
        Me.OptionButton_Local.TabIndex = 269
        Me.OptionButton_Local.Text = "Local"
        Me.OptionButton_Local.UseVisualStyleBackColor = False
        '
        'OptionButton_TradosWorkbench
        '
        Me.OptionButton_TradosWorkbench.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_TradosWorkbench.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_TradosWorkbench.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_TradosWorkbench.Location = New System.Drawing.Point(194, 7)
        Me.OptionButton_TradosWorkbench.Name = "OptionButton_TradosWorkbench"
        Me.OptionButton_TradosWorkbench.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_TradosWorkbench.Size = New System.Drawing.Size(10, 25)
        Me.OptionButton_TradosWorkbench.TabIndex = 270
        Me.OptionButton_TradosWorkbench.Visible = False
        Me.OptionButton_TradosWorkbench.UseVisualStyleBackColor = False
        '
        'OptionButton_MySQL
        '
        Me.OptionButton_MySQL.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_MySQL.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_MySQL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_MySQL.Location = New System.Drawing.Point(16, 40)
        Me.OptionButton_MySQL.Name = "OptionButton_MySQL"
        Me.OptionButton_MySQL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionButton_MySQL.Size = New System.Drawing.Size(208, 21)
        Me.OptionButton_MySQL.TabIndex = 275
        Me.OptionButton_MySQL.Text = "MySQL"
        Me.OptionButton_MySQL.UseVisualStyleBackColor = False
        '
        'ConnectionTypeForm
        '
        Me.CancelButton = Me.CommandButton_Cancel
        Me.ClientSize = New System.Drawing.Size(323, 154)
        Me.Controls.Add(Me.OptionButton_TradosWorkbench)
        Me.Controls.Add(Me.Frame_Types)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CheckBox_DoNotShowAgain)
        Me.Name = "ConnectionTypeForm"
        Me.Text = "Select Your Database Type"
        Me.ResumeLayout(False)

    End Sub
    Public Hints As System.Windows.Forms.ToolTip
    Public WithEvents OptionButton_MetaTexisServer As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_Logoport As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_Local As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_TradosWorkbench As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_MySQL As System.Windows.Forms.RadioButton
    Public WithEvents Frame_Types As System.Windows.Forms.GroupBox
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CheckBox_DoNotShowAgain As System.Windows.Forms.CheckBox
End Class
End Namespace
