Namespace App.Search
    ''' The program's search session and its paths.
    Public Class SearchSession

        ' Image selection: the session of the program, its variant and its app data folder.
        Friend Shared Current As New SearchSession
        Public ProgramVariant As ZalriDex.Programmvariante
        Public AppDataFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & IO.Path.DirectorySeparatorChar
    End Class
End Namespace
