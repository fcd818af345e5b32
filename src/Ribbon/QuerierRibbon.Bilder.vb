''' Ribbon buttons of the image selection, the vocabulary trainer and the full-text entries.
Partial Public Class QuerierRibbon

    Private Sub BilderKnöpfe()
        Knopf("Button_BildAuswahl", "Bild auswählen", AddressOf BildAuswahl_Click)
        Knopf("Button_Vokabeltrainer", "Vokabeltrainer", AddressOf Vokabeltrainer_Click)
        Knopf("Button_FtsEintraege", "FTS-Einträge", AddressOf FtsEintraege_Click)
    End Sub

    Private Sub BildAuswahl_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New ImageSelection.ImageSelectionForm
        ImageSelection.ImageSelectionForm._instance = Dialog
        Dialog._imageOptions = New TerminologyEditor.TerminologyForm
        ' The OLE placeholder of an image names the active document's OLE file (document path
        ' without extension).
        With Globals.ThisAddIn.Application.ActiveDocument
            Dialog._imagePath = IO.Path.Combine(.Path, IO.Path.GetFileNameWithoutExtension(.Name))
        End With
        Dialog.RefreshImageList()
        Dialog.ShowDialog()
        ' Ended by "Löschen" (not "Auswählen"): the entry taken out leaves the store with its file.
        If Dialog._entryEditor IsNot Nothing AndAlso Not Dialog._isChosen Then IO.File.Delete(Dialog._entryEditor.EntfernteDatei)
    End Sub

    Private Sub Vokabeltrainer_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New VocabularyTrainer.VocabularyForm
        Dialog.ShowDialog()
    End Sub

    Private Sub FtsEintraege_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New WordSearch.WordSearchForm
        Dialog.ShowDialog()
    End Sub

End Class
