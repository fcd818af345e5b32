Namespace SearchEngine
    ''' The search for translations.
    Public Class TranslationSearch2
    End Class
End Namespace
