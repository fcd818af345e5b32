Namespace App.BracketConverter
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BracketSettingsForm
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
        Me.Label_Klammern = New System.Windows.Forms.Label()
        Me.CommandButton_AddBrackets = New System.Windows.Forms.Button()
        Me.CommandButton_KlammernEntfernen = New System.Windows.Forms.Button()
        Me.TextBox_NeueKlammer1 = New System.Windows.Forms.TextBox()
        Me.TextBox_NeueKlammer2 = New System.Windows.Forms.TextBox()
        Me.ListView_Klammern = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.Frame_BracketsOnly = New System.Windows.Forms.GroupBox()
        Me.CheckBox_BracketsOnly = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DoNotTranslateUpTo = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DoNotTranslateFirstChars = New System.Windows.Forms.CheckBox()
        Me.TextBox_UpToString = New System.Windows.Forms.TextBox()
        Me.TextBox_NoOfChars = New System.Windows.Forms.TextBox()
        Me.CommandButton_SaveAsDefault = New System.Windows.Forms.Button()
        Me.CommandButton_SaveSettings = New System.Windows.Forms.Button()
        Me.CommandButton_LoadSettings = New System.Windows.Forms.Button()
        Me.CommandButton_Default = New System.Windows.Forms.Button()
        Me.Frame_BracketsOnly.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_Klammern
        '
        Me.Label_Klammern.AutoSize = True
        Me.Label_Klammern.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Klammern.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Klammern.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Klammern.Location = New System.Drawing.Point(12, 14)
        Me.Label_Klammern.Name = "Label_Klammern"
        Me.Label_Klammern.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_Klammern.Size = New System.Drawing.Size(253, 13)
        Me.Label_Klammern.TabIndex = 0
        Me.Label_Klammern.Text = "Do not translate text between these enclosing marks:"
        '
        'CommandButton_AddBrackets
        '
        Me.CommandButton_AddBrackets.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_AddBrackets.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_AddBrackets.Location = New System.Drawing.Point(205, 259)
        Me.CommandButton_AddBrackets.Name = "CommandButton_AddBrackets"
        Me.CommandButton_AddBrackets.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_AddBrackets.Size = New System.Drawing.Size(81, 23)
        Me.CommandButton_AddBrackets.TabIndex = 5
        Me.CommandButton_AddBrackets.Text = "&Add"
        Me.CommandButton_AddBrackets.UseVisualStyleBackColor = False
        '
        'CommandButton_KlammernEntfernen
        '
        Me.CommandButton_KlammernEntfernen.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_KlammernEntfernen.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_KlammernEntfernen.Location = New System.Drawing.Point(15, 259)
        Me.CommandButton_KlammernEntfernen.Name = "CommandButton_KlammernEntfernen"
        Me.CommandButton_KlammernEntfernen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_KlammernEntfernen.Size = New System.Drawing.Size(81, 23)
        Me.CommandButton_KlammernEntfernen.TabIndex = 4
        Me.CommandButton_KlammernEntfernen.Text = "&Remove"
        Me.CommandButton_KlammernEntfernen.UseVisualStyleBackColor = False
        '
        'TextBox_NeueKlammer1
        '
        Me.TextBox_NeueKlammer1.AcceptsReturn = True
        Me.TextBox_NeueKlammer1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_NeueKlammer1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_NeueKlammer1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_NeueKlammer1.Location = New System.Drawing.Point(15, 92)
        Me.TextBox_NeueKlammer1.MaxLength = 0
        Me.TextBox_NeueKlammer1.Name = "TextBox_NeueKlammer1"
        Me.TextBox_NeueKlammer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_NeueKlammer1.Size = New System.Drawing.Size(75, 20)
        Me.TextBox_NeueKlammer1.TabIndex = 1
        Me.TextBox_NeueKlammer1.WordWrap = False
        '
        'TextBox_NeueKlammer2
        '
        Me.TextBox_NeueKlammer2.AcceptsReturn = True
        Me.TextBox_NeueKlammer2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_NeueKlammer2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_NeueKlammer2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_NeueKlammer2.Location = New System.Drawing.Point(98, 92)
        Me.TextBox_NeueKlammer2.MaxLength = 0
        Me.TextBox_NeueKlammer2.Name = "TextBox_NeueKlammer2"
        Me.TextBox_NeueKlammer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_NeueKlammer2.Size = New System.Drawing.Size(188, 20)
        Me.TextBox_NeueKlammer2.TabIndex = 2
        Me.TextBox_NeueKlammer2.WordWrap = False
        '
        'ListView_Klammern
        '
        Me.ListView_Klammern.AllowColumnReorder = True
        Me.ListView_Klammern.BackColor = System.Drawing.SystemColors.Window
        Me.ListView_Klammern.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView_Klammern.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListView_Klammern.FullRowSelect = True
        Me.ListView_Klammern.GridLines = True
        Me.ListView_Klammern.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView_Klammern.HideSelection = False
        Me.ListView_Klammern.Location = New System.Drawing.Point(15, 37)
        Me.ListView_Klammern.MultiSelect = False
        Me.ListView_Klammern.Name = "ListView_Klammern"
        Me.ListView_Klammern.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListView_Klammern.Size = New System.Drawing.Size(271, 49)
        Me.ListView_Klammern.SmallImageList = Nothing
        Me.ListView_Klammern.TabIndex = 0
        Me.ListView_Klammern.UseCompatibleStateImageBehavior = False
        Me.ListView_Klammern.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "From"
        Me.ColumnHeader1.Width = 75
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "To"
        Me.ColumnHeader2.Width = 188
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Cancel.CausesValidation = False
        Me.CommandButton_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(205, 306)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(81, 26)
        Me.CommandButton_Cancel.TabIndex = 12
        Me.CommandButton_Cancel.Text = "Cancel"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = False
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_OK.Location = New System.Drawing.Point(131, 306)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_OK.Size = New System.Drawing.Size(71, 26)
        Me.CommandButton_OK.TabIndex = 11
        Me.CommandButton_OK.Text = "OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = False
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Help.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Help.Location = New System.Drawing.Point(15, 344)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_Help.Size = New System.Drawing.Size(81, 26)
        Me.CommandButton_Help.TabIndex = 9
        Me.CommandButton_Help.Text = "Help"
        Me.CommandButton_Help.UseVisualStyleBackColor = False
        '
        'Frame_BracketsOnly
        '
        Me.Frame_BracketsOnly.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_BracketsOnly.Controls.Add(Me.CheckBox_BracketsOnly)
        Me.Frame_BracketsOnly.Controls.Add(Me.CheckBox_DoNotTranslateUpTo)
        Me.Frame_BracketsOnly.Controls.Add(Me.CheckBox_DoNotTranslateFirstChars)
        Me.Frame_BracketsOnly.Controls.Add(Me.TextBox_UpToString)
        Me.Frame_BracketsOnly.Controls.Add(Me.TextBox_NoOfChars)
        Me.Frame_BracketsOnly.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame_BracketsOnly.Location = New System.Drawing.Point(14, 126)
        Me.Frame_BracketsOnly.Name = "Frame_BracketsOnly"
        Me.Frame_BracketsOnly.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame_BracketsOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame_BracketsOnly.Size = New System.Drawing.Size(272, 127)
        Me.Frame_BracketsOnly.TabIndex = 3
        Me.Frame_BracketsOnly.TabStop = False
        Me.Frame_BracketsOnly.Text = "Other options"
        '
        'CheckBox_BracketsOnly
        '
        Me.CheckBox_BracketsOnly.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_BracketsOnly.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_BracketsOnly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_BracketsOnly.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox_BracketsOnly.Name = "CheckBox_BracketsOnly"
        Me.CheckBox_BracketsOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_BracketsOnly.Size = New System.Drawing.Size(236, 29)
        Me.CheckBox_BracketsOnly.TabIndex = 4
        Me.CheckBox_BracketsOnly.Text = "Select (highlighted) code blocks only"
        Me.CheckBox_BracketsOnly.UseVisualStyleBackColor = False
        '
        'CheckBox_DoNotTranslateUpTo
        '
        Me.CheckBox_DoNotTranslateUpTo.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_DoNotTranslateUpTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_DoNotTranslateUpTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_DoNotTranslateUpTo.Location = New System.Drawing.Point(10, 51)
        Me.CheckBox_DoNotTranslateUpTo.Name = "CheckBox_DoNotTranslateUpTo"
        Me.CheckBox_DoNotTranslateUpTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_DoNotTranslateUpTo.Size = New System.Drawing.Size(105, 33)
        Me.CheckBox_DoNotTranslateUpTo.TabIndex = 5
        Me.CheckBox_DoNotTranslateUpTo.Text = "Do not translate everything up to                      "
        Me.CheckBox_DoNotTranslateUpTo.UseVisualStyleBackColor = False
        '
        'CheckBox_DoNotTranslateFirstChars
        '
        Me.CheckBox_DoNotTranslateFirstChars.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_DoNotTranslateFirstChars.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_DoNotTranslateFirstChars.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_DoNotTranslateFirstChars.Location = New System.Drawing.Point(11, 20)
        Me.CheckBox_DoNotTranslateFirstChars.Name = "CheckBox_DoNotTranslateFirstChars"
        Me.CheckBox_DoNotTranslateFirstChars.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_DoNotTranslateFirstChars.Size = New System.Drawing.Size(217, 26)
        Me.CheckBox_DoNotTranslateFirstChars.TabIndex = 0
        Me.CheckBox_DoNotTranslateFirstChars.Text = "Do not translate first n characters:"
        Me.CheckBox_DoNotTranslateFirstChars.UseVisualStyleBackColor = False
        '
        'TextBox_UpToString
        '
        Me.TextBox_UpToString.AcceptsReturn = True
        Me.TextBox_UpToString.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_UpToString.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_UpToString.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_UpToString.Location = New System.Drawing.Point(198, 58)
        Me.TextBox_UpToString.MaxLength = 0
        Me.TextBox_UpToString.Name = "TextBox_UpToString"
        Me.TextBox_UpToString.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_UpToString.Size = New System.Drawing.Size(64, 20)
        Me.TextBox_UpToString.TabIndex = 6
        Me.TextBox_UpToString.WordWrap = False
        '
        'TextBox_NoOfChars
        '
        Me.TextBox_NoOfChars.AcceptsReturn = True
        Me.TextBox_NoOfChars.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_NoOfChars.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_NoOfChars.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_NoOfChars.Location = New System.Drawing.Point(222, 24)
        Me.TextBox_NoOfChars.MaxLength = 0
        Me.TextBox_NoOfChars.Name = "TextBox_NoOfChars"
        Me.TextBox_NoOfChars.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_NoOfChars.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_NoOfChars.TabIndex = 1
        Me.TextBox_NoOfChars.WordWrap = False
        '
        'CommandButton_SaveAsDefault
        '
        Me.CommandButton_SaveAsDefault.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_SaveAsDefault.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_SaveAsDefault.Location = New System.Drawing.Point(113, 344)
        Me.CommandButton_SaveAsDefault.Name = "CommandButton_SaveAsDefault"
        Me.CommandButton_SaveAsDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_SaveAsDefault.Size = New System.Drawing.Size(89, 26)
        Me.CommandButton_SaveAsDefault.TabIndex = 13
        Me.CommandButton_SaveAsDefault.Text = "Save as default"
        Me.CommandButton_SaveAsDefault.UseVisualStyleBackColor = False
        '
        'CommandButton_SaveSettings
        '
        Me.CommandButton_SaveSettings.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_SaveSettings.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_SaveSettings.Location = New System.Drawing.Point(218, 344)
        Me.CommandButton_SaveSettings.Name = "CommandButton_SaveSettings"
        Me.CommandButton_SaveSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_SaveSettings.Size = New System.Drawing.Size(81, 26)
        Me.CommandButton_SaveSettings.TabIndex = 14
        Me.CommandButton_SaveSettings.Text = "Save settings"
        Me.CommandButton_SaveSettings.UseVisualStyleBackColor = False
        '
        'CommandButton_LoadSettings
        '
        Me.CommandButton_LoadSettings.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_LoadSettings.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_LoadSettings.Location = New System.Drawing.Point(14, 306)
        Me.CommandButton_LoadSettings.Name = "CommandButton_LoadSettings"
        Me.CommandButton_LoadSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_LoadSettings.Size = New System.Drawing.Size(81, 26)
        Me.CommandButton_LoadSettings.TabIndex = 7
        Me.CommandButton_LoadSettings.Text = "Load settings"
        Me.CommandButton_LoadSettings.UseVisualStyleBackColor = False
        '
        'CommandButton_Default
        '
        Me.CommandButton_Default.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Default.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Default.Location = New System.Drawing.Point(113, 306)
        Me.CommandButton_Default.Name = "CommandButton_Default"
        Me.CommandButton_Default.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton_Default.Size = New System.Drawing.Size(89, 26)
        Me.CommandButton_Default.TabIndex = 8
        Me.CommandButton_Default.Text = "Default settings"
        Me.CommandButton_Default.UseVisualStyleBackColor = False
        '
        'BracketSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(311, 396)
        Me.Controls.Add(Me.CommandButton_Default)
        Me.Controls.Add(Me.CommandButton_LoadSettings)
        Me.Controls.Add(Me.CommandButton_SaveSettings)
        Me.Controls.Add(Me.CommandButton_SaveAsDefault)
        Me.Controls.Add(Me.Frame_BracketsOnly)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.ListView_Klammern)
        Me.Controls.Add(Me.TextBox_NeueKlammer2)
        Me.Controls.Add(Me.TextBox_NeueKlammer1)
        Me.Controls.Add(Me.CommandButton_KlammernEntfernen)
        Me.Controls.Add(Me.CommandButton_AddBrackets)
        Me.Controls.Add(Me.Label_Klammern)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "BracketSettingsForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Klammerpaare"
        Me.Frame_BracketsOnly.ResumeLayout(False)
        Me.Frame_BracketsOnly.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label_Klammern As System.Windows.Forms.Label
    Public WithEvents CommandButton_AddBrackets As System.Windows.Forms.Button
    Public WithEvents CommandButton_KlammernEntfernen As System.Windows.Forms.Button
    Public WithEvents TextBox_NeueKlammer1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_NeueKlammer2 As System.Windows.Forms.TextBox
    Public WithEvents ListView_Klammern As System.Windows.Forms.ListView
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents Frame_BracketsOnly As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox_BracketsOnly As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_DoNotTranslateUpTo As System.Windows.Forms.CheckBox
    Public WithEvents TextBox_UpToString As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_SaveAsDefault As System.Windows.Forms.Button
    Public WithEvents CommandButton_SaveSettings As System.Windows.Forms.Button
    Public WithEvents CommandButton_LoadSettings As System.Windows.Forms.Button
    Public WithEvents CommandButton_Default As System.Windows.Forms.Button
    Public WithEvents CheckBox_DoNotTranslateFirstChars As System.Windows.Forms.CheckBox
    Public WithEvents TextBox_NoOfChars As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
End Class
End Namespace
