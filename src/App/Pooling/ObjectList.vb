Namespace App.Pooling
    ''' <summary>
    ''' A list of objects (the mapping columns of the import).
    ''' </summary>
    Friend Class ObjectList
        Inherits List(Of Object)
    End Class
End Namespace
