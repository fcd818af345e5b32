Namespace ko
    ''' A client of the database import.
    Friend Class ClientRecord
    End Class
End Namespace
