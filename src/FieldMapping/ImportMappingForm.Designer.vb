Namespace FieldMapping
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportMappingForm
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

    'Erforderlich für den Windows Form-Designer
    Private components As System.ComponentModel.IContainer
    Public HelpToolTip As System.Windows.Forms.ToolTip
    Public WithEvents CommandButton_ImportvorgangStarten As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents ListBox_ErsteWerte As System.Windows.Forms.ListBox
    Public WithEvents ListView_Felder As System.Windows.Forms.ListView
    Public WithEvents Label_ErsteWerte As System.Windows.Forms.Label
    Public WithEvents Label_Felder As System.Windows.Forms.Label
    Public WithEvents ComboBox_Wert As System.Windows.Forms.ComboBox
    Public WithEvents TextBox_Wert As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Regel As System.Windows.Forms.TextBox
    Public WithEvents Label_Wenn As System.Windows.Forms.Label
    Public WithEvents Label_Dann As System.Windows.Forms.Label
    Public WithEvents CommandButton_AktuelleZuordnungLöschen As System.Windows.Forms.Button
    Public WithEvents CommandButton_AlleZuordnungenLöschen As System.Windows.Forms.Button
    Public WithEvents CommandButton_ZuordnungenSichern As System.Windows.Forms.Button
    Public WithEvents CommandButton_ZuordnungenLaden As System.Windows.Forms.Button
    Public WithEvents CommandButton_Zuordnen As System.Windows.Forms.Button
    Public WithEvents Label_FelderZalriDex As System.Windows.Forms.Label
    Public WithEvents Label_FelderImportDatei As System.Windows.Forms.Label
    Public WithEvents Frame_Assignments As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox_OverwriteWithoutPrompt As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_AddWithoutPrompt As System.Windows.Forms.CheckBox
    Public WithEvents Frame_Options As System.Windows.Forms.GroupBox
    Public WithEvents OptionButton_Users As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_DBProfiles As System.Windows.Forms.RadioButton
    Public WithEvents Frame_DataType As System.Windows.Forms.GroupBox
    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportMappingForm))
        Me.CommandButton_ImportvorgangStarten = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.ListBox_ErsteWerte = New System.Windows.Forms.ListBox()
        Me.ListView_Felder = New System.Windows.Forms.ListView()
        Me.Label_ErsteWerte = New System.Windows.Forms.Label()
        Me.Label_Felder = New System.Windows.Forms.Label()
        Me.ComboBox_Wert = New System.Windows.Forms.ComboBox()
        Me.TextBox_Wert = New System.Windows.Forms.TextBox()
        Me.TextBox_Regel = New System.Windows.Forms.TextBox()
        Me.Label_Wenn = New System.Windows.Forms.Label()
        Me.Label_Dann = New System.Windows.Forms.Label()
        Me.CommandButton_AktuelleZuordnungLöschen = New System.Windows.Forms.Button()
        Me.CommandButton_AlleZuordnungenLöschen = New System.Windows.Forms.Button()
        Me.CommandButton_ZuordnungenSichern = New System.Windows.Forms.Button()
        Me.CommandButton_ZuordnungenLaden = New System.Windows.Forms.Button()
        Me.CommandButton_Zuordnen = New System.Windows.Forms.Button()
        Me.Label_FelderZalriDex = New System.Windows.Forms.Label()
        Me.Label_FelderImportDatei = New System.Windows.Forms.Label()
        Me.Frame_Assignments = New System.Windows.Forms.GroupBox()
        Me.CheckBox_OverwriteWithoutPrompt = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AddWithoutPrompt = New System.Windows.Forms.CheckBox()
        Me.Frame_Options = New System.Windows.Forms.GroupBox()
        Me.OptionButton_Users = New System.Windows.Forms.RadioButton()
        Me.OptionButton_DBProfiles = New System.Windows.Forms.RadioButton()
        Me.Frame_DataType = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_Field = New System.Windows.Forms.TabPage()
        Me.TabPage_Rule = New System.Windows.Forms.TabPage()
        Me.TabPage_Value = New System.Windows.Forms.TabPage()
        Me.ComboBox_Standardwert = New System.Windows.Forms.ComboBox()
        Me.TextBox_Standardwert = New System.Windows.Forms.TextBox()
        Me.Label_Wert = New System.Windows.Forms.Label()
        Me.ListView_Liste = New System.Windows.Forms.ListView()
        Me.OptionButton_Clients = New System.Windows.Forms.RadioButton()
        Me.Frame_Assignments.SuspendLayout()
        Me.Frame_Options.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_Field.SuspendLayout()
        Me.TabPage_Rule.SuspendLayout()
        Me.TabPage_Value.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandButton_ImportvorgangStarten
        '
        resources.ApplyResources(Me.CommandButton_ImportvorgangStarten, "CommandButton_ImportvorgangStarten")
        Me.CommandButton_ImportvorgangStarten.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_ImportvorgangStarten.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_ImportvorgangStarten.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_ImportvorgangStarten.Name = "CommandButton_ImportvorgangStarten"
        Me.CommandButton_ImportvorgangStarten.UseVisualStyleBackColor = False
        '
        'CommandButton_Cancel
        '
        resources.ApplyResources(Me.CommandButton_Cancel, "CommandButton_Cancel")
        Me.CommandButton_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = False
        '
        'CommandButton_Help
        '
        resources.ApplyResources(Me.CommandButton_Help, "CommandButton_Help")
        Me.CommandButton_Help.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Help.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.UseVisualStyleBackColor = False
        '
        'ListBox_ErsteWerte
        '
        resources.ApplyResources(Me.ListBox_ErsteWerte, "ListBox_ErsteWerte")
        Me.ListBox_ErsteWerte.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox_ErsteWerte.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox_ErsteWerte.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox_ErsteWerte.Name = "ListBox_ErsteWerte"
        '
        'ListView_Felder
        '
        resources.ApplyResources(Me.ListView_Felder, "ListView_Felder")
        Me.ListView_Felder.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListView_Felder.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListView_Felder.Name = "ListView_Felder"
        Me.ListView_Felder.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'Label_ErsteWerte
        '
        Me.Label_ErsteWerte.BackColor = System.Drawing.Color.Transparent
        Me.Label_ErsteWerte.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label_ErsteWerte, "Label_ErsteWerte")
        Me.Label_ErsteWerte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErsteWerte.Name = "Label_ErsteWerte"
        '
        'Label_Felder
        '
        Me.Label_Felder.BackColor = System.Drawing.Color.Transparent
        Me.Label_Felder.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label_Felder, "Label_Felder")
        Me.Label_Felder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Felder.Name = "Label_Felder"
        '
        'ComboBox_Wert
        '
        resources.ApplyResources(Me.ComboBox_Wert, "ComboBox_Wert")
        Me.ComboBox_Wert.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Wert.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Wert.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_Wert.Name = "ComboBox_Wert"
        Me.ComboBox_Wert.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'TextBox_Wert
        '
        resources.ApplyResources(Me.TextBox_Wert, "TextBox_Wert")
        Me.TextBox_Wert.AcceptsReturn = True
        Me.TextBox_Wert.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Wert.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_Wert.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Wert.Name = "TextBox_Wert"
        '
        'TextBox_Regel
        '
        resources.ApplyResources(Me.TextBox_Regel, "TextBox_Regel")
        Me.TextBox_Regel.AcceptsReturn = True
        Me.TextBox_Regel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Regel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_Regel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Regel.Name = "TextBox_Regel"
        '
        'Label_Wenn
        '
        Me.Label_Wenn.BackColor = System.Drawing.Color.Transparent
        Me.Label_Wenn.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label_Wenn, "Label_Wenn")
        Me.Label_Wenn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Wenn.Name = "Label_Wenn"
        '
        'Label_Dann
        '
        Me.Label_Dann.BackColor = System.Drawing.Color.Transparent
        Me.Label_Dann.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label_Dann, "Label_Dann")
        Me.Label_Dann.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Dann.Name = "Label_Dann"
        '
        'CommandButton_AktuelleZuordnungLöschen
        '
        resources.ApplyResources(Me.CommandButton_AktuelleZuordnungLöschen, "CommandButton_AktuelleZuordnungLöschen")
        Me.CommandButton_AktuelleZuordnungLöschen.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_AktuelleZuordnungLöschen.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_AktuelleZuordnungLöschen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_AktuelleZuordnungLöschen.Name = "CommandButton_AktuelleZuordnungLöschen"
        Me.CommandButton_AktuelleZuordnungLöschen.UseVisualStyleBackColor = False
        '
        'CommandButton_AlleZuordnungenLöschen
        '
        resources.ApplyResources(Me.CommandButton_AlleZuordnungenLöschen, "CommandButton_AlleZuordnungenLöschen")
        Me.CommandButton_AlleZuordnungenLöschen.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_AlleZuordnungenLöschen.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_AlleZuordnungenLöschen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_AlleZuordnungenLöschen.Name = "CommandButton_AlleZuordnungenLöschen"
        Me.CommandButton_AlleZuordnungenLöschen.UseVisualStyleBackColor = False
        '
        'CommandButton_ZuordnungenSichern
        '
        resources.ApplyResources(Me.CommandButton_ZuordnungenSichern, "CommandButton_ZuordnungenSichern")
        Me.CommandButton_ZuordnungenSichern.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_ZuordnungenSichern.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_ZuordnungenSichern.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_ZuordnungenSichern.Name = "CommandButton_ZuordnungenSichern"
        Me.CommandButton_ZuordnungenSichern.UseVisualStyleBackColor = False
        '
        'CommandButton_ZuordnungenLaden
        '
        resources.ApplyResources(Me.CommandButton_ZuordnungenLaden, "CommandButton_ZuordnungenLaden")
        Me.CommandButton_ZuordnungenLaden.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_ZuordnungenLaden.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_ZuordnungenLaden.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_ZuordnungenLaden.Name = "CommandButton_ZuordnungenLaden"
        Me.CommandButton_ZuordnungenLaden.UseVisualStyleBackColor = False
        '
        'CommandButton_Zuordnen
        '
        resources.ApplyResources(Me.CommandButton_Zuordnen, "CommandButton_Zuordnen")
        Me.CommandButton_Zuordnen.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton_Zuordnen.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton_Zuordnen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton_Zuordnen.Name = "CommandButton_Zuordnen"
        Me.CommandButton_Zuordnen.UseVisualStyleBackColor = False
        '
        'Label_FelderZalriDex
        '
        Me.Label_FelderZalriDex.BackColor = System.Drawing.SystemColors.Control
        Me.Label_FelderZalriDex.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label_FelderZalriDex, "Label_FelderZalriDex")
        Me.Label_FelderZalriDex.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_FelderZalriDex.Name = "Label_FelderZalriDex"
        '
        'Label_FelderImportDatei
        '
        Me.Label_FelderImportDatei.BackColor = System.Drawing.SystemColors.Control
        Me.Label_FelderImportDatei.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label_FelderImportDatei, "Label_FelderImportDatei")
        Me.Label_FelderImportDatei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_FelderImportDatei.Name = "Label_FelderImportDatei"
        '
        'Frame_Assignments
        '
        resources.ApplyResources(Me.Frame_Assignments, "Frame_Assignments")
        Me.Frame_Assignments.Controls.Add(Me.CheckBox_OverwriteWithoutPrompt)
        Me.Frame_Assignments.Controls.Add(Me.CheckBox_AddWithoutPrompt)
        Me.Frame_Assignments.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame_Assignments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_Assignments.Name = "Frame_Assignments"
        Me.Frame_Assignments.TabStop = False
        '
        'CheckBox_OverwriteWithoutPrompt
        '
        Me.CheckBox_OverwriteWithoutPrompt.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_OverwriteWithoutPrompt.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.CheckBox_OverwriteWithoutPrompt, "CheckBox_OverwriteWithoutPrompt")
        Me.CheckBox_OverwriteWithoutPrompt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_OverwriteWithoutPrompt.Name = "CheckBox_OverwriteWithoutPrompt"
        Me.CheckBox_OverwriteWithoutPrompt.UseVisualStyleBackColor = False
        '
        'CheckBox_AddWithoutPrompt
        '
        resources.ApplyResources(Me.CheckBox_AddWithoutPrompt, "CheckBox_AddWithoutPrompt")
        Me.CheckBox_AddWithoutPrompt.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_AddWithoutPrompt.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_AddWithoutPrompt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_AddWithoutPrompt.Name = "CheckBox_AddWithoutPrompt"
        Me.CheckBox_AddWithoutPrompt.UseVisualStyleBackColor = False
        '
        'Frame_Options
        '
        resources.ApplyResources(Me.Frame_Options, "Frame_Options")
        Me.Frame_Options.Controls.Add(Me.OptionButton_Users)
        Me.Frame_Options.Controls.Add(Me.OptionButton_DBProfiles)
        Me.Frame_Options.Controls.Add(Me.OptionButton_Clients)
        Me.Frame_Options.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame_Options.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_Options.Name = "Frame_Options"
        Me.Frame_Options.TabStop = False
        '
        'OptionButton_Users
        '
        Me.OptionButton_Users.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_Users.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.OptionButton_Users, "OptionButton_Users")
        Me.OptionButton_Users.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_Users.Name = "OptionButton_Users"
        Me.OptionButton_Users.UseVisualStyleBackColor = False
        '
        'OptionButton_DBProfiles
        '
        resources.ApplyResources(Me.OptionButton_DBProfiles, "OptionButton_DBProfiles")
        Me.OptionButton_DBProfiles.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_DBProfiles.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_DBProfiles.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_DBProfiles.Name = "OptionButton_DBProfiles"
        Me.OptionButton_DBProfiles.UseVisualStyleBackColor = False
        '
        'Frame_DataType
        '
        resources.ApplyResources(Me.Frame_DataType, "Frame_DataType")
        Me.Frame_DataType.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame_DataType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame_DataType.Name = "Frame_DataType"
        Me.Frame_DataType.TabStop = False
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage_Field)
        Me.TabControl1.Controls.Add(Me.TabPage_Rule)
        Me.TabControl1.Controls.Add(Me.TabPage_Value)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage_Field
        '
        Me.TabPage_Field.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage_Field.Controls.Add(Me.Label_Dann)
        Me.TabPage_Field.Controls.Add(Me.Label_Felder)
        Me.TabPage_Field.Controls.Add(Me.ListView_Felder)
        resources.ApplyResources(Me.TabPage_Field, "TabPage_Field")
        Me.TabPage_Field.Name = "TabPage_Field"
        '
        'TabPage_Rule
        '
        Me.TabPage_Rule.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage_Rule.Controls.Add(Me.Label_FelderImportDatei)
        Me.TabPage_Rule.Controls.Add(Me.Label_Wenn)
        Me.TabPage_Rule.Controls.Add(Me.Label_FelderZalriDex)
        Me.TabPage_Rule.Controls.Add(Me.ComboBox_Wert)
        Me.TabPage_Rule.Controls.Add(Me.TextBox_Wert)
        Me.TabPage_Rule.Controls.Add(Me.TextBox_Regel)
        resources.ApplyResources(Me.TabPage_Rule, "TabPage_Rule")
        Me.TabPage_Rule.Name = "TabPage_Rule"
        '
        'TabPage_Value
        '
        Me.TabPage_Value.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage_Value.Controls.Add(Me.ComboBox_Standardwert)
        Me.TabPage_Value.Controls.Add(Me.TextBox_Standardwert)
        Me.TabPage_Value.Controls.Add(Me.Label_Wert)
        Me.TabPage_Value.Controls.Add(Me.ListBox_ErsteWerte)
        Me.TabPage_Value.Controls.Add(Me.Label_ErsteWerte)
        resources.ApplyResources(Me.TabPage_Value, "TabPage_Value")
        Me.TabPage_Value.Name = "TabPage_Value"
        '
        'ComboBox_Standardwert
        '
        resources.ApplyResources(Me.ComboBox_Standardwert, "ComboBox_Standardwert")
        Me.ComboBox_Standardwert.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Standardwert.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Standardwert.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_Standardwert.Name = "ComboBox_Standardwert"
        Me.ComboBox_Standardwert.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'TextBox_Standardwert
        '
        resources.ApplyResources(Me.TextBox_Standardwert, "TextBox_Standardwert")
        Me.TextBox_Standardwert.AcceptsReturn = True
        Me.TextBox_Standardwert.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Standardwert.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_Standardwert.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Standardwert.Name = "TextBox_Standardwert"
        '
        'Label_Wert
        '
        Me.Label_Wert.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Wert.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label_Wert, "Label_Wert")
        Me.Label_Wert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Wert.Name = "Label_Wert"
        '
        'ListView_Liste
        '
        resources.ApplyResources(Me.ListView_Liste, "ListView_Liste")
        Me.ListView_Liste.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListView_Liste.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListView_Liste.Name = "ListView_Liste"
        Me.ListView_Liste.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'OptionButton_Clients
        '
        resources.ApplyResources(Me.OptionButton_Clients, "OptionButton_Clients")
        Me.OptionButton_Clients.BackColor = System.Drawing.SystemColors.Control
        Me.OptionButton_Clients.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionButton_Clients.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionButton_Clients.Name = "OptionButton_Clients"
        Me.OptionButton_Clients.UseVisualStyleBackColor = False
        '
        'ImportMappingForm
        '
        Me.AcceptButton = Me.CommandButton_Zuordnen
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.CommandButton_Cancel
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CommandButton_ZuordnungenLaden)
        Me.Controls.Add(Me.CommandButton_ZuordnungenSichern)
        Me.Controls.Add(Me.CommandButton_AktuelleZuordnungLöschen)
        Me.Controls.Add(Me.CommandButton_AlleZuordnungenLöschen)
        Me.Controls.Add(Me.Frame_Options)
        Me.Controls.Add(Me.Frame_Assignments)
        Me.Controls.Add(Me.CommandButton_ImportvorgangStarten)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_Zuordnen)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImportMappingForm"
        Me.Frame_Assignments.ResumeLayout(False)
        Me.Frame_Options.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_Field.ResumeLayout(False)
        Me.TabPage_Rule.ResumeLayout(False)
        Me.TabPage_Rule.PerformLayout()
        Me.TabPage_Value.ResumeLayout(False)
        Me.TabPage_Value.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_Field As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Rule As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Value As System.Windows.Forms.TabPage
    Public WithEvents ComboBox_Standardwert As System.Windows.Forms.ComboBox
    Public WithEvents TextBox_Standardwert As System.Windows.Forms.TextBox
    Public WithEvents Label_Wert As System.Windows.Forms.Label
    Friend WithEvents ListView_Liste As System.Windows.Forms.ListView
    Public WithEvents OptionButton_Clients As System.Windows.Forms.RadioButton
End Class
End Namespace
