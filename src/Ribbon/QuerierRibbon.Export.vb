''' Ribbon buttons of the screens J1-J6.
Partial Public Class QuerierRibbon

    Private Sub ExportKnöpfe()
        Knopf("Button_ExportOptionenEinfach", "Exportoptionen (einfach)", AddressOf ExportOptionenEinfach_Click)
        Knopf("Button_CsvImport", "CSV-Importformat", AddressOf CsvImport_Click)
        Knopf("Button_Klammerpaare", "Klammerpaare", AddressOf Klammerpaare_Click)
        Knopf("Button_DatumZeit", "Datum/Uhrzeit", AddressOf DatumZeit_Click)
    End Sub

    Private Sub ExportOptionenEinfach_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New App.ExportOptions.ExportOptionsForm
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

    Private Sub CsvImport_Click(ByVal sender As Object, ByVal e As EventArgs)
        CsvImport2.CsvImportForm.GetInstance().ShowDialog()
    End Sub

    Private Sub Klammerpaare_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New App.BracketConverter.BracketSettingsForm
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

    Private Sub DatumZeit_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New DateTimeInput.DateTimeInputForm
        Dialog.SelectedDate = Now
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

End Class
