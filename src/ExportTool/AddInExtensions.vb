Imports System.Runtime.CompilerServices

Namespace ExportTool
    ''' <summary>
    ''' Extension methods of the add-in.
    ''' </summary>
    Friend Module AddInExtensions

        ' True when the file of this path exists.
        <Extension()>
        Public Function Existiert(ByVal Pfad As String) As Boolean
            Return IO.File.Exists(Pfad)
        End Function

    End Module
End Namespace
