Namespace CsvImport2
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CsvImportForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public HelpToolTip As ToolTip
    Public WithEvents ListView_Felder As ListView
    Public WithEvents ListBox_ErsteWerte As ListBox
    Public WithEvents TextBox_FieldSeparator As TextBox
    Public WithEvents TextBox_ContentDelimiter As TextBox
    Public WithEvents CheckBox_FirstLineWithFieldNames As CheckBox
    Public WithEvents CommandButton_Weiter As Button
    Public WithEvents CommandButton_Cancel As Button
    Public WithEvents ComboBox_VordefinierteFormate As ComboBox
    Public WithEvents CommandButton_Help As Button
    Public WithEvents TextBox_ContentDelimiterRepl As TextBox
    Public WithEvents TextBox_FieldSeparatorRepl As TextBox
    Public WithEvents Label_ContentDelimiter As Label
    Public WithEvents Label_FieldSeparator As Label
    Public WithEvents Label_Felder As Label
    Public WithEvents Label_ErsteWerte As Label
    Public WithEvents Label_VordefinierteFormate As Label
    Public WithEvents Label_ContentDelimiterRepl As Label
    Public WithEvents Label_FieldSeparatorRepl As Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.HelpToolTip = New ToolTip(Me.components)
        Me.ListView_Felder = New ListView()
        Me.ListBox_ErsteWerte = New ListBox()
        Me.TextBox_FieldSeparator = New TextBox()
        Me.TextBox_ContentDelimiter = New TextBox()
        Me.CheckBox_FirstLineWithFieldNames = New CheckBox()
        Me.CommandButton_Weiter = New Button()
        Me.CommandButton_Cancel = New Button()
        Me.ComboBox_VordefinierteFormate = New ComboBox()
        Me.CommandButton_Help = New Button()
        Me.TextBox_ContentDelimiterRepl = New TextBox()
        Me.TextBox_FieldSeparatorRepl = New TextBox()
        Me.Label_ContentDelimiter = New Label()
        Me.Label_FieldSeparator = New Label()
        Me.Label_Felder = New Label()
        Me.Label_ErsteWerte = New Label()
        Me.Label_VordefinierteFormate = New Label()
        Me.Label_ContentDelimiterRepl = New Label()
        Me.Label_FieldSeparatorRepl = New Label()
        Me.SuspendLayout()
        '
        'Label_Felder
        '
        Me.Label_Felder.AutoSize = True
        Me.Label_Felder.Location = New System.Drawing.Point(12, 9)
        Me.Label_Felder.Name = "Label_Felder"
        Me.Label_Felder.Size = New System.Drawing.Size(39, 13)
        Me.Label_Felder.TabIndex = 0
        Me.Label_Felder.Text = "Felder:"
        '
        'ListView_Felder
        '
        Me.ListView_Felder.Location = New System.Drawing.Point(12, 25)
        Me.ListView_Felder.Name = "ListView_Felder"
        Me.ListView_Felder.Size = New System.Drawing.Size(200, 160)
        Me.ListView_Felder.TabIndex = 1
        Me.ListView_Felder.UseCompatibleStateImageBehavior = False
        Me.ListView_Felder.View = System.Windows.Forms.View.List
        '
        'Label_ErsteWerte
        '
        Me.Label_ErsteWerte.AutoSize = True
        Me.Label_ErsteWerte.Location = New System.Drawing.Point(224, 9)
        Me.Label_ErsteWerte.Name = "Label_ErsteWerte"
        Me.Label_ErsteWerte.Size = New System.Drawing.Size(65, 13)
        Me.Label_ErsteWerte.TabIndex = 2
        Me.Label_ErsteWerte.Text = "Erste Werte:"
        '
        'ListBox_ErsteWerte
        '
        Me.ListBox_ErsteWerte.FormattingEnabled = True
        Me.ListBox_ErsteWerte.Location = New System.Drawing.Point(227, 25)
        Me.ListBox_ErsteWerte.Name = "ListBox_ErsteWerte"
        Me.ListBox_ErsteWerte.Size = New System.Drawing.Size(200, 160)
        Me.ListBox_ErsteWerte.TabIndex = 3
        '
        'Label_VordefinierteFormate
        '
        Me.Label_VordefinierteFormate.AutoSize = True
        Me.Label_VordefinierteFormate.Location = New System.Drawing.Point(12, 200)
        Me.Label_VordefinierteFormate.Name = "Label_VordefinierteFormate"
        Me.Label_VordefinierteFormate.Size = New System.Drawing.Size(115, 13)
        Me.Label_VordefinierteFormate.TabIndex = 4
        Me.Label_VordefinierteFormate.Text = "Vordefinierte Formate:"
        '
        'ComboBox_VordefinierteFormate
        '
        Me.ComboBox_VordefinierteFormate.FormattingEnabled = True
        Me.ComboBox_VordefinierteFormate.Items.AddRange(New Object() {"CSV", "TXT"})
        Me.ComboBox_VordefinierteFormate.Location = New System.Drawing.Point(170, 197)
        Me.ComboBox_VordefinierteFormate.Name = "ComboBox_VordefinierteFormate"
        Me.ComboBox_VordefinierteFormate.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox_VordefinierteFormate.TabIndex = 5
        '
        'Label_FieldSeparator
        '
        Me.Label_FieldSeparator.AutoSize = True
        Me.Label_FieldSeparator.Location = New System.Drawing.Point(12, 230)
        Me.Label_FieldSeparator.Name = "Label_FieldSeparator"
        Me.Label_FieldSeparator.Size = New System.Drawing.Size(92, 13)
        Me.Label_FieldSeparator.TabIndex = 6
        Me.Label_FieldSeparator.Text = "Feldtrennzeichen:"
        '
        'TextBox_FieldSeparator
        '
        Me.TextBox_FieldSeparator.Location = New System.Drawing.Point(170, 227)
        Me.TextBox_FieldSeparator.Name = "TextBox_FieldSeparator"
        Me.TextBox_FieldSeparator.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_FieldSeparator.TabIndex = 7
        '
        'Label_ContentDelimiter
        '
        Me.Label_ContentDelimiter.AutoSize = True
        Me.Label_ContentDelimiter.Location = New System.Drawing.Point(12, 256)
        Me.Label_ContentDelimiter.Name = "Label_ContentDelimiter"
        Me.Label_ContentDelimiter.Size = New System.Drawing.Size(76, 13)
        Me.Label_ContentDelimiter.TabIndex = 8
        Me.Label_ContentDelimiter.Text = "Textbegrenzer:"
        '
        'TextBox_ContentDelimiter
        '
        Me.TextBox_ContentDelimiter.Location = New System.Drawing.Point(170, 253)
        Me.TextBox_ContentDelimiter.Name = "TextBox_ContentDelimiter"
        Me.TextBox_ContentDelimiter.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_ContentDelimiter.TabIndex = 9
        '
        'Label_FieldSeparatorRepl
        '
        Me.Label_FieldSeparatorRepl.AutoSize = True
        Me.Label_FieldSeparatorRepl.Location = New System.Drawing.Point(227, 230)
        Me.Label_FieldSeparatorRepl.Name = "Label_FieldSeparatorRepl"
        Me.Label_FieldSeparatorRepl.Size = New System.Drawing.Size(120, 13)
        Me.Label_FieldSeparatorRepl.TabIndex = 10
        Me.Label_FieldSeparatorRepl.Text = "Trennzeichen ersetzen:"
        '
        'TextBox_FieldSeparatorRepl
        '
        Me.TextBox_FieldSeparatorRepl.Location = New System.Drawing.Point(387, 227)
        Me.TextBox_FieldSeparatorRepl.Name = "TextBox_FieldSeparatorRepl"
        Me.TextBox_FieldSeparatorRepl.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_FieldSeparatorRepl.TabIndex = 11
        '
        'Label_ContentDelimiterRepl
        '
        Me.Label_ContentDelimiterRepl.AutoSize = True
        Me.Label_ContentDelimiterRepl.Location = New System.Drawing.Point(227, 256)
        Me.Label_ContentDelimiterRepl.Name = "Label_ContentDelimiterRepl"
        Me.Label_ContentDelimiterRepl.Size = New System.Drawing.Size(118, 13)
        Me.Label_ContentDelimiterRepl.TabIndex = 12
        Me.Label_ContentDelimiterRepl.Text = "Begrenzer ersetzen:"
        '
        'TextBox_ContentDelimiterRepl
        '
        Me.TextBox_ContentDelimiterRepl.Location = New System.Drawing.Point(387, 253)
        Me.TextBox_ContentDelimiterRepl.Name = "TextBox_ContentDelimiterRepl"
        Me.TextBox_ContentDelimiterRepl.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_ContentDelimiterRepl.TabIndex = 13
        '
        'CheckBox_FirstLineWithFieldNames
        '
        Me.CheckBox_FirstLineWithFieldNames.AutoSize = True
        Me.CheckBox_FirstLineWithFieldNames.Location = New System.Drawing.Point(15, 283)
        Me.CheckBox_FirstLineWithFieldNames.Name = "CheckBox_FirstLineWithFieldNames"
        Me.CheckBox_FirstLineWithFieldNames.Size = New System.Drawing.Size(170, 17)
        Me.CheckBox_FirstLineWithFieldNames.TabIndex = 14
        Me.CheckBox_FirstLineWithFieldNames.Text = "Erste Zeile enthält Feldnamen"
        Me.CheckBox_FirstLineWithFieldNames.UseVisualStyleBackColor = True
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(12, 315)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(90, 25)
        Me.CommandButton_Help.TabIndex = 17
        Me.CommandButton_Help.Text = "Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(241, 315)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(90, 25)
        Me.CommandButton_Cancel.TabIndex = 16
        Me.CommandButton_Cancel.Text = "Abbrechen"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'CommandButton_Weiter
        '
        Me.CommandButton_Weiter.Location = New System.Drawing.Point(337, 315)
        Me.CommandButton_Weiter.Name = "CommandButton_Weiter"
        Me.CommandButton_Weiter.Size = New System.Drawing.Size(90, 25)
        Me.CommandButton_Weiter.TabIndex = 15
        Me.CommandButton_Weiter.Text = "Weiter"
        Me.CommandButton_Weiter.UseVisualStyleBackColor = True
        '
        'CsvImportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 352)
        Me.Controls.Add(Me.ListView_Felder)
        Me.Controls.Add(Me.ListBox_ErsteWerte)
        Me.Controls.Add(Me.TextBox_FieldSeparator)
        Me.Controls.Add(Me.TextBox_ContentDelimiter)
        Me.Controls.Add(Me.CheckBox_FirstLineWithFieldNames)
        Me.Controls.Add(Me.CommandButton_Weiter)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.ComboBox_VordefinierteFormate)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.TextBox_ContentDelimiterRepl)
        Me.Controls.Add(Me.TextBox_FieldSeparatorRepl)
        Me.Controls.Add(Me.Label_ContentDelimiter)
        Me.Controls.Add(Me.Label_FieldSeparator)
        Me.Controls.Add(Me.Label_Felder)
        Me.Controls.Add(Me.Label_ErsteWerte)
        Me.Controls.Add(Me.Label_VordefinierteFormate)
        Me.Controls.Add(Me.Label_ContentDelimiterRepl)
        Me.Controls.Add(Me.Label_FieldSeparatorRepl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CsvImportForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importformat"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
End Namespace
