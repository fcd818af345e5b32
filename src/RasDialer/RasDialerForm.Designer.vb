Namespace RasDialer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RasDialerForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CommandButton_DefineAsStandard = New System.Windows.Forms.Button()
        Me.CheckBox_AutoHangUp = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AutoDialIn = New System.Windows.Forms.CheckBox()
        Me.ListBox_AvailableRAS = New System.Windows.Forms.ListBox()
        Me.Label_AvailableRAS = New System.Windows.Forms.Label()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_Dial = New System.Windows.Forms.Button()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CommandButton_DefineAsStandard
        '
        Me.CommandButton_DefineAsStandard.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_DefineAsStandard.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_DefineAsStandard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_DefineAsStandard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_DefineAsStandard.Location = New System.Drawing.Point(193, 150)
        Me.CommandButton_DefineAsStandard.Name = "CommandButton_DefineAsStandard"
        Me.CommandButton_DefineAsStandard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_DefineAsStandard.Size = New System.Drawing.Size(47, 29)
        Me.CommandButton_DefineAsStandard.TabIndex = 7
        Me.CommandButton_DefineAsStandard.Text = "Setzen ..."
        Me.CommandButton_DefineAsStandard.UseVisualStyleBackColor = False
        Me.CommandButton_DefineAsStandard.Visible = False
        '
        'CheckBox_AutoHangUp
        '
        Me.CheckBox_AutoHangUp.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_AutoHangUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_AutoHangUp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_AutoHangUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_AutoHangUp.Location = New System.Drawing.Point(8, 18)
        Me.CheckBox_AutoHangUp.Name = "CheckBox_AutoHangUp"
        Me.CheckBox_AutoHangUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_AutoHangUp.Size = New System.Drawing.Size(89, 19)
        Me.CheckBox_AutoHangUp.TabIndex = 1
        Me.CheckBox_AutoHangUp.Text = "A&utoHangUp"
        Me.CheckBox_AutoHangUp.UseVisualStyleBackColor = False
        Me.CheckBox_AutoHangUp.Visible = False
        '
        'CheckBox_AutoDialIn
        '
        Me.CheckBox_AutoDialIn.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_AutoDialIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_AutoDialIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_AutoDialIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_AutoDialIn.Location = New System.Drawing.Point(8, 3)
        Me.CheckBox_AutoDialIn.Name = "CheckBox_AutoDialIn"
        Me.CheckBox_AutoDialIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_AutoDialIn.Size = New System.Drawing.Size(90, 16)
        Me.CheckBox_AutoDialIn.TabIndex = 0
        Me.CheckBox_AutoDialIn.Text = "Auto&DialIn"
        Me.CheckBox_AutoDialIn.UseVisualStyleBackColor = False
        Me.CheckBox_AutoDialIn.Visible = False
        '
        'ListBox_AvailableRAS
        '
        Me.ListBox_AvailableRAS.BackColor = System.Drawing.Color.Thistle
        Me.ListBox_AvailableRAS.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox_AvailableRAS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_AvailableRAS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox_AvailableRAS.ItemHeight = 14
        Me.ListBox_AvailableRAS.Location = New System.Drawing.Point(8, 64)
        Me.ListBox_AvailableRAS.Name = "ListBox_AvailableRAS"
        Me.ListBox_AvailableRAS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox_AvailableRAS.Size = New System.Drawing.Size(232, 116)
        Me.ListBox_AvailableRAS.TabIndex = 3
        '
        'Label_AvailableRAS
        '
        Me.Label_AvailableRAS.BackColor = System.Drawing.SystemColors.Control
        Me.Label_AvailableRAS.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_AvailableRAS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AvailableRAS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_AvailableRAS.Location = New System.Drawing.Point(8, 45)
        Me.Label_AvailableRAS.Name = "Label_AvailableRAS"
        Me.Label_AvailableRAS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_AvailableRAS.Size = New System.Drawing.Size(155, 15)
        Me.Label_AvailableRAS.TabIndex = 2
        Me.Label_AvailableRAS.Text = "&Available RAS..."
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Cancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(185, 185)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(55, 19)
        Me.CommandButton_Cancel.TabIndex = 11
        Me.CommandButton_Cancel.Text = "Cancel"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = False
        '
        'CommandButton_Dial
        '
        Me.CommandButton_Dial.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Dial.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Dial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_Dial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Dial.Location = New System.Drawing.Point(106, 185)
        Me.CommandButton_Dial.Name = "CommandButton_Dial"
        Me.CommandButton_Dial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_Dial.Size = New System.Drawing.Size(48, 19)
        Me.CommandButton_Dial.TabIndex = 5
        Me.CommandButton_Dial.Text = "Dial"
        Me.CommandButton_Dial.UseVisualStyleBackColor = False
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Help.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Help.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Help.Location = New System.Drawing.Point(8, 185)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_Help.Size = New System.Drawing.Size(55, 19)
        Me.CommandButton_Help.TabIndex = 10
        Me.CommandButton_Help.Text = "Help"
        Me.CommandButton_Help.UseVisualStyleBackColor = False
        '
        'RasDialerForm
        '
        Me.AcceptButton = Me.CommandButton_Dial
        Me.CancelButton = Me.CommandButton_Cancel
        Me.ClientSize = New System.Drawing.Size(251, 218)
        Me.Controls.Add(Me.CommandButton_DefineAsStandard)
        Me.Controls.Add(Me.CheckBox_AutoHangUp)
        Me.Controls.Add(Me.CheckBox_AutoDialIn)
        Me.Controls.Add(Me.ListBox_AvailableRAS)
        Me.Controls.Add(Me.Label_AvailableRAS)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_Dial)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "RasDialerForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents CommandButton_DefineAsStandard As System.Windows.Forms.Button
    Public WithEvents CheckBox_AutoHangUp As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_AutoDialIn As System.Windows.Forms.CheckBox
    Public WithEvents ListBox_AvailableRAS As System.Windows.Forms.ListBox
    Public WithEvents Label_AvailableRAS As System.Windows.Forms.Label
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_Dial As System.Windows.Forms.Button
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
End Class
End Namespace
