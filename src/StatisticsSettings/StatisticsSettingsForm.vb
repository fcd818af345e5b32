' The form's code turns the state of its check boxes, radio buttons and combo boxes into one
' "Name=Value;" string, can read such pairs back from a file, and writes the string into a Word
' document as a document variable, as bookmark text, or both. Which controls are enabled depends
' on the current selection: Freigaberegeln builds a control-to-Boolean map, and Load, Activated
' and every relevant change handler pass it to vj.RegelnAnwenden again. Because the load routine
' finds controls by the same names that Einstellungen writes, a saved string can be restored from
' a file.
Namespace StatisticsSettings
	Partial Friend Class StatisticsSettingsForm
		Inherits System.Windows.Forms.Form

		Public _host As Translation2.DesignerForm 'Userform-Objekte
		Private _dataLoaded As Boolean 'Statusvariable: Schon Daten geladen?
		Private Shared _defaultInstance As StatisticsSettingsForm

		Private Sub StatisticsSettingsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

			' Because Activated re-runs the Load handler, the enable rules are reapplied each time
			' the form regains focus, not only when it first loads.
			Call StatisticsSettingsForm_Load(sender, e)
		End Sub

		Private Sub StatisticsSettingsForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate

		End Sub

		Private Sub StatisticsSettingsForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

		End Sub

		Private Sub StatisticsSettingsForm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

		End Sub

		Private Sub StatisticsSettingsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
			Call SetTranslatorStatEnabled(False)
		End Sub

		Private Sub RestoreCursor(ByVal sender As Object, ByVal e As System.EventArgs)
			Me.Cursor = System.Windows.Forms.Cursors.Arrow
		End Sub

		Public Sub SetTranslatorStatEnabled(ByVal enabled As Boolean)

			' The rules are rebuilt from the controls' current state on every call, so the enabled
			' state follows the latest selection.
			Call vj.RegelnAnwenden(Me, -1, -1, False, False, Freigaberegeln)

		End Sub

		Public Sub SetCostStatsEnabled(ByVal enabled As Boolean)

			Call vj.RegelnAnwenden(Me, -1, -1, False, False, Freigaberegeln)

		End Sub

		'Freigaberegeln nach der aktuellen Auswahl
		Private ReadOnly Property Freigaberegeln() As Dictionary(Of Control, Boolean)
			Get
				' SelectedIndex is -1 when nothing is chosen. So if the cost check box is checked
				' but ComboBox_DocAreaSave is still at -1, Kosten is False and the four
				' cost-dependent controls are switched off.
				Dim Kosten As Boolean = CheckBox_CostTypeSaveOn.Checked AndAlso ComboBox_CalcTypeSave.SelectedIndex >= 0 AndAlso ComboBox_DocAreaSave.SelectedIndex >= 0
				' Dictionary.Add throws on a duplicate key, so each control may appear only once
				' here.
				Dim Regeln As New Dictionary(Of Control, Boolean)
				Regeln.Add(Frame_TranslatorStats, CheckBox_TranslatorStatSave.Checked)
				Regeln.Add(CheckBox_TranslatorStatWords, Kosten)
				Regeln.Add(CheckBox_TranslatorStatTime, Kosten)
				Regeln.Add(Frame_Unit1, Kosten)
				Regeln.Add(Frame_PartOfText1, Kosten)
				Return Regeln
			End Get
		End Property

		'Einstellungen aus einer Datei laden (Zeilen oder ;-getrennt: Name=Wert)
		Private Sub EinstellungenAusDateiLaden()
			Using Dialog As New OpenFileDialog
				Dialog.Title = "Einstellungen laden"
				Dialog.Filter = "Einstellungen (*.ini)|*.ini|Alle Dateien (*.*)|*.*"
				If Dialog.ShowDialog() <> DialogResult.OK Then Exit Sub

				' Splitting on ';', CR and LF and dropping empty entries accepts both one pair per
				' line and the semicolon-joined output of Einstellungen. A CRLF line ending then
				' leaves no empty items behind.
				For Each Eintrag As String In IO.File.ReadAllText(Dialog.FileName).Split(New Char() {";"c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
					Dim Teile() As String = Eintrag.Split("="c)
					Dim Gefunden() As Control = Me.Controls.Find(Teile(0).Trim(), True)
					' Entries with no '=' or more than one '=' give a length other than 2 and are
					' skipped, as are names that match no control. The search includes nested
					' containers, and the first match is used.
					If Teile.Length = 2 AndAlso Gefunden.Length > 0 Then
						' Text that CBool or CInt cannot convert throws, and so does a combo index
						' outside the item range. Either error stops the loop with the earlier
						' entries already applied.
						If TypeOf Gefunden(0) Is CheckBox Then CType(Gefunden(0), CheckBox).Checked = CBool(Teile(1))
						If TypeOf Gefunden(0) Is RadioButton Then CType(Gefunden(0), RadioButton).Checked = CBool(Teile(1))
						If TypeOf Gefunden(0) Is ComboBox Then CType(Gefunden(0), ComboBox).SelectedIndex = CInt(Teile(1))
					End If
				Next
			End Using
			' Recompute enabling once all loaded values are in place.
			Call SetTranslatorStatEnabled(False)
		End Sub

		'Alle Einstellungen des Dialogs als Name=Wert;...
		Private Function Einstellungen(ByVal Behaelter As Control) As String
			Dim Text As String = ""
			' The method recurses into every child, so controls inside frames are included. For
			' example, a checked box plus a nested combo at index 2 gives
			' "CheckBox_A=True;ComboBox_B=2;". Booleans are written as True/False, which CBool
			' reads back.
			For Each Element As Control In Behaelter.Controls
				If TypeOf Element Is CheckBox Then Text &= Element.Name & "=" & CType(Element, CheckBox).Checked & ";"
				If TypeOf Element Is RadioButton Then Text &= Element.Name & "=" & CType(Element, RadioButton).Checked & ";"
				If TypeOf Element Is ComboBox Then Text &= Element.Name & "=" & CType(Element, ComboBox).SelectedIndex & ";"
				Text &= Einstellungen(Element)
			Next
			Return Text
		End Function

		'Einstellungen als Dokumentvariable (AlsVariable) oder als Textmarke ins Dokument schreiben
		Private Sub EinstellungenSchreiben(ByRef Doc As Microsoft.Office.Interop.Word.Document, ByVal AlsVariable As Boolean, ByVal Mode As String, ByVal Zusatzbezeichnung As String)
			If Doc Is Nothing Then Exit Sub

			' The key is "Statistik" followed by Mode and the suffix; Mode "A" with suffix "1"
			' gives "StatistikA1".
			Dim Name As String = "Statistik" & Mode & Zusatzbezeichnung
			Dim Wert As String = Einstellungen(Me)
			If AlsVariable Then
				' A new variable is added the first time; after that its value is overwritten.
				If Doc.Variables(Name) Is Nothing Then
					Doc.Variables.Add(Name, Wert)
				Else
					Doc.Variables(Name).Value = Wert
				End If
			ElseIf Doc.Bookmarks.Exists(Name) Then
				Doc.Bookmarks(Name).Range.Text = Wert
			Else
				' A collapsed range at the end of the document text is the insertion point. The
				' string is placed there and bookmarked under Name, so later saves find it through
				' Bookmarks.Exists.
				Dim Bereich As Microsoft.Office.Interop.Word.Range = Doc.Range(Doc.Content.Text.Length, Doc.Content.Text.Length)
				Bereich.Text = Wert
				Doc.Bookmarks.Add(Name, Bereich)
			End If
		End Sub

		''' <summary>
		''' Kosten depends on the combo selections, so each change recomputes the enable rules.
		''' </summary>
		Private Sub ComboBox_TranslatorStatType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_TranslatorStatType.SelectedIndexChanged
			Call SetCostStatsEnabled(False)
		End Sub

		Private Sub ComboBox_DocAreaSave_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_DocAreaSave.SelectedIndexChanged
			Call SetCostStatsEnabled(False)
		End Sub

		Private Sub ComboBox_Dokument_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Dokument.SelectedIndexChanged

			Call SetCostStatsEnabled(False)
		End Sub

		Private Sub ComboBox_CalcTypeSave_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_CalcTypeSave.SelectedIndexChanged
			Call SetCostStatsEnabled(False)
		End Sub

		Private Sub CommandButton_LoadSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_LoadSettings.Click

			Call EinstellungenAusDateiLaden()

		End Sub

		Private Sub CommandButton_DefaultSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_DefaultSettings.Click

		End Sub

		'Settings in Dokument schreiben
		Public Sub SaveSettings(ByRef Doc As Microsoft.Office.Interop.Word.Document, ByVal Mode As String, Optional ByVal Zusatzbezeichnung As String = "")

			'Diese Routine schreibt — anders als sonst — ihre Daten sowohl in BookmarkVariable als auch
			'DokumentVariable!

			'Bei Bedarf auch die zusätzlich zu speichernden Werte eintragen

			Call EinstellungenSchreiben(Doc, True, Mode, Zusatzbezeichnung)

			If Not Doc Is Nothing Then

				'Als Doc- und als Bookmarkvariable eintragen!
				Call EinstellungenSchreiben(Doc, True, Mode, Zusatzbezeichnung)
				' The bookmark form is written after the variable, and both hold the same string
				' from Einstellungen(Me).
				Call EinstellungenSchreiben(Doc, False, Mode, Zusatzbezeichnung)

			End If
		End Sub

		Private Sub WriteDocumentSettings(ByRef doc As Microsoft.Office.Interop.Word.Document, ByVal mode As String, ByVal suffix As String)

		End Sub

		Private Sub CheckBox_TranslatorStatSave_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_TranslatorStatSave.CheckStateChanged
			' Frame_TranslatorStats follows this check box, so the rules are reapplied whenever
			' its state changes.
			Call SetTranslatorStatEnabled(False)
		End Sub

		Public Sub ApplyDefaultSettings()

			' Here only the enable rules are reapplied; no control values are changed.
			Call SetTranslatorStatEnabled(False)
		End Sub

		Private Sub StatisticsSettingsForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

		End Sub

		Private Sub StatisticsSettingsForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
			Exit Sub
		End Sub

		Public Sub HandleKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)

		End Sub

		Public Sub SetViewMode(ByVal mode As Integer)
		End Sub
	End Class
End Namespace
