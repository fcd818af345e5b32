''' Ribbon buttons of the export and import screens: export options, CSV import format, import
''' field mapping, bracket pairs, date/time input and the table selection.
Partial Public Class QuerierRibbon

    Private Sub ExportKnöpfe()
        Knopf("Button_ExportOptionen", "Exportoptionen", AddressOf ExportOptionen_Click)
        Knopf("Button_ExportOptionenEinfach", "Exportoptionen (einfach)", AddressOf ExportOptionenEinfach_Click)
        Knopf("Button_CsvImport", "CSV-Importformat", AddressOf CsvImport_Click)
        Knopf("Button_Importzuordnung", "Importzuordnung", AddressOf Importzuordnung_Click)
        Knopf("Button_Klammerpaare", "Klammerpaare", AddressOf Klammerpaare_Click)
        Knopf("Button_DatumZeit", "Datum/Uhrzeit", AddressOf DatumZeit_Click)
        Knopf("Button_Tabellenauswahl", "Tabellenauswahl", AddressOf Tabellenauswahl_Click)
    End Sub

    ' Asks for the SQLite database to work on (TableWizard.ExportSettings.dbName).
    Private Function DatenbankWählen() As Boolean
        Using Auswahl As New OpenFileDialog With {.Filter = "SQLite-Datenbanken (*.db;*.db3;*.sqlite)|*.db;*.db3;*.sqlite|Alle Dateien (*.*)|*.*", .FileName = TableWizard.ExportSettings.dbName}
            If Auswahl.ShowDialog() <> DialogResult.OK Then Return False
            TableWizard.ExportSettings.dbName = Auswahl.FileName
        End Using
        Return True
    End Function

    ' The export options offer the fields of the chosen database's first table.
    Private Sub ExportOptionen_Click(ByVal sender As Object, ByVal e As EventArgs)
        If Not DatenbankWählen() Then Return
        DatabaseTool.RecordTools.ImportierenOderExportieren(True)
    End Sub

    Private Sub ExportOptionenEinfach_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New App.ExportOptions.ExportOptionsForm
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

    Private Sub CsvImport_Click(ByVal sender As Object, ByVal e As EventArgs)
        Modal(CsvImport2.CsvImportForm.GetInstance())
    End Sub

    Private Sub Importzuordnung_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New FieldMapping.ImportMappingForm
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

    Private Sub Klammerpaare_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New App.BracketConverter.BracketSettingsForm
        Modal(Dialog)
        Dialog.Dispose()
    End Sub

    Private Sub DatumZeit_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New DateTimeInput.DateTimeInputForm
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

    ' The tables of the chosen database
    Private Sub Tabellenauswahl_Click(ByVal sender As Object, ByVal e As EventArgs)
        If Not DatenbankWählen() Then Return
        Dim Dialog As New TableWizard.TableSelectionForm
        ' Filled before it shows: without a window manager (Xvfb) the form gets no Activated event.
        Dialog.RefreshTables()
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

End Class
