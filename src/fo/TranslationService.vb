Namespace fo
    ''' The machine translation service.
    Friend Class TranslationService
        ''' One entry found by the service.
        Friend Class SearchEntry
        End Class
    End Class
End Namespace
