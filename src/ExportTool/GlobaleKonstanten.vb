Namespace ExportTool
    ''' <summary>
    ''' Constants of the program: its name (title of the message boxes) and its settings folder.
    ''' </summary>
    Friend Module GlobaleKonstanten

        Public Const Programmname As String = "Übersetzer-Add-In"

        ' The folder of the program's files (export options and mappings); created on first use.
        Public ReadOnly Property DateienPfad As String
            Get
                Dim Pfad As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), My.Settings.defaultProgID)
                IO.Directory.CreateDirectory(Pfad)
                Return Pfad
            End Get
        End Property

    End Module
End Namespace
