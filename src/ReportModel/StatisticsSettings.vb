Namespace ReportModel
    ''' Settings of a statistics report.
    Friend Class StatisticsSettings
    End Class
End Namespace
