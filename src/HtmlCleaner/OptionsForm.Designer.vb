Namespace HtmlCleaner
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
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
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CheckBox_InterneOptimieren = New System.Windows.Forms.CheckBox()
        Me.CheckBox_InterneAggressivOptimieren = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DeleteSPANTags = New System.Windows.Forms.CheckBox()
        Me.CommandButton_Fabrikeinstellung = New System.Windows.Forms.Button()
        Me.TextBox_NeuerInterner = New System.Windows.Forms.TextBox()
        Me.CommandButton_InternenEntfernen = New System.Windows.Forms.Button()
        Me.CommandButton_AddInternalTag = New System.Windows.Forms.Button()
        Me.ListBox_Interne = New System.Windows.Forms.ListBox()
        Me.Frame_InterneTags = New System.Windows.Forms.GroupBox()
        Me.Frame_SpezialleExterneTags = New System.Windows.Forms.GroupBox()
        Me.CommandButton_AddExternalTag = New System.Windows.Forms.Button()
        Me.ListBox_SpezielleExterne = New System.Windows.Forms.ListBox()
        Me.TextBox_NeuerSpeziellerExterner = New System.Windows.Forms.TextBox()
        Me.Frame_Optionen = New System.Windows.Forms.GroupBox()
        Me.Frame_TagKlammern = New System.Windows.Forms.GroupBox()
        Me.TextBox_Hauptklammer1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Hauptklammer2 = New System.Windows.Forms.TextBox()
        Me.Label_Hauptklammern = New System.Windows.Forms.Label()
        Me.CommandButton_ExternenEntfernen = New System.Windows.Forms.Button()
        Me.CommandButton_AddBrackets = New System.Windows.Forms.Button()
        Me.ListView_Spezialklammern = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CommandButton_KlammernEntfernen = New System.Windows.Forms.Button()
        Me.Label_Spezialklammern = New System.Windows.Forms.Label()
        Me.TextBox_NeueKlammer1 = New System.Windows.Forms.TextBox()
        Me.TextBox_NeueKlammer2 = New System.Windows.Forms.TextBox()
        Me.Frame_Charsets = New System.Windows.Forms.GroupBox()
        Me.Label_Zeichensatz1 = New System.Windows.Forms.Label()
        Me.ComboBox_Zeichensatz1 = New System.Windows.Forms.ComboBox()
        Me.Label_Zeichensatz2 = New System.Windows.Forms.Label()
        Me.ComboBox_Zeichensatz2 = New System.Windows.Forms.ComboBox()
        Me.CommandButton_Vorschau = New System.Windows.Forms.Button()
        Me.CheckBox_RemovePars = New System.Windows.Forms.CheckBox()
        Me.CheckBox_OnlyInPTags = New System.Windows.Forms.CheckBox()
        Me.CommandButton_DocBook = New System.Windows.Forms.Button()
        Me.CommandButton_SaveSettings = New System.Windows.Forms.Button()
        Me.CommandButton_LoadSettings = New System.Windows.Forms.Button()
        Me.CommandButton_SaveAsDefault = New System.Windows.Forms.Button()
        Me.CheckBox_DoNotAddCharsetMETATag = New System.Windows.Forms.CheckBox()
        Me.Frame_Attributes = New System.Windows.Forms.GroupBox()
        Me.CommandButton_AttributesAdd = New System.Windows.Forms.Button()
        Me.CommandButton_AttributesRemove = New System.Windows.Forms.Button()
        Me.TextBox_NewAttribute = New System.Windows.Forms.TextBox()
        Me.ListBox_Attributes = New System.Windows.Forms.ListBox()
        Me.Frame_InterneTags.SuspendLayout()
        Me.Frame_SpezialleExterneTags.SuspendLayout()
        Me.Frame_Optionen.SuspendLayout()
        Me.Frame_TagKlammern.SuspendLayout()
        Me.Frame_Charsets.SuspendLayout()
        Me.Frame_Attributes.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_Help.Location = New System.Drawing.Point(472, 512)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(55, 22)
        Me.CommandButton_Help.TabIndex = 51
        Me.CommandButton_Help.Text = "?"
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_OK.Location = New System.Drawing.Point(320, 512)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(71, 22)
        Me.CommandButton_OK.TabIndex = 52
        Me.CommandButton_OK.Text = "OK"
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(398, 512)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(63, 22)
        Me.CommandButton_Cancel.TabIndex = 53
        Me.CommandButton_Cancel.Text = "Abbrechen"
        '
        'CheckBox_InterneOptimieren
        '
        Me.CheckBox_InterneOptimieren.Location = New System.Drawing.Point(400, 18)
        Me.CheckBox_InterneOptimieren.Name = "CheckBox_InterneOptimieren"
        Me.CheckBox_InterneOptimieren.Size = New System.Drawing.Size(132, 24)
        Me.CheckBox_InterneOptimieren.TabIndex = 40
        Me.CheckBox_InterneOptimieren.Text = "Interne Tags optimieren"
        '
        'CheckBox_InterneAggressivOptimieren
        '
        Me.CheckBox_InterneAggressivOptimieren.Location = New System.Drawing.Point(400, 44)
        Me.CheckBox_InterneAggressivOptimieren.Name = "CheckBox_InterneAggressivOptimieren"
        Me.CheckBox_InterneAggressivOptimieren.Size = New System.Drawing.Size(186, 24)
        Me.CheckBox_InterneAggressivOptimieren.TabIndex = 41
        Me.CheckBox_InterneAggressivOptimieren.Text = "Interne Tags aggressiv optimieren"
        '
        'CheckBox_DeleteSPANTags
        '
        Me.CheckBox_DeleteSPANTags.Location = New System.Drawing.Point(400, 70)
        Me.CheckBox_DeleteSPANTags.Name = "CheckBox_DeleteSPANTags"
        Me.CheckBox_DeleteSPANTags.Size = New System.Drawing.Size(121, 22)
        Me.CheckBox_DeleteSPANTags.TabIndex = 42
        Me.CheckBox_DeleteSPANTags.Text = "SPAN Tags löschen"
        '
        'CommandButton_Fabrikeinstellung
        '
        Me.CommandButton_Fabrikeinstellung.Location = New System.Drawing.Point(174, 512)
        Me.CommandButton_Fabrikeinstellung.Name = "CommandButton_Fabrikeinstellung"
        Me.CommandButton_Fabrikeinstellung.Size = New System.Drawing.Size(122, 22)
        Me.CommandButton_Fabrikeinstellung.TabIndex = 50
        Me.CommandButton_Fabrikeinstellung.Text = "Fabrikeinstellung"
        '
        'TextBox_NeuerInterner
        '
        Me.TextBox_NeuerInterner.Location = New System.Drawing.Point(16, 144)
        Me.TextBox_NeuerInterner.Name = "TextBox_NeuerInterner"
        Me.TextBox_NeuerInterner.Size = New System.Drawing.Size(124, 20)
        Me.TextBox_NeuerInterner.TabIndex = 13
        '
        'CommandButton_InternenEntfernen
        '
        Me.CommandButton_InternenEntfernen.Location = New System.Drawing.Point(304, 136)
        Me.CommandButton_InternenEntfernen.Name = "CommandButton_InternenEntfernen"
        Me.CommandButton_InternenEntfernen.Size = New System.Drawing.Size(63, 32)
        Me.CommandButton_InternenEntfernen.TabIndex = 14
        Me.CommandButton_InternenEntfernen.Text = "Entfernen"
        '
        'CommandButton_AddInternalTag
        '
        Me.CommandButton_AddInternalTag.Location = New System.Drawing.Point(232, 136)
        Me.CommandButton_AddInternalTag.Name = "CommandButton_AddInternalTag"
        Me.CommandButton_AddInternalTag.Size = New System.Drawing.Size(63, 32)
        Me.CommandButton_AddInternalTag.TabIndex = 13
        Me.CommandButton_AddInternalTag.Text = "Hinzufügen"
        '
        'ListBox_Interne
        '
        Me.ListBox_Interne.Location = New System.Drawing.Point(16, 16)
        Me.ListBox_Interne.Name = "ListBox_Interne"
        Me.ListBox_Interne.Size = New System.Drawing.Size(352, 108)
        Me.ListBox_Interne.TabIndex = 12
        '
        'Frame_InterneTags
        '
        Me.Frame_InterneTags.Controls.Add(Me.TextBox_NeuerInterner)
        Me.Frame_InterneTags.Controls.Add(Me.CommandButton_InternenEntfernen)
        Me.Frame_InterneTags.Controls.Add(Me.CommandButton_AddInternalTag)
        Me.Frame_InterneTags.Controls.Add(Me.ListBox_Interne)
        Me.Frame_InterneTags.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_InterneTags.Location = New System.Drawing.Point(8, 8)
        Me.Frame_InterneTags.Name = "Frame_InterneTags"
        Me.Frame_InterneTags.Size = New System.Drawing.Size(376, 176)
        Me.Frame_InterneTags.TabIndex = 0
        Me.Frame_InterneTags.TabStop = False
        Me.Frame_InterneTags.Text = "Interne Tags, die DocBook-konform bleiben"
        '
        'Frame_SpezialleExterneTags
        '
        Me.Frame_SpezialleExterneTags.Controls.Add(Me.CommandButton_AddExternalTag)
        Me.Frame_SpezialleExterneTags.Controls.Add(Me.ListBox_SpezielleExterne)
        Me.Frame_SpezialleExterneTags.Controls.Add(Me.TextBox_NeuerSpeziellerExterner)
        Me.Frame_SpezialleExterneTags.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_SpezialleExterneTags.Location = New System.Drawing.Point(8, 192)
        Me.Frame_SpezialleExterneTags.Name = "Frame_SpezialleExterneTags"
        Me.Frame_SpezialleExterneTags.Size = New System.Drawing.Size(376, 117)
        Me.Frame_SpezialleExterneTags.TabIndex = 1
        Me.Frame_SpezialleExterneTags.TabStop = False
        Me.Frame_SpezialleExterneTags.Text = "Spezielle manuelle Tags"
        '
        'CommandButton_AddExternalTag
        '
        Me.CommandButton_AddExternalTag.Location = New System.Drawing.Point(144, 75)
        Me.CommandButton_AddExternalTag.Name = "CommandButton_AddExternalTag"
        Me.CommandButton_AddExternalTag.Size = New System.Drawing.Size(63, 32)
        Me.CommandButton_AddExternalTag.TabIndex = 15
        Me.CommandButton_AddExternalTag.Text = "Hinzufügen"
        '
        'ListBox_SpezielleExterne
        '
        Me.ListBox_SpezielleExterne.Location = New System.Drawing.Point(16, 16)
        Me.ListBox_SpezielleExterne.Name = "ListBox_SpezielleExterne"
        Me.ListBox_SpezielleExterne.Size = New System.Drawing.Size(352, 56)
        Me.ListBox_SpezielleExterne.TabIndex = 16
        '
        'TextBox_NeuerSpeziellerExterner
        '
        Me.TextBox_NeuerSpeziellerExterner.Location = New System.Drawing.Point(16, 88)
        Me.TextBox_NeuerSpeziellerExterner.Name = "TextBox_NeuerSpeziellerExterner"
        Me.TextBox_NeuerSpeziellerExterner.Size = New System.Drawing.Size(128, 20)
        Me.TextBox_NeuerSpeziellerExterner.TabIndex = 14
        '
        'Frame_Optionen
        '
        Me.Frame_Optionen.Controls.Add(Me.CheckBox_DeleteSPANTags)
        Me.Frame_Optionen.Controls.Add(Me.CheckBox_InterneAggressivOptimieren)
        Me.Frame_Optionen.Controls.Add(Me.CheckBox_InterneOptimieren)
        Me.Frame_Optionen.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_Optionen.Location = New System.Drawing.Point(8, 440)
        Me.Frame_Optionen.Name = "Frame_Optionen"
        Me.Frame_Optionen.Size = New System.Drawing.Size(552, 99)
        Me.Frame_Optionen.TabIndex = 9
        Me.Frame_Optionen.TabStop = False
        Me.Frame_Optionen.Text = "Weitere Optionen"
        '
        'Frame_TagKlammern
        '
        Me.Frame_TagKlammern.Controls.Add(Me.TextBox_Hauptklammer1)
        Me.Frame_TagKlammern.Controls.Add(Me.TextBox_Hauptklammer2)
        Me.Frame_TagKlammern.Controls.Add(Me.Label_Hauptklammern)
        Me.Frame_TagKlammern.Controls.Add(Me.CommandButton_ExternenEntfernen)
        Me.Frame_TagKlammern.Controls.Add(Me.CommandButton_AddBrackets)
        Me.Frame_TagKlammern.Controls.Add(Me.ListView_Spezialklammern)
        Me.Frame_TagKlammern.Controls.Add(Me.CommandButton_KlammernEntfernen)
        Me.Frame_TagKlammern.Controls.Add(Me.Label_Spezialklammern)
        Me.Frame_TagKlammern.Controls.Add(Me.TextBox_NeueKlammer1)
        Me.Frame_TagKlammern.Controls.Add(Me.TextBox_NeueKlammer2)
        Me.Frame_TagKlammern.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_TagKlammern.Location = New System.Drawing.Point(8, 320)
        Me.Frame_TagKlammern.Name = "Frame_TagKlammern"
        Me.Frame_TagKlammern.Size = New System.Drawing.Size(376, 112)
        Me.Frame_TagKlammern.TabIndex = 2
        Me.Frame_TagKlammern.TabStop = False
        Me.Frame_TagKlammern.Text = "Tag-Klammern"
        '
        'TextBox_Hauptklammer1
        '
        Me.TextBox_Hauptklammer1.Location = New System.Drawing.Point(88, 80)
        Me.TextBox_Hauptklammer1.Name = "TextBox_Hauptklammer1"
        Me.TextBox_Hauptklammer1.Size = New System.Drawing.Size(16, 20)
        Me.TextBox_Hauptklammer1.TabIndex = 11
        Me.TextBox_Hauptklammer1.Text = "<"
        '
        'TextBox_Hauptklammer2
        '
        Me.TextBox_Hauptklammer2.Location = New System.Drawing.Point(112, 80)
        Me.TextBox_Hauptklammer2.Name = "TextBox_Hauptklammer2"
        Me.TextBox_Hauptklammer2.Size = New System.Drawing.Size(16, 20)
        Me.TextBox_Hauptklammer2.TabIndex = 12
        Me.TextBox_Hauptklammer2.Text = ">"
        '
        'Label_Hauptklammern
        '
        Me.Label_Hauptklammern.Location = New System.Drawing.Point(16, 80)
        Me.Label_Hauptklammern.Name = "Label_Hauptklammern"
        Me.Label_Hauptklammern.Size = New System.Drawing.Size(64, 16)
        Me.Label_Hauptklammern.TabIndex = 6
        Me.Label_Hauptklammern.Text = "Hauptklammer"
        '
        'CommandButton_ExternenEntfernen
        '
        Me.CommandButton_ExternenEntfernen.Location = New System.Drawing.Point(145, 72)
        Me.CommandButton_ExternenEntfernen.Name = "CommandButton_ExternenEntfernen"
        Me.CommandButton_ExternenEntfernen.Size = New System.Drawing.Size(63, 32)
        Me.CommandButton_ExternenEntfernen.TabIndex = 0
        Me.CommandButton_ExternenEntfernen.Text = "entfernen"
        '
        'CommandButton_AddBrackets
        '
        Me.CommandButton_AddBrackets.Location = New System.Drawing.Point(144, 15)
        Me.CommandButton_AddBrackets.Name = "CommandButton_AddBrackets"
        Me.CommandButton_AddBrackets.Size = New System.Drawing.Size(63, 32)
        Me.CommandButton_AddBrackets.TabIndex = 9
        Me.CommandButton_AddBrackets.Text = "Hinzufügen"
        '
        'ListView_Spezialklammern
        '
        Me.ListView_Spezialklammern.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView_Spezialklammern.FullRowSelect = True
        Me.ListView_Spezialklammern.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView_Spezialklammern.Location = New System.Drawing.Point(16, 16)
        Me.ListView_Spezialklammern.Name = "ListView_Spezialklammern"
        Me.ListView_Spezialklammern.Size = New System.Drawing.Size(120, 50)
        Me.ListView_Spezialklammern.TabIndex = 1
        Me.ListView_Spezialklammern.UseCompatibleStateImageBehavior = False
        Me.ListView_Spezialklammern.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Startklammer"
        Me.ColumnHeader1.Width = 26
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Endklammer"
        Me.ColumnHeader2.Width = 92
        '
        'CommandButton_KlammernEntfernen
        '
        Me.CommandButton_KlammernEntfernen.Location = New System.Drawing.Point(209, 72)
        Me.CommandButton_KlammernEntfernen.Name = "CommandButton_KlammernEntfernen"
        Me.CommandButton_KlammernEntfernen.Size = New System.Drawing.Size(151, 32)
        Me.CommandButton_KlammernEntfernen.TabIndex = 8
        Me.CommandButton_KlammernEntfernen.Text = "aktuelle Hauptklammern entfernen"
        '
        'Label_Spezialklammern
        '
        Me.Label_Spezialklammern.Location = New System.Drawing.Point(16, 48)
        Me.Label_Spezialklammern.Name = "Label_Spezialklammern"
        Me.Label_Spezialklammern.Size = New System.Drawing.Size(88, 24)
        Me.Label_Spezialklammern.TabIndex = 5
        Me.Label_Spezialklammern.Text = "spezielle Klammern"
        '
        'TextBox_NeueKlammer1
        '
        Me.TextBox_NeueKlammer1.AllowDrop = True
        Me.TextBox_NeueKlammer1.Location = New System.Drawing.Point(112, 48)
        Me.TextBox_NeueKlammer1.Name = "TextBox_NeueKlammer1"
        Me.TextBox_NeueKlammer1.Size = New System.Drawing.Size(16, 20)
        Me.TextBox_NeueKlammer1.TabIndex = 3
        Me.TextBox_NeueKlammer1.Text = "<"
        '
        'TextBox_NeueKlammer2
        '
        Me.TextBox_NeueKlammer2.AllowDrop = True
        Me.TextBox_NeueKlammer2.Location = New System.Drawing.Point(136, 48)
        Me.TextBox_NeueKlammer2.Name = "TextBox_NeueKlammer2"
        Me.TextBox_NeueKlammer2.Size = New System.Drawing.Size(16, 20)
        Me.TextBox_NeueKlammer2.TabIndex = 4
        Me.TextBox_NeueKlammer2.Text = ">"
        '
        'Frame_Charsets
        '
        Me.Frame_Charsets.Controls.Add(Me.Label_Zeichensatz1)
        Me.Frame_Charsets.Controls.Add(Me.ComboBox_Zeichensatz1)
        Me.Frame_Charsets.Controls.Add(Me.Label_Zeichensatz2)
        Me.Frame_Charsets.Controls.Add(Me.ComboBox_Zeichensatz2)
        Me.Frame_Charsets.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_Charsets.Location = New System.Drawing.Point(400, 320)
        Me.Frame_Charsets.Name = "Frame_Charsets"
        Me.Frame_Charsets.Size = New System.Drawing.Size(160, 112)
        Me.Frame_Charsets.TabIndex = 4
        Me.Frame_Charsets.TabStop = False
        Me.Frame_Charsets.Text = "Zeichensatz"
        '
        'Label_Zeichensatz1
        '
        Me.Label_Zeichensatz1.Location = New System.Drawing.Point(16, 24)
        Me.Label_Zeichensatz1.Name = "Label_Zeichensatz1"
        Me.Label_Zeichensatz1.Size = New System.Drawing.Size(48, 16)
        Me.Label_Zeichensatz1.TabIndex = 0
        Me.Label_Zeichensatz1.Text = "Text"
        '
        'ComboBox_Zeichensatz1
        '
        Me.ComboBox_Zeichensatz1.Location = New System.Drawing.Point(64, 16)
        Me.ComboBox_Zeichensatz1.Name = "ComboBox_Zeichensatz1"
        Me.ComboBox_Zeichensatz1.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox_Zeichensatz1.TabIndex = 1
        '
        'Label_Zeichensatz2
        '
        Me.Label_Zeichensatz2.Location = New System.Drawing.Point(16, 56)
        Me.Label_Zeichensatz2.Name = "Label_Zeichensatz2"
        Me.Label_Zeichensatz2.Size = New System.Drawing.Size(40, 16)
        Me.Label_Zeichensatz2.TabIndex = 2
        Me.Label_Zeichensatz2.Text = "Meta"
        '
        'ComboBox_Zeichensatz2
        '
        Me.ComboBox_Zeichensatz2.Location = New System.Drawing.Point(64, 48)
        Me.ComboBox_Zeichensatz2.Name = "ComboBox_Zeichensatz2"
        Me.ComboBox_Zeichensatz2.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox_Zeichensatz2.TabIndex = 3
        '
        'CommandButton_Vorschau
        '
        Me.CommandButton_Vorschau.Location = New System.Drawing.Point(14, 512)
        Me.CommandButton_Vorschau.Name = "CommandButton_Vorschau"
        Me.CommandButton_Vorschau.Size = New System.Drawing.Size(93, 22)
        Me.CommandButton_Vorschau.TabIndex = 49
        Me.CommandButton_Vorschau.Text = "Vorschau"
        '
        'CheckBox_RemovePars
        '
        Me.CheckBox_RemovePars.Location = New System.Drawing.Point(401, 553)
        Me.CheckBox_RemovePars.Name = "CheckBox_RemovePars"
        Me.CheckBox_RemovePars.Size = New System.Drawing.Size(154, 24)
        Me.CheckBox_RemovePars.TabIndex = 45
        Me.CheckBox_RemovePars.Text = "paragraphs immer erlauben"
        '
        'CheckBox_OnlyInPTags
        '
        Me.CheckBox_OnlyInPTags.Location = New System.Drawing.Point(401, 531)
        Me.CheckBox_OnlyInPTags.Name = "CheckBox_OnlyInPTags"
        Me.CheckBox_OnlyInPTags.Size = New System.Drawing.Size(143, 22)
        Me.CheckBox_OnlyInPTags.TabIndex = 44
        Me.CheckBox_OnlyInPTags.Text = "alle Tags in aq containers"
        '
        'CommandButton_DocBook
        '
        Me.CommandButton_DocBook.Location = New System.Drawing.Point(120, 546)
        Me.CommandButton_DocBook.Name = "CommandButton_DocBook"
        Me.CommandButton_DocBook.Size = New System.Drawing.Size(175, 22)
        Me.CommandButton_DocBook.TabIndex = 46
        Me.CommandButton_DocBook.Text = "DocBook erstellen"
        '
        'CommandButton_SaveSettings
        '
        Me.CommandButton_SaveSettings.Location = New System.Drawing.Point(8, 546)
        Me.CommandButton_SaveSettings.Name = "CommandButton_SaveSettings"
        Me.CommandButton_SaveSettings.Size = New System.Drawing.Size(104, 22)
        Me.CommandButton_SaveSettings.TabIndex = 47
        Me.CommandButton_SaveSettings.Text = "Einstellungen speichern"
        '
        'CommandButton_LoadSettings
        '
        Me.CommandButton_LoadSettings.Location = New System.Drawing.Point(8, 574)
        Me.CommandButton_LoadSettings.Name = "CommandButton_LoadSettings"
        Me.CommandButton_LoadSettings.Size = New System.Drawing.Size(104, 22)
        Me.CommandButton_LoadSettings.TabIndex = 48
        Me.CommandButton_LoadSettings.Text = "Preset wählen"
        '
        'CommandButton_SaveAsDefault
        '
        Me.CommandButton_SaveAsDefault.Location = New System.Drawing.Point(120, 574)
        Me.CommandButton_SaveAsDefault.Name = "CommandButton_SaveAsDefault"
        Me.CommandButton_SaveAsDefault.Size = New System.Drawing.Size(175, 22)
        Me.CommandButton_SaveAsDefault.TabIndex = 49
        Me.CommandButton_SaveAsDefault.Text = "Als Standard-Preset speichern"
        '
        'CheckBox_DoNotAddCharsetMETATag
        '
        Me.CheckBox_DoNotAddCharsetMETATag.Location = New System.Drawing.Point(401, 575)
        Me.CheckBox_DoNotAddCharsetMETATag.Name = "CheckBox_DoNotAddCharsetMETATag"
        Me.CheckBox_DoNotAddCharsetMETATag.Size = New System.Drawing.Size(142, 22)
        Me.CheckBox_DoNotAddCharsetMETATag.TabIndex = 50
        Me.CheckBox_DoNotAddCharsetMETATag.Text = "Charset-Meta-Tag einfügen"
        '
        'Frame_Attributes
        '
        Me.Frame_Attributes.Controls.Add(Me.CommandButton_AttributesAdd)
        Me.Frame_Attributes.Controls.Add(Me.CommandButton_AttributesRemove)
        Me.Frame_Attributes.Controls.Add(Me.TextBox_NewAttribute)
        Me.Frame_Attributes.Controls.Add(Me.ListBox_Attributes)
        Me.Frame_Attributes.Location = New System.Drawing.Point(400, 192)
        Me.Frame_Attributes.Name = "Frame_Attributes"
        Me.Frame_Attributes.Size = New System.Drawing.Size(160, 117)
        Me.Frame_Attributes.TabIndex = 51
        Me.Frame_Attributes.TabStop = False
        Me.Frame_Attributes.Text = "Attribute"
        '
        'CommandButton_AttributesAdd
        '
        Me.CommandButton_AttributesAdd.Location = New System.Drawing.Point(83, 83)
        Me.CommandButton_AttributesAdd.Name = "CommandButton_AttributesAdd"
        Me.CommandButton_AttributesAdd.Size = New System.Drawing.Size(63, 32)
        Me.CommandButton_AttributesAdd.TabIndex = 15
        Me.CommandButton_AttributesAdd.Text = "Hinzufügen"
        '
        'CommandButton_AttributesRemove
        '
        Me.CommandButton_AttributesRemove.Location = New System.Drawing.Point(88, 25)
        Me.CommandButton_AttributesRemove.Name = "CommandButton_AttributesRemove"
        Me.CommandButton_AttributesRemove.Size = New System.Drawing.Size(63, 32)
        Me.CommandButton_AttributesRemove.TabIndex = 14
        Me.CommandButton_AttributesRemove.Text = "Entfernen"
        '
        'TextBox_NewAttribute
        '
        Me.TextBox_NewAttribute.Location = New System.Drawing.Point(8, 96)
        Me.TextBox_NewAttribute.Name = "TextBox_NewAttribute"
        Me.TextBox_NewAttribute.Size = New System.Drawing.Size(67, 20)
        Me.TextBox_NewAttribute.TabIndex = 13
        '
        'ListBox_Attributes
        '
        Me.ListBox_Attributes.Location = New System.Drawing.Point(8, 16)
        Me.ListBox_Attributes.Name = "ListBox_Attributes"
        Me.ListBox_Attributes.Size = New System.Drawing.Size(144, 56)
        Me.ListBox_Attributes.TabIndex = 16
        '
        'OptionsForm
        '
        Me.ClientSize = New System.Drawing.Size(564, 603)
        Me.Controls.Add(Me.Frame_Attributes)
        Me.Controls.Add(Me.CheckBox_DoNotAddCharsetMETATag)
        Me.Controls.Add(Me.CommandButton_SaveAsDefault)
        Me.Controls.Add(Me.CommandButton_LoadSettings)
        Me.Controls.Add(Me.CommandButton_SaveSettings)
        Me.Controls.Add(Me.CommandButton_DocBook)
        Me.Controls.Add(Me.CheckBox_OnlyInPTags)
        Me.Controls.Add(Me.CheckBox_RemovePars)
        Me.Controls.Add(Me.CommandButton_Vorschau)
        Me.Controls.Add(Me.Frame_Charsets)
        Me.Controls.Add(Me.Frame_TagKlammern)
        Me.Controls.Add(Me.Frame_Optionen)
        Me.Controls.Add(Me.Frame_SpezialleExterneTags)
        Me.Controls.Add(Me.Frame_InterneTags)
        Me.Controls.Add(Me.CommandButton_Fabrikeinstellung)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Font = New System.Drawing.Font("MS Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "OptionsForm"
        Me.Text = "ZalriDex-Einstellungen für Cap2ML"
        Me.Frame_InterneTags.ResumeLayout(False)
        Me.Frame_InterneTags.PerformLayout()
        Me.Frame_SpezialleExterneTags.ResumeLayout(False)
        Me.Frame_SpezialleExterneTags.PerformLayout()
        Me.Frame_Optionen.ResumeLayout(False)
        Me.Frame_TagKlammern.ResumeLayout(False)
        Me.Frame_TagKlammern.PerformLayout()
        Me.Frame_Charsets.ResumeLayout(False)
        Me.Frame_Attributes.ResumeLayout(False)
        Me.Frame_Attributes.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CheckBox_InterneOptimieren As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_InterneAggressivOptimieren As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_DeleteSPANTags As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_Fabrikeinstellung As System.Windows.Forms.Button
    Public WithEvents TextBox_NeuerInterner As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_InternenEntfernen As System.Windows.Forms.Button
    Public WithEvents CommandButton_AddInternalTag As System.Windows.Forms.Button
    Public WithEvents ListBox_Interne As System.Windows.Forms.ListBox
    Public WithEvents Frame_InterneTags As System.Windows.Forms.GroupBox
    Public WithEvents Frame_SpezialleExterneTags As System.Windows.Forms.GroupBox
    Public WithEvents CommandButton_AddExternalTag As System.Windows.Forms.Button
    Public WithEvents ListBox_SpezielleExterne As System.Windows.Forms.ListBox
    Public WithEvents TextBox_NeuerSpeziellerExterner As System.Windows.Forms.TextBox
    Public WithEvents Frame_Optionen As System.Windows.Forms.GroupBox
    Public WithEvents Frame_TagKlammern As System.Windows.Forms.GroupBox
    Public WithEvents TextBox_Hauptklammer1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Hauptklammer2 As System.Windows.Forms.TextBox
    Public WithEvents Label_Hauptklammern As System.Windows.Forms.Label
    Public WithEvents CommandButton_ExternenEntfernen As System.Windows.Forms.Button
    Public WithEvents CommandButton_AddBrackets As System.Windows.Forms.Button
    Public WithEvents ListView_Spezialklammern As System.Windows.Forms.ListView
    Public WithEvents CommandButton_KlammernEntfernen As System.Windows.Forms.Button
    Public WithEvents Label_Spezialklammern As System.Windows.Forms.Label
    Public WithEvents TextBox_NeueKlammer1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_NeueKlammer2 As System.Windows.Forms.TextBox
    Public WithEvents Frame_Charsets As System.Windows.Forms.GroupBox
    Public WithEvents Label_Zeichensatz1 As System.Windows.Forms.Label
    Public WithEvents ComboBox_Zeichensatz1 As System.Windows.Forms.ComboBox
    Public WithEvents Label_Zeichensatz2 As System.Windows.Forms.Label
    Public WithEvents ComboBox_Zeichensatz2 As System.Windows.Forms.ComboBox
    Public WithEvents CommandButton_Vorschau As System.Windows.Forms.Button
    Public WithEvents CheckBox_RemovePars As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_OnlyInPTags As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_DocBook As System.Windows.Forms.Button
    Public WithEvents CommandButton_SaveSettings As System.Windows.Forms.Button
    Public WithEvents CommandButton_LoadSettings As System.Windows.Forms.Button
    Public WithEvents CommandButton_SaveAsDefault As System.Windows.Forms.Button
    Public WithEvents CheckBox_DoNotAddCharsetMETATag As System.Windows.Forms.CheckBox
    Public WithEvents Frame_Attributes As System.Windows.Forms.GroupBox
    Public WithEvents CommandButton_AttributesAdd As System.Windows.Forms.Button
    Public WithEvents CommandButton_AttributesRemove As System.Windows.Forms.Button
    Public WithEvents TextBox_NewAttribute As System.Windows.Forms.TextBox
    Public WithEvents ListBox_Attributes As System.Windows.Forms.ListBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
End Class
End Namespace
