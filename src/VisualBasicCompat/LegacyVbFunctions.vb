Namespace VisualBasicCompat
    ''' Helpers carried over from classic Visual Basic.
    Friend Module LegacyVbFunctions
        ''' State of one conversion (a table cell of the statistics export).
        Friend Class ConversionState
        End Class
    End Module
End Namespace
