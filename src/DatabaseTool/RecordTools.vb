Namespace DatabaseTool

''' <summary>
''' Import and export of the database chosen in the database tool.
''' </summary>
Friend Module RecordTools

    ''' <summary>
    ''' Exportieren False: the CSV import format, then the import field mapping; True: the export
    ''' options with the fields of the database's first table.
    ''' </summary>
    Public Sub ImportierenOderExportieren(ByVal Exportieren As Boolean)
        If Not DBTools.Gewaehlt() Then Exit Sub
        If Exportieren Then
            Dim Datei As String = TableWizard.ExportSettings.dbName
            ExportTool.Quellsystem.Tabelle = TableWizard.TableCatalog.Tables.FirstOrDefault()
            Using Dialog As New ExportTool.ExportOptionsForm With {.TemplateName = IO.Path.GetFileNameWithoutExtension(Datei)}
                Dialog.TextBox_Dateiname.Text = Datei
                Dialog.TextBox_DateinameKurz.Text = IO.Path.GetFileName(Datei)
                Dialog.ShowDialog()
            End Using
        Else
            CsvImport2.CsvImportForm.GetInstance().ShowDialog()
            ' It ends with Hide, after which Mono leaves the database tool disabled
            For Each Werkzeug As DatabaseDialog In System.Windows.Forms.Application.OpenForms.OfType(Of DatabaseDialog)()
                Werkzeug.Enabled = True
            Next
            Using Zuordnung As New FieldMapping.ImportMappingForm
                Zuordnung.ShowDialog()
            End Using
        End If
    End Sub

End Module

End Namespace
