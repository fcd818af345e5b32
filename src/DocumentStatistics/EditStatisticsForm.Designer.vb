Namespace DocumentStatistics
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditStatisticsForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        On Error GoTo BaseDispose
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
BaseDispose: MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ListView_Verlauf = New System.Windows.Forms.ListView()
        Me.Label_Verlauf = New System.Windows.Forms.Label()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.Label_WordCountSource = New System.Windows.Forms.Label()
        Me.TextBox_WordCountSource = New System.Windows.Forms.TextBox()
        Me.TextBox_Datenbanksegmente = New System.Windows.Forms.TextBox()
        Me.Label_Datenbanksegmente = New System.Windows.Forms.Label()
        Me.MultiPage1 = New System.Windows.Forms.TabControl()
        Me.Page_Page1 = New System.Windows.Forms.TabPage()
        Me.Page_Page2 = New System.Windows.Forms.TabPage()
        Me.Page_Page3 = New System.Windows.Forms.TabPage()
        Me.TextBox_ZeitpunktZerlegung = New System.Windows.Forms.TextBox()
        Me.Label_ZeitpunktZerlegung = New System.Windows.Forms.Label()
        Me.Frame_Bearbeitungsstatistik = New System.Windows.Forms.GroupBox()
        Me.TextBox_BearbeitungszeitInsgesamt = New System.Windows.Forms.TextBox()
        Me.Label_BearbeitungszeitInsgesamt = New System.Windows.Forms.Label()
        Me.TextBox_TimeWorkedWithoutChanges = New System.Windows.Forms.TextBox()
        Me.TextBox_TimeWorkedWithChanges = New System.Windows.Forms.TextBox()
        Me.Label_TimeWorkedWithoutChanges = New System.Windows.Forms.Label()
        Me.Label_TimeWorkedWithChanges = New System.Windows.Forms.Label()
        Me.TextBox_AccessesWithoutChanges = New System.Windows.Forms.TextBox()
        Me.TextBox_AccessesWithChanges = New System.Windows.Forms.TextBox()
        Me.TextBox_ZugriffeInsgesamt = New System.Windows.Forms.TextBox()
        Me.Label_AccessesWithoutChanges = New System.Windows.Forms.Label()
        Me.Label_AccessesWithChanges = New System.Windows.Forms.Label()
        Me.Label_ZugriffeInsgesamt = New System.Windows.Forms.Label()
        Me.TextBox_WordCountTranslation = New System.Windows.Forms.TextBox()
        Me.Label_WordCountTranslation = New System.Windows.Forms.Label()
        Me.Label_FirstEditing = New System.Windows.Forms.Label()
        Me.TextBox_FirstEditing = New System.Windows.Forms.TextBox()
        Me.TextBox_LetzteBearbeitung = New System.Windows.Forms.TextBox()
        Me.Label_LetzteBearbeitung = New System.Windows.Forms.Label()
        Me.Label_FirstEditor = New System.Windows.Forms.Label()
        Me.TextBox_LetzterBearbeiter = New System.Windows.Forms.TextBox()
        Me.Label_LetzterBearbeiter = New System.Windows.Forms.Label()
        Me.TextBox_FirstEditor = New System.Windows.Forms.TextBox()
        Me.ListView_Translator = New System.Windows.Forms.ListView()
        Me.Label_Aktion = New System.Windows.Forms.Label()
        Me.Label_Bearbeiter = New System.Windows.Forms.Label()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.MultiPage1.SuspendLayout()
        Me.Page_Page1.SuspendLayout()
        Me.Page_Page2.SuspendLayout()
        Me.Page_Page3.SuspendLayout()
        Me.Frame_Bearbeitungsstatistik.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListView_Verlauf
        '
        Me.ListView_Verlauf.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView_Verlauf.FullRowSelect = True
        Me.ListView_Verlauf.GridLines = True
        Me.ListView_Verlauf.Location = New System.Drawing.Point(5, 172)
        Me.ListView_Verlauf.Name = "ListView_Verlauf"
        Me.ListView_Verlauf.Size = New System.Drawing.Size(317, 149)
        Me.ListView_Verlauf.TabIndex = 18
        Me.ListView_Verlauf.UseCompatibleStateImageBehavior = False
        Me.ListView_Verlauf.View = System.Windows.Forms.View.Details
        '
        'Label_Verlauf
        '
        Me.Label_Verlauf.AutoSize = True
        Me.Label_Verlauf.Location = New System.Drawing.Point(6, 156)
        Me.Label_Verlauf.Name = "Label_Verlauf"
        Me.Label_Verlauf.Size = New System.Drawing.Size(34, 13)
        Me.Label_Verlauf.TabIndex = 20
        Me.Label_Verlauf.Text = "Verlauf"
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Location = New System.Drawing.Point(7, 350)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(67, 23)
        Me.CommandButton_OK.TabIndex = 2
        Me.CommandButton_OK.Text = "&Ok"
        Me.CommandButton_OK.UseVisualStyleBackColor = True
        '
        'Label_WordCountSource
        '
        Me.Label_WordCountSource.AutoSize = True
        Me.Label_WordCountSource.Location = New System.Drawing.Point(152, 107)
        Me.Label_WordCountSource.Name = "Label_WordCountSource"
        Me.Label_WordCountSource.Size = New System.Drawing.Size(39, 13)
        Me.Label_WordCountSource.TabIndex = 22
        Me.Label_WordCountSource.Text = "Source"
        '
        'TextBox_WordCountSource
        '
        Me.TextBox_WordCountSource.Enabled = False
        Me.TextBox_WordCountSource.Location = New System.Drawing.Point(5, 6)
        Me.TextBox_WordCountSource.MaxLength = 35000
        Me.TextBox_WordCountSource.Multiline = True
        Me.TextBox_WordCountSource.Name = "TextBox_WordCountSource"
        Me.TextBox_WordCountSource.Size = New System.Drawing.Size(317, 100)
        Me.TextBox_WordCountSource.TabIndex = 0
        '
        'TextBox_Datenbanksegmente
        '
        Me.TextBox_Datenbanksegmente.Enabled = False
        Me.TextBox_Datenbanksegmente.Location = New System.Drawing.Point(5, 163)
        Me.TextBox_Datenbanksegmente.Name = "TextBox_Datenbanksegmente"
        Me.TextBox_Datenbanksegmente.Size = New System.Drawing.Size(317, 20)
        Me.TextBox_Datenbanksegmente.TabIndex = 4
        '
        'Label_Datenbanksegmente
        '
        Me.Label_Datenbanksegmente.AutoSize = True
        Me.Label_Datenbanksegmente.Location = New System.Drawing.Point(5, 147)
        Me.Label_Datenbanksegmente.Name = "Label_Datenbanksegmente"
        Me.Label_Datenbanksegmente.Size = New System.Drawing.Size(102, 13)
        Me.Label_Datenbanksegmente.TabIndex = 16
        Me.Label_Datenbanksegmente.Text = "Database table entry"
        '
        'MultiPage1
        '
        Me.MultiPage1.Controls.Add(Me.Page_Page1)
        Me.MultiPage1.Controls.Add(Me.Page_Page2)
        Me.MultiPage1.Controls.Add(Me.Page_Page3)
        Me.MultiPage1.Location = New System.Drawing.Point(-2, -2)
        Me.MultiPage1.Name = "MultiPage1"
        Me.MultiPage1.SelectedIndex = 0
        Me.MultiPage1.Size = New System.Drawing.Size(339, 356)
        Me.MultiPage1.TabIndex = 0
        '
        'Page_Page1
        '
        Me.Page_Page1.Controls.Add(Me.TextBox_WordCountSource)
        Me.Page_Page1.Controls.Add(Me.Label_WordCountSource)
        Me.Page_Page1.Controls.Add(Me.TextBox_Datenbanksegmente)
        Me.Page_Page1.Controls.Add(Me.Label_Datenbanksegmente)
        Me.Page_Page1.Controls.Add(Me.ListView_Verlauf)
        Me.Page_Page1.Controls.Add(Me.Label_Verlauf)
        Me.Page_Page1.Location = New System.Drawing.Point(4, 22)
        Me.Page_Page1.Name = "Page_Page1"
        Me.Page_Page1.Size = New System.Drawing.Size(331, 330)
        Me.Page_Page1.TabIndex = 0
        Me.Page_Page1.Text = "Statistics"
        Me.Page_Page1.UseVisualStyleBackColor = True
        '
        'Page_Page2
        '
        Me.Page_Page2.Controls.Add(Me.TextBox_ZeitpunktZerlegung)
        Me.Page_Page2.Controls.Add(Me.Label_ZeitpunktZerlegung)
        Me.Page_Page2.Controls.Add(Me.Frame_Bearbeitungsstatistik)
        Me.Page_Page2.Location = New System.Drawing.Point(4, 22)
        Me.Page_Page2.Name = "Page_Page2"
        Me.Page_Page2.Padding = New System.Windows.Forms.Padding(3)
        Me.Page_Page2.Size = New System.Drawing.Size(331, 330)
        Me.Page_Page2.TabIndex = 1
        Me.Page_Page2.Text = "Editing"
        Me.Page_Page2.UseVisualStyleBackColor = True
        '
        'Page_Page3
        '
        Me.Page_Page3.Controls.Add(Me.TextBox_WordCountTranslation)
        Me.Page_Page3.Controls.Add(Me.Label_WordCountTranslation)
        Me.Page_Page3.Controls.Add(Me.Label_FirstEditing)
        Me.Page_Page3.Controls.Add(Me.TextBox_FirstEditing)
        Me.Page_Page3.Controls.Add(Me.TextBox_LetzteBearbeitung)
        Me.Page_Page3.Controls.Add(Me.Label_LetzteBearbeitung)
        Me.Page_Page3.Controls.Add(Me.Label_FirstEditor)
        Me.Page_Page3.Controls.Add(Me.TextBox_LetzterBearbeiter)
        Me.Page_Page3.Controls.Add(Me.Label_LetzterBearbeiter)
        Me.Page_Page3.Controls.Add(Me.TextBox_FirstEditor)
        Me.Page_Page3.Controls.Add(Me.ListView_Translator)
        Me.Page_Page3.Controls.Add(Me.Label_Aktion)
        Me.Page_Page3.Controls.Add(Me.Label_Bearbeiter)
        Me.Page_Page3.Location = New System.Drawing.Point(4, 22)
        Me.Page_Page3.Name = "Page_Page3"
        Me.Page_Page3.Size = New System.Drawing.Size(331, 330)
        Me.Page_Page3.TabIndex = 2
        Me.Page_Page3.Text = "Translation"
        Me.Page_Page3.UseVisualStyleBackColor = True
        '
        'TextBox_ZeitpunktZerlegung
        '
        Me.TextBox_ZeitpunktZerlegung.Enabled = False
        Me.TextBox_ZeitpunktZerlegung.Location = New System.Drawing.Point(168, 25)
        Me.TextBox_ZeitpunktZerlegung.Name = "TextBox_ZeitpunktZerlegung"
        Me.TextBox_ZeitpunktZerlegung.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_ZeitpunktZerlegung.TabIndex = 17
        '
        'Label_ZeitpunktZerlegung
        '
        Me.Label_ZeitpunktZerlegung.AutoSize = True
        Me.Label_ZeitpunktZerlegung.Location = New System.Drawing.Point(168, 7)
        Me.Label_ZeitpunktZerlegung.Name = "Label_ZeitpunktZerlegung"
        Me.Label_ZeitpunktZerlegung.Size = New System.Drawing.Size(106, 13)
        Me.Label_ZeitpunktZerlegung.TabIndex = 26
        Me.Label_ZeitpunktZerlegung.Text = "Zergliederungszeitpunkt"
        '
        'Frame_Bearbeitungsstatistik
        '
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.TextBox_BearbeitungszeitInsgesamt)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.Label_BearbeitungszeitInsgesamt)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.TextBox_TimeWorkedWithoutChanges)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.TextBox_TimeWorkedWithChanges)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.Label_TimeWorkedWithoutChanges)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.Label_TimeWorkedWithChanges)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.TextBox_AccessesWithoutChanges)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.TextBox_AccessesWithChanges)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.TextBox_ZugriffeInsgesamt)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.Label_AccessesWithoutChanges)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.Label_AccessesWithChanges)
        Me.Frame_Bearbeitungsstatistik.Controls.Add(Me.Label_ZugriffeInsgesamt)
        Me.Frame_Bearbeitungsstatistik.Location = New System.Drawing.Point(22, 14)
        Me.Frame_Bearbeitungsstatistik.Name = "Frame_Bearbeitungsstatistik"
        Me.Frame_Bearbeitungsstatistik.Size = New System.Drawing.Size(287, 228)
        Me.Frame_Bearbeitungsstatistik.TabIndex = 25
        Me.Frame_Bearbeitungsstatistik.TabStop = False
        Me.Frame_Bearbeitungsstatistik.Text = "Editing"
        '
        'TextBox_BearbeitungszeitInsgesamt
        '
        Me.TextBox_BearbeitungszeitInsgesamt.Enabled = False
        Me.TextBox_BearbeitungszeitInsgesamt.Location = New System.Drawing.Point(134, 21)
        Me.TextBox_BearbeitungszeitInsgesamt.Name = "TextBox_BearbeitungszeitInsgesamt"
        Me.TextBox_BearbeitungszeitInsgesamt.Size = New System.Drawing.Size(141, 20)
        Me.TextBox_BearbeitungszeitInsgesamt.TabIndex = 16
        '
        'Label_BearbeitungszeitInsgesamt
        '
        Me.Label_BearbeitungszeitInsgesamt.AutoSize = True
        Me.Label_BearbeitungszeitInsgesamt.Location = New System.Drawing.Point(32, 24)
        Me.Label_BearbeitungszeitInsgesamt.Name = "Label_BearbeitungszeitInsgesamt"
        Me.Label_BearbeitungszeitInsgesamt.Size = New System.Drawing.Size(67, 13)
        Me.Label_BearbeitungszeitInsgesamt.TabIndex = 24
        Me.Label_BearbeitungszeitInsgesamt.Text = "Total editing"
        '
        'TextBox_TimeWorkedWithoutChanges
        '
        Me.TextBox_TimeWorkedWithoutChanges.Enabled = False
        Me.TextBox_TimeWorkedWithoutChanges.Location = New System.Drawing.Point(134, 47)
        Me.TextBox_TimeWorkedWithoutChanges.Name = "TextBox_TimeWorkedWithoutChanges"
        Me.TextBox_TimeWorkedWithoutChanges.Size = New System.Drawing.Size(141, 20)
        Me.TextBox_TimeWorkedWithoutChanges.TabIndex = 7
        '
        'TextBox_TimeWorkedWithChanges
        '
        Me.TextBox_TimeWorkedWithChanges.Enabled = False
        Me.TextBox_TimeWorkedWithChanges.Location = New System.Drawing.Point(134, 73)
        Me.TextBox_TimeWorkedWithChanges.Name = "TextBox_TimeWorkedWithChanges"
        Me.TextBox_TimeWorkedWithChanges.Size = New System.Drawing.Size(141, 20)
        Me.TextBox_TimeWorkedWithChanges.TabIndex = 8
        '
        'Label_TimeWorkedWithoutChanges
        '
        Me.Label_TimeWorkedWithoutChanges.AutoSize = True
        Me.Label_TimeWorkedWithoutChanges.Location = New System.Drawing.Point(32, 50)
        Me.Label_TimeWorkedWithoutChanges.Name = "Label_TimeWorkedWithoutChanges"
        Me.Label_TimeWorkedWithoutChanges.Size = New System.Drawing.Size(83, 13)
        Me.Label_TimeWorkedWithoutChanges.TabIndex = 21
        Me.Label_TimeWorkedWithoutChanges.Text = "Editing, no write"
        '
        'Label_TimeWorkedWithChanges
        '
        Me.Label_TimeWorkedWithChanges.AutoSize = True
        Me.Label_TimeWorkedWithChanges.Location = New System.Drawing.Point(32, 76)
        Me.Label_TimeWorkedWithChanges.Name = "Label_TimeWorkedWithChanges"
        Me.Label_TimeWorkedWithChanges.Size = New System.Drawing.Size(82, 13)
        Me.Label_TimeWorkedWithChanges.TabIndex = 22
        Me.Label_TimeWorkedWithChanges.Text = "Editing + write"
        '
        'TextBox_AccessesWithoutChanges
        '
        Me.TextBox_AccessesWithoutChanges.Enabled = False
        Me.TextBox_AccessesWithoutChanges.Location = New System.Drawing.Point(134, 151)
        Me.TextBox_AccessesWithoutChanges.Name = "TextBox_AccessesWithoutChanges"
        Me.TextBox_AccessesWithoutChanges.Size = New System.Drawing.Size(141, 20)
        Me.TextBox_AccessesWithoutChanges.TabIndex = 11
        '
        'TextBox_AccessesWithChanges
        '
        Me.TextBox_AccessesWithChanges.Enabled = False
        Me.TextBox_AccessesWithChanges.Location = New System.Drawing.Point(134, 177)
        Me.TextBox_AccessesWithChanges.Name = "TextBox_AccessesWithChanges"
        Me.TextBox_AccessesWithChanges.Size = New System.Drawing.Size(141, 20)
        Me.TextBox_AccessesWithChanges.TabIndex = 12
        '
        'TextBox_ZugriffeInsgesamt
        '
        Me.TextBox_ZugriffeInsgesamt.Enabled = False
        Me.TextBox_ZugriffeInsgesamt.Location = New System.Drawing.Point(134, 203)
        Me.TextBox_ZugriffeInsgesamt.Name = "TextBox_ZugriffeInsgesamt"
        Me.TextBox_ZugriffeInsgesamt.Size = New System.Drawing.Size(141, 20)
        Me.TextBox_ZugriffeInsgesamt.TabIndex = 13
        '
        'Label_AccessesWithoutChanges
        '
        Me.Label_AccessesWithoutChanges.AutoSize = True
        Me.Label_AccessesWithoutChanges.Location = New System.Drawing.Point(32, 154)
        Me.Label_AccessesWithoutChanges.Name = "Label_AccessesWithoutChanges"
        Me.Label_AccessesWithoutChanges.Size = New System.Drawing.Size(62, 13)
        Me.Label_AccessesWithoutChanges.TabIndex = 19
        Me.Label_AccessesWithoutChanges.Text = "Read-only"
        '
        'Label_AccessesWithChanges
        '
        Me.Label_AccessesWithChanges.AutoSize = True
        Me.Label_AccessesWithChanges.Location = New System.Drawing.Point(32, 180)
        Me.Label_AccessesWithChanges.Name = "Label_AccessesWithChanges"
        Me.Label_AccessesWithChanges.Size = New System.Drawing.Size(82, 13)
        Me.Label_AccessesWithChanges.TabIndex = 10
        Me.Label_AccessesWithChanges.Text = "Editing + write"
        '
        'Label_ZugriffeInsgesamt
        '
        Me.Label_ZugriffeInsgesamt.AutoSize = True
        Me.Label_ZugriffeInsgesamt.Location = New System.Drawing.Point(32, 206)
        Me.Label_ZugriffeInsgesamt.Name = "Label_ZugriffeInsgesamt"
        Me.Label_ZugriffeInsgesamt.Size = New System.Drawing.Size(88, 13)
        Me.Label_ZugriffeInsgesamt.TabIndex = 14
        Me.Label_ZugriffeInsgesamt.Text = "Edited in total"
        '
        'TextBox_WordCountTranslation
        '
        Me.TextBox_WordCountTranslation.Enabled = False
        Me.TextBox_WordCountTranslation.Location = New System.Drawing.Point(119, 5)
        Me.TextBox_WordCountTranslation.Name = "TextBox_WordCountTranslation"
        Me.TextBox_WordCountTranslation.Size = New System.Drawing.Size(199, 20)
        Me.TextBox_WordCountTranslation.TabIndex = 15
        '
        'Label_WordCountTranslation
        '
        Me.Label_WordCountTranslation.AutoSize = True
        Me.Label_WordCountTranslation.Location = New System.Drawing.Point(16, 8)
        Me.Label_WordCountTranslation.Name = "Label_WordCountTranslation"
        Me.Label_WordCountTranslation.Size = New System.Drawing.Size(63, 13)
        Me.Label_WordCountTranslation.TabIndex = 23
        Me.Label_WordCountTranslation.Text = "Translation"
        '
        'Label_FirstEditing
        '
        Me.Label_FirstEditing.AutoSize = True
        Me.Label_FirstEditing.Location = New System.Drawing.Point(16, 88)
        Me.Label_FirstEditing.Name = "Label_FirstEditing"
        Me.Label_FirstEditing.Size = New System.Drawing.Size(70, 13)
        Me.Label_FirstEditing.TabIndex = 18
        Me.Label_FirstEditing.Text = "First editing"
        '
        'TextBox_FirstEditing
        '
        Me.TextBox_FirstEditing.Enabled = False
        Me.TextBox_FirstEditing.Location = New System.Drawing.Point(119, 85)
        Me.TextBox_FirstEditing.Name = "TextBox_FirstEditing"
        Me.TextBox_FirstEditing.Size = New System.Drawing.Size(199, 20)
        Me.TextBox_FirstEditing.TabIndex = 6
        '
        'TextBox_LetzteBearbeitung
        '
        Me.TextBox_LetzteBearbeitung.Enabled = False
        Me.TextBox_LetzteBearbeitung.Location = New System.Drawing.Point(119, 59)
        Me.TextBox_LetzteBearbeitung.Name = "TextBox_LetzteBearbeitung"
        Me.TextBox_LetzteBearbeitung.Size = New System.Drawing.Size(199, 20)
        Me.TextBox_LetzteBearbeitung.TabIndex = 5
        '
        'Label_LetzteBearbeitung
        '
        Me.Label_LetzteBearbeitung.AutoSize = True
        Me.Label_LetzteBearbeitung.Location = New System.Drawing.Point(16, 62)
        Me.Label_LetzteBearbeitung.Name = "Label_LetzteBearbeitung"
        Me.Label_LetzteBearbeitung.Size = New System.Drawing.Size(77, 13)
        Me.Label_LetzteBearbeitung.TabIndex = 17
        Me.Label_LetzteBearbeitung.Text = "Last editing at"
        '
        'Label_FirstEditor
        '
        Me.Label_FirstEditor.AutoSize = True
        Me.Label_FirstEditor.Location = New System.Drawing.Point(16, 114)
        Me.Label_FirstEditor.Name = "Label_FirstEditor"
        Me.Label_FirstEditor.Size = New System.Drawing.Size(60, 13)
        Me.Label_FirstEditor.TabIndex = 26
        Me.Label_FirstEditor.Text = "First editor"
        '
        'TextBox_LetzterBearbeiter
        '
        Me.TextBox_LetzterBearbeiter.Enabled = False
        Me.TextBox_LetzterBearbeiter.Location = New System.Drawing.Point(119, 137)
        Me.TextBox_LetzterBearbeiter.Name = "TextBox_LetzterBearbeiter"
        Me.TextBox_LetzterBearbeiter.Size = New System.Drawing.Size(199, 20)
        Me.TextBox_LetzterBearbeiter.TabIndex = 1
        '
        'Label_LetzterBearbeiter
        '
        Me.Label_LetzterBearbeiter.AutoSize = True
        Me.Label_LetzterBearbeiter.Location = New System.Drawing.Point(16, 140)
        Me.Label_LetzterBearbeiter.Name = "Label_LetzterBearbeiter"
        Me.Label_LetzterBearbeiter.Size = New System.Drawing.Size(34, 13)
        Me.Label_LetzterBearbeiter.TabIndex = 3
        Me.Label_LetzterBearbeiter.Text = "Editor"
        '
        'TextBox_FirstEditor
        '
        Me.TextBox_FirstEditor.Enabled = False
        Me.TextBox_FirstEditor.Location = New System.Drawing.Point(119, 111)
        Me.TextBox_FirstEditor.Name = "TextBox_FirstEditor"
        Me.TextBox_FirstEditor.Size = New System.Drawing.Size(199, 20)
        Me.TextBox_FirstEditor.TabIndex = 0
        '
        'ListView_Translator
        '
        Me.ListView_Translator.CheckBoxes = True
        Me.ListView_Translator.Location = New System.Drawing.Point(6, 189)
        Me.ListView_Translator.Name = "ListView_Translator"
        Me.ListView_Translator.Size = New System.Drawing.Size(312, 137)
        Me.ListView_Translator.TabIndex = 9
        Me.ListView_Translator.UseCompatibleStateImageBehavior = False
        Me.ListView_Translator.View = System.Windows.Forms.View.List
        '
        'Label_Aktion
        '
        Me.Label_Aktion.AutoSize = True
        Me.Label_Aktion.Location = New System.Drawing.Point(6, 173)
        Me.Label_Aktion.Name = "Label_Aktion"
        Me.Label_Aktion.Size = New System.Drawing.Size(112, 13)
        Me.Label_Aktion.TabIndex = 24
        Me.Label_Aktion.Text = "Translator profile action"
        '
        'Label_Bearbeiter
        '
        Me.Label_Bearbeiter.AutoSize = True
        Me.Label_Bearbeiter.Location = New System.Drawing.Point(6, 8)
        Me.Label_Bearbeiter.Name = "Label_Bearbeiter"
        Me.Label_Bearbeiter.Size = New System.Drawing.Size(50, 13)
        Me.Label_Bearbeiter.TabIndex = 25
        Me.Label_Bearbeiter.Text = "Translator"
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(262, 352)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(67, 23)
        Me.CommandButton_Help.TabIndex = 26
        Me.CommandButton_Help.Text = "&Help"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date"
        Me.ColumnHeader1.Width = 77
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Time"
        Me.ColumnHeader2.Width = 45
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Editor"
        Me.ColumnHeader3.Width = 61
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Action"
        Me.ColumnHeader4.Width = 86
        '
        'EditStatisticsForm
        '
        Me.AcceptButton = Me.CommandButton_OK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(334, 381)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.MultiPage1)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.KeyPreview = True
        Me.Name = "EditStatisticsForm"
        Me.Text = "Statistics"
        Me.MultiPage1.ResumeLayout(False)
        Me.Page_Page1.ResumeLayout(False)
        Me.Page_Page1.PerformLayout()
        Me.Page_Page2.ResumeLayout(False)
        Me.Page_Page2.PerformLayout()
        Me.Page_Page3.ResumeLayout(False)
        Me.Page_Page3.PerformLayout()
        Me.Frame_Bearbeitungsstatistik.ResumeLayout(False)
        Me.Frame_Bearbeitungsstatistik.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents ListView_Verlauf As System.Windows.Forms.ListView
    Public WithEvents Label_Verlauf As System.Windows.Forms.Label
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents Label_WordCountSource As System.Windows.Forms.Label
    Public WithEvents TextBox_WordCountSource As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Datenbanksegmente As System.Windows.Forms.TextBox
    Public WithEvents Label_Datenbanksegmente As System.Windows.Forms.Label
    Friend WithEvents MultiPage1 As System.Windows.Forms.TabControl
    Friend WithEvents Page_Page1 As System.Windows.Forms.TabPage
    Friend WithEvents Page_Page2 As System.Windows.Forms.TabPage
    Friend WithEvents Page_Page3 As System.Windows.Forms.TabPage
    Public WithEvents TextBox_ZeitpunktZerlegung As System.Windows.Forms.TextBox
    Public WithEvents Label_ZeitpunktZerlegung As System.Windows.Forms.Label
    Public WithEvents Frame_Bearbeitungsstatistik As System.Windows.Forms.GroupBox
    Public WithEvents TextBox_BearbeitungszeitInsgesamt As System.Windows.Forms.TextBox
    Public WithEvents Label_BearbeitungszeitInsgesamt As System.Windows.Forms.Label
    Public WithEvents TextBox_TimeWorkedWithoutChanges As System.Windows.Forms.TextBox
    Public WithEvents TextBox_TimeWorkedWithChanges As System.Windows.Forms.TextBox
    Public WithEvents Label_TimeWorkedWithoutChanges As System.Windows.Forms.Label
    Public WithEvents Label_TimeWorkedWithChanges As System.Windows.Forms.Label
    Public WithEvents TextBox_AccessesWithoutChanges As System.Windows.Forms.TextBox
    Public WithEvents TextBox_AccessesWithChanges As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ZugriffeInsgesamt As System.Windows.Forms.TextBox
    Public WithEvents Label_AccessesWithoutChanges As System.Windows.Forms.Label
    Public WithEvents Label_AccessesWithChanges As System.Windows.Forms.Label
    Public WithEvents Label_ZugriffeInsgesamt As System.Windows.Forms.Label
    Public WithEvents TextBox_WordCountTranslation As System.Windows.Forms.TextBox
    Public WithEvents Label_WordCountTranslation As System.Windows.Forms.Label
    Public WithEvents Label_FirstEditing As System.Windows.Forms.Label
    Public WithEvents TextBox_FirstEditing As System.Windows.Forms.TextBox
    Public WithEvents TextBox_LetzteBearbeitung As System.Windows.Forms.TextBox
    Public WithEvents Label_LetzteBearbeitung As System.Windows.Forms.Label
    Public WithEvents Label_FirstEditor As System.Windows.Forms.Label
    Public WithEvents TextBox_LetzterBearbeiter As System.Windows.Forms.TextBox
    Public WithEvents Label_LetzterBearbeiter As System.Windows.Forms.Label
    Public WithEvents TextBox_FirstEditor As System.Windows.Forms.TextBox
    Public WithEvents ListView_Translator As System.Windows.Forms.ListView
    Public WithEvents Label_Aktion As System.Windows.Forms.Label
    Public WithEvents Label_Bearbeiter As System.Windows.Forms.Label
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
End Class
End Namespace
