Namespace ExportTool
    ''' <summary>
    ''' File helpers.
    ''' </summary>
    Friend Module DateiFunktionen

        ' Copies the file name out of a path: "C:\Daten\Projekt.CSV.opt" gives "Projekt.CSV.opt".
        Public Function Dateiname(ByVal Pfad As String) As String
            Return IO.Path.GetFileName(Pfad)
        End Function

    End Module
End Namespace
