' Shows the existing translations of one entry and lets the user load one for overwriting or
' submit a new one. The caller must set CurrentEntry, and for submitting also TranslationIndex,
' Comment and SourceText, before ResetForm or any button runs. ResetForm fills the list with one
' pipe-separated row per translation. The Overwrite button reads the number in front of the first
' pipe of the chosen row to find the translation. The Take Over button hands the new text to
' CurrentEntry.
Imports App.Xml

Namespace TranslationDialogs
Partial Friend Class TranslationEditorForm

    Private isLoading As Boolean = False
    Public SourceText As String
    Public CurrentEntry As XmlImporter
    Public SourceIndex As Integer
    Public TranslationIndex As Integer
    Public Translator As String
    Public Comment As String

#Region "Eigenschaften"

#End Region

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CommandButton_Cancel_Click(sender As Object, e As EventArgs) Handles CommandButton_Cancel.Click
        ' Each handler runs inside a WriteDebug scope, and the buttons hide the form instead of
        ' closing it, so the caller keeps the instance and its public fields.
        Using tmp As New WriteDebug
            Me.Hide()
        End Using
    End Sub

    Private Sub CommandButton_Add_Click(sender As Object, e As EventArgs) Handles CommandButton_Add.Click
        Using tmp As New WriteDebug
            Me.Hide()
        End Using
    End Sub

    Private Sub CommandButton_Help_Click(sender As Object, e As EventArgs) Handles CommandButton_Help.Click
        Using tmp As New WriteDebug
        End Using
    End Sub

    Private Sub CommandButton_Overwrite_Click(sender As Object, e As EventArgs) Handles CommandButton_Overwrite.Click
        Using tmp As New WriteDebug
            ' Row 0 is refused for overwriting, so the selection is moved to row 1 before the row
            ' is read.
            If Me.ListBox_ExistingTranslations.SelectedIndex = 0 Then
                MessageBox.Show("Diese Übersetzung kann nicht geändert werden. Es wird die letzte übersetzte hinzugezogen.", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.ListBox_ExistingTranslations.SelectedIndex = 1
                If Me.ListBox_ExistingTranslations.SelectedIndex = 0 Then
                    Me.ListBox_ExistingTranslations.SetSelected(1, True)
                End If
                Translator = Me.ListBox_ExistingTranslations.SelectedItem.ToString
                ' Rows look like "Nummer|Übersetzung|Übersetzer|Datum". For a row "3|...",
                ' value(0) is "3" and the selection moves to index 2.
                Dim value() = Translator.Split("|")
                Me.ListBox_ExistingTranslations.SelectedIndex = CInt(value(0)) - 1

                Translator = value(0)
            Else
                Translator = Me.ListBox_ExistingTranslations.SelectedItem.ToString
                Dim value() = Translator.Split("|")
                Translator = value(0)
            End If
            ' Translator now holds the leading number of the chosen row, which
            ' PositionDerUebersetzung turns into the item index for loading both text boxes.
            Dim indexOf = CurrentEntry.PositionDerUebersetzung(Translator)
            Me.TextBox_Translation.Text = CurrentEntry.Uebersetzungen().Item(indexOf).Uebersetzung()
            Me.TextBox_Ausgangstext.Text = CurrentEntry.Uebersetzungen().Item(indexOf).Ausgangstext()
            ' Refilling the list clears the selection and empties TextBox_NewTranslation, while
            ' the two loaded text boxes keep their text.
            Me.ResetForm()
        End Using
    End Sub

    Private Sub CommandButton_TakeOver_Click(sender As Object, e As EventArgs) Handles CommandButton_TakeOver.Click
        Using tmp As New WriteDebug
            Dim translatedText1 = Me.TextBox_NewTranslation.Text

            Dim translatedText2 = ""
            If Me.CheckBox_ShowTranslatorInfo.Checked Then
                ' The translator name is taken only when the checkbox is ticked, and from the item
                ' at TranslationIndex. Otherwise an empty string is passed.
                translatedText2 = CurrentEntry.Uebersetzungen().Item(TranslationIndex).Uebersetzer()
            End If

            ' The form stays open when UebersetzungAufnehmen returns False, so the user can
            ' correct the input.
            If CurrentEntry.UebersetzungAufnehmen(translatedText1, translatedText2, Comment, SourceText, True) Then
                Me.Hide()
            End If
        End Using
    End Sub

    Private Sub CheckBox_ShowTranslatorInfo_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ListBox_ExistingTranslations_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub XtraForm_NewEpitheta_Enter(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Fills the list anew from CurrentEntry, one row "Nummer|Übersetzung|Übersetzer|Datum" per
    ''' existing translation, and empties the new translation.
    ''' </summary>
    Public Sub ResetForm()
        isLoading = True
        Me.ListBox_ExistingTranslations.Items.Clear()
        ' The translations are read with indices starting at 1. With no translations, the loop
        ' does not run and the list stays empty.
        For i As Integer = 1 To CurrentEntry.Uebersetzungen().Count
            With CurrentEntry.Uebersetzungen().Item(i)
                Me.ListBox_ExistingTranslations.Items.Add(.Key & "|" & .Uebersetzung() & "|" & .Author & "|" & .Created)
            End With
        Next
        Me.TextBox_NewTranslation.Text = ""
        isLoading = False
    End Sub

    Public Sub ClearInputs()
    End Sub

#Region "Tastatureingaben verarbeiten"
    Private Sub Form_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub HelpButton_Clicked(sender As Object, e As EventArgs)
    End Sub

    Public Sub HandleKeyDown(e As KeyEventArgs)
    End Sub

    Public Sub SelectExistingTranslation(ByVal zeile As Integer)
    End Sub

    Private Sub ListEntry_Changed(sender As Object, e As EventArgs)
    End Sub

#End Region

End Class
End Namespace
