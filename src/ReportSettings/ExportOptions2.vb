Namespace ReportSettings
    ''' The program's INI options.
    Public Class ExportOptions2
    End Class
End Namespace
