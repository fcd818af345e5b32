Namespace App.Documents
    ''' Information about a document.
    Public Class DocumentInfo
    End Class
End Namespace
