Namespace ExportTool
    ''' <summary>
    ''' Path helpers.
    ''' </summary>
    Friend Module PfadFunktionen

        ' Joins the parts to one path, e.g. folder and file name.
        Public Function Kombinieren(ByVal ParamArray Teile() As String) As String
            Return IO.Path.Combine(Teile)
        End Function

    End Module
End Namespace
