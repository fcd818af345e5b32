Namespace Logging
    ''' A log file.
    Friend Class LogFile
    End Class
End Namespace
