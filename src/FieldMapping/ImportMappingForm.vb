Namespace FieldMapping
Friend Class ImportMappingForm
	Inherits System.Windows.Forms.Form
	
    Public ClientRegistry As TableWizard.TableSelectionForm
	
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
        ImportConfirmed = True
        Me.Close()
    End Sub
	
    Private Sub CommandButton_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_Cancel.Click
        ' Closes the form without confirming the import. The designer makes this the form's
        ' CancelButton, so pressing Escape triggers it too.
        Me.Close()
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

    ' The file of the saved mappings, in the program's settings folder
    Private ReadOnly Property Zuordnungsdatei As String
        Get
            Return IO.Path.Combine(ExportTool.GlobaleKonstanten.DateienPfad, "Importzuordnungen.txt")
        End Get
    End Property

    ''' <summary>
    ''' Saves the If/Then mapping (rule and value) and the default value, one "Key TAB Value" line
    ''' each; line breaks (CR LF, or LF as Mono's text box gives them) are written as "<vbNewLine>".
    ''' </summary>
    Private Sub Einstellungen_Zuordnungen_speichern()
        Dim Inhalt As String = ""
        Inhalt = Inhalt & "Regel" & Chr(9) & Replace(Replace(TextBox_Regel.Text, vbCrLf, vbLf), vbLf, "<vbNewLine>") & vbNewLine
        Inhalt = Inhalt & "Wert" & Chr(9) & Replace(Replace(TextBox_Wert.Text, vbCrLf, vbLf), vbLf, "<vbNewLine>") & vbNewLine
        Inhalt = Inhalt & "Standardwert" & Chr(9) & Replace(Replace(TextBox_Standardwert.Text, vbCrLf, vbLf), vbLf, "<vbNewLine>") & vbNewLine
        IO.File.WriteAllText(Zuordnungsdatei, Inhalt, System.Text.Encoding.Default)
    End Sub

    ''' <summary>
    ''' Reads the saved mapping back into its fields; without a saved file nothing changes.
    ''' </summary>
    Private Sub Einstellungen_Zuordnungen_Laden()
        If Not IO.File.Exists(Zuordnungsdatei) Then Return
        For Each Zeile As String In IO.File.ReadAllLines(Zuordnungsdatei, System.Text.Encoding.Default)
            Dim Teile() As String = Split(Zeile, Chr(9), 2)
            If Teile.Length < 2 Then Continue For
            Dim Wert As String = Replace(Teile(1), "<vbNewLine>", vbNewLine)
            Select Case Teile(0)
                Case "Regel" : TextBox_Regel.Text = Wert
                Case "Wert" : TextBox_Wert.Text = Wert
                Case "Standardwert" : TextBox_Standardwert.Text = Wert
            End Select
        Next
    End Sub

    Private Sub Hilfe_anzeigen(ByVal Thema As String)
        HelpViewer.Anzeigen(IO.Path.Combine(My.Application.Info.DirectoryPath, "Hilfe.chm"), Thema)
    End Sub

End Class
End Namespace
