Namespace App.FlagSet
    ''' The flags of a project.
    Public Class ProjectFlags
    End Class
End Namespace
