Namespace WordSearch
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WordSearchForm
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

    'Hinweis: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.CommandButton_ShowSegments = New System.Windows.Forms.Button()
        Me.CommandButton_Speichern = New System.Windows.Forms.Button()
        Me.TextBox_Suche = New System.Windows.Forms.TextBox()
        Me.Label_Suche = New System.Windows.Forms.Label()
        Me.ComboBox_Sortierung = New System.Windows.Forms.ComboBox()
        Me.Label_Bereich = New System.Windows.Forms.Label()
        Me.Label_Sortierung = New System.Windows.Forms.Label()
        Me.ComboBox_Sortierung2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Sprache = New System.Windows.Forms.ComboBox()
        Me.Label_Sprache = New System.Windows.Forms.Label()
        Me.CommandButton_NachUnten = New System.Windows.Forms.Button()
        Me.CommandButton_NachOben = New System.Windows.Forms.Button()
        Me.Label_Meldung = New System.Windows.Forms.Label()
        Me.Frame_ListBoxDummy = New System.Windows.Forms.GroupBox()
        Me.Label_Behälter = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CheckBox_SortingLowerUpperCase = New System.Windows.Forms.CheckBox()
        Me.Label_NumberOfWords = New System.Windows.Forms.Label()
        Me.Label_NoOfWords = New System.Windows.Forms.Label()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView_Index = New System.Windows.Forms.ListView()
        Me.Frame_ListBoxDummy.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Location = New System.Drawing.Point(4, 341)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(181, 28)
        Me.CommandButton_OK.TabIndex = 25
        Me.CommandButton_OK.Text = "beenden und platzieren"
        '
        'CommandButton_ShowSegments
        '
        Me.CommandButton_ShowSegments.Enabled = False
        Me.CommandButton_ShowSegments.Location = New System.Drawing.Point(190, 341)
        Me.CommandButton_ShowSegments.Name = "CommandButton_ShowSegments"
        Me.CommandButton_ShowSegments.Size = New System.Drawing.Size(181, 28)
        Me.CommandButton_ShowSegments.TabIndex = 26
        Me.CommandButton_ShowSegments.Text = "zeige Ausdruck"
        '
        'CommandButton_Speichern
        '
        Me.CommandButton_Speichern.Location = New System.Drawing.Point(375, 341)
        Me.CommandButton_Speichern.Name = "CommandButton_Speichern"
        Me.CommandButton_Speichern.Size = New System.Drawing.Size(181, 28)
        Me.CommandButton_Speichern.TabIndex = 27
        Me.CommandButton_Speichern.Text = "Ergebnis speichern"
        '
        'TextBox_Suche
        '
        Me.TextBox_Suche.Location = New System.Drawing.Point(161, 27)
        Me.TextBox_Suche.Name = "TextBox_Suche"
        Me.TextBox_Suche.Size = New System.Drawing.Size(175, 20)
        Me.TextBox_Suche.TabIndex = 5
        '
        'Label_Suche
        '
        Me.Label_Suche.AutoSize = True
        Me.Label_Suche.Location = New System.Drawing.Point(6, 30)
        Me.Label_Suche.Name = "Label_Suche"
        Me.Label_Suche.Size = New System.Drawing.Size(149, 13)
        Me.Label_Suche.TabIndex = 4
        Me.Label_Suche.Text = "ersten Buchstaben eingeben:"
        '
        'ComboBox_Sortierung
        '
        Me.ComboBox_Sortierung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Sortierung.Location = New System.Drawing.Point(161, 72)
        Me.ComboBox_Sortierung.Name = "ComboBox_Sortierung"
        Me.ComboBox_Sortierung.Size = New System.Drawing.Size(175, 21)
        Me.ComboBox_Sortierung.TabIndex = 7
        '
        'Label_Bereich
        '
        Me.Label_Bereich.AutoSize = True
        Me.Label_Bereich.Location = New System.Drawing.Point(6, 75)
        Me.Label_Bereich.Name = "Label_Bereich"
        Me.Label_Bereich.Size = New System.Drawing.Size(62, 13)
        Me.Label_Bereich.TabIndex = 6
        Me.Label_Bereich.Text = "Bereich/FTS"
        '
        'Label_Sortierung
        '
        Me.Label_Sortierung.AutoSize = True
        Me.Label_Sortierung.Location = New System.Drawing.Point(6, 102)
        Me.Label_Sortierung.Name = "Label_Sortierung"
        Me.Label_Sortierung.Size = New System.Drawing.Size(61, 13)
        Me.Label_Sortierung.TabIndex = 8
        Me.Label_Sortierung.Text = "Sortierung:"
        '
        'ComboBox_Sortierung2
        '
        Me.ComboBox_Sortierung2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Sortierung2.Location = New System.Drawing.Point(161, 99)
        Me.ComboBox_Sortierung2.Name = "ComboBox_Sortierung2"
        Me.ComboBox_Sortierung2.Size = New System.Drawing.Size(175, 21)
        Me.ComboBox_Sortierung2.TabIndex = 9
        '
        'ComboBox_Sprache
        '
        Me.ComboBox_Sprache.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Sprache.Location = New System.Drawing.Point(161, 51)
        Me.ComboBox_Sprache.Name = "ComboBox_Sprache"
        Me.ComboBox_Sprache.Size = New System.Drawing.Size(175, 21)
        Me.ComboBox_Sprache.TabIndex = 3
        '
        'Label_Sprache
        '
        Me.Label_Sprache.AutoSize = True
        Me.Label_Sprache.Location = New System.Drawing.Point(6, 54)
        Me.Label_Sprache.Name = "Label_Sprache"
        Me.Label_Sprache.Size = New System.Drawing.Size(41, 13)
        Me.Label_Sprache.TabIndex = 2
        Me.Label_Sprache.Text = "&Sprache"
        '
        'CommandButton_NachUnten
        '
        Me.CommandButton_NachUnten.Enabled = False
        Me.CommandButton_NachUnten.Location = New System.Drawing.Point(519, 98)
        Me.CommandButton_NachUnten.Name = "CommandButton_NachUnten"
        Me.CommandButton_NachUnten.Size = New System.Drawing.Size(68, 28)
        Me.CommandButton_NachUnten.TabIndex = 11
        Me.CommandButton_NachUnten.Text = "nach unten"
        '
        'CommandButton_NachOben
        '
        Me.CommandButton_NachOben.Enabled = False
        Me.CommandButton_NachOben.Location = New System.Drawing.Point(519, 64)
        Me.CommandButton_NachOben.Name = "CommandButton_NachOben"
        Me.CommandButton_NachOben.Size = New System.Drawing.Size(68, 28)
        Me.CommandButton_NachOben.TabIndex = 10
        Me.CommandButton_NachOben.Text = "nach oben"
        '
        'Label_Meldung
        '
        Me.Label_Meldung.AutoSize = True
        Me.Label_Meldung.Location = New System.Drawing.Point(6, 133)
        Me.Label_Meldung.Name = "Label_Meldung"
        Me.Label_Meldung.Size = New System.Drawing.Size(149, 13)
        Me.Label_Meldung.TabIndex = 12
        Me.Label_Meldung.Text = " "
        '
        'Frame_ListBoxDummy
        '
        Me.Frame_ListBoxDummy.Controls.Add(Me.Label_Behälter)
        Me.Frame_ListBoxDummy.Location = New System.Drawing.Point(9, 151)
        Me.Frame_ListBoxDummy.Name = "Frame_ListBoxDummy"
        Me.Frame_ListBoxDummy.Size = New System.Drawing.Size(577, 184)
        Me.Frame_ListBoxDummy.TabIndex = 15
        Me.Frame_ListBoxDummy.TabStop = False
        '
        'Label_Behälter
        '
        Me.Label_Behälter.AutoSize = True
        Me.Label_Behälter.Location = New System.Drawing.Point(11, 17)
        Me.Label_Behälter.Name = "Label_Behälter"
        Me.Label_Behälter.Size = New System.Drawing.Size(0, 13)
        Me.Label_Behälter.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(600, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 13
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(560, 341)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(27, 28)
        Me.CommandButton_Help.TabIndex = 28
        Me.CommandButton_Help.Text = "?"
        '
        'CheckBox_SortingLowerUpperCase
        '
        Me.CheckBox_SortingLowerUpperCase.AutoSize = True
        Me.CheckBox_SortingLowerUpperCase.Location = New System.Drawing.Point(161, 126)
        Me.CheckBox_SortingLowerUpperCase.Name = "CheckBox_SortingLowerUpperCase"
        Me.CheckBox_SortingLowerUpperCase.Size = New System.Drawing.Size(181, 17)
        Me.CheckBox_SortingLowerUpperCase.TabIndex = 10
        Me.CheckBox_SortingLowerUpperCase.Text = "nach Groß-/Kleinschreibung sortieren"
        Me.CheckBox_SortingLowerUpperCase.UseVisualStyleBackColor = True
        '
        'Label_NumberOfWords
        '
        Me.Label_NumberOfWords.AutoSize = True
        Me.Label_NumberOfWords.Location = New System.Drawing.Point(428, 82)
        Me.Label_NumberOfWords.Name = "Label_NumberOfWords"
        Me.Label_NumberOfWords.Size = New System.Drawing.Size(85, 13)
        Me.Label_NumberOfWords.TabIndex = 3
        Me.Label_NumberOfWords.Text = "Anzahl Begriffe:"
        '
        'Label_NoOfWords
        '
        Me.Label_NoOfWords.AutoSize = True
        Me.Label_NoOfWords.Location = New System.Drawing.Point(544, 81)
        Me.Label_NoOfWords.Name = "Label_NoOfWords"
        Me.Label_NoOfWords.Size = New System.Drawing.Size(13, 13)
        Me.Label_NoOfWords.TabIndex = 14
        Me.Label_NoOfWords.Text = "--"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "FTS"
        Me.ColumnHeader1.Width = 82
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "EQ"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Bereich"
        Me.ColumnHeader3.Width = 96
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Sorter"
        Me.ColumnHeader4.Width = 82
        '
        'ListView_Index
        '
        Me.ListView_Index.CheckBoxes = True
        Me.ListView_Index.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView_Index.FullRowSelect = True
        Me.ListView_Index.HideSelection = False
        Me.ListView_Index.Location = New System.Drawing.Point(9, 151)
        Me.ListView_Index.Name = "ListView_Index"
        Me.ListView_Index.Size = New System.Drawing.Size(577, 184)
        Me.ListView_Index.TabIndex = 29
        Me.ListView_Index.UseCompatibleStateImageBehavior = False
        Me.ListView_Index.View = System.Windows.Forms.View.Details
        '
        'WordSearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(596, 381)
        Me.Controls.Add(Me.ListView_Index)
        Me.Controls.Add(Me.Label_NoOfWords)
        Me.Controls.Add(Me.Label_NumberOfWords)
        Me.Controls.Add(Me.CheckBox_SortingLowerUpperCase)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Frame_ListBoxDummy)
        Me.Controls.Add(Me.Label_Meldung)
        Me.Controls.Add(Me.CommandButton_NachUnten)
        Me.Controls.Add(Me.CommandButton_NachOben)
        Me.Controls.Add(Me.Label_Sprache)
        Me.Controls.Add(Me.ComboBox_Sprache)
        Me.Controls.Add(Me.ComboBox_Sortierung2)
        Me.Controls.Add(Me.Label_Sortierung)
        Me.Controls.Add(Me.Label_Bereich)
        Me.Controls.Add(Me.ComboBox_Sortierung)
        Me.Controls.Add(Me.Label_Suche)
        Me.Controls.Add(Me.TextBox_Suche)
        Me.Controls.Add(Me.CommandButton_Speichern)
        Me.Controls.Add(Me.CommandButton_ShowSegments)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Name = "WordSearchForm"
        Me.Text = "FTS-Einträge"
        Me.TopMost = True
        Me.Frame_ListBoxDummy.ResumeLayout(False)
        Me.Frame_ListBoxDummy.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_ShowSegments As System.Windows.Forms.Button
    Public WithEvents CommandButton_Speichern As System.Windows.Forms.Button
    Public WithEvents TextBox_Suche As System.Windows.Forms.TextBox
    Public WithEvents Label_Suche As System.Windows.Forms.Label
    Public WithEvents ComboBox_Sortierung As System.Windows.Forms.ComboBox
    Public WithEvents Label_Bereich As System.Windows.Forms.Label
    Public WithEvents Label_Sortierung As System.Windows.Forms.Label
    Public WithEvents ComboBox_Sortierung2 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Sprache As System.Windows.Forms.ComboBox
    Public WithEvents Label_Sprache As System.Windows.Forms.Label
    Public WithEvents CommandButton_NachUnten As System.Windows.Forms.Button
    Public WithEvents CommandButton_NachOben As System.Windows.Forms.Button
    Public WithEvents Label_Meldung As System.Windows.Forms.Label
    Public WithEvents Frame_ListBoxDummy As System.Windows.Forms.GroupBox
    Public WithEvents Label_Behälter As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CheckBox_SortingLowerUpperCase As System.Windows.Forms.CheckBox
    Public WithEvents Label_NumberOfWords As System.Windows.Forms.Label
    Public WithEvents Label_NoOfWords As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Public WithEvents ListView_Index As System.Windows.Forms.ListView
End Class
End Namespace
