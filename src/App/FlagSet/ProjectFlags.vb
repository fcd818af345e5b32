Namespace App.FlagSet
''' <summary>
''' The flags of a project; the database type dialog only tells whether its caller set them.
''' </summary>
Friend Class ProjectFlags
End Class
End Namespace
