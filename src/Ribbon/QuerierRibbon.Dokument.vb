''' Ribbon buttons of the document screens: editing statistics, cost settings, document monitor
''' and project files.
Partial Public Class QuerierRibbon

    Private Sub DokumentKnöpfe()
        Knopf("Button_Bearbeitungsstatistik", "Bearbeitungsstatistik", AddressOf Bearbeitungsstatistik_Click)
        Knopf("Button_Kostenkalkulation", "Kostenkalkulation", AddressOf Kostenkalkulation_Click)
        Knopf("Button_Dokumentmonitor", "Dokumentmonitor", AddressOf Dokumentmonitor_Click)
        Knopf("Button_Projektdateien", "Projektdateien", AddressOf Projektdateien_Click)
    End Sub

    ' The editing statistics of the active document (words, characters, segments)
    Private Sub Bearbeitungsstatistik_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The dialog is created and shown even without an active document; its boxes then stay as
        ' they are.
        Dim Dialog As New DocumentStatistics.EditStatisticsForm
        Dim Doc As Microsoft.Office.Interop.Word.Document = Globals.ThisAddIn.Application.ActiveDocument
        If Doc IsNot Nothing Then
            Dim Text As String = Doc.Content.Text
            ' Words are the runs between spaces, tabs, CR and LF, with empty pieces dropped; for
            ' example "Ein  Test." followed by CR gives 2. The character count is Text.Length and
            ' includes paragraph marks.
            Dim Woerter As Integer = Text.Split(New Char() {" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
            ' Segments are split at ". ", "! ", "? ", CR and LF after trimming; for example "Eins.
            ' Zwei!" gives 2, because a final mark with no space after it does not split.
            Dim Segmente As Integer = Text.Trim().Split(New String() {". ", "! ", "? ", vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
            Dialog.TextBox_WordCountSource.Text = Woerter & " Wörter" & vbCrLf & Text.Length & " Zeichen"
            Dialog.TextBox_Datenbanksegmente.Text = CStr(Segmente)
        End If
        Dialog.ShowDialog()
    End Sub

    ' Cost settings; OK writes them into the active document
    Private Sub Kostenkalkulation_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New StatisticsSettings.StatisticsSettingsForm
        ' The settings are written under "Kosten" into the active document, and only when the
        ' dialog ends with OK.
        If Dialog.ShowDialog() = DialogResult.OK Then
            Dialog.SaveSettings(Globals.ThisAddIn.Application.ActiveDocument, "Kosten")
        End If
    End Sub

    ' The document monitor
    Private Sub Dokumentmonitor_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Show, not ShowDialog: the monitor opens non-modal and is the one instance from
        ' GetDefaultInstance.
        DocumentInfo.DocumentInfoForm.GetDefaultInstance().Show()
    End Sub

    ' The translation project's files
    Private Sub Projektdateien_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As TranslationApp.TranslationForm = bn.Projektdialog
        ' Each opening replaces the dialog's Settings with a new ProjectForm.
        Dialog.Settings = New TranslationProjects.ProjectForm
        Dialog.ShowDialog()
    End Sub

End Class
