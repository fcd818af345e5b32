Namespace App.Collections
    ''' A list of strings (the vocabulary trainer's current session).
    Friend Class StringList
    End Class
End Namespace
