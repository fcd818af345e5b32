Namespace App.FlagSet
    ''' The flags of a project.
    Friend Class ProjectFlags
    End Class
End Namespace
