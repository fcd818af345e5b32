Namespace App.Search
    ''' The program's search session and its paths.
    Public Class SearchSession
    End Class
End Namespace
