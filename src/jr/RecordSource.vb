Namespace jr
    ''' The source a block of records is read from.
    Friend Class RecordSource
    End Class
End Namespace
