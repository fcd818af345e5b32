Namespace cj
''' <summary>
''' Hilfe zum Speichermodus-Dialog.
''' </summary>
Friend Module Hilfe

    Public Sub Anzeigen()
        HelpViewer.Anzeigen("Hilfe.chm", "Speichermodus")
    End Sub

End Module
End Namespace
