Namespace cr
    ''' Options of a form whose state is saved with the statistics export.
    Friend Class Formularoptionen
    End Class
End Namespace
