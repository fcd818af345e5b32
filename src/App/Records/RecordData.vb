Namespace App.Records
    ''' One record of a database table.
    Public Class RecordData
    End Class
End Namespace
