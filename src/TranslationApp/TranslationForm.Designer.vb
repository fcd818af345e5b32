Namespace TranslationApp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TranslationForm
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
        Me.TextBox_Ausgangstext = New System.Windows.Forms.TextBox()
        Me.CommandButton_SelectFileSource = New System.Windows.Forms.Button()
        Me.TextBox_Translation = New System.Windows.Forms.TextBox()
        Me.CommandButton_SelectFileTranslation = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.OptionButton_Dokumentmodus = New System.Windows.Forms.RadioButton()
        Me.OptionButton_Datenbankmodus = New System.Windows.Forms.RadioButton()
        Me.ComboBox_Ansicht = New System.Windows.Forms.ComboBox()
        Me.Label_Ansicht = New System.Windows.Forms.Label()
        Me.TextBox_TranslationKurz = New System.Windows.Forms.TextBox()
        Me.TextBox_AusgangstextKurz = New System.Windows.Forms.TextBox()
        Me.Label_Projektname = New System.Windows.Forms.Label()
        Me.TextBox_Projektname = New System.Windows.Forms.TextBox()
        Me.CheckBox_SymbolleistenAusblenden = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Normalansicht = New System.Windows.Forms.CheckBox()
        Me.CheckBox_VertikaleScrollleistenAnzeigen = New System.Windows.Forms.CheckBox()
        Me.CheckBox_HorizontaleScrollleistenAnzeigen = New System.Windows.Forms.CheckBox()
        Me.CheckBox_StatusleisteAnzeigen = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Seitenbreite = New System.Windows.Forms.CheckBox()
        Me.CheckBox_LinealeAnzeigen = New System.Windows.Forms.CheckBox()
        Me.Frame_Ausgangstext = New System.Windows.Forms.GroupBox()
        Me.ComboBox_TargetLang = New System.Windows.Forms.ComboBox()
        Me.Label_TargetLang = New System.Windows.Forms.Label()
        Me.Frame_Translation = New System.Windows.Forms.GroupBox()
        Me.MultiPage1 = New System.Windows.Forms.TabControl()
        Me.Page_Page1 = New System.Windows.Forms.TabPage()
        Me.Page_Page2 = New System.Windows.Forms.TabPage()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ComboBox_SourceLang = New System.Windows.Forms.ComboBox()
        Me.Label_SourceLang = New System.Windows.Forms.Label()
        Me.CommandButton_StandardLadenSprache = New System.Windows.Forms.Button()
        Me.CommandButton_StandardSpeichernSprache = New System.Windows.Forms.Button()
        Me.MultiPage1.SuspendLayout()
        Me.Page_Page1.SuspendLayout()
        Me.Page_Page2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_Ausgangstext
        '
        Me.TextBox_Ausgangstext.BackColor = System.Drawing.Color.White
        Me.TextBox_Ausgangstext.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ausgangstext.Location = New System.Drawing.Point(151, 172)
        Me.TextBox_Ausgangstext.Name = "TextBox_Ausgangstext"
        Me.TextBox_Ausgangstext.Size = New System.Drawing.Size(359, 23)
        Me.TextBox_Ausgangstext.TabIndex = 5
        '
        'CommandButton_SelectFileSource
        '
        Me.CommandButton_SelectFileSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_SelectFileSource.Location = New System.Drawing.Point(350, 248)
        Me.CommandButton_SelectFileSource.Name = "CommandButton_SelectFileSource"
        Me.CommandButton_SelectFileSource.Size = New System.Drawing.Size(160, 30)
        Me.CommandButton_SelectFileSource.TabIndex = 16
        Me.CommandButton_SelectFileSource.Text = "Durchsuchen"
        '
        'TextBox_Translation
        '
        Me.TextBox_Translation.BackColor = System.Drawing.Color.White
        Me.TextBox_Translation.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Translation.Location = New System.Drawing.Point(151, 252)
        Me.TextBox_Translation.Name = "TextBox_Translation"
        Me.TextBox_Translation.Size = New System.Drawing.Size(359, 23)
        Me.TextBox_Translation.TabIndex = 13
        '
        'CommandButton_SelectFileTranslation
        '
        Me.CommandButton_SelectFileTranslation.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_SelectFileTranslation.Location = New System.Drawing.Point(350, 328)
        Me.CommandButton_SelectFileTranslation.Name = "CommandButton_SelectFileTranslation"
        Me.CommandButton_SelectFileTranslation.Size = New System.Drawing.Size(160, 30)
        Me.CommandButton_SelectFileTranslation.TabIndex = 17
        Me.CommandButton_SelectFileTranslation.Text = "Durchsuchen"
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(323, 529)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(160, 30)
        Me.CommandButton_Cancel.TabIndex = 3
        Me.CommandButton_Cancel.Text = "Abbrechen"
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_OK.Location = New System.Drawing.Point(163, 529)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(160, 30)
        Me.CommandButton_OK.TabIndex = 2
        Me.CommandButton_OK.Text = "Ok"
        '
        'OptionButton_Dokumentmodus
        '
        Me.OptionButton_Dokumentmodus.Checked = True
        Me.OptionButton_Dokumentmodus.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionButton_Dokumentmodus.Location = New System.Drawing.Point(12, 12)
        Me.OptionButton_Dokumentmodus.Name = "OptionButton_Dokumentmodus"
        Me.OptionButton_Dokumentmodus.Size = New System.Drawing.Size(164, 33)
        Me.OptionButton_Dokumentmodus.TabIndex = 26
        Me.OptionButton_Dokumentmodus.TabStop = True
        Me.OptionButton_Dokumentmodus.Text = "Dokumentmodus"
        '
        'OptionButton_Datenbankmodus
        '
        Me.OptionButton_Datenbankmodus.AccessibleDescription = "25"
        Me.OptionButton_Datenbankmodus.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionButton_Datenbankmodus.Location = New System.Drawing.Point(168, 12)
        Me.OptionButton_Datenbankmodus.Name = "OptionButton_Datenbankmodus"
        Me.OptionButton_Datenbankmodus.Size = New System.Drawing.Size(156, 32)
        Me.OptionButton_Datenbankmodus.TabIndex = 27
        Me.OptionButton_Datenbankmodus.Text = "Datenbankmodus"
        '
        'ComboBox_Ansicht
        '
        Me.ComboBox_Ansicht.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Ansicht.Items.AddRange(New Object() {"maximieren", "Design", "Weblayout", "Normal", "BeschriftungenRand", "Zeilennummern", "Abschnittswechsel", "Formatierungsrand", "Seitenumbrucherheitung", "Weichenformatierung", "Paragraphenmarken", "Anderungsmarkierungen", "Bookmarks", "Tabstoppzeichen"})
        Me.ComboBox_Ansicht.Location = New System.Drawing.Point(639, 329)
        Me.ComboBox_Ansicht.Name = "ComboBox_Ansicht"
        Me.ComboBox_Ansicht.Size = New System.Drawing.Size(207, 25)
        Me.ComboBox_Ansicht.TabIndex = 32
        '
        'Label_Ansicht
        '
        Me.Label_Ansicht.Location = New System.Drawing.Point(550, 305)
        Me.Label_Ansicht.Name = "Label_Ansicht"
        Me.Label_Ansicht.Size = New System.Drawing.Size(112, 57)
        Me.Label_Ansicht.TabIndex = 33
        Me.Label_Ansicht.Text = "Ansicht:"
        Me.Label_Ansicht.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox_TranslationKurz
        '
        Me.TextBox_TranslationKurz.BackColor = System.Drawing.Color.White
        Me.TextBox_TranslationKurz.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TranslationKurz.Location = New System.Drawing.Point(151, 291)
        Me.TextBox_TranslationKurz.Name = "TextBox_TranslationKurz"
        Me.TextBox_TranslationKurz.Size = New System.Drawing.Size(359, 23)
        Me.TextBox_TranslationKurz.TabIndex = 13
        '
        'TextBox_AusgangstextKurz
        '
        Me.TextBox_AusgangstextKurz.BackColor = System.Drawing.Color.White
        Me.TextBox_AusgangstextKurz.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_AusgangstextKurz.Location = New System.Drawing.Point(151, 211)
        Me.TextBox_AusgangstextKurz.Name = "TextBox_AusgangstextKurz"
        Me.TextBox_AusgangstextKurz.Size = New System.Drawing.Size(359, 23)
        Me.TextBox_AusgangstextKurz.TabIndex = 5
        '
        'Label_Projektname
        '
        Me.Label_Projektname.Location = New System.Drawing.Point(55, 128)
        Me.Label_Projektname.Name = "Label_Projektname"
        Me.Label_Projektname.Size = New System.Drawing.Size(89, 19)
        Me.Label_Projektname.TabIndex = 34
        Me.Label_Projektname.Text = "Projektname:"
        '
        'TextBox_Projektname
        '
        Me.TextBox_Projektname.BackColor = System.Drawing.Color.White
        Me.TextBox_Projektname.Location = New System.Drawing.Point(151, 128)
        Me.TextBox_Projektname.Name = "TextBox_Projektname"
        Me.TextBox_Projektname.Size = New System.Drawing.Size(359, 20)
        Me.TextBox_Projektname.TabIndex = 35
        '
        'CheckBox_SymbolleistenAusblenden
        '
        Me.CheckBox_SymbolleistenAusblenden.Location = New System.Drawing.Point(934, 228)
        Me.CheckBox_SymbolleistenAusblenden.Name = "CheckBox_SymbolleistenAusblenden"
        Me.CheckBox_SymbolleistenAusblenden.Size = New System.Drawing.Size(320, 22)
        Me.CheckBox_SymbolleistenAusblenden.TabIndex = 36
        Me.CheckBox_SymbolleistenAusblenden.Text = "Symbolleisten und Aufgabenbereich ausblenden"
        '
        'CheckBox_Normalansicht
        '
        Me.CheckBox_Normalansicht.Checked = True
        Me.CheckBox_Normalansicht.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Normalansicht.Location = New System.Drawing.Point(934, 148)
        Me.CheckBox_Normalansicht.Name = "CheckBox_Normalansicht"
        Me.CheckBox_Normalansicht.Size = New System.Drawing.Size(320, 22)
        Me.CheckBox_Normalansicht.TabIndex = 37
        Me.CheckBox_Normalansicht.Text = "Normalansicht"
        '
        'CheckBox_VertikaleScrollleistenAnzeigen
        '
        Me.CheckBox_VertikaleScrollleistenAnzeigen.Location = New System.Drawing.Point(934, 208)
        Me.CheckBox_VertikaleScrollleistenAnzeigen.Name = "CheckBox_VertikaleScrollleistenAnzeigen"
        Me.CheckBox_VertikaleScrollleistenAnzeigen.Size = New System.Drawing.Size(320, 22)
        Me.CheckBox_VertikaleScrollleistenAnzeigen.TabIndex = 38
        Me.CheckBox_VertikaleScrollleistenAnzeigen.Text = "Vertikale Scrollleisten anzeigen"
        '
        'CheckBox_HorizontaleScrollleistenAnzeigen
        '
        Me.CheckBox_HorizontaleScrollleistenAnzeigen.Location = New System.Drawing.Point(934, 188)
        Me.CheckBox_HorizontaleScrollleistenAnzeigen.Name = "CheckBox_HorizontaleScrollleistenAnzeigen"
        Me.CheckBox_HorizontaleScrollleistenAnzeigen.Size = New System.Drawing.Size(320, 22)
        Me.CheckBox_HorizontaleScrollleistenAnzeigen.TabIndex = 39
        Me.CheckBox_HorizontaleScrollleistenAnzeigen.Text = "Horizontale Scrollleisten anzeigen"
        '
        'CheckBox_StatusleisteAnzeigen
        '
        Me.CheckBox_StatusleisteAnzeigen.Location = New System.Drawing.Point(934, 248)
        Me.CheckBox_StatusleisteAnzeigen.Name = "CheckBox_StatusleisteAnzeigen"
        Me.CheckBox_StatusleisteAnzeigen.Size = New System.Drawing.Size(320, 22)
        Me.CheckBox_StatusleisteAnzeigen.TabIndex = 40
        Me.CheckBox_StatusleisteAnzeigen.Text = "Statusleiste anzeigen"
        '
        'CheckBox_Seitenbreite
        '
        Me.CheckBox_Seitenbreite.Location = New System.Drawing.Point(934, 288)
        Me.CheckBox_Seitenbreite.Name = "CheckBox_Seitenbreite"
        Me.CheckBox_Seitenbreite.Size = New System.Drawing.Size(320, 22)
        Me.CheckBox_Seitenbreite.TabIndex = 41
        Me.CheckBox_Seitenbreite.Text = "Seitenbreite"
        '
        'CheckBox_LinealeAnzeigen
        '
        Me.CheckBox_LinealeAnzeigen.Checked = True
        Me.CheckBox_LinealeAnzeigen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_LinealeAnzeigen.Location = New System.Drawing.Point(934, 168)
        Me.CheckBox_LinealeAnzeigen.Name = "CheckBox_LinealeAnzeigen"
        Me.CheckBox_LinealeAnzeigen.Size = New System.Drawing.Size(320, 26)
        Me.CheckBox_LinealeAnzeigen.TabIndex = 42
        Me.CheckBox_LinealeAnzeigen.Text = "Lineale anzeigen"
        '
        'Frame_Ausgangstext
        '
        Me.Frame_Ausgangstext.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_Ausgangstext.Location = New System.Drawing.Point(69, 148)
        Me.Frame_Ausgangstext.Name = "Frame_Ausgangstext"
        Me.Frame_Ausgangstext.Size = New System.Drawing.Size(499, 165)
        Me.Frame_Ausgangstext.TabIndex = 43
        Me.Frame_Ausgangstext.TabStop = False
        Me.Frame_Ausgangstext.Text = " Ausgangstext "
        '
        'ComboBox_TargetLang
        '
        Me.ComboBox_TargetLang.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_TargetLang.Location = New System.Drawing.Point(326, 54)
        Me.ComboBox_TargetLang.Name = "ComboBox_TargetLang"
        Me.ComboBox_TargetLang.Size = New System.Drawing.Size(184, 25)
        Me.ComboBox_TargetLang.TabIndex = 45
        '
        'Label_TargetLang
        '
        Me.Label_TargetLang.AutoSize = True
        Me.Label_TargetLang.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TargetLang.Location = New System.Drawing.Point(253, 58)
        Me.Label_TargetLang.Name = "Label_TargetLang"
        Me.Label_TargetLang.Size = New System.Drawing.Size(57, 18)
        Me.Label_TargetLang.TabIndex = 46
        Me.Label_TargetLang.Text = "Sprache"
        '
        'Frame_Translation
        '
        Me.Frame_Translation.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_Translation.Location = New System.Drawing.Point(69, 189)
        Me.Frame_Translation.Name = "Frame_Translation"
        Me.Frame_Translation.Size = New System.Drawing.Size(499, 166)
        Me.Frame_Translation.TabIndex = 47
        Me.Frame_Translation.TabStop = False
        Me.Frame_Translation.Text = " Translation "
        '
        'MultiPage1
        '
        Me.MultiPage1.Controls.Add(Me.Page_Page1)
        Me.MultiPage1.Controls.Add(Me.Page_Page2)
        Me.MultiPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiPage1.Location = New System.Drawing.Point(5, 8)
        Me.MultiPage1.Name = "MultiPage1"
        Me.MultiPage1.SelectedIndex = 0
        Me.MultiPage1.Size = New System.Drawing.Size(1285, 501)
        Me.MultiPage1.TabIndex = 48
        '
        'Page_Page1
        '
        Me.Page_Page1.Controls.Add(Me.Label_Projektname)
        Me.Page_Page1.Controls.Add(Me.ComboBox_SourceLang)
        Me.Page_Page1.Controls.Add(Me.TextBox_Projektname)
        Me.Page_Page1.Controls.Add(Me.Label_SourceLang)
        Me.Page_Page1.Controls.Add(Me.TextBox_Ausgangstext)
        Me.Page_Page1.Controls.Add(Me.CommandButton_SelectFileSource)
        Me.Page_Page1.Controls.Add(Me.TextBox_Translation)
        Me.Page_Page1.Controls.Add(Me.TextBox_AusgangstextKurz)
        Me.Page_Page1.Controls.Add(Me.CommandButton_SelectFileTranslation)
        Me.Page_Page1.Controls.Add(Me.TextBox_TranslationKurz)
        Me.Page_Page1.Controls.Add(Me.Label_Ansicht)
        Me.Page_Page1.Controls.Add(Me.CommandButton_StandardLadenSprache)
        Me.Page_Page1.Controls.Add(Me.ComboBox_Ansicht)
        Me.Page_Page1.Controls.Add(Me.CommandButton_StandardSpeichernSprache)
        Me.Page_Page1.Controls.Add(Me.Frame_Translation)
        Me.Page_Page1.Controls.Add(Me.Frame_Ausgangstext)
        Me.Page_Page1.Location = New System.Drawing.Point(4, 26)
        Me.Page_Page1.Name = "Page_Page1"
        Me.Page_Page1.Size = New System.Drawing.Size(1277, 471)
        Me.Page_Page1.TabIndex = 0
        Me.Page_Page1.Text = "Projektdaten"
        '
        'Page_Page2
        '
        Me.Page_Page2.Controls.Add(Me.CheckBox_HorizontaleScrollleistenAnzeigen)
        Me.Page_Page2.Controls.Add(Me.CheckBox_Normalansicht)
        Me.Page_Page2.Controls.Add(Me.OptionButton_Datenbankmodus)
        Me.Page_Page2.Controls.Add(Me.CheckBox_VertikaleScrollleistenAnzeigen)
        Me.Page_Page2.Controls.Add(Me.OptionButton_Dokumentmodus)
        Me.Page_Page2.Controls.Add(Me.CheckBox_StatusleisteAnzeigen)
        Me.Page_Page2.Controls.Add(Me.CheckBox_LinealeAnzeigen)
        Me.Page_Page2.Controls.Add(Me.CheckBox_SymbolleistenAusblenden)
        Me.Page_Page2.Controls.Add(Me.CheckBox_Seitenbreite)
        Me.Page_Page2.Location = New System.Drawing.Point(4, 26)
        Me.Page_Page2.Name = "Page_Page2"
        Me.Page_Page2.Size = New System.Drawing.Size(1277, 471)
        Me.Page_Page2.TabIndex = 1
        Me.Page_Page2.Text = "Tabelleneinstellungen"
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_Help.Location = New System.Drawing.Point(1175, 529)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(108, 32)
        Me.CommandButton_Help.TabIndex = 49
        Me.CommandButton_Help.Text = "Hilfe"
        '
        'ComboBox_SourceLang
        '
        Me.ComboBox_SourceLang.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_SourceLang.Location = New System.Drawing.Point(326, 95)
        Me.ComboBox_SourceLang.Name = "ComboBox_SourceLang"
        Me.ComboBox_SourceLang.Size = New System.Drawing.Size(184, 25)
        Me.ComboBox_SourceLang.TabIndex = 51
        '
        'Label_SourceLang
        '
        Me.Label_SourceLang.AutoSize = True
        Me.Label_SourceLang.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SourceLang.Location = New System.Drawing.Point(253, 99)
        Me.Label_SourceLang.Name = "Label_SourceLang"
        Me.Label_SourceLang.Size = New System.Drawing.Size(57, 18)
        Me.Label_SourceLang.TabIndex = 52
        Me.Label_SourceLang.Text = "Sprache"
        '
        'CommandButton_StandardLadenSprache
        '
        Me.CommandButton_StandardLadenSprache.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_StandardLadenSprache.Location = New System.Drawing.Point(523, 51)
        Me.CommandButton_StandardLadenSprache.Name = "CommandButton_StandardLadenSprache"
        Me.CommandButton_StandardLadenSprache.Size = New System.Drawing.Size(45, 40)
        Me.CommandButton_StandardLadenSprache.TabIndex = 50
        Me.CommandButton_StandardLadenSprache.Text = "L"
        '
        'CommandButton_StandardSpeichernSprache
        '
        Me.CommandButton_StandardSpeichernSprache.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_StandardSpeichernSprache.Location = New System.Drawing.Point(523, 93)
        Me.CommandButton_StandardSpeichernSprache.Name = "CommandButton_StandardSpeichernSprache"
        Me.CommandButton_StandardSpeichernSprache.Size = New System.Drawing.Size(45, 40)
        Me.CommandButton_StandardSpeichernSprache.TabIndex = 49
        Me.CommandButton_StandardSpeichernSprache.Text = "S"
        '
        'TranslationForm
        '
        Me.ClientSize = New System.Drawing.Size(1297, 568)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.MultiPage1)
        Me.Page_Page1.Controls.Add(Me.ComboBox_TargetLang)
        Me.Page_Page1.Controls.Add(Me.Label_TargetLang)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Name = "TranslationForm"
        Me.Text = "ConnectorTool"
        Me.MultiPage1.ResumeLayout(False)
        Me.Page_Page1.ResumeLayout(False)
        Me.Page_Page1.PerformLayout()
        Me.Page_Page2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents TextBox_Ausgangstext As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_SelectFileSource As System.Windows.Forms.Button
    Public WithEvents TextBox_Translation As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_SelectFileTranslation As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents OptionButton_Dokumentmodus As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_Datenbankmodus As System.Windows.Forms.RadioButton
    Public WithEvents ComboBox_Ansicht As System.Windows.Forms.ComboBox
    Public WithEvents Label_Ansicht As System.Windows.Forms.Label
    Public WithEvents TextBox_TranslationKurz As System.Windows.Forms.TextBox
    Public WithEvents TextBox_AusgangstextKurz As System.Windows.Forms.TextBox
    Public WithEvents Label_Projektname As System.Windows.Forms.Label
    Public WithEvents TextBox_Projektname As System.Windows.Forms.TextBox
    Public WithEvents CheckBox_SymbolleistenAusblenden As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_Normalansicht As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_VertikaleScrollleistenAnzeigen As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_HorizontaleScrollleistenAnzeigen As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_StatusleisteAnzeigen As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_Seitenbreite As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_LinealeAnzeigen As System.Windows.Forms.CheckBox
    Public WithEvents Frame_Ausgangstext As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox_TargetLang As System.Windows.Forms.ComboBox
    Public WithEvents Label_TargetLang As System.Windows.Forms.Label
    Public WithEvents Frame_Translation As System.Windows.Forms.GroupBox
    Friend WithEvents MultiPage1 As System.Windows.Forms.TabControl
    Friend WithEvents Page_Page1 As System.Windows.Forms.TabPage
    Friend WithEvents Page_Page2 As System.Windows.Forms.TabPage
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents ComboBox_SourceLang As System.Windows.Forms.ComboBox
    Public WithEvents Label_SourceLang As System.Windows.Forms.Label
    Public WithEvents CommandButton_StandardLadenSprache As System.Windows.Forms.Button
    Public WithEvents CommandButton_StandardSpeichernSprache As System.Windows.Forms.Button
End Class
End Namespace
