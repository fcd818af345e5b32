Namespace bg
    ''' Options of a document (optimisation, conversion, brackets).
    Public Class DocumentOptions

        ' Optimisation (Configuration.OptionsDialog)
        Public OptimizeInternal As Boolean = True
        Public OptimizeAggressively As Boolean = False

        ' Extension of an optimisation settings file, without the dot
        Public Shared Function FileExtension() As String
            Return "oes"
        End Function
    End Class
End Namespace
