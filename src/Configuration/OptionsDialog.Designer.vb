Namespace Configuration
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OptionsDialog))
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.CommandButton_Default = New System.Windows.Forms.Button()
        Me.CommandButton_LoadSettings = New System.Windows.Forms.Button()
        Me.CommandButton_SaveSettings = New System.Windows.Forms.Button()
        Me.CommandButton_SaveAsDefault = New System.Windows.Forms.Button()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.Frame_Optionen = New System.Windows.Forms.GroupBox()
        Me.CheckBox_InterneAggressivOptimieren = New System.Windows.Forms.CheckBox()
        Me.CheckBox_InterneOptimieren = New System.Windows.Forms.CheckBox()
        Me.Frame_Optionen.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CommandButton_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CommandButton_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CommandButton_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(365, 57)
        Me.CommandButton_Cancel.Margin = New System.Windows.Forms.Padding(8)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(98, 32)
        Me.CommandButton_Cancel.TabIndex = 33
        Me.CommandButton_Cancel.Text = "Abbrechen"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = False
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CommandButton_OK.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_OK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CommandButton_OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_OK.Location = New System.Drawing.Point(259, 57)
        Me.CommandButton_OK.Margin = New System.Windows.Forms.Padding(8)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(98, 32)
        Me.CommandButton_OK.TabIndex = 32
        Me.CommandButton_OK.Text = "OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = False
        '
        'CommandButton_Default
        '
        Me.CommandButton_Default.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CommandButton_Default.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Default.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CommandButton_Default.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Default.Location = New System.Drawing.Point(365, 105)
        Me.CommandButton_Default.Margin = New System.Windows.Forms.Padding(8)
        Me.CommandButton_Default.Name = "CommandButton_Default"
        Me.CommandButton_Default.Size = New System.Drawing.Size(98, 32)
        Me.CommandButton_Default.TabIndex = 36
        Me.CommandButton_Default.Text = "Defaults"
        Me.CommandButton_Default.UseVisualStyleBackColor = False
        '
        'CommandButton_LoadSettings
        '
        Me.CommandButton_LoadSettings.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CommandButton_LoadSettings.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_LoadSettings.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CommandButton_LoadSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_LoadSettings.Location = New System.Drawing.Point(259, 105)
        Me.CommandButton_LoadSettings.Margin = New System.Windows.Forms.Padding(8)
        Me.CommandButton_LoadSettings.Name = "CommandButton_LoadSettings"
        Me.CommandButton_LoadSettings.Size = New System.Drawing.Size(98, 32)
        Me.CommandButton_LoadSettings.TabIndex = 37
        Me.CommandButton_LoadSettings.Text = "&Laden…"
        Me.CommandButton_LoadSettings.UseVisualStyleBackColor = False
        '
        'CommandButton_SaveSettings
        '
        Me.CommandButton_SaveSettings.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CommandButton_SaveSettings.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_SaveSettings.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CommandButton_SaveSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_SaveSettings.Location = New System.Drawing.Point(259, 153)
        Me.CommandButton_SaveSettings.Margin = New System.Windows.Forms.Padding(8)
        Me.CommandButton_SaveSettings.Name = "CommandButton_SaveSettings"
        Me.CommandButton_SaveSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_SaveSettings.Size = New System.Drawing.Size(98, 32)
        Me.CommandButton_SaveSettings.TabIndex = 38
        Me.CommandButton_SaveSettings.Text = "Speichern…"
        Me.CommandButton_SaveSettings.UseVisualStyleBackColor = False
        '
        'CommandButton_SaveAsDefault
        '
        Me.CommandButton_SaveAsDefault.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CommandButton_SaveAsDefault.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_SaveAsDefault.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CommandButton_SaveAsDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_SaveAsDefault.Location = New System.Drawing.Point(365, 153)
        Me.CommandButton_SaveAsDefault.Margin = New System.Windows.Forms.Padding(8)
        Me.CommandButton_SaveAsDefault.Name = "CommandButton_SaveAsDefault"
        Me.CommandButton_SaveAsDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_SaveAsDefault.Size = New System.Drawing.Size(98, 32)
        Me.CommandButton_SaveAsDefault.TabIndex = 39
        Me.CommandButton_SaveAsDefault.Text = "An&wenden…"
        Me.CommandButton_SaveAsDefault.UseVisualStyleBackColor = False
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CommandButton_Help.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Help.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CommandButton_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Help.Location = New System.Drawing.Point(365, 9)
        Me.CommandButton_Help.Margin = New System.Windows.Forms.Padding(8)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(98, 32)
        Me.CommandButton_Help.TabIndex = 35
        Me.CommandButton_Help.Text = "Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = False
        '
        'Frame_Optionen
        '
        Me.Frame_Optionen.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Frame_Optionen.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Optionen.Controls.Add(Me.CheckBox_InterneAggressivOptimieren)
        Me.Frame_Optionen.Controls.Add(Me.CheckBox_InterneOptimieren)
        Me.Frame_Optionen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_Optionen.Location = New System.Drawing.Point(4, 0)
        Me.Frame_Optionen.Name = "Frame_Optionen"
        Me.Frame_Optionen.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame_Optionen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_Optionen.Size = New System.Drawing.Size(247, 185)
        Me.Frame_Optionen.TabIndex = 34
        Me.Frame_Optionen.TabStop = False
        Me.Frame_Optionen.Text = "Optimierungsart"
        '
        'CheckBox_InterneAggressivOptimieren
        '
        Me.CheckBox_InterneAggressivOptimieren.AutoSize = True
        Me.CheckBox_InterneAggressivOptimieren.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_InterneAggressivOptimieren.CausesValidation = False
        Me.CheckBox_InterneAggressivOptimieren.Checked = True
        Me.CheckBox_InterneAggressivOptimieren.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_InterneAggressivOptimieren.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox_InterneAggressivOptimieren.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_InterneAggressivOptimieren.Location = New System.Drawing.Point(4, 50)
        Me.CheckBox_InterneAggressivOptimieren.Name = "CheckBox_InterneAggressivOptimieren"
        Me.CheckBox_InterneAggressivOptimieren.Size = New System.Drawing.Size(179, 24)
        Me.CheckBox_InterneAggressivOptimieren.TabIndex = 4
        Me.CheckBox_InterneAggressivOptimieren.Text = "&Aggressiv Optimieren"
        Me.CheckBox_InterneAggressivOptimieren.UseVisualStyleBackColor = False
        '
        'CheckBox_InterneOptimieren
        '
        Me.CheckBox_InterneOptimieren.AutoSize = True
        Me.CheckBox_InterneOptimieren.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_InterneOptimieren.CausesValidation = False
        Me.CheckBox_InterneOptimieren.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox_InterneOptimieren.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_InterneOptimieren.Location = New System.Drawing.Point(4, 20)
        Me.CheckBox_InterneOptimieren.Name = "CheckBox_InterneOptimieren"
        Me.CheckBox_InterneOptimieren.Size = New System.Drawing.Size(103, 24)
        Me.CheckBox_InterneOptimieren.TabIndex = 3
        Me.CheckBox_InterneOptimieren.Text = "&Optimieren"
        Me.CheckBox_InterneOptimieren.UseVisualStyleBackColor = False
        '
        'OptionsDialog
        '
        Me.AcceptButton = Me.CommandButton_OK
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 20)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.CommandButton_Cancel
        Me.ClientSize = New System.Drawing.Size(484, 197)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Default)
        Me.Controls.Add(Me.CommandButton_LoadSettings)
        Me.Controls.Add(Me.CommandButton_SaveSettings)
        Me.Controls.Add(Me.CommandButton_SaveAsDefault)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.Frame_Optionen)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OptionsDialog"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Optimierungseinstellungen"
        Me.Frame_Optionen.ResumeLayout(False)
        Me.Frame_Optionen.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Default As System.Windows.Forms.Button
    Public WithEvents CommandButton_LoadSettings As System.Windows.Forms.Button
    Public WithEvents CommandButton_SaveSettings As System.Windows.Forms.Button
    Public WithEvents CommandButton_SaveAsDefault As System.Windows.Forms.Button
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents Frame_Optionen As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox_InterneAggressivOptimieren As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_InterneOptimieren As System.Windows.Forms.CheckBox
End Class
End Namespace
