Public Class StartTests

    ' J0: the host opens a document, the add-in starts, its ribbon opens a screen
    <Fact>
    Public Sub Start_OeffnetDokumentUndRibbon()
        Dim Fenster As Form = Starten("Hallo Welt")
        Assert.NotNull(Globals.ThisAddIn.Application.ActiveDocument)
        Assert.Equal("Hallo Welt", Globals.ThisAddIn.Application.ActiveDocument.Content.Text)
        Dim Dialog As Form = Klicken("Button_ExportOptionenEinfach")
        Assert.IsType(Of App.ExportOptions.ExportOptionsForm)(Dialog)
    End Sub

End Class
