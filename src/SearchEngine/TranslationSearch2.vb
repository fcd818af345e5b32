Namespace SearchEngine
    ''' Searches the translation databases.
    Friend Class TranslationSearch2
    End Class
End Namespace
