Namespace gc
''' <summary>
''' Shows a topic of the program's help file.
''' </summary>
Module Hilfe
    Public Sub ThemaAnzeigen(ByVal Thema As Integer)
        Call HelpViewer.Anzeigen(IO.Path.Combine(My.Application.Info.DirectoryPath, "Hilfe.chm"), Thema)
    End Sub
End Module
End Namespace
