Namespace FieldMapping
Friend Class ImportMappingForm
	Inherits System.Windows.Forms.Form
	
    Public ClientRegistry As TableSelectionUi.TableSelectionForm
	
    Public UserDirectory As CsvImport2.CsvImportForm
	
    Public ProfileSettings As App.Forms4.DesignerForm
	
    Public ImportConfirmed As Boolean

    Dim lrgMappingColumns As App.Pooling.ObjectList
	Dim mrgHTMLTags() As String
	Dim mstrNewRuleText As String
	Dim mstrOldRuleText As String
	Dim mblnSuppressSelChange As Boolean
	
    Private Shared instance As ImportMappingForm
	
    Private Sub CommandButton_ImportvorgangStarten_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_ImportvorgangStarten.Click
        Me.Close()
    End Sub
	
    Private Sub CommandButton_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_Cancel.Click
        ' Runs the same routine as the load button. The designer makes this the form's
        ' CancelButton, so pressing Escape triggers it too.
        Einstellungen_Zuordnungen_Laden()
    End Sub
	
    Private Sub CommandButton_Help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_Help.Click
        Hilfe_anzeigen("Zuordnungseinstellungen")
    End Sub
	
	Private Sub Form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Only one of the two value inputs is shown at a time, and the text box is the starting
		' one.
		ComboBox_Wert.Visible = False
		TextBox_Wert.Visible = True
		' The list is created here, not at its declaration, so it stays Nothing until the form's
		' Load event has run.
		lrgMappingColumns = New App.Pooling.ObjectList
	End Sub
	
	Private Sub CommandButton_ZuordnungenSichern_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_ZuordnungenSichern.Click
        Einstellungen_Zuordnungen_speichern()
    End Sub
	
    Private Sub CommandButton_ZuordnungenLaden_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_ZuordnungenLaden.Click
        Einstellungen_Zuordnungen_Laden()
    End Sub

End Class
End Namespace
