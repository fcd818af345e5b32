''' Ribbon buttons of the screens J7-J10.
Partial Public Class QuerierRibbon

    Private Sub DokumentKnöpfe()
        Knopf("Button_Kostenkalkulation", "Kostenkalkulation", AddressOf Kostenkalkulation_Click)
        Knopf("Button_Projektdateien", "Projektdateien", AddressOf Projektdateien_Click)
    End Sub

    ' J8: cost settings; OK writes them into the active document
    Private Sub Kostenkalkulation_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New StatisticsSettings.StatisticsSettingsForm
        If Dialog.ShowDialog() = DialogResult.OK Then
            Dialog.SaveSettings(Globals.ThisAddIn.Application.ActiveDocument, "Kosten")
        End If
    End Sub

    ' J10: the translation project's files
    Private Sub Projektdateien_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As TranslationApp.TranslationForm = bn.UserForm1
        Dialog.Settings = New TranslationProjects.ProjectForm
        Dialog.ShowDialog()
    End Sub

End Class
