''' Ribbon buttons of the screens J15-J17.
Partial Public Class QuerierRibbon

    Private Sub BilderKnöpfe()
        Knopf("Button_Vokabeltrainer", "Vokabeltrainer", AddressOf Vokabeltrainer_Click)
        Knopf("Button_FtsEintraege", "FTS-Einträge", AddressOf FtsEintraege_Click)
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
