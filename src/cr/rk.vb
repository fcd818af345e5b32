Namespace cr
    ''' Options of a form whose state is saved with the statistics export.
    Friend Class rk
    End Class
End Namespace
