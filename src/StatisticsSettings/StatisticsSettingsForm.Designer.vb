Namespace StatisticsSettings
	<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
	Partial Class StatisticsSettingsForm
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
			Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StatisticsSettingsForm))
			Me.CommandButton_OK = New System.Windows.Forms.Button
			Me.CommandButton_Cancel = New System.Windows.Forms.Button
			Me.ComboBox_DocLang = New System.Windows.Forms.ComboBox
			Me.Label_DokumentSprache = New System.Windows.Forms.Label
			Me.Label_TypDokumentstatistik = New System.Windows.Forms.Label
			Me.ComboBox_DocAreaSave = New System.Windows.Forms.ComboBox
			Me.Frame_DocStats = New System.Windows.Forms.GroupBox
			Me.CheckBox_Overview1 = New System.Windows.Forms.CheckBox
			Me.CheckBox_TranslatorStatSave = New System.Windows.Forms.CheckBox
			Me.CheckBox_Overview1Words = New System.Windows.Forms.CheckBox
			Me.CheckBox_TimeStatSave = New System.Windows.Forms.CheckBox
			Me.CheckBox_TranslatorStatWords = New System.Windows.Forms.CheckBox
			Me.CheckBox_TranslatorStatTime = New System.Windows.Forms.CheckBox
			Me.ComboBox_Dokument = New System.Windows.Forms.ComboBox
			Me.Label_Dokument = New System.Windows.Forms.Label
			Me.CheckBox_CostTypeSaveOn = New System.Windows.Forms.CheckBox
			Me.ComboBox_CalcTypeSave = New System.Windows.Forms.ComboBox
			Me.Label_TypKosten = New System.Windows.Forms.Label
			Me.CheckBox_Overview1Segs = New System.Windows.Forms.CheckBox
			Me.CommandButton_Help = New System.Windows.Forms.Button
			Me.Frame_Unit1 = New System.Windows.Forms.GroupBox
			Me.OptionButton_PerWordSave = New System.Windows.Forms.RadioButton
			Me.OptionButton_PerCharSave = New System.Windows.Forms.RadioButton
			Me.Frame_PartOfText1 = New System.Windows.Forms.GroupBox
			Me.OptionButton_SourceSave = New System.Windows.Forms.RadioButton
			Me.OptionButton_TransSave = New System.Windows.Forms.RadioButton
			Me.CheckBox_Overview1Chars = New System.Windows.Forms.CheckBox
			Me.CheckBox_Overview1Trans = New System.Windows.Forms.CheckBox
			Me.CheckBox_Overview1Source = New System.Windows.Forms.CheckBox
			Me.Frame_TranslatorStats = New System.Windows.Forms.GroupBox
			Me.Frame_CostTime = New System.Windows.Forms.GroupBox
			Me.CheckBox_Overview2 = New System.Windows.Forms.CheckBox
			Me.CheckBox_Overview1ChangeData = New System.Windows.Forms.CheckBox
			Me.CheckBox_Overview2Source = New System.Windows.Forms.CheckBox
			Me.CheckBox_Overview2Translation = New System.Windows.Forms.CheckBox
			Me.CommandButton_DefaultSettings = New System.Windows.Forms.Button
			Me.CommandButton_LoadSettings = New System.Windows.Forms.Button
			Me.CommandButton_SaveSettings = New System.Windows.Forms.Button
			Me.CommandButton_SaveAsDefault = New System.Windows.Forms.Button
			Me.CheckBox_TRADOSStyle = New System.Windows.Forms.CheckBox
			Me.CheckBox_TranslatorStatDoc = New System.Windows.Forms.CheckBox
			Me.CheckBox_TranslatorStatCost = New System.Windows.Forms.CheckBox
			Me.Label_TranslatorStatType = New System.Windows.Forms.Label
			Me.ComboBox_TranslatorStatType = New System.Windows.Forms.ComboBox
			Me.ComboBox_TRADOSViewMode = New System.Windows.Forms.ComboBox
			Me.OptionButton_PerLineSave = New System.Windows.Forms.RadioButton
			Me.Frame_DocStats.SuspendLayout()
			Me.Frame_Unit1.SuspendLayout()
			Me.Frame_PartOfText1.SuspendLayout()
			Me.Frame_TranslatorStats.SuspendLayout()
			Me.Frame_CostTime.SuspendLayout()
			Me.SuspendLayout()
			' 
			' CommandButton_OK
			' 
			Me.CommandButton_OK.Location = New System.Drawing.Point(208, 578)
			Me.CommandButton_OK.DialogResult = System.Windows.Forms.DialogResult.OK
			Me.CommandButton_OK.Name = "CommandButton_OK"
			Me.CommandButton_OK.Size = New System.Drawing.Size(90, 23)
			Me.CommandButton_OK.TabIndex = 99
			Me.CommandButton_OK.Text = "OK"
			' 
			' CommandButton_Cancel
			' 
			Me.CommandButton_Cancel.Location = New System.Drawing.Point(304, 578)
			Me.CommandButton_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
			Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
			Me.CommandButton_Cancel.Size = New System.Drawing.Size(90, 23)
			Me.CommandButton_Cancel.TabIndex = 100
			Me.CommandButton_Cancel.Text = "Abbrechen"
			' 
			' ComboBox_DocLang
			' 
			Me.ComboBox_DocLang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
			Me.ComboBox_DocLang.Location = New System.Drawing.Point(458, 12)
			Me.ComboBox_DocLang.Name = "ComboBox_DocLang"
			Me.ComboBox_DocLang.Size = New System.Drawing.Size(150, 21)
			Me.ComboBox_DocLang.TabIndex = 23
			' 
			' Label_DokumentSprache
			' 
			Me.Label_DokumentSprache.AutoSize = True
			Me.Label_DokumentSprache.Location = New System.Drawing.Point(358, 12)
			Me.Label_DokumentSprache.Name = "Label_DokumentSprache"
			Me.Label_DokumentSprache.Size = New System.Drawing.Size(90, 13)
			Me.Label_DokumentSprache.TabIndex = 22
			Me.Label_DokumentSprache.Text = "Dokumentsprache"
			' 
			' Label_TypDokumentstatistik
			' 
			Me.Label_TypDokumentstatistik.AutoSize = True
			Me.Label_TypDokumentstatistik.Location = New System.Drawing.Point(10, 12)
			Me.Label_TypDokumentstatistik.Name = "Label_TypDokumentstatistik"
			Me.Label_TypDokumentstatistik.Size = New System.Drawing.Size(128, 13)
			Me.Label_TypDokumentstatistik.TabIndex = 21
			Me.Label_TypDokumentstatistik.Text = "Art der Dokumentstatistik" & ControlChars.CrLf
			' 
			' ComboBox_DocAreaSave
			' 
			Me.ComboBox_DocAreaSave.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
			Me.ComboBox_DocAreaSave.Items.AddRange(New Object() {"Dokument komplett", "nur Textbereich", "alles ohne Fußnoten", "alles ohne Fußnoten und Kopf/Fußzeile", "alles ohne Tabellen"})
			Me.ComboBox_DocAreaSave.Location = New System.Drawing.Point(10, 28)
			Me.ComboBox_DocAreaSave.Name = "ComboBox_DocAreaSave"
			Me.ComboBox_DocAreaSave.Size = New System.Drawing.Size(178, 21)
			Me.ComboBox_DocAreaSave.TabIndex = 20
			' 
			' Frame_DocStats
			' 
			Me.Frame_DocStats.Controls.Add(Me.CheckBox_Overview1)
			Me.Frame_DocStats.Controls.Add(Me.CheckBox_TranslatorStatSave)
			Me.Frame_DocStats.Controls.Add(Me.CheckBox_Overview1Words)
			Me.Frame_DocStats.Controls.Add(Me.CheckBox_TimeStatSave)
			Me.Frame_DocStats.Controls.Add(Me.CheckBox_TranslatorStatWords)
			Me.Frame_DocStats.Controls.Add(Me.CheckBox_TranslatorStatTime)
			Me.Frame_DocStats.Controls.Add(Me.ComboBox_Dokument)
			Me.Frame_DocStats.Controls.Add(Me.Label_Dokument)
			Me.Frame_DocStats.Controls.Add(Me.CheckBox_CostTypeSaveOn)
			Me.Frame_DocStats.Controls.Add(Me.ComboBox_CalcTypeSave)
			Me.Frame_DocStats.Controls.Add(Me.Label_TypKosten)
			Me.Frame_DocStats.Controls.Add(Me.CheckBox_Overview1Segs)
			Me.Frame_DocStats.Controls.Add(Me.CommandButton_Help)
			Me.Frame_DocStats.Location = New System.Drawing.Point(8, 412)
			Me.Frame_DocStats.Name = "Frame_DocStats"
			Me.Frame_DocStats.Size = New System.Drawing.Size(392, 158)
			Me.Frame_DocStats.TabIndex = 18
			Me.Frame_DocStats.TabStop = False
			Me.Frame_DocStats.Text = "Dokumentstatistik"
			' 
			' CheckBox_Overview1
			' 
			Me.CheckBox_Overview1.Checked = True
			Me.CheckBox_Overview1.CheckState = System.Windows.Forms.CheckState.Checked
			Me.CheckBox_Overview1.Location = New System.Drawing.Point(8, 56)
			Me.CheckBox_Overview1.Name = "CheckBox_Overview1"
			Me.CheckBox_Overview1.Size = New System.Drawing.Size(128, 16)
			Me.CheckBox_Overview1.TabIndex = 43
			Me.CheckBox_Overview1.Text = "Übersicht 1"
			' 
			' CheckBox_TranslatorStatSave
			' 
			Me.CheckBox_TranslatorStatSave.Location = New System.Drawing.Point(8, 114)
			Me.CheckBox_TranslatorStatSave.Name = "CheckBox_TranslatorStatSave"
			Me.CheckBox_TranslatorStatSave.Size = New System.Drawing.Size(128, 16)
			Me.CheckBox_TranslatorStatSave.TabIndex = 34
			Me.CheckBox_TranslatorStatSave.Text = "neue Sätzeanzahl"
			' 
			' CheckBox_Overview1Words
			' 
			Me.CheckBox_Overview1Words.Checked = True
			Me.CheckBox_Overview1Words.CheckState = System.Windows.Forms.CheckState.Checked
			Me.CheckBox_Overview1Words.Enabled = False
			Me.CheckBox_Overview1Words.Location = New System.Drawing.Point(90, 74)
			Me.CheckBox_Overview1Words.Name = "CheckBox_Overview1Words"
			Me.CheckBox_Overview1Words.Size = New System.Drawing.Size(60, 16)
			Me.CheckBox_Overview1Words.TabIndex = 42
			Me.CheckBox_Overview1Words.Text = "Wörter"
			' 
			' CheckBox_TimeStatSave
			' 
			Me.CheckBox_TimeStatSave.Location = New System.Drawing.Point(226, 94)
			Me.CheckBox_TimeStatSave.Name = "CheckBox_TimeStatSave"
			Me.CheckBox_TimeStatSave.Size = New System.Drawing.Size(126, 16)
			Me.CheckBox_TimeStatSave.TabIndex = 31
			Me.CheckBox_TimeStatSave.Text = "neuer Zeitstand"
			' 
			' CheckBox_TranslatorStatWords
			' 
			Me.CheckBox_TranslatorStatWords.Checked = True
			Me.CheckBox_TranslatorStatWords.CheckState = System.Windows.Forms.CheckState.Checked
			Me.CheckBox_TranslatorStatWords.Enabled = False
			Me.CheckBox_TranslatorStatWords.Location = New System.Drawing.Point(90, 134)
			Me.CheckBox_TranslatorStatWords.Name = "CheckBox_TranslatorStatWords"
			Me.CheckBox_TranslatorStatWords.Size = New System.Drawing.Size(50, 16)
			Me.CheckBox_TranslatorStatWords.TabIndex = 7
			Me.CheckBox_TranslatorStatWords.Tag = "CostTypeSaveWords"
			Me.CheckBox_TranslatorStatWords.Text = "Wörter"
			' 
			' CheckBox_TranslatorStatTime
			' 
			Me.CheckBox_TranslatorStatTime.Checked = True
			Me.CheckBox_TranslatorStatTime.CheckState = System.Windows.Forms.CheckState.Checked
			Me.CheckBox_TranslatorStatTime.Enabled = False
			Me.CheckBox_TranslatorStatTime.Location = New System.Drawing.Point(152, 134)
			Me.CheckBox_TranslatorStatTime.Name = "CheckBox_TranslatorStatTime"
			Me.CheckBox_TranslatorStatTime.Size = New System.Drawing.Size(62, 16)
			Me.CheckBox_TranslatorStatTime.TabIndex = 8
			Me.CheckBox_TranslatorStatTime.Tag = "CostTypeSaveTime"
			Me.CheckBox_TranslatorStatTime.Text = "Dauer"
			' 
			' ComboBox_Dokument
			' 
			Me.ComboBox_Dokument.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
			Me.ComboBox_Dokument.Items.AddRange(New Object() {"Dokument komplett", "nur Textbereich", "alles ohne Fußnoten", "alles ohne Fußnoten und Kopf/Fußzeile", "alles ohne Tabellen"})
			Me.ComboBox_Dokument.Location = New System.Drawing.Point(90, 28)
			Me.ComboBox_Dokument.Name = "ComboBox_Dokument"
			Me.ComboBox_Dokument.Size = New System.Drawing.Size(178, 21)
			Me.ComboBox_Dokument.TabIndex = 1
			' 
			' Label_Dokument
			' 
			Me.Label_Dokument.AutoSize = True
			Me.Label_Dokument.Location = New System.Drawing.Point(8, 32)
			Me.Label_Dokument.Name = "Label_Dokument"
			Me.Label_Dokument.Size = New System.Drawing.Size(61, 13)
			Me.Label_Dokument.TabIndex = 0
			Me.Label_Dokument.Text = "Dokument:"
			' 
			' CheckBox_CostTypeSaveOn
			' 
			Me.CheckBox_CostTypeSaveOn.Checked = True
			Me.CheckBox_CostTypeSaveOn.CheckState = System.Windows.Forms.CheckState.Checked
			Me.CheckBox_CostTypeSaveOn.Location = New System.Drawing.Point(8, 134)
			Me.CheckBox_CostTypeSaveOn.Name = "CheckBox_CostTypeSaveOn"
			Me.CheckBox_CostTypeSaveOn.Size = New System.Drawing.Size(78, 16)
			Me.CheckBox_CostTypeSaveOn.TabIndex = 6
			Me.CheckBox_CostTypeSaveOn.Tag = "CostTypeSave"
			Me.CheckBox_CostTypeSaveOn.Text = "Kosten:"
			' 
			' ComboBox_CalcTypeSave
			' 
			Me.ComboBox_CalcTypeSave.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
			Me.ComboBox_CalcTypeSave.Items.AddRange(New Object() {"bei aktueller Kalkulationsart", "nur einfache Sätze", "einfache und Match-Sätze", "einfache, Match- und 100%-Sätze", "Sätze bis und mit ab"})
			Me.ComboBox_CalcTypeSave.Location = New System.Drawing.Point(226, 28)
			Me.ComboBox_CalcTypeSave.Name = "ComboBox_CalcTypeSave"
			Me.ComboBox_CalcTypeSave.Size = New System.Drawing.Size(160, 21)
			Me.ComboBox_CalcTypeSave.TabIndex = 2
			' 
			' Label_TypKosten
			' 
			Me.Label_TypKosten.AutoSize = True
			Me.Label_TypKosten.Location = New System.Drawing.Point(274, 12)
			Me.Label_TypKosten.Name = "Label_TypKosten"
			Me.Label_TypKosten.Size = New System.Drawing.Size(94, 13)
			Me.Label_TypKosten.TabIndex = 2
			Me.Label_TypKosten.Text = "Kostenart"
			' 
			' CheckBox_Overview1Segs
			' 
			Me.CheckBox_Overview1Segs.Checked = True
			Me.CheckBox_Overview1Segs.CheckState = System.Windows.Forms.CheckState.Checked
			Me.CheckBox_Overview1Segs.Enabled = False
			Me.CheckBox_Overview1Segs.Location = New System.Drawing.Point(354, 114)
			Me.CheckBox_Overview1Segs.Name = "CheckBox_Overview1Segs"
			Me.CheckBox_Overview1Segs.Size = New System.Drawing.Size(32, 16)
			Me.CheckBox_Overview1Segs.TabIndex = 81
			Me.CheckBox_Overview1Segs.Text = "Sätze"
			' 
			' CommandButton_Help
			' 
			Me.CommandButton_Help.DialogResult = System.Windows.Forms.DialogResult.Cancel
			Me.CommandButton_Help.Location = New System.Drawing.Point(500, 18)
			Me.CommandButton_Help.Name = "CommandButton_Help"
			Me.CommandButton_Help.Size = New System.Drawing.Size(84, 22)
			Me.CommandButton_Help.TabIndex = 12
			Me.CommandButton_Help.Text = "Hilfe"
			Me.CommandButton_Help.Visible = False
			' 
			' Frame_Unit1
			' 
			Me.Frame_Unit1.Controls.Add(Me.OptionButton_PerWordSave)
			Me.Frame_Unit1.Controls.Add(Me.OptionButton_PerCharSave)
			Me.Frame_Unit1.Location = New System.Drawing.Point(190, 104)
			Me.Frame_Unit1.Name = "Frame_Unit1"
			Me.Frame_Unit1.Size = New System.Drawing.Size(104, 68)
			Me.Frame_Unit1.TabIndex = 4
			Me.Frame_Unit1.TabStop = False
			Me.Frame_Unit1.Text = "Einheit"
			' 
			' OptionButton_PerWordSave
			' 
			Me.OptionButton_PerWordSave.Checked = True
			Me.OptionButton_PerWordSave.Location = New System.Drawing.Point(10, 20)
			Me.OptionButton_PerWordSave.Name = "OptionButton_PerWordSave"
			Me.OptionButton_PerWordSave.Size = New System.Drawing.Size(64, 16)
			Me.OptionButton_PerWordSave.TabIndex = 0
			Me.OptionButton_PerWordSave.TabStop = True
			Me.OptionButton_PerWordSave.Text = "je Wort"
			' 
			' OptionButton_PerCharSave
			' 
			Me.OptionButton_PerCharSave.Location = New System.Drawing.Point(10, 44)
			Me.OptionButton_PerCharSave.Name = "OptionButton_PerCharSave"
			Me.OptionButton_PerCharSave.Size = New System.Drawing.Size(90, 16)
			Me.OptionButton_PerCharSave.TabIndex = 1
			Me.OptionButton_PerCharSave.Tag = "Chars"
			Me.OptionButton_PerCharSave.Text = "je Zeichen"
			' 
			' Frame_PartOfText1
			' 
			Me.Frame_PartOfText1.Controls.Add(Me.OptionButton_SourceSave)
			Me.Frame_PartOfText1.Controls.Add(Me.OptionButton_TransSave)
			Me.Frame_PartOfText1.Location = New System.Drawing.Point(14, 108)
			Me.Frame_PartOfText1.Name = "Frame_PartOfText1"
			Me.Frame_PartOfText1.Size = New System.Drawing.Size(160, 60)
			Me.Frame_PartOfText1.TabIndex = 3
			Me.Frame_PartOfText1.TabStop = False
			Me.Frame_PartOfText1.Text = "Quell-/ Zieltext"
			' 
			' OptionButton_SourceSave
			' 
			Me.OptionButton_SourceSave.Checked = True
			Me.OptionButton_SourceSave.Location = New System.Drawing.Point(10, 20)
			Me.OptionButton_SourceSave.Name = "OptionButton_SourceSave"
			Me.OptionButton_SourceSave.Size = New System.Drawing.Size(80, 16)
			Me.OptionButton_SourceSave.TabIndex = 0
			Me.OptionButton_SourceSave.TabStop = True
			Me.OptionButton_SourceSave.Text = "Quelltext"
			' 
			' OptionButton_TransSave
			' 
			Me.OptionButton_TransSave.Location = New System.Drawing.Point(10, 38)
			Me.OptionButton_TransSave.Name = "OptionButton_TransSave"
			Me.OptionButton_TransSave.Size = New System.Drawing.Size(118, 16)
			Me.OptionButton_TransSave.TabIndex = 1
			Me.OptionButton_TransSave.Tag = "Target Text"
			Me.OptionButton_TransSave.Text = "vorgeschlagener ZT"
			' 
			' CheckBox_Overview1Chars
			' 
			Me.CheckBox_Overview1Chars.Checked = True
			Me.CheckBox_Overview1Chars.CheckState = System.Windows.Forms.CheckState.Checked
			Me.CheckBox_Overview1Chars.Enabled = False
			Me.CheckBox_Overview1Chars.Location = New System.Drawing.Point(152, 94)
			Me.CheckBox_Overview1Chars.Name = "CheckBox_Overview1Chars"
			Me.CheckBox_Overview1Chars.Size = New System.Drawing.Size(72, 16)
			Me.CheckBox_Overview1Chars.TabIndex = 41
			Me.CheckBox_Overview1Chars.Text = "Zeichen"
			' 
			' CheckBox_Overview1Trans
			' 
			Me.CheckBox_Overview1Trans.Location = New System.Drawing.Point(74, 94)
			Me.CheckBox_Overview1Trans.Name = "CheckBox_Overview1Trans"
			Me.CheckBox_Overview1Trans.Size = New System.Drawing.Size(74, 16)
			Me.CheckBox_Overview1Trans.TabIndex = 40
			Me.CheckBox_Overview1Trans.Tag = "Overview1Trans"
			Me.CheckBox_Overview1Trans.Text = "Zieltext"
			' 
			' CheckBox_Overview1Source
			' 
			Me.CheckBox_Overview1Source.Location = New System.Drawing.Point(74, 56)
			Me.CheckBox_Overview1Source.Name = "CheckBox_Overview1Source"
			Me.CheckBox_Overview1Source.Size = New System.Drawing.Size(70, 16)
			Me.CheckBox_Overview1Source.TabIndex = 40
			Me.CheckBox_Overview1Source.Tag = "Overview1Source"
			Me.CheckBox_Overview1Source.Text = "Quelltext"
			' 
			' Frame_TranslatorStats
			' 
			Me.Frame_TranslatorStats.Controls.Add(Me.CheckBox_TRADOSStyle)
			Me.Frame_TranslatorStats.Controls.Add(Me.CheckBox_TranslatorStatDoc)
			Me.Frame_TranslatorStats.Controls.Add(Me.CheckBox_TranslatorStatCost)
			Me.Frame_TranslatorStats.Controls.Add(Me.Label_TranslatorStatType)
			Me.Frame_TranslatorStats.Controls.Add(Me.ComboBox_TranslatorStatType)
			Me.Frame_TranslatorStats.Controls.Add(Me.ComboBox_TRADOSViewMode)
			Me.Frame_TranslatorStats.Location = New System.Drawing.Point(8, 242)
			Me.Frame_TranslatorStats.Name = "Frame_TranslatorStats"
			Me.Frame_TranslatorStats.Size = New System.Drawing.Size(392, 162)
			Me.Frame_TranslatorStats.TabIndex = 17
			Me.Frame_TranslatorStats.TabStop = False
			Me.Frame_TranslatorStats.Text = "Übersetzerstatistik"
			' 
			' Frame_CostTime
			' 
			Me.Frame_CostTime.Controls.Add(Me.CheckBox_Overview2)
			Me.Frame_CostTime.Controls.Add(Me.CheckBox_Overview1ChangeData)
			Me.Frame_CostTime.Controls.Add(Me.CheckBox_Overview2Source)
			Me.Frame_CostTime.Controls.Add(Me.CheckBox_Overview2Translation)
			Me.Frame_CostTime.Controls.Add(Me.CheckBox_Overview1Segs)
			Me.Frame_CostTime.Controls.Add(Me.Frame_Unit1)
			Me.Frame_CostTime.Controls.Add(Me.Frame_PartOfText1)
			Me.Frame_CostTime.Controls.Add(Me.CheckBox_Overview1Chars)
			Me.Frame_CostTime.Controls.Add(Me.CheckBox_Overview1Trans)
			Me.Frame_CostTime.Controls.Add(Me.CheckBox_Overview1Source)
			Me.Frame_CostTime.Location = New System.Drawing.Point(7, 54)
			Me.Frame_CostTime.Name = "Frame_CostTime"
			Me.Frame_CostTime.Size = New System.Drawing.Size(394, 180)
			Me.Frame_CostTime.TabIndex = 16
			Me.Frame_CostTime.TabStop = False
			Me.Frame_CostTime.Text = "Kosten/Zeiten"
			' 
			' CheckBox_Overview2
			' 
			Me.CheckBox_Overview2.Location = New System.Drawing.Point(350, 16)
			Me.CheckBox_Overview2.Name = "CheckBox_Overview2"
			Me.CheckBox_Overview2.Size = New System.Drawing.Size(24, 20)
			Me.CheckBox_Overview2.TabIndex = 50
			Me.CheckBox_Overview2.Tag = "Overview2"
			Me.CheckBox_Overview2.Text = "2"
			' 
			' CheckBox_Overview1ChangeData
			' 
			Me.CheckBox_Overview1ChangeData.Location = New System.Drawing.Point(280, 16)
			Me.CheckBox_Overview1ChangeData.Name = "CheckBox_Overview1ChangeData"
			Me.CheckBox_Overview1ChangeData.Size = New System.Drawing.Size(18, 18)
			Me.CheckBox_Overview1ChangeData.TabIndex = 48
			Me.CheckBox_Overview1ChangeData.Tag = "Overview1ChangeData"
			Me.CheckBox_Overview1ChangeData.Text = "+"
			' 
			' CheckBox_Overview2Source
			' 
			Me.CheckBox_Overview2Source.Location = New System.Drawing.Point(248, 36)
			Me.CheckBox_Overview2Source.Name = "CheckBox_Overview2Source"
			Me.CheckBox_Overview2Source.Size = New System.Drawing.Size(64, 16)
			Me.CheckBox_Overview2Source.TabIndex = 49
			Me.CheckBox_Overview2Source.Tag = "Überschrift 2 und Quelltext"
			Me.CheckBox_Overview2Source.Text = "Quelltext"
			' 
			' CheckBox_Overview2Translation
			' 
			Me.CheckBox_Overview2Translation.Location = New System.Drawing.Point(312, 36)
			Me.CheckBox_Overview2Translation.Name = "CheckBox_Overview2Translation"
			Me.CheckBox_Overview2Translation.Size = New System.Drawing.Size(70, 16)
			Me.CheckBox_Overview2Translation.TabIndex = 51
			Me.CheckBox_Overview2Translation.Tag = "Überschrift 2 und Zieltext"
			Me.CheckBox_Overview2Translation.Text = "Zieltext"
			' 
			' CommandButton_DefaultSettings
			' 
			Me.CommandButton_DefaultSettings.Location = New System.Drawing.Point(14, 9)
			Me.CommandButton_DefaultSettings.Name = "CommandButton_DefaultSettings"
			Me.CommandButton_DefaultSettings.Size = New System.Drawing.Size(96, 23)
			Me.CommandButton_DefaultSettings.TabIndex = 85
			Me.CommandButton_DefaultSettings.Text = "Standard"
			' 
			' CommandButton_LoadSettings
			' 
			Me.CommandButton_LoadSettings.Location = New System.Drawing.Point(110, 9)
			Me.CommandButton_LoadSettings.Name = "CommandButton_LoadSettings"
			Me.CommandButton_LoadSettings.Size = New System.Drawing.Size(96, 23)
			Me.CommandButton_LoadSettings.TabIndex = 88
			Me.CommandButton_LoadSettings.Text = "aus Datei laden"
			' 
			' CommandButton_SaveSettings
			' 
			Me.CommandButton_SaveSettings.Location = New System.Drawing.Point(206, 9)
			Me.CommandButton_SaveSettings.Name = "CommandButton_SaveSettings"
			Me.CommandButton_SaveSettings.Size = New System.Drawing.Size(98, 23)
			Me.CommandButton_SaveSettings.TabIndex = 90
			Me.CommandButton_SaveSettings.Text = "in Datei sichern"
			' 
			' CommandButton_SaveAsDefault
			' 
			Me.CommandButton_SaveAsDefault.Location = New System.Drawing.Point(304, 9)
			Me.CommandButton_SaveAsDefault.Name = "CommandButton_SaveAsDefault"
			Me.CommandButton_SaveAsDefault.Size = New System.Drawing.Size(98, 23)
			Me.CommandButton_SaveAsDefault.TabIndex = 91
			Me.CommandButton_SaveAsDefault.Text = "als Standard"
			' 
			' CheckBox_TRADOSStyle
			' 
			Me.CheckBox_TRADOSStyle.Checked = True
			Me.CheckBox_TRADOSStyle.CheckState = System.Windows.Forms.CheckState.Checked
			Me.CheckBox_TRADOSStyle.Location = New System.Drawing.Point(14, 62)
			Me.CheckBox_TRADOSStyle.Name = "CheckBox_TRADOSStyle"
			Me.CheckBox_TRADOSStyle.Size = New System.Drawing.Size(358, 16)
			Me.CheckBox_TRADOSStyle.TabIndex = 14
			Me.CheckBox_TRADOSStyle.Tag = "TRADOSStyle"
			Me.CheckBox_TRADOSStyle.Text = "im TRADOS-Format"
			' 
			' CheckBox_TranslatorStatDoc
			' 
			Me.CheckBox_TranslatorStatDoc.Location = New System.Drawing.Point(6, 38)
			Me.CheckBox_TranslatorStatDoc.Name = "CheckBox_TranslatorStatDoc"
			Me.CheckBox_TranslatorStatDoc.Size = New System.Drawing.Size(360, 16)
			Me.CheckBox_TranslatorStatDoc.TabIndex = 2
			Me.CheckBox_TranslatorStatDoc.Tag = "TranslatorStatDoc"
			Me.CheckBox_TranslatorStatDoc.Text = "in ein Übersetzungsdokument"
			' 
			' CheckBox_TranslatorStatCost
			' 
			Me.CheckBox_TranslatorStatCost.Location = New System.Drawing.Point(14, 16)
			Me.CheckBox_TranslatorStatCost.Name = "CheckBox_TranslatorStatCost"
			Me.CheckBox_TranslatorStatCost.Size = New System.Drawing.Size(150, 16)
			Me.CheckBox_TranslatorStatCost.TabIndex = 0
			Me.CheckBox_TranslatorStatCost.Tag = "TranslatorStatCost"
			Me.CheckBox_TranslatorStatCost.Text = "Kosten"
			' 
			' Label_TranslatorStatType
			' 
			Me.Label_TranslatorStatType.AutoSize = True
			Me.Label_TranslatorStatType.Location = New System.Drawing.Point(14, 42)
			Me.Label_TranslatorStatType.Name = "Label_TranslatorStatType"
			Me.Label_TranslatorStatType.Size = New System.Drawing.Size(81, 13)
			Me.Label_TranslatorStatType.TabIndex = 2
			Me.Label_TranslatorStatType.Text = "Statistik Typ"
			' 
			' ComboBox_TranslatorStatType
			' 
			Me.ComboBox_TranslatorStatType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
			Me.ComboBox_TranslatorStatType.Location = New System.Drawing.Point(104, 38)
			Me.ComboBox_TranslatorStatType.Name = "ComboBox_TranslatorStatType"
			Me.ComboBox_TranslatorStatType.Size = New System.Drawing.Size(122, 21)
			Me.ComboBox_TranslatorStatType.TabIndex = 11
			' 
			' ComboBox_TRADOSViewMode
			' 
			Me.ComboBox_TRADOSViewMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
			Me.ComboBox_TRADOSViewMode.Items.AddRange(New Object() {"Einzelsätze", "Statistik-Sätze", "Optionen je Kalkulationsart"})
			Me.ComboBox_TRADOSViewMode.Location = New System.Drawing.Point(14, 134)
			Me.ComboBox_TRADOSViewMode.Name = "ComboBox_TRADOSViewMode"
			Me.ComboBox_TRADOSViewMode.Size = New System.Drawing.Size(356, 21)
			Me.ComboBox_TRADOSViewMode.TabIndex = 12
			' 
			' OptionButton_PerLineSave
			' 
			Me.OptionButton_PerLineSave.Location = New System.Drawing.Point(18, 14)
			Me.OptionButton_PerLineSave.Name = "OptionButton_PerLineSave"
			Me.OptionButton_PerLineSave.Size = New System.Drawing.Size(78, 16)
			Me.OptionButton_PerLineSave.TabIndex = 95
			Me.OptionButton_PerLineSave.Text = "je Zeile"
			Me.OptionButton_PerLineSave.Visible = False
			' 
			' StatisticsSettingsForm
			' 
			Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
			Me.ClientSize = New System.Drawing.Size(408, 609)
			Me.Controls.Add(Me.OptionButton_PerLineSave)
			Me.Controls.Add(Me.CommandButton_SaveAsDefault)
			Me.Controls.Add(Me.Frame_CostTime)
			Me.Controls.Add(Me.Frame_TranslatorStats)
			Me.Controls.Add(Me.CommandButton_SaveSettings)
			Me.Controls.Add(Me.CommandButton_LoadSettings)
			Me.Controls.Add(Me.CommandButton_DefaultSettings)
			Me.Controls.Add(Me.ComboBox_DocLang)
			Me.Controls.Add(Me.Label_DokumentSprache)
			Me.Controls.Add(Me.Label_TypDokumentstatistik)
			Me.Controls.Add(Me.ComboBox_DocAreaSave)
			Me.Controls.Add(Me.Frame_DocStats)
			Me.Controls.Add(Me.CommandButton_Cancel)
			Me.Controls.Add(Me.CommandButton_OK)
			Me.DockPadding.Left = 4
			Me.DockPadding.Top = 4
			Me.ForeColor = System.Drawing.SystemColors.WindowText
			Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
			Me.Name = "StatisticsSettingsForm"
			Me.Text = "Kostenkalkulation"
			Me.Frame_DocStats.ResumeLayout(False)
			Me.Frame_Unit1.ResumeLayout(False)
			Me.Frame_PartOfText1.ResumeLayout(False)
			Me.Frame_TranslatorStats.ResumeLayout(False)
			Me.Frame_CostTime.ResumeLayout(False)
			Me.ResumeLayout(False)

		End Sub

		Public WithEvents CommandButton_OK As System.Windows.Forms.Button
		Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
		Public WithEvents ComboBox_DocLang As System.Windows.Forms.ComboBox
		Public WithEvents Label_DokumentSprache As System.Windows.Forms.Label
		Public WithEvents Label_TypDokumentstatistik As System.Windows.Forms.Label
		Public WithEvents ComboBox_DocAreaSave As System.Windows.Forms.ComboBox
		Public WithEvents Frame_DocStats As System.Windows.Forms.GroupBox
		Public WithEvents CheckBox_Overview1 As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_TranslatorStatSave As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_Overview1Words As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_TimeStatSave As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_TranslatorStatWords As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_TranslatorStatTime As System.Windows.Forms.CheckBox
		Public WithEvents ComboBox_Dokument As System.Windows.Forms.ComboBox
		Public WithEvents Label_Dokument As System.Windows.Forms.Label
		Public WithEvents CheckBox_CostTypeSaveOn As System.Windows.Forms.CheckBox
		Public WithEvents ComboBox_CalcTypeSave As System.Windows.Forms.ComboBox
		Public WithEvents Label_TypKosten As System.Windows.Forms.Label
		Public WithEvents CheckBox_Overview1Segs As System.Windows.Forms.CheckBox
		Public WithEvents CommandButton_Help As System.Windows.Forms.Button
		Public WithEvents Frame_Unit1 As System.Windows.Forms.GroupBox
		Public WithEvents OptionButton_PerWordSave As System.Windows.Forms.RadioButton
		Public WithEvents OptionButton_PerCharSave As System.Windows.Forms.RadioButton
		Public WithEvents Frame_PartOfText1 As System.Windows.Forms.GroupBox
		Public WithEvents OptionButton_SourceSave As System.Windows.Forms.RadioButton
		Public WithEvents OptionButton_TransSave As System.Windows.Forms.RadioButton
		Public WithEvents CheckBox_Overview1Chars As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_Overview1Trans As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_Overview1Source As System.Windows.Forms.CheckBox
		Public WithEvents Frame_TranslatorStats As System.Windows.Forms.GroupBox
		Public WithEvents Frame_CostTime As System.Windows.Forms.GroupBox
		Public WithEvents CheckBox_Overview2 As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_Overview1ChangeData As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_Overview2Source As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_Overview2Translation As System.Windows.Forms.CheckBox
		Public WithEvents CommandButton_DefaultSettings As System.Windows.Forms.Button
		Public WithEvents CommandButton_LoadSettings As System.Windows.Forms.Button
		Public WithEvents CommandButton_SaveSettings As System.Windows.Forms.Button
		Public WithEvents CommandButton_SaveAsDefault As System.Windows.Forms.Button
		Public WithEvents CheckBox_TRADOSStyle As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_TranslatorStatDoc As System.Windows.Forms.CheckBox
		Public WithEvents CheckBox_TranslatorStatCost As System.Windows.Forms.CheckBox
		Public WithEvents Label_TranslatorStatType As System.Windows.Forms.Label
		Public WithEvents ComboBox_TranslatorStatType As System.Windows.Forms.ComboBox
		Public WithEvents ComboBox_TRADOSViewMode As System.Windows.Forms.ComboBox
		Public WithEvents OptionButton_PerLineSave As System.Windows.Forms.RadioButton

	End Class
End Namespace
