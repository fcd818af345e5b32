' Runs the import dialog in which the user sets the field separator and content delimiter, either
' by typing them or by choosing a preset, and hands them to the caller through public fields.
' Callers get the form from GetInstance. Confirm and cancel only hide the form, so the same
' instance and its state survive between uses. Confirm copies the text boxes into FieldSeparator
' and ContentDelimiter; cancel leaves those fields unchanged. Once ReadFormatSettings has set
' SettingsRead, keyboard shortcuts and re-applying presets from the replacement boxes stop
' working.
Namespace CsvImport2
Partial Friend Class CsvImportForm
	''' <summary>
	''' Set by Ctrl+N and cleared at the start of ProcessKey.
	''' </summary>
	Private ResetRequested As Boolean
	
	Private FormatApplied As Boolean
	
	''' <summary>
	''' Nothing shown here sets SettingsRead back to False after ReadFormatSettings sets it.
	''' </summary>
	Private SettingsRead, IsProcessing As Boolean
	
	''' <summary>
	''' Both fields stay Nothing until the first confirm, because only the Weiter handler assigns
	''' them.
	''' </summary>
	Public FieldSeparator As String
	Public ContentDelimiter As String
	
	'die originäre Auswahl speichern
	Private OriginalFieldSeparator, OriginalContentDelimiter As String
	
	Public FieldNames() As String
	
	Private Shared SharedInstance As CsvImportForm

	Private Sub CsvImportForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub CsvImportForm_FormClosing(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosing
    End Sub
	
	Private Sub CommandButton_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_Cancel.Click
		Me.HideDialog()
    End Sub
	
	Public Sub HideDialog()
		Me.Hide()
	End Sub

    Private Sub CommandButton_Weiter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_Weiter.Click
    	'übernehmen der Werte
    	Me.FieldSeparator = Me.TextBox_FieldSeparator.Text
		Me.ContentDelimiter = Me.TextBox_ContentDelimiter.Text
		
		Me.Hide()
    End Sub
	
	Private Sub ComboBox_VordefinierteFormate_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_VordefinierteFormate.SelectedIndexChanged
		' When the first line holds field names, choosing a preset leaves the text boxes as they
		' are.
		If Me.CheckBox_FirstLineWithFieldNames.CheckState = System.Windows.Forms.CheckState.Checked Then
		Else
			Me.ApplyPresetFormat()
		End If
    End Sub
	
	Private Sub CommandButton_Help_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_Help.Click
    End Sub
	
	Private Sub Label_FieldSeparatorRepl_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_FieldSeparatorRepl.Click
    End Sub
	
	Private Sub Label_ContentDelimiterRepl_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_ContentDelimiterRepl.Click
    End Sub
	
	Private Sub Label_VordefinierteFormate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_VordefinierteFormate.Click
    End Sub
	
	Private Sub Label_ErsteWerte_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_ErsteWerte.Click
    End Sub
	
	Private Sub Label_Felder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_Felder.Click
    End Sub
	
	Public Sub ApplyPresetFormat()
		'es wird ein bestimmtes Format vorgegeben
		Select Case Me.ComboBox_VordefinierteFormate.Text
			Case "CSV"
				'trennzeichen
				Me.TextBox_FieldSeparator.Text = ";"
				Me.TextBox_ContentDelimiter.Text = "'"
			
				Me.TextBox_FieldSeparatorRepl.Text = ""
				Me.TextBox_ContentDelimiterRepl.Text = ""
				
			Case "TXT"
				'trennzeichen
				Me.TextBox_FieldSeparator.Text = vbTab
				Me.TextBox_ContentDelimiter.Text = ""

				Me.TextBox_FieldSeparatorRepl.Text = " "
				Me.TextBox_ContentDelimiterRepl.Text = ""
		End Select

		Me.FormatApplied = True
	End Sub
	
	Public Sub ValidateSettings()
	End Sub
    
	Public Sub ReadFormatSettings(ByRef separator As String, ByRef delimiter As String, ByRef index As Integer)
		Me.SettingsRead = True
    End Sub
	
	Public Sub SaveFormatSettings()
		Me.FormatApplied = False
    End Sub
	
	Private Sub CsvImportForm_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
		'wird ein neuer Formatbezeichner gewünscht?
		If Me.SettingsRead = False Then
			Me.ProcessKey(e)
		End If
		
		'abbrechen?
		If e.Control And e.KeyCode = Keys.N Then
			'manuelle Formate zurück an den Anfang!
			Me.ResetRequested = True
			Me.Hide()
		End If
    End Sub
	
	Private Sub TextBox_Repl_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_FieldSeparatorRepl.TextChanged, TextBox_ContentDelimiterRepl.TextChanged
        If Me.SettingsRead = False Then
            ' Editing either replacement box re-applies the selected preset, so with "CSV" or
            ' "TXT" selected the typed text is overwritten.
            Me.ApplyPresetFormat()
        End If
    End Sub
	
	Public Sub ProcessKey(ByVal e As KeyEventArgs)
		'hier wird eine Tastenkombination behandelt
		
		Me.ResetRequested = False
		
		' Only Ctrl combinations count: Enter confirms, Escape cancels and S calls the help
		' handler.
		If e.Control Then
			Select Case e.KeyCode
				Case Keys.Enter
					'abschließen
					Me.CommandButton_Weiter_Click(Me, Nothing)
				Case Keys.Escape
					'abbrechen
					Me.CommandButton_Cancel_Click(Me, Nothing)
				Case Keys.S
					Me.CommandButton_Help_Click(Me, Nothing)
			End Select
		End If
	End Sub
	
	Public Sub SelectFirstField(ByRef index As Integer)
		
	End Sub
	
	Private Sub CsvImportForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
	End Sub
    
    Friend Shared Function CanProceed() As Boolean
        ' Always returns True.
        Return True
    End Function

    Friend Shared Function GetInstance() As CsvImportForm
        ' Because the form is hidden rather than closed, the instance is normally reused; a new
        ' one is created only before first use or after disposal.
        If SharedInstance Is Nothing OrElse SharedInstance.IsDisposed Then SharedInstance = New CsvImportForm
        Return SharedInstance
    End Function

End Class
End Namespace
