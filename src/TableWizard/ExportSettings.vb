Namespace TableWizard
    ''' <summary>
    ''' Settings of the table export: the chosen SQLite database file.
    ''' </summary>
    Friend Module ExportSettings

        Public dbName As String = ""

    End Module
End Namespace
