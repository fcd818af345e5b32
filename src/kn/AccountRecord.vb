Namespace kn
    ''' An account (data source) of the database import.
    Friend Class AccountRecord
    End Class
End Namespace
