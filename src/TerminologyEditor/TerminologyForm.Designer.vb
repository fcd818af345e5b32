Namespace TerminologyEditor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerminologyForm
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
    Me.components = New System.ComponentModel.Container
    Me.Panel_Main = New System.Windows.Forms.Panel
    Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
    Me.CommandButton_Importieren = New System.Windows.Forms.Button
    Me.CommandButton_Exportieren = New System.Windows.Forms.Button
    Me.CommandButton_Help = New System.Windows.Forms.Button
    Me.CommandButton_ResetSize = New System.Windows.Forms.Button
    Me.ListView_Liste = New System.Windows.Forms.ListView
    Me.SourceText = New System.Windows.Forms.ColumnHeader
    Me.Translation = New System.Windows.Forms.ColumnHeader
    Me.DBEntryID = New System.Windows.Forms.ColumnHeader
    Me.SelectID = New System.Windows.Forms.ColumnHeader
    Me.TextBox_Filterkriterien = New System.Windows.Forms.TextBox
    Me.CommandButton_Filter = New System.Windows.Forms.Button
    Me.TextBox_Suche = New System.Windows.Forms.TextBox
    Me.ComboBox_Sortierung = New System.Windows.Forms.ComboBox
    Me.Label_Sortierung = New System.Windows.Forms.Label
    Me.TextBox_Suche2 = New System.Windows.Forms.TextBox
    Me.ComboBox_Sortierung2 = New System.Windows.Forms.ComboBox
    Me.CommandButton_DeleteMainFilter = New System.Windows.Forms.Button
    Me.CommandButton_DeleteMinifilter = New System.Windows.Forms.Button
    Me.CommandButton_Anfang = New System.Windows.Forms.Button
    Me.CommandButton_NachOben = New System.Windows.Forms.Button
    Me.CommandButton_NachUnten = New System.Windows.Forms.Button
    Me.CommandButton_Ende = New System.Windows.Forms.Button
    Me.Label_Datensatznummer = New System.Windows.Forms.Label
    Me.Label_ActiveDataset = New System.Windows.Forms.Label
    Me.ComboBox_Operator = New System.Windows.Forms.ComboBox
    Me.Label_Operator = New System.Windows.Forms.Label
    Me.Frame_Allgemein = New System.Windows.Forms.GroupBox
    Me.CommandButton_Bilder = New System.Windows.Forms.Button
    Me.Label_Segmentinfo = New System.Windows.Forms.Label
    Me.CommandButton_Segmentinfo = New System.Windows.Forms.Button
    Me.TextBox_DatumLetzteVerwendung = New System.Windows.Forms.TextBox
    Me.Label_DatumLetzteVerwendung = New System.Windows.Forms.Label
    Me.Label_UsageCount = New System.Windows.Forms.Label
    Me.TextBox_UsageCount = New System.Windows.Forms.TextBox
    Me.Label_BilderMeldung = New System.Windows.Forms.Label
    Me.CommandButton_Verlauf = New System.Windows.Forms.Button
    Me.Label_Verlauf = New System.Windows.Forms.Label
    Me.TextBox_Letzter = New System.Windows.Forms.TextBox
    Me.Label_Letzter = New System.Windows.Forms.Label
    Me.TextBox_DatumLetzter = New System.Windows.Forms.TextBox
    Me.Label_DatumLetzter = New System.Windows.Forms.Label
    Me.TextBox_DatumErster = New System.Windows.Forms.TextBox
    Me.Label_DatumErster = New System.Windows.Forms.Label
    Me.TextBox_Erster = New System.Windows.Forms.TextBox
    Me.Label_Erster = New System.Windows.Forms.Label
    Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
    Me.Panel_Details1 = New System.Windows.Forms.Panel
    Me.TextBox_Source1 = New System.Windows.Forms.TextBox
    Me.TextBox_Anmerkungen1 = New System.Windows.Forms.TextBox
    Me.Label_Geschlecht1 = New System.Windows.Forms.Label
    Me.CheckBox_Male1 = New System.Windows.Forms.CheckBox
    Me.CheckBox_Female1 = New System.Windows.Forms.CheckBox
    Me.CheckBox_Neutrum1 = New System.Windows.Forms.CheckBox
    Me.CheckBox_Plural1 = New System.Windows.Forms.CheckBox
    Me.CheckBox_Singular1 = New System.Windows.Forms.CheckBox
    Me.Label_EinzahlMehrzahl1 = New System.Windows.Forms.Label
    Me.Label_Anmerkungen1 = New System.Windows.Forms.Label
    Me.Label_Kategorien1 = New System.Windows.Forms.Label
    Me.TextBox_Kategorien1 = New System.Windows.Forms.TextBox
    Me.ComboBox_Typ1 = New System.Windows.Forms.ComboBox
    Me.Label_Typ1 = New System.Windows.Forms.Label
    Me.TextBox_Beispiele1 = New System.Windows.Forms.TextBox
    Me.Label_Beispiele1 = New System.Windows.Forms.Label
    Me.Label_Definition1 = New System.Windows.Forms.Label
    Me.TextBox_Definition1 = New System.Windows.Forms.TextBox
    Me.Label_Source1 = New System.Windows.Forms.Label
    Me.Label_Context1 = New System.Windows.Forms.Label
    Me.TextBox_Context1 = New System.Windows.Forms.TextBox
    Me.Label_ProcessStatus1 = New System.Windows.Forms.Label
    Me.ComboBox_ProcessStatus1 = New System.Windows.Forms.ComboBox
    Me.Label_NormativeAuthorization1 = New System.Windows.Forms.Label
    Me.ComboBox_NormativeAuthorization1 = New System.Windows.Forms.ComboBox
    Me.Label_Begriff = New System.Windows.Forms.Label
    Me.ComboBox_Sprache1 = New System.Windows.Forms.ComboBox
    Me.TextBox_Ausgangstext = New System.Windows.Forms.TextBox
    Me.RichTextBox_Source = New System.Windows.Forms.RichTextBox
    Me.Label_Translation = New System.Windows.Forms.Label
    Me.Panel_Details2 = New System.Windows.Forms.Panel
    Me.TextBox_Source2 = New System.Windows.Forms.TextBox
    Me.TextBox_Anmerkungen2 = New System.Windows.Forms.TextBox
    Me.Label_Geschlecht2 = New System.Windows.Forms.Label
    Me.CheckBox_Male2 = New System.Windows.Forms.CheckBox
    Me.CheckBox_Female2 = New System.Windows.Forms.CheckBox
    Me.CheckBox_Neutrum2 = New System.Windows.Forms.CheckBox
    Me.CheckBox_Plural2 = New System.Windows.Forms.CheckBox
    Me.CheckBox_Singular2 = New System.Windows.Forms.CheckBox
    Me.Label_EinzahlMehrzahl2 = New System.Windows.Forms.Label
    Me.Label_Anmerkungen2 = New System.Windows.Forms.Label
    Me.Label_Kategorien2 = New System.Windows.Forms.Label
    Me.TextBox_Kategorien2 = New System.Windows.Forms.TextBox
    Me.ComboBox_Typ2 = New System.Windows.Forms.ComboBox
    Me.Label_Typ2 = New System.Windows.Forms.Label
    Me.Label_Beispiele2 = New System.Windows.Forms.Label
    Me.TextBox_Beispiele2 = New System.Windows.Forms.TextBox
    Me.Label_Definition2 = New System.Windows.Forms.Label
    Me.TextBox_Definition2 = New System.Windows.Forms.TextBox
    Me.Label_Source2 = New System.Windows.Forms.Label
    Me.Label_Context2 = New System.Windows.Forms.Label
    Me.TextBox_Context2 = New System.Windows.Forms.TextBox
    Me.Label_ProcessStatus2 = New System.Windows.Forms.Label
    Me.ComboBox_ProcessStatus2 = New System.Windows.Forms.ComboBox
    Me.Label_NormativeAuthorization2 = New System.Windows.Forms.Label
    Me.ComboBox_NormativeAuthorization2 = New System.Windows.Forms.ComboBox
    Me.ComboBox_Sprache2 = New System.Windows.Forms.ComboBox
    Me.TextBox_Translation = New System.Windows.Forms.TextBox
    Me.RichTextBox_Translation = New System.Windows.Forms.RichTextBox
    Me.CommandButton_Close = New System.Windows.Forms.Button
    Me.CommandButton_NeuerBegriff = New System.Windows.Forms.Button
    Me.CommandButton_Delete = New System.Windows.Forms.Button
    Me.CommandButton_TakeOver = New System.Windows.Forms.Button
    Me.CommandButton_NeueVariante = New System.Windows.Forms.Button
    Me.CheckBox_AutomatischSpeichern = New System.Windows.Forms.CheckBox
    Me.TextBox_Kategorien = New System.Windows.Forms.TextBox
    Me.Label_Kategorien = New System.Windows.Forms.Label
    Me.TextBox_Customer = New System.Windows.Forms.TextBox
    Me.Label_Customer = New System.Windows.Forms.Label
    Me.CommandButton_SelectDatabase = New System.Windows.Forms.Button
    Me.TextBox_DateinameKurz = New System.Windows.Forms.TextBox
    Me.Label_AktiveDatenbank = New System.Windows.Forms.Label
    Me.TextBox_Dateiname = New System.Windows.Forms.TextBox
    Me.CommandButton_Neu = New System.Windows.Forms.Button
    Me.CommandButton_Options = New System.Windows.Forms.Button
    Me.CommandButton_MassProcessing = New System.Windows.Forms.Button
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.Panel_Main.SuspendLayout()
    CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SplitContainer1.Panel1.SuspendLayout()
    Me.SplitContainer1.Panel2.SuspendLayout()
    Me.SplitContainer1.SuspendLayout()
    Me.Frame_Allgemein.SuspendLayout()
    CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SplitContainer2.Panel1.SuspendLayout()
    Me.SplitContainer2.Panel2.SuspendLayout()
    Me.SplitContainer2.SuspendLayout()
    Me.Panel_Details1.SuspendLayout()
    Me.Panel_Details2.SuspendLayout()
    Me.SuspendLayout()
    '
    'Panel_Main
    '
    Me.Panel_Main.Controls.Add(Me.SplitContainer1)
    Me.Panel_Main.Location = New System.Drawing.Point(12, 62)
    Me.Panel_Main.Name = "Panel_Main"
    Me.Panel_Main.Size = New System.Drawing.Size(276, 554)
    Me.Panel_Main.TabIndex = 36
    '
    'SplitContainer1
    '
    Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer1.Name = "SplitContainer1"
    Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer1.Panel1
    '
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_Importieren)
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_Exportieren)
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_Help)
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_ResetSize)
    Me.SplitContainer1.Panel1.Controls.Add(Me.ListView_Liste)
    Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox_Filterkriterien)
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_Filter)
    Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox_Suche)
    Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox_Sortierung)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Label_Sortierung)
    Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox_Suche2)
    Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox_Sortierung2)
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_DeleteMainFilter)
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_DeleteMinifilter)
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_Anfang)
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_NachOben)
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_NachUnten)
    Me.SplitContainer1.Panel1.Controls.Add(Me.CommandButton_Ende)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Label_Datensatznummer)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Label_ActiveDataset)
    Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox_Operator)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Label_Operator)
    '
    'SplitContainer1.Panel2
    '
    Me.SplitContainer1.Panel2.Controls.Add(Me.Frame_Allgemein)
    Me.SplitContainer1.Size = New System.Drawing.Size(276, 554)
    Me.SplitContainer1.SplitterDistance = 273
    Me.SplitContainer1.SplitterWidth = 3
    Me.SplitContainer1.TabIndex = 1
    '
    'CommandButton_Importieren
    '
    Me.CommandButton_Importieren.Location = New System.Drawing.Point(3, 249)
    Me.CommandButton_Importieren.Name = "CommandButton_Importieren"
    Me.CommandButton_Importieren.Size = New System.Drawing.Size(79, 22)
    Me.CommandButton_Importieren.TabIndex = 16
    Me.CommandButton_Importieren.Text = "&Importieren"
    Me.CommandButton_Importieren.UseVisualStyleBackColor = True
    '
    'CommandButton_Exportieren
    '
    Me.CommandButton_Exportieren.Location = New System.Drawing.Point(91, 249)
    Me.CommandButton_Exportieren.Name = "CommandButton_Exportieren"
    Me.CommandButton_Exportieren.Size = New System.Drawing.Size(88, 22)
    Me.CommandButton_Exportieren.TabIndex = 16
    Me.CommandButton_Exportieren.Text = "Expor&tieren"
    Me.CommandButton_Exportieren.UseVisualStyleBackColor = True
    '
    'CommandButton_Help
    '
    Me.CommandButton_Help.Location = New System.Drawing.Point(185, 249)
    Me.CommandButton_Help.Name = "CommandButton_Help"
    Me.CommandButton_Help.Size = New System.Drawing.Size(85, 22)
    Me.CommandButton_Help.TabIndex = 17
    Me.CommandButton_Help.Text = "&Hilfe"
    Me.CommandButton_Help.UseVisualStyleBackColor = True
    '
    'CommandButton_ResetSize
    '
    Me.CommandButton_ResetSize.Location = New System.Drawing.Point(3, 277)
    Me.CommandButton_ResetSize.Name = "CommandButton_ResetSize"
    Me.CommandButton_ResetSize.Size = New System.Drawing.Size(267, 22)
    Me.CommandButton_ResetSize.TabIndex = 36
    Me.CommandButton_ResetSize.Text = "Größe zurücksetzen (Wird beim Schliessen automatisch gemacht)"
    Me.CommandButton_ResetSize.UseVisualStyleBackColor = True
    '
    'ListView_Liste
    '
    Me.ListView_Liste.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.SourceText, Me.Translation, Me.DBEntryID, Me.SelectID})
    Me.ListView_Liste.FullRowSelect = True
    Me.ListView_Liste.Location = New System.Drawing.Point(2, 83)
    Me.ListView_Liste.Name = "ListView_Liste"
    Me.ListView_Liste.Size = New System.Drawing.Size(268, 162)
    Me.ListView_Liste.TabIndex = 6
    Me.ListView_Liste.UseCompatibleStateImageBehavior = False
    '
    'SourceText
    '
    Me.SourceText.Text = "Source"
    Me.SourceText.Width = 110
    '
    'Translation
    '
    Me.Translation.Text = "Translation"
    Me.Translation.Width = 118
    '
    'DBEntryID
    '
    Me.DBEntryID.Text = "DBEntryID"
    Me.DBEntryID.Width = 9
    '
    'SelectID
    '
    Me.SelectID.Text = "SelectID"
    Me.SelectID.Width = 0
    '
    'TextBox_Filterkriterien
    '
    Me.TextBox_Filterkriterien.Location = New System.Drawing.Point(2, 57)
    Me.TextBox_Filterkriterien.Name = "TextBox_Filterkriterien"
    Me.TextBox_Filterkriterien.ReadOnly = True
    Me.TextBox_Filterkriterien.Size = New System.Drawing.Size(268, 20)
    Me.TextBox_Filterkriterien.TabIndex = 15
    '
    'CommandButton_Filter
    '
    Me.CommandButton_Filter.Location = New System.Drawing.Point(189, 4)
    Me.CommandButton_Filter.Name = "CommandButton_Filter"
    Me.CommandButton_Filter.Size = New System.Drawing.Size(81, 20)
    Me.CommandButton_Filter.TabIndex = 14
    Me.CommandButton_Filter.Text = "&Filter >>"
    Me.CommandButton_Filter.UseVisualStyleBackColor = True
    '
    'TextBox_Suche
    '
    Me.TextBox_Suche.Location = New System.Drawing.Point(2, 4)
    Me.TextBox_Suche.Name = "TextBox_Suche"
    Me.TextBox_Suche.Size = New System.Drawing.Size(181, 20)
    Me.TextBox_Suche.TabIndex = 9
    '
    'ComboBox_Sortierung
    '
    Me.ComboBox_Sortierung.FormattingEnabled = True
    Me.ComboBox_Sortierung.Location = New System.Drawing.Point(3, 30)
    Me.ComboBox_Sortierung.Name = "ComboBox_Sortierung"
    Me.ComboBox_Sortierung.Size = New System.Drawing.Size(100, 21)
    Me.ComboBox_Sortierung.TabIndex = 11
    '
    'Label_Sortierung
    '
    Me.Label_Sortierung.AutoSize = True
    Me.Label_Sortierung.Location = New System.Drawing.Point(106, 34)
    Me.Label_Sortierung.Name = "Label_Sortierung"
    Me.Label_Sortierung.Size = New System.Drawing.Size(30, 13)
    Me.Label_Sortierung.TabIndex = 12
    Me.Label_Sortierung.Text = "nach "
    '
    'TextBox_Suche2
    '
    Me.TextBox_Suche2.Location = New System.Drawing.Point(137, 31)
    Me.TextBox_Suche2.Name = "TextBox_Suche2"
    Me.TextBox_Suche2.Size = New System.Drawing.Size(133, 20)
    Me.TextBox_Suche2.TabIndex = 9
    '
    'ComboBox_Sortierung2
    '
    Me.ComboBox_Sortierung2.FormattingEnabled = True
    Me.ComboBox_Sortierung2.Location = New System.Drawing.Point(0, 302)
    Me.ComboBox_Sortierung2.Name = "ComboBox_Sortierung2"
    Me.ComboBox_Sortierung2.Size = New System.Drawing.Size(111, 21)
    Me.ComboBox_Sortierung2.TabIndex = 11
    '
    'CommandButton_DeleteMainFilter
    '
    Me.CommandButton_DeleteMainFilter.Location = New System.Drawing.Point(272, 59)
    Me.CommandButton_DeleteMainFilter.Name = "CommandButton_DeleteMainFilter"
    Me.CommandButton_DeleteMainFilter.Size = New System.Drawing.Size(78, 18)
    Me.CommandButton_DeleteMainFilter.TabIndex = 23
    Me.CommandButton_DeleteMainFilter.Text = "Filter löschen"
    Me.CommandButton_DeleteMainFilter.UseVisualStyleBackColor = True
    Me.CommandButton_DeleteMainFilter.Visible = False
    '
    'CommandButton_DeleteMinifilter
    '
    Me.CommandButton_DeleteMinifilter.Location = New System.Drawing.Point(137, 4)
    Me.CommandButton_DeleteMinifilter.Name = "CommandButton_DeleteMinifilter"
    Me.CommandButton_DeleteMinifilter.Size = New System.Drawing.Size(49, 23)
    Me.CommandButton_DeleteMinifilter.TabIndex = 23
    Me.CommandButton_DeleteMinifilter.Text = "<<< X"
    Me.CommandButton_DeleteMinifilter.UseVisualStyleBackColor = True
    '
    'CommandButton_Anfang
    '
    Me.CommandButton_Anfang.Location = New System.Drawing.Point(272, 176)
    Me.CommandButton_Anfang.Name = "CommandButton_Anfang"
    Me.CommandButton_Anfang.Size = New System.Drawing.Size(15, 50)
    Me.CommandButton_Anfang.TabIndex = 33
    Me.CommandButton_Anfang.Text = "|<"
    Me.CommandButton_Anfang.UseVisualStyleBackColor = True
    '
    'CommandButton_NachOben
    '
    Me.CommandButton_NachOben.Location = New System.Drawing.Point(272, 130)
    Me.CommandButton_NachOben.Name = "CommandButton_NachOben"
    Me.CommandButton_NachOben.Size = New System.Drawing.Size(15, 43)
    Me.CommandButton_NachOben.TabIndex = 32
    Me.CommandButton_NachOben.Text = "<"
    Me.CommandButton_NachOben.UseVisualStyleBackColor = True
    '
    'CommandButton_NachUnten
    '
    Me.CommandButton_NachUnten.Location = New System.Drawing.Point(272, 81)
    Me.CommandButton_NachUnten.Name = "CommandButton_NachUnten"
    Me.CommandButton_NachUnten.Size = New System.Drawing.Size(15, 47)
    Me.CommandButton_NachUnten.TabIndex = 32
    Me.CommandButton_NachUnten.Text = ">"
    Me.CommandButton_NachUnten.UseVisualStyleBackColor = True
    '
    'CommandButton_Ende
    '
    Me.CommandButton_Ende.Location = New System.Drawing.Point(272, 228)
    Me.CommandButton_Ende.Name = "CommandButton_Ende"
    Me.CommandButton_Ende.Size = New System.Drawing.Size(15, 50)
    Me.CommandButton_Ende.TabIndex = 33
    Me.CommandButton_Ende.Text = ">|"
    Me.CommandButton_Ende.UseVisualStyleBackColor = True
    '
    'Label_Datensatznummer
    '
    Me.Label_Datensatznummer.Location = New System.Drawing.Point(273, 343)
    Me.Label_Datensatznummer.Name = "Label_Datensatznummer"
    Me.Label_Datensatznummer.Size = New System.Drawing.Size(12, 210)
    Me.Label_Datensatznummer.TabIndex = 37
    Me.Label_Datensatznummer.Text = "Datensatz"
    '
    'Label_ActiveDataset
    '
    Me.Label_ActiveDataset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_ActiveDataset.Location = New System.Drawing.Point(4, 329)
    Me.Label_ActiveDataset.Name = "Label_ActiveDataset"
    Me.Label_ActiveDataset.Size = New System.Drawing.Size(50, 18)
    Me.Label_ActiveDataset.TabIndex = 35
    '
    'ComboBox_Operator
    '
    Me.ComboBox_Operator.FormattingEnabled = True
    Me.ComboBox_Operator.Location = New System.Drawing.Point(163, 329)
    Me.ComboBox_Operator.Name = "ComboBox_Operator"
    Me.ComboBox_Operator.Size = New System.Drawing.Size(108, 21)
    Me.ComboBox_Operator.TabIndex = 34
    '
    'Label_Operator
    '
    Me.Label_Operator.AutoSize = True
    Me.Label_Operator.Location = New System.Drawing.Point(63, 334)
    Me.Label_Operator.Name = "Label_Operator"
    Me.Label_Operator.Size = New System.Drawing.Size(99, 13)
    Me.Label_Operator.TabIndex = 35
    Me.Label_Operator.Text = "Boole`scher Operator"
    '
    'Frame_Allgemein
    '
    Me.Frame_Allgemein.Controls.Add(Me.CommandButton_Bilder)
    Me.Frame_Allgemein.Controls.Add(Me.Label_Segmentinfo)
    Me.Frame_Allgemein.Controls.Add(Me.CommandButton_Segmentinfo)
    Me.Frame_Allgemein.Controls.Add(Me.TextBox_DatumLetzteVerwendung)
    Me.Frame_Allgemein.Controls.Add(Me.Label_DatumLetzteVerwendung)
    Me.Frame_Allgemein.Controls.Add(Me.Label_UsageCount)
    Me.Frame_Allgemein.Controls.Add(Me.TextBox_UsageCount)
    Me.Frame_Allgemein.Controls.Add(Me.Label_BilderMeldung)
    Me.Frame_Allgemein.Controls.Add(Me.CommandButton_Verlauf)
    Me.Frame_Allgemein.Controls.Add(Me.Label_Verlauf)
    Me.Frame_Allgemein.Controls.Add(Me.TextBox_Letzter)
    Me.Frame_Allgemein.Controls.Add(Me.Label_Letzter)
    Me.Frame_Allgemein.Controls.Add(Me.TextBox_DatumLetzter)
    Me.Frame_Allgemein.Controls.Add(Me.Label_DatumLetzter)
    Me.Frame_Allgemein.Controls.Add(Me.TextBox_DatumErster)
    Me.Frame_Allgemein.Controls.Add(Me.Label_DatumErster)
    Me.Frame_Allgemein.Controls.Add(Me.TextBox_Erster)
    Me.Frame_Allgemein.Controls.Add(Me.Label_Erster)
    Me.Frame_Allgemein.Location = New System.Drawing.Point(-1, 2)
    Me.Frame_Allgemein.Name = "Frame_Allgemein"
    Me.Frame_Allgemein.Size = New System.Drawing.Size(277, 276)
    Me.Frame_Allgemein.TabIndex = 55
    Me.Frame_Allgemein.TabStop = False
    Me.ToolTip1.SetToolTip(Me.Frame_Allgemein, "Erster String ID"">> Letzter String ID"" die im Liste-Array angzeigt werden.")
    '
    'CommandButton_Bilder
    '
    Me.CommandButton_Bilder.Location = New System.Drawing.Point(203, 250)
    Me.CommandButton_Bilder.Name = "CommandButton_Bilder"
    Me.CommandButton_Bilder.Size = New System.Drawing.Size(67, 24)
    Me.CommandButton_Bilder.TabIndex = 15
    Me.CommandButton_Bilder.Text = "Bilder"
    Me.CommandButton_Bilder.UseVisualStyleBackColor = True
    '
    'Label_Segmentinfo
    '
    Me.Label_Segmentinfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_Segmentinfo.Location = New System.Drawing.Point(12, 25)
    Me.Label_Segmentinfo.Name = "Label_Segmentinfo"
    Me.Label_Segmentinfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Label_Segmentinfo.Size = New System.Drawing.Size(225, 16)
    Me.Label_Segmentinfo.TabIndex = 21
    '
    'CommandButton_Segmentinfo
    '
    Me.CommandButton_Segmentinfo.Location = New System.Drawing.Point(178, 42)
    Me.CommandButton_Segmentinfo.Name = "CommandButton_Segmentinfo"
    Me.CommandButton_Segmentinfo.Size = New System.Drawing.Size(92, 23)
    Me.CommandButton_Segmentinfo.TabIndex = 22
    Me.CommandButton_Segmentinfo.Text = "Segmentinfo"
    Me.CommandButton_Segmentinfo.UseVisualStyleBackColor = True
    '
    'TextBox_DatumLetzteVerwendung
    '
    Me.TextBox_DatumLetzteVerwendung.Location = New System.Drawing.Point(96, 197)
    Me.TextBox_DatumLetzteVerwendung.Name = "TextBox_DatumLetzteVerwendung"
    Me.TextBox_DatumLetzteVerwendung.ReadOnly = True
    Me.TextBox_DatumLetzteVerwendung.Size = New System.Drawing.Size(173, 20)
    Me.TextBox_DatumLetzteVerwendung.TabIndex = 18
    '
    'Label_DatumLetzteVerwendung
    '
    Me.Label_DatumLetzteVerwendung.AutoSize = True
    Me.Label_DatumLetzteVerwendung.Location = New System.Drawing.Point(8, 200)
    Me.Label_DatumLetzteVerwendung.Name = "Label_DatumLetzteVerwendung"
    Me.Label_DatumLetzteVerwendung.Size = New System.Drawing.Size(84, 13)
    Me.Label_DatumLetzteVerwendung.TabIndex = 19
    Me.Label_DatumLetzteVerwendung.Text = "Date of last usag"
    '
    'Label_UsageCount
    '
    Me.Label_UsageCount.AutoSize = True
    Me.Label_UsageCount.Location = New System.Drawing.Point(8, 179)
    Me.Label_UsageCount.Name = "Label_UsageCount"
    Me.Label_UsageCount.Size = New System.Drawing.Size(66, 13)
    Me.Label_UsageCount.TabIndex = 19
    Me.Label_UsageCount.Text = "Usage count"
    '
    'TextBox_UsageCount
    '
    Me.TextBox_UsageCount.Location = New System.Drawing.Point(96, 176)
    Me.TextBox_UsageCount.Name = "TextBox_UsageCount"
    Me.TextBox_UsageCount.ReadOnly = True
    Me.TextBox_UsageCount.Size = New System.Drawing.Size(86, 20)
    Me.TextBox_UsageCount.TabIndex = 18
    '
    'Label_BilderMeldung
    '
    Me.Label_BilderMeldung.Location = New System.Drawing.Point(12, 44)
    Me.Label_BilderMeldung.Name = "Label_BilderMeldung"
    Me.Label_BilderMeldung.Size = New System.Drawing.Size(160, 30)
    Me.Label_BilderMeldung.TabIndex = 8
    '
    'CommandButton_Verlauf
    '
    Me.CommandButton_Verlauf.Location = New System.Drawing.Point(203, 221)
    Me.CommandButton_Verlauf.Name = "CommandButton_Verlauf"
    Me.CommandButton_Verlauf.Size = New System.Drawing.Size(67, 23)
    Me.CommandButton_Verlauf.TabIndex = 16
    Me.CommandButton_Verlauf.Text = "History"
    Me.CommandButton_Verlauf.UseVisualStyleBackColor = True
    '
    'Label_Verlauf
    '
    Me.Label_Verlauf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_Verlauf.Location = New System.Drawing.Point(12, 226)
    Me.Label_Verlauf.Name = "Label_Verlauf"
    Me.Label_Verlauf.Size = New System.Drawing.Size(185, 16)
    Me.Label_Verlauf.TabIndex = 4
    '
    'TextBox_Letzter
    '
    Me.TextBox_Letzter.Location = New System.Drawing.Point(106, 120)
    Me.TextBox_Letzter.Name = "TextBox_Letzter"
    Me.TextBox_Letzter.ReadOnly = True
    Me.TextBox_Letzter.Size = New System.Drawing.Size(164, 20)
    Me.TextBox_Letzter.TabIndex = 3
    '
    'Label_Letzter
    '
    Me.Label_Letzter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_Letzter.Location = New System.Drawing.Point(12, 123)
    Me.Label_Letzter.Name = "Label_Letzter"
    Me.Label_Letzter.Size = New System.Drawing.Size(90, 18)
    Me.Label_Letzter.TabIndex = 2
    '
    'TextBox_DatumLetzter
    '
    Me.TextBox_DatumLetzter.Location = New System.Drawing.Point(106, 146)
    Me.TextBox_DatumLetzter.Name = "TextBox_DatumLetzter"
    Me.TextBox_DatumLetzter.ReadOnly = True
    Me.TextBox_DatumLetzter.Size = New System.Drawing.Size(164, 20)
    Me.TextBox_DatumLetzter.TabIndex = 3
    '
    'Label_DatumLetzter
    '
    Me.Label_DatumLetzter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_DatumLetzter.Location = New System.Drawing.Point(12, 149)
    Me.Label_DatumLetzter.Name = "Label_DatumLetzter"
    Me.Label_DatumLetzter.Size = New System.Drawing.Size(90, 18)
    Me.Label_DatumLetzter.TabIndex = 2
    '
    'TextBox_DatumErster
    '
    Me.TextBox_DatumErster.Location = New System.Drawing.Point(106, 94)
    Me.TextBox_DatumErster.Name = "TextBox_DatumErster"
    Me.TextBox_DatumErster.ReadOnly = True
    Me.TextBox_DatumErster.Size = New System.Drawing.Size(164, 20)
    Me.TextBox_DatumErster.TabIndex = 3
    '
    'Label_DatumErster
    '
    Me.Label_DatumErster.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_DatumErster.Location = New System.Drawing.Point(12, 97)
    Me.Label_DatumErster.Name = "Label_DatumErster"
    Me.Label_DatumErster.Size = New System.Drawing.Size(90, 18)
    Me.Label_DatumErster.TabIndex = 2
    '
    'TextBox_Erster
    '
    Me.TextBox_Erster.Location = New System.Drawing.Point(106, 68)
    Me.TextBox_Erster.Name = "TextBox_Erster"
    Me.TextBox_Erster.ReadOnly = True
    Me.TextBox_Erster.Size = New System.Drawing.Size(164, 20)
    Me.TextBox_Erster.TabIndex = 3
    '
    'Label_Erster
    '
    Me.Label_Erster.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_Erster.Location = New System.Drawing.Point(12, 71)
    Me.Label_Erster.Name = "Label_Erster"
    Me.Label_Erster.Size = New System.Drawing.Size(90, 18)
    Me.Label_Erster.TabIndex = 2
    '
    'SplitContainer2
    '
    Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer2.Name = "SplitContainer2"
    '
    'SplitContainer2.Panel1
    '
    Me.SplitContainer2.Panel1.Controls.Add(Me.Panel_Details1)
    Me.SplitContainer2.Panel1MinSize = 533
    '
    'SplitContainer2.Panel2
    '
    Me.SplitContainer2.Panel2.Controls.Add(Me.Panel_Details2)
    Me.SplitContainer2.Size = New System.Drawing.Size(1078, 509)
    Me.SplitContainer2.SplitterDistance = 535
    Me.SplitContainer2.TabIndex = 5
    '
    'Panel_Details1
    '
    Me.Panel_Details1.Controls.Add(Me.TextBox_Source1)
    Me.Panel_Details1.Controls.Add(Me.TextBox_Anmerkungen1)
    Me.Panel_Details1.Controls.Add(Me.Label_Geschlecht1)
    Me.Panel_Details1.Controls.Add(Me.CheckBox_Male1)
    Me.Panel_Details1.Controls.Add(Me.CheckBox_Female1)
    Me.Panel_Details1.Controls.Add(Me.CheckBox_Neutrum1)
    Me.Panel_Details1.Controls.Add(Me.CheckBox_Plural1)
    Me.Panel_Details1.Controls.Add(Me.CheckBox_Singular1)
    Me.Panel_Details1.Controls.Add(Me.Label_EinzahlMehrzahl1)
    Me.Panel_Details1.Controls.Add(Me.Label_Anmerkungen1)
    Me.Panel_Details1.Controls.Add(Me.Label_Kategorien1)
    Me.Panel_Details1.Controls.Add(Me.TextBox_Kategorien1)
    Me.Panel_Details1.Controls.Add(Me.ComboBox_Typ1)
    Me.Panel_Details1.Controls.Add(Me.Label_Typ1)
    Me.Panel_Details1.Controls.Add(Me.TextBox_Beispiele1)
    Me.Panel_Details1.Controls.Add(Me.Label_Beispiele1)
    Me.Panel_Details1.Controls.Add(Me.Label_Definition1)
    Me.Panel_Details1.Controls.Add(Me.TextBox_Definition1)
    Me.Panel_Details1.Controls.Add(Me.Label_Source1)
    Me.Panel_Details1.Controls.Add(Me.Label_Context1)
    Me.Panel_Details1.Controls.Add(Me.TextBox_Context1)
    Me.Panel_Details1.Controls.Add(Me.Label_ProcessStatus1)
    Me.Panel_Details1.Controls.Add(Me.ComboBox_ProcessStatus1)
    Me.Panel_Details1.Controls.Add(Me.Label_NormativeAuthorization1)
    Me.Panel_Details1.Controls.Add(Me.ComboBox_NormativeAuthorization1)
    Me.Panel_Details1.Controls.Add(Me.Label_Begriff)
    Me.Panel_Details1.Controls.Add(Me.ComboBox_Sprache1)
    Me.Panel_Details1.Controls.Add(Me.TextBox_Ausgangstext)
    Me.Panel_Details1.Controls.Add(Me.RichTextBox_Source)
    Me.Panel_Details1.Controls.Add(Me.Label_Translation)
    Me.Panel_Details1.Location = New System.Drawing.Point(0, 0)
    Me.Panel_Details1.Name = "Panel_Details1"
    Me.Panel_Details1.Size = New System.Drawing.Size(537, 500)
    Me.Panel_Details1.TabIndex = 0
    '
    'TextBox_Source1
    '
    Me.TextBox_Source1.Location = New System.Drawing.Point(195, 426)
    Me.TextBox_Source1.Name = "TextBox_Source1"
    Me.TextBox_Source1.Size = New System.Drawing.Size(163, 20)
    Me.TextBox_Source1.TabIndex = 29
    '
    'TextBox_Anmerkungen1
    '
    Me.TextBox_Anmerkungen1.Location = New System.Drawing.Point(92, 451)
    Me.TextBox_Anmerkungen1.Name = "TextBox_Anmerkungen1"
    Me.TextBox_Anmerkungen1.Size = New System.Drawing.Size(443, 40)
    Me.TextBox_Anmerkungen1.TabIndex = 18
    '
    'Label_Geschlecht1
    '
    Me.Label_Geschlecht1.AutoSize = True
    Me.Label_Geschlecht1.Location = New System.Drawing.Point(363, 407)
    Me.Label_Geschlecht1.Name = "Label_Geschlecht1"
    Me.Label_Geschlecht1.Size = New System.Drawing.Size(54, 13)
    Me.Label_Geschlecht1.TabIndex = 2
    Me.Label_Geschlecht1.Text = "Geschlecht"
    '
    'CheckBox_Male1
    '
    Me.CheckBox_Male1.AutoSize = True
    Me.CheckBox_Male1.Location = New System.Drawing.Point(365, 422)
    Me.CheckBox_Male1.Name = "CheckBox_Male1"
    Me.CheckBox_Male1.Size = New System.Drawing.Size(50, 17)
    Me.CheckBox_Male1.TabIndex = 15
    Me.CheckBox_Male1.Text = "Male"
    Me.CheckBox_Male1.UseVisualStyleBackColor = True
    '
    'CheckBox_Female1
    '
    Me.CheckBox_Female1.AutoSize = True
    Me.CheckBox_Female1.Location = New System.Drawing.Point(365, 436)
    Me.CheckBox_Female1.Name = "CheckBox_Female1"
    Me.CheckBox_Female1.Size = New System.Drawing.Size(59, 17)
    Me.CheckBox_Female1.TabIndex = 15
    Me.CheckBox_Female1.Text = "Female"
    Me.CheckBox_Female1.UseVisualStyleBackColor = True
    '
    'CheckBox_Neutrum1
    '
    Me.CheckBox_Neutrum1.AutoSize = True
    Me.CheckBox_Neutrum1.Location = New System.Drawing.Point(424, 422)
    Me.CheckBox_Neutrum1.Name = "CheckBox_Neutrum1"
    Me.CheckBox_Neutrum1.Size = New System.Drawing.Size(65, 17)
    Me.CheckBox_Neutrum1.TabIndex = 15
    Me.CheckBox_Neutrum1.Text = "Neutrum"
    Me.CheckBox_Neutrum1.UseVisualStyleBackColor = True
    '
    'CheckBox_Plural1
    '
    Me.CheckBox_Plural1.AutoSize = True
    Me.CheckBox_Plural1.Location = New System.Drawing.Point(465, 436)
    Me.CheckBox_Plural1.Name = "CheckBox_Plural1"
    Me.CheckBox_Plural1.Size = New System.Drawing.Size(53, 17)
    Me.CheckBox_Plural1.TabIndex = 15
    Me.CheckBox_Plural1.Text = "Plural"
    Me.CheckBox_Plural1.UseVisualStyleBackColor = True
    '
    'CheckBox_Singular1
    '
    Me.CheckBox_Singular1.AutoSize = True
    Me.CheckBox_Singular1.Location = New System.Drawing.Point(424, 436)
    Me.CheckBox_Singular1.Name = "CheckBox_Singular1"
    Me.CheckBox_Singular1.Size = New System.Drawing.Size(66, 17)
    Me.CheckBox_Singular1.TabIndex = 15
    Me.CheckBox_Singular1.Text = "Singular"
    Me.CheckBox_Singular1.UseVisualStyleBackColor = True
    '
    'Label_EinzahlMehrzahl1
    '
    Me.Label_EinzahlMehrzahl1.AutoSize = True
    Me.Label_EinzahlMehrzahl1.Location = New System.Drawing.Point(422, 407)
    Me.Label_EinzahlMehrzahl1.Name = "Label_EinzahlMehrzahl1"
    Me.Label_EinzahlMehrzahl1.Size = New System.Drawing.Size(90, 13)
    Me.Label_EinzahlMehrzahl1.TabIndex = 16
    Me.Label_EinzahlMehrzahl1.Text = "Einzahl / Mehrzahl"
    '
    'Label_Anmerkungen1
    '
    Me.Label_Anmerkungen1.AutoSize = True
    Me.Label_Anmerkungen1.Location = New System.Drawing.Point(13, 455)
    Me.Label_Anmerkungen1.Name = "Label_Anmerkungen1"
    Me.Label_Anmerkungen1.Size = New System.Drawing.Size(67, 13)
    Me.Label_Anmerkungen1.TabIndex = 2
    Me.Label_Anmerkungen1.Text = "Anmerkungen"
    '
    'Label_Kategorien1
    '
    Me.Label_Kategorien1.AutoSize = True
    Me.Label_Kategorien1.Location = New System.Drawing.Point(112, 407)
    Me.Label_Kategorien1.Name = "Label_Kategorien1"
    Me.Label_Kategorien1.Size = New System.Drawing.Size(51, 13)
    Me.Label_Kategorien1.TabIndex = 5
    Me.Label_Kategorien1.Text = "Kategorien"
    '
    'TextBox_Kategorien1
    '
    Me.TextBox_Kategorien1.Location = New System.Drawing.Point(8, 422)
    Me.TextBox_Kategorien1.Name = "TextBox_Kategorien1"
    Me.TextBox_Kategorien1.Size = New System.Drawing.Size(181, 20)
    Me.TextBox_Kategorien1.TabIndex = 6
    '
    'ComboBox_Typ1
    '
    Me.ComboBox_Typ1.FormattingEnabled = True
    Me.ComboBox_Typ1.Location = New System.Drawing.Point(195, 471)
    Me.ComboBox_Typ1.Name = "ComboBox_Typ1"
    Me.ComboBox_Typ1.Size = New System.Drawing.Size(163, 21)
    Me.ComboBox_Typ1.TabIndex = 28
    '
    'Label_Typ1
    '
    Me.Label_Typ1.AutoSize = True
    Me.Label_Typ1.Location = New System.Drawing.Point(198, 455)
    Me.Label_Typ1.Name = "Label_Typ1"
    Me.Label_Typ1.Size = New System.Drawing.Size(25, 13)
    Me.Label_Typ1.TabIndex = 31
    Me.Label_Typ1.Text = "Typ"
    '
    'TextBox_Beispiele1
    '
    Me.TextBox_Beispiele1.Location = New System.Drawing.Point(92, 372)
    Me.TextBox_Beispiele1.Name = "TextBox_Beispiele1"
    Me.TextBox_Beispiele1.Size = New System.Drawing.Size(443, 20)
    Me.TextBox_Beispiele1.TabIndex = 4
    '
    'Label_Beispiele1
    '
    Me.Label_Beispiele1.AutoSize = True
    Me.Label_Beispiele1.Location = New System.Drawing.Point(14, 376)
    Me.Label_Beispiele1.Name = "Label_Beispiele1"
    Me.Label_Beispiele1.Size = New System.Drawing.Size(53, 13)
    Me.Label_Beispiele1.TabIndex = 3
    Me.Label_Beispiele1.Text = "Beispiele"
    '
    'Label_Definition1
    '
    Me.Label_Definition1.AutoSize = True
    Me.Label_Definition1.Location = New System.Drawing.Point(14, 324)
    Me.Label_Definition1.Name = "Label_Definition1"
    Me.Label_Definition1.Size = New System.Drawing.Size(50, 13)
    Me.Label_Definition1.TabIndex = 2
    Me.Label_Definition1.Text = "Definition"
    '
    'TextBox_Definition1
    '
    Me.TextBox_Definition1.Location = New System.Drawing.Point(92, 320)
    Me.TextBox_Definition1.Name = "TextBox_Definition1"
    Me.TextBox_Definition1.Size = New System.Drawing.Size(443, 40)
    Me.TextBox_Definition1.TabIndex = 3
    '
    'Label_Source1
    '
    Me.Label_Source1.AutoSize = True
    Me.Label_Source1.Location = New System.Drawing.Point(196, 410)
    Me.Label_Source1.Name = "Label_Source1"
    Me.Label_Source1.Size = New System.Drawing.Size(42, 13)
    Me.Label_Source1.TabIndex = 2
    Me.Label_Source1.Text = "Source"
    '
    'Label_Context1
    '
    Me.Label_Context1.AutoSize = True
    Me.Label_Context1.Location = New System.Drawing.Point(14, 524)
    Me.Label_Context1.Name = "Label_Context1"
    Me.Label_Context1.Size = New System.Drawing.Size(44, 13)
    Me.Label_Context1.TabIndex = 2
    Me.Label_Context1.Text = "Context"
    '
    'TextBox_Context1
    '
    Me.TextBox_Context1.Location = New System.Drawing.Point(92, 521)
    Me.TextBox_Context1.Name = "TextBox_Context1"
    Me.TextBox_Context1.Size = New System.Drawing.Size(443, 20)
    Me.TextBox_Context1.TabIndex = 3
    '
    'Label_ProcessStatus1
    '
    Me.Label_ProcessStatus1.AutoSize = True
    Me.Label_ProcessStatus1.Location = New System.Drawing.Point(14, 497)
    Me.Label_ProcessStatus1.Name = "Label_ProcessStatus1"
    Me.Label_ProcessStatus1.Size = New System.Drawing.Size(75, 13)
    Me.Label_ProcessStatus1.TabIndex = 31
    Me.Label_ProcessStatus1.Text = "Process status"
    '
    'ComboBox_ProcessStatus1
    '
    Me.ComboBox_ProcessStatus1.FormattingEnabled = True
    Me.ComboBox_ProcessStatus1.Location = New System.Drawing.Point(92, 494)
    Me.ComboBox_ProcessStatus1.Name = "ComboBox_ProcessStatus1"
    Me.ComboBox_ProcessStatus1.Size = New System.Drawing.Size(443, 21)
    Me.ComboBox_ProcessStatus1.TabIndex = 32
    '
    'Label_NormativeAuthorization1
    '
    Me.Label_NormativeAuthorization1.AutoSize = True
    Me.Label_NormativeAuthorization1.Location = New System.Drawing.Point(14, 470)
    Me.Label_NormativeAuthorization1.Name = "Label_NormativeAuthorization1"
    Me.Label_NormativeAuthorization1.Size = New System.Drawing.Size(114, 13)
    Me.Label_NormativeAuthorization1.TabIndex = 31
    Me.Label_NormativeAuthorization1.Text = "Normative Authorization"
    '
    'ComboBox_NormativeAuthorization1
    '
    Me.ComboBox_NormativeAuthorization1.FormattingEnabled = True
    Me.ComboBox_NormativeAuthorization1.Location = New System.Drawing.Point(92, 466)
    Me.ComboBox_NormativeAuthorization1.Name = "ComboBox_NormativeAuthorization1"
    Me.ComboBox_NormativeAuthorization1.Size = New System.Drawing.Size(96, 21)
    Me.ComboBox_NormativeAuthorization1.TabIndex = 32
    '
    'Label_Begriff
    '
    Me.Label_Begriff.AutoSize = True
    Me.Label_Begriff.Location = New System.Drawing.Point(158, 10)
    Me.Label_Begriff.Name = "Label_Begriff"
    Me.Label_Begriff.Size = New System.Drawing.Size(29, 13)
    Me.Label_Begriff.TabIndex = 37
    Me.Label_Begriff.Text = "Term"
    '
    'ComboBox_Sprache1
    '
    Me.ComboBox_Sprache1.FormattingEnabled = True
    Me.ComboBox_Sprache1.Location = New System.Drawing.Point(13, 68)
    Me.ComboBox_Sprache1.Name = "ComboBox_Sprache1"
    Me.ComboBox_Sprache1.Size = New System.Drawing.Size(73, 21)
    Me.ComboBox_Sprache1.TabIndex = 1
    '
    'TextBox_Ausgangstext
    '
    Me.TextBox_Ausgangstext.Location = New System.Drawing.Point(92, 68)
    Me.TextBox_Ausgangstext.Multiline = True
    Me.TextBox_Ausgangstext.Name = "TextBox_Ausgangstext"
    Me.TextBox_Ausgangstext.Size = New System.Drawing.Size(443, 216)
    Me.TextBox_Ausgangstext.TabIndex = 36
    '
    'RichTextBox_Source
    '
    Me.RichTextBox_Source.Location = New System.Drawing.Point(11, 95)
    Me.RichTextBox_Source.Name = "RichTextBox_Source"
    Me.RichTextBox_Source.Size = New System.Drawing.Size(521, 187)
    Me.RichTextBox_Source.TabIndex = 2
    Me.RichTextBox_Source.Text = ""
    '
    'Label_Translation
    '
    Me.Label_Translation.AutoSize = True
    Me.Label_Translation.Location = New System.Drawing.Point(180, 52)
    Me.Label_Translation.Name = "Label_Translation"
    Me.Label_Translation.Size = New System.Drawing.Size(67, 13)
    Me.Label_Translation.TabIndex = 14
    Me.Label_Translation.Text = "Übersetzung"
    '
    'Panel_Details2
    '
    Me.Panel_Details2.Controls.Add(Me.TextBox_Source2)
    Me.Panel_Details2.Controls.Add(Me.TextBox_Anmerkungen2)
    Me.Panel_Details2.Controls.Add(Me.Label_Geschlecht2)
    Me.Panel_Details2.Controls.Add(Me.CheckBox_Male2)
    Me.Panel_Details2.Controls.Add(Me.CheckBox_Female2)
    Me.Panel_Details2.Controls.Add(Me.CheckBox_Neutrum2)
    Me.Panel_Details2.Controls.Add(Me.CheckBox_Plural2)
    Me.Panel_Details2.Controls.Add(Me.CheckBox_Singular2)
    Me.Panel_Details2.Controls.Add(Me.Label_EinzahlMehrzahl2)
    Me.Panel_Details2.Controls.Add(Me.Label_Anmerkungen2)
    Me.Panel_Details2.Controls.Add(Me.Label_Kategorien2)
    Me.Panel_Details2.Controls.Add(Me.TextBox_Kategorien2)
    Me.Panel_Details2.Controls.Add(Me.ComboBox_Typ2)
    Me.Panel_Details2.Controls.Add(Me.Label_Typ2)
    Me.Panel_Details2.Controls.Add(Me.Label_Beispiele2)
    Me.Panel_Details2.Controls.Add(Me.TextBox_Beispiele2)
    Me.Panel_Details2.Controls.Add(Me.Label_Definition2)
    Me.Panel_Details2.Controls.Add(Me.TextBox_Definition2)
    Me.Panel_Details2.Controls.Add(Me.Label_Source2)
    Me.Panel_Details2.Controls.Add(Me.Label_Context2)
    Me.Panel_Details2.Controls.Add(Me.TextBox_Context2)
    Me.Panel_Details2.Controls.Add(Me.Label_ProcessStatus2)
    Me.Panel_Details2.Controls.Add(Me.ComboBox_ProcessStatus2)
    Me.Panel_Details2.Controls.Add(Me.Label_NormativeAuthorization2)
    Me.Panel_Details2.Controls.Add(Me.ComboBox_NormativeAuthorization2)
    Me.Panel_Details2.Controls.Add(Me.ComboBox_Sprache2)
    Me.Panel_Details2.Controls.Add(Me.TextBox_Translation)
    Me.Panel_Details2.Controls.Add(Me.RichTextBox_Translation)
    Me.Panel_Details2.Location = New System.Drawing.Point(0, 0)
    Me.Panel_Details2.Name = "Panel_Details2"
    Me.Panel_Details2.Size = New System.Drawing.Size(537, 500)
    Me.Panel_Details2.TabIndex = 1
    '
    'TextBox_Source2
    '
    Me.TextBox_Source2.Location = New System.Drawing.Point(195, 426)
    Me.TextBox_Source2.Name = "TextBox_Source2"
    Me.TextBox_Source2.Size = New System.Drawing.Size(163, 20)
    Me.TextBox_Source2.TabIndex = 29
    '
    'TextBox_Anmerkungen2
    '
    Me.TextBox_Anmerkungen2.Location = New System.Drawing.Point(92, 451)
    Me.TextBox_Anmerkungen2.Name = "TextBox_Anmerkungen2"
    Me.TextBox_Anmerkungen2.Size = New System.Drawing.Size(443, 40)
    Me.TextBox_Anmerkungen2.TabIndex = 18
    '
    'Label_Geschlecht2
    '
    Me.Label_Geschlecht2.AutoSize = True
    Me.Label_Geschlecht2.Location = New System.Drawing.Point(363, 407)
    Me.Label_Geschlecht2.Name = "Label_Geschlecht2"
    Me.Label_Geschlecht2.Size = New System.Drawing.Size(54, 13)
    Me.Label_Geschlecht2.TabIndex = 2
    Me.Label_Geschlecht2.Text = "Geschlecht"
    '
    'CheckBox_Male2
    '
    Me.CheckBox_Male2.AutoSize = True
    Me.CheckBox_Male2.Location = New System.Drawing.Point(365, 422)
    Me.CheckBox_Male2.Name = "CheckBox_Male2"
    Me.CheckBox_Male2.Size = New System.Drawing.Size(50, 17)
    Me.CheckBox_Male2.TabIndex = 15
    Me.CheckBox_Male2.Text = "Male"
    Me.CheckBox_Male2.UseVisualStyleBackColor = True
    '
    'CheckBox_Female2
    '
    Me.CheckBox_Female2.AutoSize = True
    Me.CheckBox_Female2.Location = New System.Drawing.Point(365, 436)
    Me.CheckBox_Female2.Name = "CheckBox_Female2"
    Me.CheckBox_Female2.Size = New System.Drawing.Size(59, 17)
    Me.CheckBox_Female2.TabIndex = 15
    Me.CheckBox_Female2.Text = "Female"
    Me.CheckBox_Female2.UseVisualStyleBackColor = True
    '
    'CheckBox_Neutrum2
    '
    Me.CheckBox_Neutrum2.AutoSize = True
    Me.CheckBox_Neutrum2.Location = New System.Drawing.Point(424, 422)
    Me.CheckBox_Neutrum2.Name = "CheckBox_Neutrum2"
    Me.CheckBox_Neutrum2.Size = New System.Drawing.Size(65, 17)
    Me.CheckBox_Neutrum2.TabIndex = 15
    Me.CheckBox_Neutrum2.Text = "Neutrum"
    Me.CheckBox_Neutrum2.UseVisualStyleBackColor = True
    '
    'CheckBox_Plural2
    '
    Me.CheckBox_Plural2.AutoSize = True
    Me.CheckBox_Plural2.Location = New System.Drawing.Point(465, 436)
    Me.CheckBox_Plural2.Name = "CheckBox_Plural2"
    Me.CheckBox_Plural2.Size = New System.Drawing.Size(53, 17)
    Me.CheckBox_Plural2.TabIndex = 15
    Me.CheckBox_Plural2.Text = "Plural"
    Me.CheckBox_Plural2.UseVisualStyleBackColor = True
    '
    'CheckBox_Singular2
    '
    Me.CheckBox_Singular2.AutoSize = True
    Me.CheckBox_Singular2.Location = New System.Drawing.Point(424, 436)
    Me.CheckBox_Singular2.Name = "CheckBox_Singular2"
    Me.CheckBox_Singular2.Size = New System.Drawing.Size(66, 17)
    Me.CheckBox_Singular2.TabIndex = 15
    Me.CheckBox_Singular2.Text = "Singular"
    Me.CheckBox_Singular2.UseVisualStyleBackColor = True
    '
    'Label_EinzahlMehrzahl2
    '
    Me.Label_EinzahlMehrzahl2.AutoSize = True
    Me.Label_EinzahlMehrzahl2.Location = New System.Drawing.Point(422, 407)
    Me.Label_EinzahlMehrzahl2.Name = "Label_EinzahlMehrzahl2"
    Me.Label_EinzahlMehrzahl2.Size = New System.Drawing.Size(90, 13)
    Me.Label_EinzahlMehrzahl2.TabIndex = 16
    Me.Label_EinzahlMehrzahl2.Text = "Einzahl / Mehrzahl"
    '
    'Label_Anmerkungen2
    '
    Me.Label_Anmerkungen2.AutoSize = True
    Me.Label_Anmerkungen2.Location = New System.Drawing.Point(13, 455)
    Me.Label_Anmerkungen2.Name = "Label_Anmerkungen2"
    Me.Label_Anmerkungen2.Size = New System.Drawing.Size(67, 13)
    Me.Label_Anmerkungen2.TabIndex = 2
    Me.Label_Anmerkungen2.Text = "Anmerkungen"
    '
    'Label_Kategorien2
    '
    Me.Label_Kategorien2.AutoSize = True
    Me.Label_Kategorien2.Location = New System.Drawing.Point(112, 407)
    Me.Label_Kategorien2.Name = "Label_Kategorien2"
    Me.Label_Kategorien2.Size = New System.Drawing.Size(51, 13)
    Me.Label_Kategorien2.TabIndex = 5
    Me.Label_Kategorien2.Text = "Kategorien"
    '
    'TextBox_Kategorien2
    '
    Me.TextBox_Kategorien2.Location = New System.Drawing.Point(8, 422)
    Me.TextBox_Kategorien2.Name = "TextBox_Kategorien2"
    Me.TextBox_Kategorien2.Size = New System.Drawing.Size(181, 20)
    Me.TextBox_Kategorien2.TabIndex = 6
    '
    'ComboBox_Typ2
    '
    Me.ComboBox_Typ2.FormattingEnabled = True
    Me.ComboBox_Typ2.Location = New System.Drawing.Point(195, 471)
    Me.ComboBox_Typ2.Name = "ComboBox_Typ2"
    Me.ComboBox_Typ2.Size = New System.Drawing.Size(163, 21)
    Me.ComboBox_Typ2.TabIndex = 28
    '
    'Label_Typ2
    '
    Me.Label_Typ2.AutoSize = True
    Me.Label_Typ2.Location = New System.Drawing.Point(198, 455)
    Me.Label_Typ2.Name = "Label_Typ2"
    Me.Label_Typ2.Size = New System.Drawing.Size(25, 13)
    Me.Label_Typ2.TabIndex = 31
    Me.Label_Typ2.Text = "Typ"
    '
    'Label_Beispiele2
    '
    Me.Label_Beispiele2.AutoSize = True
    Me.Label_Beispiele2.Location = New System.Drawing.Point(14, 376)
    Me.Label_Beispiele2.Name = "Label_Beispiele2"
    Me.Label_Beispiele2.Size = New System.Drawing.Size(53, 13)
    Me.Label_Beispiele2.TabIndex = 3
    Me.Label_Beispiele2.Text = "Beispiele"
    '
    'TextBox_Beispiele2
    '
    Me.TextBox_Beispiele2.Location = New System.Drawing.Point(92, 372)
    Me.TextBox_Beispiele2.Name = "TextBox_Beispiele2"
    Me.TextBox_Beispiele2.Size = New System.Drawing.Size(443, 20)
    Me.TextBox_Beispiele2.TabIndex = 4
    '
    'Label_Definition2
    '
    Me.Label_Definition2.AutoSize = True
    Me.Label_Definition2.Location = New System.Drawing.Point(14, 324)
    Me.Label_Definition2.Name = "Label_Definition2"
    Me.Label_Definition2.Size = New System.Drawing.Size(50, 13)
    Me.Label_Definition2.TabIndex = 2
    Me.Label_Definition2.Text = "Definition"
    '
    'TextBox_Definition2
    '
    Me.TextBox_Definition2.Location = New System.Drawing.Point(92, 320)
    Me.TextBox_Definition2.Name = "TextBox_Definition2"
    Me.TextBox_Definition2.Size = New System.Drawing.Size(443, 40)
    Me.TextBox_Definition2.TabIndex = 3
    '
    'Label_Source2
    '
    Me.Label_Source2.AutoSize = True
    Me.Label_Source2.Location = New System.Drawing.Point(196, 410)
    Me.Label_Source2.Name = "Label_Source2"
    Me.Label_Source2.Size = New System.Drawing.Size(42, 13)
    Me.Label_Source2.TabIndex = 2
    Me.Label_Source2.Text = "Source"
    '
    'Label_Context2
    '
    Me.Label_Context2.AutoSize = True
    Me.Label_Context2.Location = New System.Drawing.Point(14, 524)
    Me.Label_Context2.Name = "Label_Context2"
    Me.Label_Context2.Size = New System.Drawing.Size(44, 13)
    Me.Label_Context2.TabIndex = 2
    Me.Label_Context2.Text = "Context"
    '
    'TextBox_Context2
    '
    Me.TextBox_Context2.Location = New System.Drawing.Point(92, 521)
    Me.TextBox_Context2.Name = "TextBox_Context2"
    Me.TextBox_Context2.Size = New System.Drawing.Size(443, 20)
    Me.TextBox_Context2.TabIndex = 3
    '
    'Label_ProcessStatus2
    '
    Me.Label_ProcessStatus2.AutoSize = True
    Me.Label_ProcessStatus2.Location = New System.Drawing.Point(14, 497)
    Me.Label_ProcessStatus2.Name = "Label_ProcessStatus2"
    Me.Label_ProcessStatus2.Size = New System.Drawing.Size(75, 13)
    Me.Label_ProcessStatus2.TabIndex = 31
    Me.Label_ProcessStatus2.Text = "Process status"
    '
    'ComboBox_ProcessStatus2
    '
    Me.ComboBox_ProcessStatus2.FormattingEnabled = True
    Me.ComboBox_ProcessStatus2.Location = New System.Drawing.Point(92, 494)
    Me.ComboBox_ProcessStatus2.Name = "ComboBox_ProcessStatus2"
    Me.ComboBox_ProcessStatus2.Size = New System.Drawing.Size(443, 21)
    Me.ComboBox_ProcessStatus2.TabIndex = 32
    '
    'Label_NormativeAuthorization2
    '
    Me.Label_NormativeAuthorization2.AutoSize = True
    Me.Label_NormativeAuthorization2.Location = New System.Drawing.Point(14, 470)
    Me.Label_NormativeAuthorization2.Name = "Label_NormativeAuthorization2"
    Me.Label_NormativeAuthorization2.Size = New System.Drawing.Size(114, 13)
    Me.Label_NormativeAuthorization2.TabIndex = 31
    Me.Label_NormativeAuthorization2.Text = "Normative Authorization"
    '
    'ComboBox_NormativeAuthorization2
    '
    Me.ComboBox_NormativeAuthorization2.FormattingEnabled = True
    Me.ComboBox_NormativeAuthorization2.Location = New System.Drawing.Point(92, 466)
    Me.ComboBox_NormativeAuthorization2.Name = "ComboBox_NormativeAuthorization2"
    Me.ComboBox_NormativeAuthorization2.Size = New System.Drawing.Size(96, 21)
    Me.ComboBox_NormativeAuthorization2.TabIndex = 32
    '
    'ComboBox_Sprache2
    '
    Me.ComboBox_Sprache2.FormattingEnabled = True
    Me.ComboBox_Sprache2.Location = New System.Drawing.Point(13, 68)
    Me.ComboBox_Sprache2.Name = "ComboBox_Sprache2"
    Me.ComboBox_Sprache2.Size = New System.Drawing.Size(73, 21)
    Me.ComboBox_Sprache2.TabIndex = 1
    '
    'TextBox_Translation
    '
    Me.TextBox_Translation.Location = New System.Drawing.Point(92, 68)
    Me.TextBox_Translation.Multiline = True
    Me.TextBox_Translation.Name = "TextBox_Translation"
    Me.TextBox_Translation.Size = New System.Drawing.Size(443, 216)
    Me.TextBox_Translation.TabIndex = 36
    '
    'RichTextBox_Translation
    '
    Me.RichTextBox_Translation.Location = New System.Drawing.Point(11, 95)
    Me.RichTextBox_Translation.Name = "RichTextBox_Translation"
    Me.RichTextBox_Translation.Size = New System.Drawing.Size(521, 187)
    Me.RichTextBox_Translation.TabIndex = 2
    Me.RichTextBox_Translation.Text = ""
    '
    'CommandButton_Close
    '
    Me.CommandButton_Close.Location = New System.Drawing.Point(1328, 4)
    Me.CommandButton_Close.Name = "CommandButton_Close"
    Me.CommandButton_Close.Size = New System.Drawing.Size(68, 38)
    Me.CommandButton_Close.TabIndex = 34
    Me.CommandButton_Close.Text = "&Schliessen"
    Me.CommandButton_Close.UseVisualStyleBackColor = True
    '
    'CommandButton_NeuerBegriff
    '
    Me.CommandButton_NeuerBegriff.Location = New System.Drawing.Point(645, 3)
    Me.CommandButton_NeuerBegriff.Name = "CommandButton_NeuerBegriff"
    Me.CommandButton_NeuerBegriff.Size = New System.Drawing.Size(121, 23)
    Me.CommandButton_NeuerBegriff.TabIndex = 35
    Me.CommandButton_NeuerBegriff.Text = "Neuen Begriff eingeben"
    Me.CommandButton_NeuerBegriff.UseVisualStyleBackColor = True
    '
    'CommandButton_Delete
    '
    Me.CommandButton_Delete.Location = New System.Drawing.Point(1157, 3)
    Me.CommandButton_Delete.Name = "CommandButton_Delete"
    Me.CommandButton_Delete.Size = New System.Drawing.Size(160, 23)
    Me.CommandButton_Delete.TabIndex = 35
    Me.CommandButton_Delete.Text = "Aktiven Begriff löschen"
    Me.CommandButton_Delete.UseVisualStyleBackColor = True
    '
    'CommandButton_TakeOver
    '
    Me.CommandButton_TakeOver.Location = New System.Drawing.Point(372, 3)
    Me.CommandButton_TakeOver.Name = "CommandButton_TakeOver"
    Me.CommandButton_TakeOver.Size = New System.Drawing.Size(158, 23)
    Me.CommandButton_TakeOver.TabIndex = 35
    Me.CommandButton_TakeOver.Text = "Angaben übernehmen <<<"
    Me.CommandButton_TakeOver.UseVisualStyleBackColor = True
    '
    'CommandButton_NeueVariante
    '
    Me.CommandButton_NeueVariante.Location = New System.Drawing.Point(534, 3)
    Me.CommandButton_NeueVariante.Name = "CommandButton_NeueVariante"
    Me.CommandButton_NeueVariante.Size = New System.Drawing.Size(109, 23)
    Me.CommandButton_NeueVariante.TabIndex = 35
    Me.CommandButton_NeueVariante.Text = "Neue Variante"
    Me.CommandButton_NeueVariante.UseVisualStyleBackColor = True
    '
    'CheckBox_AutomatischSpeichern
    '
    Me.CheckBox_AutomatischSpeichern.AutoSize = True
    Me.CheckBox_AutomatischSpeichern.Location = New System.Drawing.Point(969, 2)
    Me.CheckBox_AutomatischSpeichern.Name = "CheckBox_AutomatischSpeichern"
    Me.CheckBox_AutomatischSpeichern.Size = New System.Drawing.Size(152, 17)
    Me.CheckBox_AutomatischSpeichern.TabIndex = 36
    Me.CheckBox_AutomatischSpeichern.Text = "Automatisch speichern..."
    Me.CheckBox_AutomatischSpeichern.UseVisualStyleBackColor = True
    '
    'TextBox_Kategorien
    '
    Me.TextBox_Kategorien.Location = New System.Drawing.Point(289, 577)
    Me.TextBox_Kategorien.Name = "TextBox_Kategorien"
    Me.TextBox_Kategorien.Size = New System.Drawing.Size(252, 20)
    Me.TextBox_Kategorien.TabIndex = 4
    '
    'Label_Kategorien
    '
    Me.Label_Kategorien.AutoSize = True
    Me.Label_Kategorien.Location = New System.Drawing.Point(186, 580)
    Me.Label_Kategorien.Name = "Label_Kategorien"
    Me.Label_Kategorien.Size = New System.Drawing.Size(51, 13)
    Me.Label_Kategorien.TabIndex = 3
    Me.Label_Kategorien.Text = "Kategorien"
    '
    'TextBox_Customer
    '
    Me.TextBox_Customer.Location = New System.Drawing.Point(53, 577)
    Me.TextBox_Customer.Name = "TextBox_Customer"
    Me.TextBox_Customer.Size = New System.Drawing.Size(126, 20)
    Me.TextBox_Customer.TabIndex = 4
    '
    'Label_Customer
    '
    Me.Label_Customer.AutoSize = True
    Me.Label_Customer.Location = New System.Drawing.Point(2, 580)
    Me.Label_Customer.Name = "Label_Customer"
    Me.Label_Customer.Size = New System.Drawing.Size(48, 13)
    Me.Label_Customer.TabIndex = 3
    Me.Label_Customer.Text = "Customer"
    '
    'CommandButton_SelectDatabase
    '
    Me.CommandButton_SelectDatabase.Location = New System.Drawing.Point(303, 23)
    Me.CommandButton_SelectDatabase.Name = "CommandButton_SelectDatabase"
    Me.CommandButton_SelectDatabase.Size = New System.Drawing.Size(26, 22)
    Me.CommandButton_SelectDatabase.TabIndex = 17
    Me.CommandButton_SelectDatabase.Text = "..."
    Me.CommandButton_SelectDatabase.UseVisualStyleBackColor = True
    '
    'TextBox_DateinameKurz
    '
    Me.TextBox_DateinameKurz.Location = New System.Drawing.Point(12, 24)
    Me.TextBox_DateinameKurz.Name = "TextBox_DateinameKurz"
    Me.TextBox_DateinameKurz.ReadOnly = True
    Me.TextBox_DateinameKurz.Size = New System.Drawing.Size(126, 20)
    Me.TextBox_DateinameKurz.TabIndex = 20
    '
    'Label_AktiveDatenbank
    '
    Me.Label_AktiveDatenbank.AutoSize = True
    Me.Label_AktiveDatenbank.Location = New System.Drawing.Point(10, 7)
    Me.Label_AktiveDatenbank.Name = "Label_AktiveDatenbank"
    Me.Label_AktiveDatenbank.Size = New System.Drawing.Size(91, 13)
    Me.Label_AktiveDatenbank.TabIndex = 21
    Me.Label_AktiveDatenbank.Text = "Aktive Datenbank:"
    '
    'TextBox_Dateiname
    '
    Me.TextBox_Dateiname.Location = New System.Drawing.Point(104, 4)
    Me.TextBox_Dateiname.Name = "TextBox_Dateiname"
    Me.TextBox_Dateiname.ReadOnly = True
    Me.TextBox_Dateiname.Size = New System.Drawing.Size(172, 20)
    Me.TextBox_Dateiname.TabIndex = 0
    '
    'CommandButton_Neu
    '
    Me.CommandButton_Neu.Location = New System.Drawing.Point(284, 3)
    Me.CommandButton_Neu.Name = "CommandButton_Neu"
    Me.CommandButton_Neu.Size = New System.Drawing.Size(82, 42)
    Me.CommandButton_Neu.TabIndex = 40
    Me.CommandButton_Neu.Text = "&Neu"
    Me.CommandButton_Neu.UseVisualStyleBackColor = True
    '
    'CommandButton_Options
    '
    Me.CommandButton_Options.Location = New System.Drawing.Point(1260, 32)
    Me.CommandButton_Options.Name = "CommandButton_Options"
    Me.CommandButton_Options.Size = New System.Drawing.Size(65, 21)
    Me.CommandButton_Options.TabIndex = 42
    Me.CommandButton_Options.Text = "&Optionen"
    Me.CommandButton_Options.UseVisualStyleBackColor = True
    '
    'CommandButton_MassProcessing
    '
    Me.CommandButton_MassProcessing.BackColor = System.Drawing.Color.Transparent
    Me.CommandButton_MassProcessing.Location = New System.Drawing.Point(1126, 32)
    Me.CommandButton_MassProcessing.Name = "CommandButton_MassProcessing"
    Me.CommandButton_MassProcessing.Size = New System.Drawing.Size(129, 23)
    Me.CommandButton_MassProcessing.TabIndex = 35
    Me.CommandButton_MassProcessing.Text = "Masse bearbeiten"
    Me.CommandButton_MassProcessing.UseVisualStyleBackColor = False
    '
    'TerminologyForm
    '
    Me.AccessibleName = "Editor"
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1400, 604)
    Me.Controls.Add(Me.Panel_Main)
    Me.Controls.Add(Me.TextBox_Kategorien)
    Me.Controls.Add(Me.Label_Kategorien)
    Me.Controls.Add(Me.TextBox_Customer)
    Me.Controls.Add(Me.Label_Customer)
    Me.Controls.Add(Me.CommandButton_SelectDatabase)
    Me.Controls.Add(Me.TextBox_DateinameKurz)
    Me.Controls.Add(Me.Label_AktiveDatenbank)
    Me.Controls.Add(Me.TextBox_Dateiname)
    Me.Controls.Add(Me.CheckBox_AutomatischSpeichern)
    Me.Controls.Add(Me.CommandButton_NeueVariante)
    Me.Controls.Add(Me.CommandButton_TakeOver)
    Me.Controls.Add(Me.CommandButton_MassProcessing)
    Me.Controls.Add(Me.CommandButton_Delete)
    Me.Controls.Add(Me.CommandButton_NeuerBegriff)
    Me.Controls.Add(Me.CommandButton_Close)
    Me.Controls.Add(Me.CommandButton_Neu)
    Me.Controls.Add(Me.CommandButton_Options)
    Me.Controls.Add(Me.SplitContainer2)
    Me.Name = "TerminologyForm"
    Me.Text = "Manual Data Entry / Correction"
    Me.TopMost = True
    Me.Panel_Main.ResumeLayout(False)
    Me.SplitContainer1.Panel1.ResumeLayout(False)
    Me.SplitContainer1.Panel1.PerformLayout()
    Me.SplitContainer1.Panel2.ResumeLayout(False)
    CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitContainer1.ResumeLayout(False)
    Me.Frame_Allgemein.ResumeLayout(False)
    Me.Frame_Allgemein.PerformLayout()
    Me.SplitContainer2.Panel1.ResumeLayout(False)
    Me.SplitContainer2.Panel2.ResumeLayout(False)
    CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitContainer2.ResumeLayout(False)
    Me.Panel_Details1.ResumeLayout(False)
    Me.Panel_Details1.PerformLayout()
    Me.Panel_Details2.ResumeLayout(False)
    Me.Panel_Details2.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Panel_Main As System.Windows.Forms.Panel
  Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
  Public WithEvents CommandButton_Importieren As System.Windows.Forms.Button
  Public WithEvents CommandButton_Exportieren As System.Windows.Forms.Button
  Public WithEvents CommandButton_Help As System.Windows.Forms.Button
  Public WithEvents CommandButton_ResetSize As System.Windows.Forms.Button
  Public WithEvents ListView_Liste As System.Windows.Forms.ListView
  Friend WithEvents SourceText As System.Windows.Forms.ColumnHeader
  Friend WithEvents Translation As System.Windows.Forms.ColumnHeader
  Friend WithEvents DBEntryID As System.Windows.Forms.ColumnHeader
  Friend WithEvents SelectID As System.Windows.Forms.ColumnHeader
  Public WithEvents TextBox_Filterkriterien As System.Windows.Forms.TextBox
  Public WithEvents CommandButton_Filter As System.Windows.Forms.Button
  Public WithEvents TextBox_Suche As System.Windows.Forms.TextBox
  Public WithEvents ComboBox_Sortierung As System.Windows.Forms.ComboBox
  Public WithEvents Label_Sortierung As System.Windows.Forms.Label
  Public WithEvents TextBox_Suche2 As System.Windows.Forms.TextBox
  Public WithEvents ComboBox_Sortierung2 As System.Windows.Forms.ComboBox
  Public WithEvents CommandButton_DeleteMainFilter As System.Windows.Forms.Button
  Public WithEvents CommandButton_DeleteMinifilter As System.Windows.Forms.Button
  Public WithEvents CommandButton_Anfang As System.Windows.Forms.Button
  Public WithEvents CommandButton_NachOben As System.Windows.Forms.Button
  Public WithEvents CommandButton_NachUnten As System.Windows.Forms.Button
  Public WithEvents CommandButton_Ende As System.Windows.Forms.Button
  Public WithEvents Label_Datensatznummer As System.Windows.Forms.Label
  Public WithEvents Label_ActiveDataset As System.Windows.Forms.Label
  Public WithEvents ComboBox_Operator As System.Windows.Forms.ComboBox
  Public WithEvents Label_Operator As System.Windows.Forms.Label
  Public WithEvents Frame_Allgemein As System.Windows.Forms.GroupBox
  Public WithEvents CommandButton_Bilder As System.Windows.Forms.Button
  Public WithEvents Label_Segmentinfo As System.Windows.Forms.Label
  Public WithEvents CommandButton_Segmentinfo As System.Windows.Forms.Button
  Public WithEvents TextBox_DatumLetzteVerwendung As System.Windows.Forms.TextBox
  Public WithEvents Label_DatumLetzteVerwendung As System.Windows.Forms.Label
  Public WithEvents Label_UsageCount As System.Windows.Forms.Label
  Public WithEvents TextBox_UsageCount As System.Windows.Forms.TextBox
  Public WithEvents Label_BilderMeldung As System.Windows.Forms.Label
  Public WithEvents CommandButton_Verlauf As System.Windows.Forms.Button
  Public WithEvents Label_Verlauf As System.Windows.Forms.Label
  Public WithEvents TextBox_Letzter As System.Windows.Forms.TextBox
  Public WithEvents Label_Letzter As System.Windows.Forms.Label
  Public WithEvents TextBox_DatumLetzter As System.Windows.Forms.TextBox
  Public WithEvents Label_DatumLetzter As System.Windows.Forms.Label
  Public WithEvents TextBox_DatumErster As System.Windows.Forms.TextBox
  Public WithEvents Label_DatumErster As System.Windows.Forms.Label
  Public WithEvents TextBox_Erster As System.Windows.Forms.TextBox
  Public WithEvents Label_Erster As System.Windows.Forms.Label
  Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
  Friend WithEvents Panel_Details1 As System.Windows.Forms.Panel
  Public WithEvents TextBox_Source1 As System.Windows.Forms.TextBox
  Public WithEvents TextBox_Anmerkungen1 As System.Windows.Forms.TextBox
  Public WithEvents Label_Geschlecht1 As System.Windows.Forms.Label
  Public WithEvents CheckBox_Male1 As System.Windows.Forms.CheckBox
  Public WithEvents CheckBox_Female1 As System.Windows.Forms.CheckBox
  Public WithEvents CheckBox_Neutrum1 As System.Windows.Forms.CheckBox
  Public WithEvents CheckBox_Plural1 As System.Windows.Forms.CheckBox
  Public WithEvents CheckBox_Singular1 As System.Windows.Forms.CheckBox
  Public WithEvents Label_EinzahlMehrzahl1 As System.Windows.Forms.Label
  Public WithEvents Label_Anmerkungen1 As System.Windows.Forms.Label
  Public WithEvents Label_Kategorien1 As System.Windows.Forms.Label
  Public WithEvents TextBox_Kategorien1 As System.Windows.Forms.TextBox
  Public WithEvents ComboBox_Typ1 As System.Windows.Forms.ComboBox
  Public WithEvents Label_Typ1 As System.Windows.Forms.Label
  Public WithEvents TextBox_Beispiele1 As System.Windows.Forms.TextBox
  Public WithEvents Label_Beispiele1 As System.Windows.Forms.Label
  Public WithEvents Label_Definition1 As System.Windows.Forms.Label
  Public WithEvents TextBox_Definition1 As System.Windows.Forms.TextBox
  Public WithEvents Label_Source1 As System.Windows.Forms.Label
  Public WithEvents Label_Context1 As System.Windows.Forms.Label
  Public WithEvents TextBox_Context1 As System.Windows.Forms.TextBox
  Public WithEvents Label_ProcessStatus1 As System.Windows.Forms.Label
  Public WithEvents ComboBox_ProcessStatus1 As System.Windows.Forms.ComboBox
  Public WithEvents Label_NormativeAuthorization1 As System.Windows.Forms.Label
  Public WithEvents ComboBox_NormativeAuthorization1 As System.Windows.Forms.ComboBox
  Public WithEvents Label_Begriff As System.Windows.Forms.Label
  Public WithEvents ComboBox_Sprache1 As System.Windows.Forms.ComboBox
  Public WithEvents TextBox_Ausgangstext As System.Windows.Forms.TextBox
  Friend WithEvents RichTextBox_Source As System.Windows.Forms.RichTextBox
  Public WithEvents Label_Translation As System.Windows.Forms.Label
  Friend WithEvents Panel_Details2 As System.Windows.Forms.Panel
  Public WithEvents TextBox_Source2 As System.Windows.Forms.TextBox
  Public WithEvents TextBox_Anmerkungen2 As System.Windows.Forms.TextBox
  Public WithEvents Label_Geschlecht2 As System.Windows.Forms.Label
  Public WithEvents CheckBox_Male2 As System.Windows.Forms.CheckBox
  Public WithEvents CheckBox_Female2 As System.Windows.Forms.CheckBox
  Public WithEvents CheckBox_Neutrum2 As System.Windows.Forms.CheckBox
  Public WithEvents CheckBox_Plural2 As System.Windows.Forms.CheckBox
  Public WithEvents CheckBox_Singular2 As System.Windows.Forms.CheckBox
  Public WithEvents Label_EinzahlMehrzahl2 As System.Windows.Forms.Label
  Public WithEvents Label_Anmerkungen2 As System.Windows.Forms.Label
  Public WithEvents Label_Kategorien2 As System.Windows.Forms.Label
  Public WithEvents TextBox_Kategorien2 As System.Windows.Forms.TextBox
  Public WithEvents ComboBox_Typ2 As System.Windows.Forms.ComboBox
  Public WithEvents Label_Typ2 As System.Windows.Forms.Label
  Public WithEvents Label_Beispiele2 As System.Windows.Forms.Label
  Public WithEvents TextBox_Beispiele2 As System.Windows.Forms.TextBox
  Public WithEvents Label_Definition2 As System.Windows.Forms.Label
  Public WithEvents TextBox_Definition2 As System.Windows.Forms.TextBox
  Public WithEvents Label_Source2 As System.Windows.Forms.Label
  Public WithEvents Label_Context2 As System.Windows.Forms.Label
  Public WithEvents TextBox_Context2 As System.Windows.Forms.TextBox
  Public WithEvents Label_ProcessStatus2 As System.Windows.Forms.Label
  Public WithEvents ComboBox_ProcessStatus2 As System.Windows.Forms.ComboBox
  Public WithEvents Label_NormativeAuthorization2 As System.Windows.Forms.Label
  Public WithEvents ComboBox_NormativeAuthorization2 As System.Windows.Forms.ComboBox
  Public WithEvents ComboBox_Sprache2 As System.Windows.Forms.ComboBox
  Public WithEvents TextBox_Translation As System.Windows.Forms.TextBox
  Friend WithEvents RichTextBox_Translation As System.Windows.Forms.RichTextBox
  Public WithEvents CommandButton_Close As System.Windows.Forms.Button
  Public WithEvents CommandButton_NeuerBegriff As System.Windows.Forms.Button
  Public WithEvents CommandButton_Delete As System.Windows.Forms.Button
  Public WithEvents CommandButton_TakeOver As System.Windows.Forms.Button
  Public WithEvents CommandButton_NeueVariante As System.Windows.Forms.Button
  Public WithEvents CheckBox_AutomatischSpeichern As System.Windows.Forms.CheckBox
  Public WithEvents TextBox_Kategorien As System.Windows.Forms.TextBox
  Public WithEvents Label_Kategorien As System.Windows.Forms.Label
  Public WithEvents TextBox_Customer As System.Windows.Forms.TextBox
  Public WithEvents Label_Customer As System.Windows.Forms.Label
  Public WithEvents CommandButton_SelectDatabase As System.Windows.Forms.Button
  Public WithEvents TextBox_DateinameKurz As System.Windows.Forms.TextBox
  Public WithEvents Label_AktiveDatenbank As System.Windows.Forms.Label
  Public WithEvents TextBox_Dateiname As System.Windows.Forms.TextBox
  Public WithEvents CommandButton_Neu As System.Windows.Forms.Button
  Public WithEvents CommandButton_Options As System.Windows.Forms.Button
  Public WithEvents CommandButton_MassProcessing As System.Windows.Forms.Button
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
