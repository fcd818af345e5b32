Namespace DateTimeInput
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DateTimeInputForm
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

    Private components As System.ComponentModel.IContainer

    Public Hints As System.Windows.Forms.ToolTip
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents TextBox_Day As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Month As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Year As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Hour As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Minute As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Second As System.Windows.Forms.TextBox
    Public WithEvents Label_Day As System.Windows.Forms.Label
    Public WithEvents Label_Month As System.Windows.Forms.Label
    Public WithEvents Label_Year As System.Windows.Forms.Label
    Public WithEvents Label_Hour As System.Windows.Forms.Label
    Public WithEvents Label_Minute As System.Windows.Forms.Label
    Public WithEvents Label_Second As System.Windows.Forms.Label
    
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Me.CommandButton_Help = New System.Windows.Forms.Button
Me.CommandButton_OK = New System.Windows.Forms.Button
Me.CommandButton_Cancel = New System.Windows.Forms.Button
Me.TextBox_Day = New System.Windows.Forms.TextBox
Me.TextBox_Month = New System.Windows.Forms.TextBox
Me.TextBox_Year = New System.Windows.Forms.TextBox
Me.TextBox_Hour = New System.Windows.Forms.TextBox
Me.TextBox_Minute = New System.Windows.Forms.TextBox
Me.TextBox_Second = New System.Windows.Forms.TextBox
Me.Label_Day = New System.Windows.Forms.Label
Me.Label_Month = New System.Windows.Forms.Label
Me.Label_Year = New System.Windows.Forms.Label
Me.Label_Hour = New System.Windows.Forms.Label
Me.Label_Minute = New System.Windows.Forms.Label
Me.Label_Second = New System.Windows.Forms.Label
Me.CommandButton_Clear = New System.Windows.Forms.Button
Me.SuspendLayout()
'
'CommandButton_Help
'
Me.CommandButton_Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.CommandButton_Help.BackColor = System.Drawing.SystemColors.Control
Me.CommandButton_Help.Cursor = System.Windows.Forms.Cursors.Default
Me.CommandButton_Help.ForeColor = System.Drawing.SystemColors.ControlText
Me.CommandButton_Help.Location = New System.Drawing.Point(403, 342)
Me.CommandButton_Help.Name = "CommandButton_Help"
Me.CommandButton_Help.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CommandButton_Help.Size = New System.Drawing.Size(69, 31)
Me.CommandButton_Help.TabIndex = 14
Me.CommandButton_Help.Text = "Ir&juda"
Me.CommandButton_Help.UseVisualStyleBackColor = False
'
'CommandButton_OK
'
Me.CommandButton_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.CommandButton_OK.BackColor = System.Drawing.SystemColors.Control
Me.CommandButton_OK.Cursor = System.Windows.Forms.Cursors.Default
Me.CommandButton_OK.ForeColor = System.Drawing.SystemColors.ControlText
Me.CommandButton_OK.Location = New System.Drawing.Point(17, 342)
Me.CommandButton_OK.Name = "CommandButton_OK"
Me.CommandButton_OK.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CommandButton_OK.Size = New System.Drawing.Size(69, 31)
Me.CommandButton_OK.TabIndex = 1
Me.CommandButton_OK.Text = "Ok"
Me.CommandButton_OK.UseVisualStyleBackColor = False
'
'CommandButton_Cancel
'
Me.CommandButton_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.CommandButton_Cancel.BackColor = System.Drawing.SystemColors.Control
Me.CommandButton_Cancel.Cursor = System.Windows.Forms.Cursors.Default
Me.CommandButton_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
Me.CommandButton_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
Me.CommandButton_Cancel.Location = New System.Drawing.Point(327, 342)
Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
Me.CommandButton_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CommandButton_Cancel.Size = New System.Drawing.Size(69, 31)
Me.CommandButton_Cancel.TabIndex = 13
Me.CommandButton_Cancel.Text = "Kancell"
Me.CommandButton_Cancel.UseVisualStyleBackColor = False
'
'TextBox_Day
'
Me.TextBox_Day.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.TextBox_Day.BackColor = System.Drawing.SystemColors.Window
Me.TextBox_Day.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TextBox_Day.ForeColor = System.Drawing.SystemColors.WindowText
Me.TextBox_Day.Location = New System.Drawing.Point(62, 186)
Me.TextBox_Day.MaxLength = 0
Me.TextBox_Day.Name = "TextBox_Day"
Me.TextBox_Day.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TextBox_Day.Size = New System.Drawing.Size(61, 20)
Me.TextBox_Day.TabIndex = 2
'
'TextBox_Month
'
Me.TextBox_Month.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.TextBox_Month.BackColor = System.Drawing.SystemColors.Window
Me.TextBox_Month.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TextBox_Month.ForeColor = System.Drawing.SystemColors.WindowText
Me.TextBox_Month.Location = New System.Drawing.Point(245, 186)
Me.TextBox_Month.MaxLength = 0
Me.TextBox_Month.Name = "TextBox_Month"
Me.TextBox_Month.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TextBox_Month.Size = New System.Drawing.Size(61, 20)
Me.TextBox_Month.TabIndex = 6
'
'TextBox_Year
'
Me.TextBox_Year.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.TextBox_Year.BackColor = System.Drawing.SystemColors.Window
Me.TextBox_Year.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TextBox_Year.ForeColor = System.Drawing.SystemColors.WindowText
Me.TextBox_Year.Location = New System.Drawing.Point(153, 186)
Me.TextBox_Year.MaxLength = 0
Me.TextBox_Year.Name = "TextBox_Year"
Me.TextBox_Year.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TextBox_Year.Size = New System.Drawing.Size(61, 20)
Me.TextBox_Year.TabIndex = 4
'
'TextBox_Hour
'
Me.TextBox_Hour.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.TextBox_Hour.BackColor = System.Drawing.SystemColors.Window
Me.TextBox_Hour.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TextBox_Hour.ForeColor = System.Drawing.SystemColors.WindowText
Me.TextBox_Hour.Location = New System.Drawing.Point(62, 234)
Me.TextBox_Hour.MaxLength = 0
Me.TextBox_Hour.Name = "TextBox_Hour"
Me.TextBox_Hour.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TextBox_Hour.Size = New System.Drawing.Size(61, 20)
Me.TextBox_Hour.TabIndex = 8
'
'TextBox_Minute
'
Me.TextBox_Minute.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.TextBox_Minute.BackColor = System.Drawing.SystemColors.Window
Me.TextBox_Minute.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TextBox_Minute.ForeColor = System.Drawing.SystemColors.WindowText
Me.TextBox_Minute.Location = New System.Drawing.Point(153, 234)
Me.TextBox_Minute.MaxLength = 0
Me.TextBox_Minute.Name = "TextBox_Minute"
Me.TextBox_Minute.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TextBox_Minute.Size = New System.Drawing.Size(61, 20)
Me.TextBox_Minute.TabIndex = 10
'
'TextBox_Second
'
Me.TextBox_Second.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.TextBox_Second.BackColor = System.Drawing.SystemColors.Window
Me.TextBox_Second.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TextBox_Second.ForeColor = System.Drawing.SystemColors.WindowText
Me.TextBox_Second.Location = New System.Drawing.Point(245, 234)
Me.TextBox_Second.MaxLength = 0
Me.TextBox_Second.Name = "TextBox_Second"
Me.TextBox_Second.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TextBox_Second.Size = New System.Drawing.Size(61, 20)
Me.TextBox_Second.TabIndex = 12
'
'Label_Day
'
Me.Label_Day.BackColor = System.Drawing.SystemColors.Control
Me.Label_Day.Cursor = System.Windows.Forms.Cursors.Default
Me.Label_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.994413!, System.Drawing.FontStyle.Bold)
Me.Label_Day.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label_Day.Location = New System.Drawing.Point(84, 162)
Me.Label_Day.Name = "Label_Day"
Me.Label_Day.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label_Day.Size = New System.Drawing.Size(32, 17)
Me.Label_Day.TabIndex = 1
Me.Label_Day.Text = "Day"
Me.Label_Day.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label_Month
'
Me.Label_Month.BackColor = System.Drawing.SystemColors.Control
Me.Label_Month.Cursor = System.Windows.Forms.Cursors.Default
Me.Label_Month.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.994413!, System.Drawing.FontStyle.Bold)
Me.Label_Month.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label_Month.Location = New System.Drawing.Point(252, 162)
Me.Label_Month.Name = "Label_Month"
Me.Label_Month.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label_Month.Size = New System.Drawing.Size(47, 17)
Me.Label_Month.TabIndex = 5
Me.Label_Month.Text = "Month"
Me.Label_Month.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label_Year
'
Me.Label_Year.BackColor = System.Drawing.SystemColors.Control
Me.Label_Year.Cursor = System.Windows.Forms.Cursors.Default
Me.Label_Year.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.994413!, System.Drawing.FontStyle.Bold)
Me.Label_Year.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label_Year.Location = New System.Drawing.Point(163, 162)
Me.Label_Year.Name = "Label_Year"
Me.Label_Year.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label_Year.Size = New System.Drawing.Size(40, 17)
Me.Label_Year.TabIndex = 3
Me.Label_Year.Text = "Year"
Me.Label_Year.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label_Hour
'
Me.Label_Hour.BackColor = System.Drawing.SystemColors.Control
Me.Label_Hour.Cursor = System.Windows.Forms.Cursors.Default
Me.Label_Hour.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.994413!, System.Drawing.FontStyle.Bold)
Me.Label_Hour.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label_Hour.Location = New System.Drawing.Point(81, 210)
Me.Label_Hour.Name = "Label_Hour"
Me.Label_Hour.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label_Hour.Size = New System.Drawing.Size(44, 17)
Me.Label_Hour.TabIndex = 7
Me.Label_Hour.Text = "Hour"
Me.Label_Hour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label_Minute
'
Me.Label_Minute.BackColor = System.Drawing.SystemColors.Control
Me.Label_Minute.Cursor = System.Windows.Forms.Cursors.Default
Me.Label_Minute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.994413!, System.Drawing.FontStyle.Bold)
Me.Label_Minute.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label_Minute.Location = New System.Drawing.Point(151, 210)
Me.Label_Minute.Name = "Label_Minute"
Me.Label_Minute.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label_Minute.Size = New System.Drawing.Size(62, 17)
Me.Label_Minute.TabIndex = 9
Me.Label_Minute.Text = "Minute"
Me.Label_Minute.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label_Second
'
Me.Label_Second.BackColor = System.Drawing.SystemColors.Control
Me.Label_Second.Cursor = System.Windows.Forms.Cursors.Default
Me.Label_Second.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.994413!, System.Drawing.FontStyle.Bold)
Me.Label_Second.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label_Second.Location = New System.Drawing.Point(240, 210)
Me.Label_Second.Name = "Label_Second"
Me.Label_Second.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label_Second.Size = New System.Drawing.Size(62, 17)
Me.Label_Second.TabIndex = 11
Me.Label_Second.Text = "Second"
Me.Label_Second.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'CommandButton_Clear
'
Me.CommandButton_Clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.CommandButton_Clear.BackColor = System.Drawing.SystemColors.Control
Me.CommandButton_Clear.Cursor = System.Windows.Forms.Cursors.Default
Me.CommandButton_Clear.ForeColor = System.Drawing.SystemColors.ControlText
Me.CommandButton_Clear.Location = New System.Drawing.Point(100, 342)
Me.CommandButton_Clear.Name = "CommandButton_Clear"
Me.CommandButton_Clear.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CommandButton_Clear.Size = New System.Drawing.Size(69, 31)
Me.CommandButton_Clear.TabIndex = 15
Me.CommandButton_Clear.Text = "Clear"
Me.CommandButton_Clear.UseVisualStyleBackColor = False
'
'DateTimeInputForm
'
Me.AcceptButton = Me.CommandButton_OK
Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
Me.BackColor = System.Drawing.SystemColors.Control
Me.CancelButton = Me.CommandButton_Cancel
Me.ClientSize = New System.Drawing.Size(490, 393)
Me.Controls.Add(Me.CommandButton_Clear)
Me.Controls.Add(Me.TextBox_Day)
Me.Controls.Add(Me.TextBox_Month)
Me.Controls.Add(Me.TextBox_Year)
Me.Controls.Add(Me.TextBox_Hour)
Me.Controls.Add(Me.TextBox_Minute)
Me.Controls.Add(Me.TextBox_Second)
Me.Controls.Add(Me.Label_Second)
Me.Controls.Add(Me.Label_Minute)
Me.Controls.Add(Me.Label_Hour)
Me.Controls.Add(Me.Label_Year)
Me.Controls.Add(Me.Label_Month)
Me.Controls.Add(Me.Label_Day)
Me.Controls.Add(Me.CommandButton_Help)
Me.Controls.Add(Me.CommandButton_OK)
Me.Controls.Add(Me.CommandButton_Cancel)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
Me.ForeColor = System.Drawing.SystemColors.ControlText
Me.Location = New System.Drawing.Point(4, 39)
Me.Name = "DateTimeInputForm"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ShowInTaskbar = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "Date"
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Public WithEvents CommandButton_Clear As System.Windows.Forms.Button
End Class
End Namespace
