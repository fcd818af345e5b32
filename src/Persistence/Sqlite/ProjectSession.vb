Namespace Persistence.Sqlite
    ''' A session on a project's SQLite database.
    Friend Class ProjectSession
    End Class
End Namespace
