Namespace App.Search
    ''' The program's search session and its paths.
    Public Class SearchSession

        ' Image selection: the session of the program, its variant and its app data folder.
        Friend Shared ici As New SearchSession
        Public bpw As ZalriDex.qde
        Public crp As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & IO.Path.DirectorySeparatorChar
    End Class
End Namespace
