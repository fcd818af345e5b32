Namespace ExportTool
    ''' <summary>
    ''' The program's localised strings (My Project\Resources.resx).
    ''' </summary>
    Friend Module Lokalisierung

        Public ReadOnly Property Resources As System.Resources.ResourceManager
            Get
                Return My.Resources.ResourceManager
            End Get
        End Property

    End Module
End Namespace
