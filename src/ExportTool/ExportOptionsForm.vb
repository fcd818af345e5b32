' Lets the user pick which table columns to export and set the export options, then passes the
' choices back to the calling system. The constructor fills the available-fields list from
' Quellsystem.Tabelle. Field moves between the available list and the export list all go through
' Verschieben. The options can be saved to and read back from a "<name>.opt" text file of "Key TAB
' Value" lines; the save handler writes it and OptionenWählen parses it. TemplateName must be set
' before Load, because Load copies it into MultiPage1.Tag, which both options handlers use as the
' file name. OK validates the separators and the field list, then fills Quellsystem's controls and
' closes the form.
#Region "Imports"

Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports App.Records
Imports App.Search
Imports ExportTool.AddInExtensions
Imports ExportTool.GlobaleKonstanten
Imports ExportTool.Translation

#End Region 'Imports


Namespace ExportTool
    Friend Class ExportOptionsForm

#Region "Member"
        Private isDisposed As Boolean

        ''' <summary>
        ''' Set to True only when ListeFuellen succeeded in the constructor.
        ''' </summary>
        Private listeIstInitialisiert As Boolean = False

        Private abbruch As Boolean = False

        ''' <summary>
        ''' Full path of the options file built by DatenbankExportieren from the short name and the
        ''' export type.
        ''' </summary>
        Private Quelldatei As String 'Als File
        ''' <summary>
        ''' Must be assigned before the form loads; Load copies it into MultiPage1.Tag, and the
        ''' options handlers name their file "&lt;TemplateName&gt;.opt".
        ''' </summary>
        Public TemplateName As String

        ''' <summary>
        ''' Database name taken from Quelldatei up to its first dot, compared with the typed short
        ''' name.
        ''' </summary>
        Private QuelleBezeichnung As String
        Private QuelleFullname As String
        Private istUnicode As Boolean

        'Objekt des aufrufenden Systems
        Private clsObjekt() As RecordData
        ''' <summary>
        ''' Number of offered fields, set by ListeFuellen; it stays 0 when there is no table or
        ''' reading fails.
        ''' </summary>
        Private AnzahlFelder As Integer
        Private Frage As Integer

        ''' <summary>
        ''' Wird gerade eine Abfrage an eine Inputbox oder vom Code geöffnet, 
        ''' um aktuelle Eingaben zu überschreiben?
        ''' </summary>
        Private isAskingByCode As Boolean = False

        Private exportModus As Byte

        Friend Shared _defaultInstance As ExportOptionsForm

#End Region 'Member

#Region "Initialisierung/Dispose/Load/Shown/Focus"

        ''' <summary>
        ''' The field list is filled before the language combo boxes are set up, so a failed read
        ''' closes the form and listeIstInitialisiert stays False.
        ''' </summary>
        Public Sub New()

            ' Dieser Aufruf ist für den Designer erforderlich.
            InitializeComponent()

            ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

            If Me.ListeFuellen(ListView_Liste) = False Then

                Me.Close()

            Else

                Me.listeIstInitialisiert = True

            End If

            Me.ComboBox_SourceLang.DisplayMember = "DisplayText"
            Me.ComboBox_TargetLang.DisplayMember = "DisplayText"

            Me.ComboBox_SourceLang.ValueMember = "ValueText"
            Me.ComboBox_TargetLang.ValueMember = "ValueText"

            ' Preselects the entry whose ValueText equals the current culture name, for example
            ' "de-DE", in both language boxes.
            Me.ComboBox_SourceLang.SelectedValue = Globalization.CultureInfo.CurrentCulture.Name
            Me.ComboBox_TargetLang.SelectedValue = Globalization.CultureInfo.CurrentCulture.Name

            ' weitere Initialisierungen nach dem Laden füge hie hinzu
            Me.isDisposed = False

        End Sub

        Private Sub ExportOptionsForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
            ' The options name under which "Optionen sichern"/"laden" write and read the .opt file.
            Me.MultiPage1.Tag = Me.TemplateName

        End Sub

        Private Sub ExportOptionsForm_Activated(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Me.Activated
            ' Each activation of the form puts the focus back on OK.
            Me.ActiveControl = Me.CommandButton_OK

        End Sub

#End Region 'Initialisierung/Dispose/Load/Shown/Focus

        Private Sub CheckBox_Languages_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Languages.CheckStateChanged
            ' The source and target language boxes, the invert option and the arrow label are only
            ' usable while language handling is checked.
            Me.ComboBox_SourceLang.Enabled = Me.CheckBox_Languages.Checked
            Me.ComboBox_TargetLang.Enabled = Me.CheckBox_Languages.Checked
            Me.CheckBox_InvertOpposite.Enabled = Me.CheckBox_Languages.Checked
            Me.Label_Arrow.Enabled = Me.CheckBox_Languages.Checked

        End Sub

        Private Sub CommandButton_AddAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_AddAll.Click
            ' Moving all fields also writes the new export-field names into the active Word
            ' document.
            Me.AlleInZielübertragen()

            Me.WordDokumentAnpassen()

        End Sub

        Private Sub CommandButton_Add_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_Add.Click
            'Aktive Zeile in andere Liste kopieren

            Me.ZeileÜbertragen()

        End Sub

        Private Sub CommandButton_AlleEntfernen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_AlleEntfernen.Click
            'Kopierte Elemente von neuem Feld wieder entfernen
            Me.AlleEntfernen()

            ' Keeps the document variable in step after the export list has been emptied.
            Me.WordDokumentAnpassen()

        End Sub

        Private Sub CommandButton_Entfernen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_Entfernen.Click

            ' Moves the selected export fields back to the available list.
            Me.ZeileEntfernen()

        End Sub

        Private Sub CommandButton_OptionenLaden_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles CommandButton_OptionenLaden.Click
            Trace.WriteLine("CommandButton_OptionenLaden_Click")

            Try
                Dim IniDateiName As String

                If Me.MultiPage1.Tag.ToString Is Nothing Then

                    'Alle Parameter müssen eingefügt worden sein

                    Return

                End If

                ' The file lives in GlobaleKonstanten.DateienPfad and is named after the Tag, e.g.
                ' Tag "Standard" gives "Standard.opt".
                IniDateiName = Me.MultiPage1.Tag.ToString & ".opt"

                ' Dir returns the file name when the file exists and "" when it does not, so a
                ' missing file simply leaves the form unchanged.
                If Dir(PfadFunktionen.Kombinieren(New String() {GlobaleKonstanten.DateienPfad, IniDateiName})) <> "" Then

                    Dim itemListeExport As ListViewItem

                    ' Mono's FindItemWithText throws on an empty list where .NET returns Nothing.
                    If Me.ListView_ListeExport.Items.Count > 0 Then itemListeExport = Me.ListView_ListeExport.FindItemWithText("_insmaltext", False, 0)


                    Dim SR As IO.StreamReader

                    Try

                        ' Reads with the system's default ANSI code page, the same encoding the
                        ' save handler writes with.
                        SR = New IO.StreamReader(PfadFunktionen.Kombinieren(New String() {GlobaleKonstanten.DateienPfad, IniDateiName}), System.Text.Encoding.GetEncoding(System.Text.Encoding.Default.CodePage))

                        OptionenWählen(SR)

                    Finally

                        SR.Close()

                    End Try

                Else

                    Return

                End If

                Return

            Catch ex As Exception

                Return

            End Try

        End Sub

        ''' <summary>
        ''' Writes every option as one "Key TAB Value" line. OptionenWählen reads these keys back,
        ''' so renaming a key here breaks loading older files.
        ''' </summary>
        Private Sub CommandButton_OptionenSichern_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles CommandButton_OptionenSichern.Click
            Trace.WriteLine("CommandButton_OptionenSichern_Click")

            Try


                Dim IniDateiName As String
                Dim Inhalt As String

                Inhalt = ""
                Inhalt = Inhalt & "ExportTyp"
                Inhalt = Inhalt & Chr(9) & Me.ComboBox_Typ.Text & vbNewLine
                Inhalt = Inhalt & "Zeichensatz"
                Inhalt = Inhalt & Chr(9) & Me.CheckBox_Unicode.Checked.ToString & vbNewLine
                Inhalt = Inhalt & "VorformateIndex"
                Inhalt = Inhalt & Chr(9) & Me.ComboBox_VordefinierteFormate.SelectedIndex.ToString & vbNewLine
                Inhalt = Inhalt & "Spaltentrennzeichen"
                Inhalt = Inhalt & Chr(9) & Me.TextBox_FieldSeparator.Text & vbNewLine
                Inhalt = Inhalt & "TextBegrenzer"
                Inhalt = Inhalt & Chr(9) & Me.TextBox_ContentDelimiter.Text & vbNewLine
                Inhalt = Inhalt & "Feldnamenzeile"
                Inhalt = Inhalt & Chr(9) & Me.CheckBox_FirstLineWithFieldNames.Checked.ToString & vbNewLine
                Inhalt = Inhalt & "RTFInclude"
                Inhalt = Inhalt & Chr(9) & Me.CheckBox_IncludeRTF.Checked.ToString & vbNewLine
                Inhalt = Inhalt & "MarkerZeichenErsatzBegrenzer"
                Inhalt = Inhalt & Chr(9) & Me.TextBox_ContentDelimiterRepl.Text & vbNewLine
                Inhalt = Inhalt & "ZeichenErsatzSpaltentrennzeichen"
                Inhalt = Inhalt & Chr(9) & Me.TextBox_FieldSeparatorRepl.Text & vbNewLine
                Inhalt = Inhalt & "LanguagesChecked"
                Inhalt = Inhalt & Chr(9) & Me.CheckBox_Languages.Checked.ToString & vbNewLine
                Inhalt = Inhalt & "SourceLanguage"
                Inhalt = Inhalt & Chr(9) & Me.ComboBox_SourceLang.SelectedValue & vbNewLine
                Inhalt = Inhalt & "TargetLanguage"
                Inhalt = Inhalt & Chr(9) & Me.ComboBox_TargetLang.SelectedValue & vbNewLine
                Inhalt = Inhalt & "InvertOpposite"
                Inhalt = Inhalt & Chr(9) & Me.CheckBox_InvertOpposite.Checked.ToString & vbNewLine
                Inhalt = Inhalt & "IDasPrimaryKey"
                Inhalt = Inhalt & Chr(9) & Me.CheckBox_IDAsPrimaryKey.Checked.ToString & vbNewLine
                Inhalt = Inhalt & "AutoIncrementID"
                Inhalt = Inhalt & Chr(9) & Me.CheckBox_AddAutoIncrementID.Checked.ToString & vbNewLine
                Inhalt = Inhalt & "Bedingung"
                ' Line breaks in the condition are replaced by the "<vbNewLine>" marker so the
                ' whole condition stays on one line; OptionenWählen turns the marker back into
                ' line breaks.
                Inhalt = Inhalt & Chr(9) & Replace(Me.TextBox_ConditionForTakingOverDataset.Text, vbNewLine, "<vbNewLine>") & vbNewLine

                Inhalt = Inhalt & "TMXVersion"
                Inhalt = Inhalt & Chr(9) & Me.ComboBox_TMXVersion.Text & vbNewLine

                Inhalt = Inhalt & "Dokumentname"
                ' The active document's name without extension is stored too; OptionenWählen has
                ' no case for this key, so loading skips it.
                Inhalt = Inhalt & Chr(9) & System.IO.Path.GetFileNameWithoutExtension(Globals.ThisAddIn.Application.ActiveDocument.Name) & vbNewLine

                Dim itemListeExport As ListViewItem

                If Me.ListView_ListeExport.Items.Count > 0 Then itemListeExport = Me.ListView_ListeExport.FindItemWithText("_insmaltext", False, 0)

                ' One "Exportfelder" line per export field in list order, e.g. "Exportfelder TAB
                ' _insmaltext TAB String3". Type and Tag are joined without a separator, but the
                ' reader only uses the name before the second TAB.
                For Each itemListeExport In Me.ListView_ListeExport.Items

                    Inhalt = Inhalt & "Exportfelder"
                    Inhalt = Inhalt & Chr(9) & _
                        itemListeExport.Text & Chr(9) & itemListeExport.SubItems(1).Text & itemListeExport.Tag.ToString & vbNewLine

                Next

                IniDateiName = Me.MultiPage1.Tag.ToString & ".opt"

                ' Nothing is written unless the user confirms; the writer is opened with append
                ' False, so an existing file is overwritten.
                If MsgBox("Optionen wirklich sichern?", MsgBoxStyle.YesNo, Programmname) = MsgBoxResult.Yes Then

                    Dim SW As New IO.StreamWriter(PfadFunktionen.Kombinieren(GlobaleKonstanten.DateienPfad, IniDateiName), False, System.Text.Encoding.GetEncoding(System.Text.Encoding.Default.CodePage))

                    SW.Write(Inhalt)

                    SW.Close()

                    SW = Nothing

                    Return

                End If

            Catch ex As Exception
                Return

            End Try

        End Sub

        ''' <summary>
        ''' Validates in a fixed order and returns at the first failure with a message: non-empty
        ''' export list, delimiter, separator, separator not containing the delimiter, and, for
        ''' every type except TMX, a source-text field.
        ''' </summary>
        Private Sub CommandButton_OK_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles CommandButton_OK.Click
            Trace.WriteLine("CommandButton_OK_Click")

            If Me.ListView_ListeExport.Items.Count = 0 Then

                MsgBox("Es sind keine auszugebenden Werte ausgewählt!", MsgBoxStyle.OkOnly, Programmname)

                Return

            End If

            Dim itemListeExport As ListViewItem
            Dim amZeichen As Integer
            Dim _insmaltext As String

            itemListeExport = Me.ListView_ListeExport.FindItemWithText("_insmaltext", False, 0)

            ' Falls back to the first export item, which exists because an empty list has already
            ' returned.
            If itemListeExport Is Nothing Then itemListeExport = Me.ListView_ListeExport.Items(0)

            If Me.TextBox_ContentDelimiter.Text = "" Then
                MsgBox("Feldbegrenzer nicht angegeben!", MsgBoxStyle.OkOnly, Programmname)
                Return
            End If

            If Me.TextBox_FieldSeparator.Text = "" Then
                MsgBox("Feldtrennzeichen ist nicht angegeben!", MsgBoxStyle.OkOnly, Programmname)
                Return
            End If

            ' Rejects a separator that contains the delimiter anywhere: with delimiter """" and
            ' separator ";" it passes, but delimiter "T" with separator "{TAB}" is rejected.
            If Me.TextBox_FieldSeparator.Text.IndexOf(Me.TextBox_ContentDelimiter.Text) >= 0 Then
                MsgBox("Feldtrennzeichen muss verschieden vom Zeichen innerhalb des Begrenzers sein!", MsgBoxStyle.OkOnly, Programmname)
                Return
            End If

            If Me.ComboBox_Typ.Text <> "TMX" Then

                For Each itemListeExport In Me.ListView_ListeExport.Items

                    ' Any export field whose text contains "_insmaltext" counts. The loop stops at
                    ' the first hit, so amZeichen stays >= 0 only when one was found.
                    amZeichen = itemListeExport.Text.IndexOf("_insmaltext")

                    If amZeichen >= 0 Then

                        _insmaltext = CStr(itemListeExport.Tag)

                        Exit For

                    End If

                Next

                If amZeichen < 0 Then

                    MsgBox("Textfeld Quelltext ist nicht vorhanden! Transfer wegen Validitätsproblemen abgebrochen.", MsgBoxStyle.OkOnly, Programmname)
                    Return

                End If

            End If

            ' The form is hidden before Quellsystem's controls are filled and closed afterwards.
            Me.Hide()

            'Kontrollfeld abfüllen

            Quellsystem.ExportFelder = Trim(Me.ListView_ListeExport.Items.Count)

            Quellsystem.ComboBox_Export.Text = Me.ComboBox_Typ.Text

            Quellsystem.TextBox_Dateiname.Text = Me.TextBox_Dateiname.Text

            Quellsystem.TextBox_Field.Text = Me.TextBox_ConditionForTakingOverDataset.Text

            ' The checkbox tells the calling system to export a record only when the condition
            ' from TextBox_ConditionForTakingOverDataset holds.
            Quellsystem.CheckBox_Exportieren.Checked = Me.CheckBox_DatensatzBeiBedingung.Checked

            Me.Close()

            Return

        End Sub

        Private Sub CommandButton_SelectDatabase_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles CommandButton_SelectDatabase.Click

            Me.DatenbankExportieren()

        End Sub

        ''' <summary>
        ''' RTF disables both the preset box and the TMX version box. Because
        ''' OptionsfelderVordefinierterFormate returns early while the preset box is disabled, the
        ''' separators typed for RTF stay untouched.
        ''' </summary>
        Private Sub ComboBox_Typ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Typ.SelectedIndexChanged
            Trace.WriteLine("ComboBox_Typ_SelectedIndexChanged")

            'Die Auswahlmöglichkeiten müssen eingeschränkt werden bei:
            'RTF

            If Me.ComboBox_Typ.Text = "RTF" Then
                Me.ComboBox_VordefinierteFormate.Enabled = False
                Me.ComboBox_TMXVersion.Enabled = False
            Else
                Me.ComboBox_VordefinierteFormate.Enabled = True
                Me.ComboBox_TMXVersion.Enabled = True
            End If

            OptionsfelderVordefinierterFormate()

        End Sub

        Private Sub ComboBox_VordefinierteFormate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_VordefinierteFormate.SelectedIndexChanged

            OptionsfelderVordefinierterFormate()

        End Sub

        ''' <summary>
        ''' The replacement texts for the delimiter and the separator can only be edited while
        ''' Unicode is checked.
        ''' </summary>
        Private Sub CheckBox_Unicode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_Unicode.CheckedChanged
            Trace.WriteLine("CheckBox_Unicode_CheckedChanged")

            If Me.CheckBox_Unicode.Checked = False Then
                Me.Label_ContentDelimiterRepl.Enabled = False
                Me.Label_FieldSeparatorRepl.Enabled = False
                Me.TextBox_ContentDelimiterRepl.Enabled = False
                Me.TextBox_FieldSeparatorRepl.Enabled = False
            Else
                Me.Label_ContentDelimiterRepl.Enabled = True
                Me.Label_FieldSeparatorRepl.Enabled = True
                Me.TextBox_ContentDelimiterRepl.Enabled = True
                Me.TextBox_FieldSeparatorRepl.Enabled = True
            End If

        End Sub

        Private Sub CheckBox_IncludeRTF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_IncludeRTF.CheckedChanged
            Trace.WriteLine("CheckBox_IncludeRTF_CheckedChanged")

            ' Copies the RTF state to Unicode; the Unicode handler then enables or disables the
            ' replacement fields to match.
            Me.CheckBox_Unicode.Checked = Me.CheckBox_IncludeRTF.Checked
        End Sub

#Region "Toolbox"

        ''' <summary>
        ''' Builds the options file path from the short name and the export type, checks that the
        ''' database name matches the typed name, and loads the file into the form.
        ''' </summary>
        Public Sub DatenbankExportieren()

            Try

                Dim ErstesZeichen As Integer

                If Me.ComboBox_Typ.Text = "Datenbank Excel" Then

                    ' "Datenbank Excel" uses "<short name>.opt" without a type part; every other
                    ' type gives "<short name>.<type>.opt", e.g. "Kunden.SQLite.opt".
                    Me.Quelldatei = PfadFunktionen.Kombinieren(New String() {GlobaleKonstanten.DateienPfad, Me.TextBox_DateinameKurz.Text & ".opt"})

                ElseIf Me.ComboBox_Typ.Text = "" Then

                    MsgBox(Lokalisierung.Resources.GetString("Datenexport_StringNoDatabase"), MsgBoxStyle.OkOnly, Programmname)

                    Return

                Else

                    Me.Quelldatei = PfadFunktionen.Kombinieren(New String() {GlobaleKonstanten.DateienPfad, Me.TextBox_DateinameKurz.Text & "." & Me.ComboBox_Typ.Text & ".opt"})

                End If


                'Kontrolle, ob Datenbankname mit dem aktuellen Text korrespondiert
                Me.QuelleBezeichnung = DateiFunktionen.Dateiname(Me.Quelldatei)
                ' The database name ends at the first dot of the options file name.
                ErstesZeichen = InStr(Me.QuelleBezeichnung, ".")
                ' With a file name like "Kunden.SQLite.opt", InStr finds the first dot at 7 and
                ' Left keeps 6 characters, "Kunden". A name without any dot gives a length of -1;
                ' Left then throws, and the Catch below shows the message.
                Me.QuelleBezeichnung = Strings.Left(Me.QuelleBezeichnung, ErstesZeichen - 1)
                ' GetFileNameWithoutExtension drops only the last extension, so a short name "a.b"
                ' compares as "a", which matches "a.b.SQLite.opt" cut at its first dot.
                If Me.QuelleBezeichnung <> IO.Path.GetFileNameWithoutExtension(Me.TextBox_DateinameKurz.Text) Then
                    Trace.WriteLine("Quelle: ", Me.QuelleBezeichnung)
                    Trace.WriteLine("Eintrag:", IO.Path.GetFileNameWithoutExtension(Me.TextBox_DateinameKurz.Text))

                    MsgBox(Lokalisierung.Resources.GetString("Datenexport_StringFileNameDoesNotMatchSystem"), MsgBoxStyle.OkOnly, Programmname)


                    Me.TextBox_Dateiname.Text = ""

                    Return

                Else
                    'Kontrolle ob Datei vorhanden ist, sonst neue eingeben
                    If Me.Quelldatei.Existiert <> False Then

                        ''--und gleich öffnen
                        If Me.OptionenWählen(New IO.StreamReader(Me.Quelldatei, System.Text.Encoding.GetEncoding(System.Text.Encoding.Default.CodePage))) = False Then

                            ' A read error in OptionenWählen ends the method with the form partly
                            ' filled from the file.
                            Return

                        End If

                    Else


                        MsgBox(Lokalisierung.Resources.GetString("Datenexport_StringFileDoesNotExist"), MsgBoxStyle.OkOnly, Programmname)

                        Return

                    End If

                End If

            Catch ex As Exception

                ' Any exception, including one from building the path or cutting the name, is
                ' shown as a plain message box.
                MsgBox(ex.Message)

            End Try

        End Sub

        Private Sub ExportOptionsForm_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) Handles MyBase.KeyDown

            ' Routes keys to ProcessKeyDown, which closes the form on Escape.
            Me.ProcessKeyDown(eventArgs)

        End Sub

#End Region 'Toolbox

#Region "ListView-Klickverhalten"

        ''' <summary>
        ''' Both ItemActivate and DoubleClick move the selection. The first call moves the selected
        ''' items out of ListView_Liste, so the second finds nothing selected there and moves
        ''' nothing.
        ''' </summary>
        Private Sub ListView_Liste_ItemActivate(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles ListView_Liste.ItemActivate
            Trace.WriteLine("ListView_Liste_ItemActivate")

            'Abfangen des Spaltenteils
            Me.ZeileÜbertragen()
        End Sub

        Private Sub ListView_Liste_DoubleClick(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles ListView_Liste.DoubleClick
            Trace.WriteLine("ListView_Liste_DoubleClick")

            'Abfangen des Spaltenteils
            Me.ZeileÜbertragen()
        End Sub

#End Region 'ListView-Klickverhalten

#Region "Felder und Optionen"

        ''' <summary>
        ''' Offers the fields of the calling system's table: name, type and the column number as Tag.
        ''' Returns False when the fields cannot be read.
        ''' </summary>
        Private Function ListeFuellen(ByVal Liste As ListView) As Boolean

            ' A missing table is not an error: the list stays empty and the result is True. Any
            ' exception while reading the columns gives False, and the constructor then closes the
            ' form.
            Try
                Liste.Items.Clear()
                Me.AnzahlFelder = 0
                If Quellsystem.Tabelle Is Nothing Then Return True

                For Each Spalte As DataColumn In Quellsystem.Tabelle.Columns
                    Dim Eintrag As ListViewItem = Liste.Items.Add(Spalte.ColumnName)
                    Eintrag.SubItems.Add(Spalte.DataType.Name)
                    ' Tag holds the column ordinal. It is written into the options file but is not
                    ' read back from it.
                    Eintrag.Tag = Spalte.Ordinal
                Next

                Me.AnzahlFelder = Liste.Items.Count
                Return True

            Catch ex As Exception

                Return False

            End Try

        End Function

        ''' <summary>
        ''' Each item is removed before it is added, because a WinForms ListViewItem can belong to
        ''' only one ListView at a time. ToArray takes a snapshot first, because SelectedItems,
        ''' Items or a Where query over Von would change while items are removed. Moved items go to
        ''' the end of Nach, so the export order follows the order of the moves.
        ''' </summary>
        Private Sub Verschieben(ByVal Von As ListView, ByVal Nach As ListView, ByVal Einträge As IEnumerable)

            For Each Eintrag As ListViewItem In Einträge.Cast(Of ListViewItem)().ToArray()
                Von.Items.Remove(Eintrag)
                Nach.Items.Add(Eintrag)
            Next

        End Sub

        Private Sub ZeileÜbertragen()
            Me.Verschieben(Me.ListView_Liste, Me.ListView_ListeExport, Me.ListView_Liste.SelectedItems)
        End Sub

        Private Sub AlleInZielübertragen()
            Me.Verschieben(Me.ListView_Liste, Me.ListView_ListeExport, Me.ListView_Liste.Items)
        End Sub

        Private Sub ZeileEntfernen()
            Me.Verschieben(Me.ListView_ListeExport, Me.ListView_Liste, Me.ListView_ListeExport.SelectedItems)
        End Sub

        Private Sub AlleEntfernen()
            Me.Verschieben(Me.ListView_ListeExport, Me.ListView_Liste, Me.ListView_ListeExport.Items)
        End Sub

        ''' <summary>
        ''' Keeps the chosen export fields with the active document, in its variable "Exportfelder".
        ''' </summary>
        Private Sub WordDokumentAnpassen()

            ' Needs an active Word document; the names are joined with ";", e.g. "ID;_insmaltext".
            Dim Dokument As Word.Document = Globals.ThisAddIn.Application.ActiveDocument
            Dim Namen As String = String.Join(";", Me.ListView_ListeExport.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))

            ' The variable is created the first time and overwritten afterwards, so it always
            ' holds the whole current list rather than a history.
            If Dokument.Variables("Exportfelder") Is Nothing Then
                Dokument.Variables.Add("Exportfelder", Namen)
            Else
                Dokument.Variables("Exportfelder").Value = Namen
            End If

        End Sub

        ''' <summary>
        ''' The preset (CSV, TAB, XLIFF, TMX) sets separator and qualifier. While it is disabled
        ''' (RTF) or none is chosen, both stay as typed.
        ''' </summary>
        Private Sub OptionsfelderVordefinierterFormate()

            ' While the preset box is disabled (RTF), or when no preset is selected (index -1,
            ' which matches no case), the separator and delimiter keep what the user typed.
            If Me.ComboBox_VordefinierteFormate.Enabled = False Then Return

            Select Case Me.ComboBox_VordefinierteFormate.SelectedIndex
                Case 0 'CSV
                    Me.TextBox_FieldSeparator.Text = ";"
                    Me.TextBox_ContentDelimiter.Text = """"
                ' TAB, XLIFF and TMX share the "{TAB}" separator marker and the double-quote
                ' delimiter; only CSV uses ";".
                Case 1, 2, 3 'TAB, XLIFF, TMX
                    Me.TextBox_FieldSeparator.Text = "{TAB}"
                    Me.TextBox_ContentDelimiter.Text = """"
            End Select

        End Sub

        ''' <summary>
        ''' Reads the "Key TAB Value" lines that the Save handler writes back into the controls.
        ''' The export fields of the file replace the current ones. Returns False on a read error.
        ''' </summary>
        Private Function OptionenWählen(ByVal SR As IO.StreamReader) As Boolean

            Try
                ' All current export fields go back to the available list first, so the file's
                ' "Exportfelder" lines replace the selection instead of adding to it.
                Me.AlleEntfernen()

                Do While Not SR.EndOfStream
                    ' The limit of 2 splits only at the first TAB, so a value may itself contain
                    ' TABs, as the "Exportfelder" lines do. Lines without a TAB are skipped.
                    Dim Zeile() As String = Split(SR.ReadLine(), Chr(9), 2)
                    If Zeile.Length < 2 Then Continue Do
                    Dim Wert As String = Zeile(1)

                    ' Keys are matched exactly and in file order; unknown keys such as
                    ' "Dokumentname" are ignored. Setting some controls raises their change
                    ' handlers. For example, ExportTyp and VorformateIndex may apply a preset, and
                    ' the later "Spaltentrennzeichen" and "TextBegrenzer" lines then overwrite it
                    ' with the saved values.
                    Select Case Zeile(0)
                        Case "ExportTyp" : Me.ComboBox_Typ.Text = Wert
                        ' CBool accepts the "True"/"False" text written by the save handler. Any
                        ' other text throws, and the Function returns False with the earlier lines
                        ' already applied.
                        Case "Zeichensatz" : Me.CheckBox_Unicode.Checked = CBool(Wert)
                        Case "VorformateIndex" : Me.ComboBox_VordefinierteFormate.SelectedIndex = CInt(Wert)
                        Case "Spaltentrennzeichen" : Me.TextBox_FieldSeparator.Text = Wert
                        Case "TextBegrenzer" : Me.TextBox_ContentDelimiter.Text = Wert
                        Case "Feldnamenzeile" : Me.CheckBox_FirstLineWithFieldNames.Checked = CBool(Wert)
                        ' When this changes the checkbox, its handler copies the value to Unicode,
                        ' which overrides an earlier "Zeichensatz" value: Zeichensatz True
                        ' followed by a changing RTFInclude False leaves Unicode False.
                        Case "RTFInclude" : Me.CheckBox_IncludeRTF.Checked = CBool(Wert)
                        Case "MarkerZeichenErsatzBegrenzer" : Me.TextBox_ContentDelimiterRepl.Text = Wert
                        Case "ZeichenErsatzSpaltentrennzeichen" : Me.TextBox_FieldSeparatorRepl.Text = Wert
                        Case "LanguagesChecked" : Me.CheckBox_Languages.Checked = CBool(Wert)
                        Case "SourceLanguage" : Me.ComboBox_SourceLang.SelectedValue = Wert
                        Case "TargetLanguage" : Me.ComboBox_TargetLang.SelectedValue = Wert
                        Case "InvertOpposite" : Me.CheckBox_InvertOpposite.Checked = CBool(Wert)
                        Case "IDasPrimaryKey" : Me.CheckBox_IDAsPrimaryKey.Checked = CBool(Wert)
                        Case "AutoIncrementID" : Me.CheckBox_AddAutoIncrementID.Checked = CBool(Wert)
                        Case "Bedingung" : Me.TextBox_ConditionForTakingOverDataset.Text = Replace(Wert, "<vbNewLine>", vbNewLine)
                        Case "TMXVersion" : Me.ComboBox_TMXVersion.Text = Wert
                        Case "Exportfelder"
                            ' The field name comes first; its type and Tag follow after a TAB.
                            Dim Feldname As String = Split(Wert, Chr(9))(0)
                            ' Only items still in the available list whose text equals the name
                            ' are moved. A name not among the table's columns is skipped without a
                            ' message, and duplicate column names all move together.
                            Me.Verschieben(Me.ListView_Liste, Me.ListView_ListeExport, Me.ListView_Liste.Items.Cast(Of ListViewItem)().Where(Function(i) i.Text = Feldname))
                    End Select
                Loop

                Return True

            Catch ex As Exception

                Return False

            End Try

        End Function

        Public Sub ProcessKeyDown(ByVal e As KeyEventArgs)

            ' Escape closes the form without passing anything to Quellsystem; that only happens
            ' through OK.
            If e.KeyCode = Keys.Escape Then Me.Close()

        End Sub

#End Region 'Felder und Optionen

    End Class
End Namespace
