' Presents a Windows Forms dialog for exporting data, with its settings kept in form-level fields
' that all of its handlers share: field separator, content delimiter, Unicode flag, data type,
' format, password inclusion and export mode. Control events are bound to handlers through Handles
' clauses. The start button passes control to DatenbankExportieren.
Namespace ExportDialogs
Friend Class ExportDialog
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' A public field, so code outside the dialog can set or read the designer form it belongs to.
	''' </summary>
	Public OwnerForm As App.Forms4.DesignerForm
	
	''' <summary>
	''' Dim at class level makes these flags Private, so only the dialog's own members can read or
	''' change them.
	''' </summary>
	Dim isLoading As Boolean
	Dim isChanged As Boolean
	Dim isExported As Boolean
	''' <summary>
	''' A public field, so callers can supply the target file name or read it back.
	''' </summary>
	Public ExportFileName As String
	Dim records() As App.Records.RecordData
	Dim recordCount As Integer
	Dim fieldSeparator As String
	Dim contentDelimiter As String
	Dim useUnicode As Boolean
	Dim dataType As Integer
	Dim formatIndex As Integer
	Dim includePasswords As Boolean
	Dim formatName As String
	''' <summary>
	''' As a Byte, the mode can only hold values from 0 to 255.
	''' </summary>
	Dim exportMode As Byte
	
	''' <summary>
	''' Holds Nothing until code assigns a tab page to it.
	''' </summary>
	Dim lastTabPage As TabPage

    Private Sub ComboBox_Typ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Typ.SelectedIndexChanged

    End Sub

    Private Sub TabPage_Options_Click(sender As Object, e As EventArgs) Handles TabPage_Options.Click

    End Sub

    Private Sub Frame_Optionen_Enter(sender As Object, e As EventArgs) Handles Frame_Optionen.Enter

    End Sub

    Private Sub Label_VordefinierteFormate_Click(sender As Object, e As EventArgs) Handles Label_VordefinierteFormate.Click

    End Sub

    Private Sub CommandButton_OptionenLaden_Click(sender As Object, e As EventArgs) Handles CommandButton_OptionenLaden.Click

    End Sub

    Private Sub CommandButton_OptionenSichern_Click(sender As Object, e As EventArgs) Handles CommandButton_OptionenSichern.Click

    End Sub

    Private Sub CheckBox_LfdNummerHinzufügen_Click(sender As Object, e As EventArgs) Handles CheckBox_LfdNummerHinzufügen.Click

    End Sub

    Private Sub CheckBox_LfdNrAlsPrimärschlüssel_Click(sender As Object, e As EventArgs) Handles CheckBox_LfdNrAlsPrimärschlüssel.Click

    End Sub

    Private Sub CheckBox_FirstLineWithFieldNames_Click(sender As Object, e As EventArgs) Handles CheckBox_FirstLineWithFieldNames.Click

    End Sub

    Public Sub DatenbankExportieren()
        'Die Daten in die Datenbank exportieren

    End Sub

    Private Sub CheckBox_Unicode_Click(sender As Object, e As EventArgs) Handles CheckBox_Unicode.Click

    End Sub

    Private Sub CheckBox_IncludePasswords_Click(sender As Object, e As EventArgs) Handles CheckBox_IncludePasswords.Click

    End Sub

    Private Sub OptionButton_Users_Click(sender As Object, e As EventArgs) Handles OptionButton_Users.Click

    End Sub

    Private Sub OptionButton_DBProfiles_Click(sender As Object, e As EventArgs) Handles OptionButton_DBProfiles.Click

    End Sub

    Private Sub OptionButton_Clients_Click(sender As Object, e As EventArgs) Handles OptionButton_Clients.Click

    End Sub

    Private Sub CommandButton_ExportvorgangStarten_Click(sender As Object, e As EventArgs) Handles CommandButton_ExportvorgangStarten.Click
        ' The export runs through the public DatenbankExportieren, so other code can start the
        ' same export without clicking this button.
        DatenbankExportieren()

    End Sub

    Private Sub CommandButton_Hinzufügen_Click(sender As Object, e As EventArgs) Handles CommandButton_Hinzufügen.Click

    End Sub

    Private Sub CommandButton_AlleHinzufügen_Click(sender As Object, e As EventArgs) Handles CommandButton_AlleHinzufügen.Click

    End Sub

    Private Sub CommandButton_Entfernen_Click(sender As Object, e As EventArgs) Handles CommandButton_Entfernen.Click

    End Sub

    Private Sub CommandButton_AlleEntfernen_Click(sender As Object, e As EventArgs) Handles CommandButton_AlleEntfernen.Click

    End Sub

    Public Sub RunExport()

    End Sub

    Private Sub TextBox_ContentDelimiter_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox_ContentDelimiter.KeyDown

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only when it is attached with AddHandler or
    ''' called directly.
    ''' </summary>
    Private Sub ListView_Liste_DoubleClick(sender As Object, e As EventArgs)

    End Sub

    Public Sub HandleKeyShortcut(e As KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Because index is passed ByRef, any value the method assigns to it is written back into the
    ''' caller's variable.
    ''' </summary>
    Public Sub AdjustIndex(ByRef index As Integer)

    End Sub

    ''' <summary>
    ''' Handles MyBase.Load, so this runs once, when the form first loads and before it is shown.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
