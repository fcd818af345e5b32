Namespace bg
    ''' Options of a document (optimisation, conversion, brackets).
    Public Class DocumentOptions
    End Class
End Namespace
