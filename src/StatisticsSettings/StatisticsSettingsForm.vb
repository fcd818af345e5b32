Namespace StatisticsSettings
	Partial Friend Class StatisticsSettingsForm
		Inherits System.Windows.Forms.Form

		Public _host As Translation2.DesignerForm 'Userform-Objekte
		Private _dataLoaded As Boolean 'Statusvariable: Schon Daten geladen?
		Private Shared _defaultInstance As StatisticsSettingsForm

		Private Sub StatisticsSettingsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

			' Every activation reruns the Load handler, so its reset runs each time the dialog
			' regains focus, not only when it first opens.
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
			' No Handles clause, so this runs only where it is attached with AddHandler.
			Me.Cursor = System.Windows.Forms.Cursors.Arrow
		End Sub

		Public Sub SetTranslatorStatEnabled(ByVal enabled As Boolean)

			Call vj.um(Me, -1, -1, False, False, rn)

		End Sub

		Public Sub SetCostStatsEnabled(ByVal enabled As Boolean)

		End Sub

		Private Sub ComboBox_TranslatorStatType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_TranslatorStatType.SelectedIndexChanged
			' Changing the document, area, calculation type or statistic type list all goes
			' through this same call, so those lists keep the cost controls in step.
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

			Call ut()

		End Sub

		Private Sub CommandButton_DefaultSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_DefaultSettings.Click

		End Sub

		'Settings in Dokument schreiben
		Public Sub SaveSettings(ByRef Doc As Microsoft.Office.Interop.Word.Document, ByVal Mode As String, Optional ByVal Zusatzbezeichnung As String = "")

			'Diese Routine schreibt — anders als sonst — ihre Daten sowohl in BookmarkVariable als auch
			'DokumentVariable!

			'Bei Bedarf auch die zusätzlich zu speichernden Werte eintragen

			Call ob(Doc, True, Mode, Zusatzbezeichnung)

			' The call above runs even when Doc is Nothing; the two writes here, first with True
			' and then with False, run only for an actual document.
			If Not Doc Is Nothing Then

				'Als Doc- und als Bookmarkvariable eintragen!
				Call ob(Doc, True, Mode, Zusatzbezeichnung)
				Call ob(Doc, False, Mode, Zusatzbezeichnung)

			End If
		End Sub

		Private Sub WriteDocumentSettings(ByRef doc As Microsoft.Office.Interop.Word.Document, ByVal mode As String, ByVal suffix As String)

		End Sub

		Private Sub CheckBox_TranslatorStatSave_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_TranslatorStatSave.CheckStateChanged
			Call SetTranslatorStatEnabled(False)
		End Sub

		Public Sub ApplyDefaultSettings()

			' Defaults end with the same call that Load makes, so the dialog is left as it is
			' after opening.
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
