''' Ribbon buttons of the translation and terminology screens: existing translations, terminology
''' take-over, terminology editor and find/replace.
Partial Public Class QuerierRibbon

    Private Sub TerminologieKnöpfe()
        Knopf("Button_VorhandeneUebersetzungen", "Vorhandene Übersetzungen", AddressOf VorhandeneUebersetzungen_Click)
        Knopf("Button_TerminologieUebernehmen", "Terminologie übernehmen", AddressOf TerminologieUebernehmen_Click)
        Knopf("Button_Terminologie", "Terminologie bearbeiten", AddressOf Terminologie_Click)
        Knopf("Button_SuchenErsetzen", "Suchen/Ersetzen", AddressOf SuchenErsetzen_Click)
    End Sub

    ' The terminology file of the active document: beside it, "<Name>.Terminologie.xml".
    Private Function Terminologiedatei() As String
        Dim Doc As Microsoft.Office.Interop.Word.Document = Globals.ThisAddIn.Application.ActiveDocument
        Return IO.Path.Combine(Doc.Path, IO.Path.GetFileNameWithoutExtension(Doc.Name) & ".Terminologie.xml")
    End Function

    ' The first paragraph of the active document is the source text, the further ones are its
    ' existing translations.
    Private Sub VorhandeneUebersetzungen_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Absaetze() As String = Globals.ThisAddIn.Application.ActiveDocument.Content.Text.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        Dim Dialog As New TranslationDialogs.TranslationEditorForm
        Dialog.SourceText = If(Absaetze.Length > 0, Absaetze(0), "")
        Dialog.CurrentEntry = New App.Xml.XmlImporter
        For i As Integer = 1 To Absaetze.Length - 1
            Dialog.CurrentEntry.UebersetzungAufnehmen(Absaetze(i), Environment.UserName, "", Dialog.SourceText, False)
        Next
        Dialog.TranslationIndex = Dialog.CurrentEntry.Uebersetzungen().Count
        Dialog.ResetForm()
        Modal(Dialog)
    End Sub

    ' Lists the entries of the document's terminology that occur in the document.
    Private Sub TerminologieUebernehmen_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Text As String = Globals.ThisAddIn.Application.ActiveDocument.Content.Text
        TermBaseUi.TermTakeOverForm.Instance = New TermBaseUi.TermTakeOverForm
        Dim Dialog As TermBaseUi.TermTakeOverForm = TermBaseUi.TermTakeOverForm.GetInstance()
        For Each Eintrag As XmlElement In TerminologyEditor.MyXML.Laden(Terminologiedatei()).SelectNodes("/Terminologie/Begriff/*[@ID]")
            Dim Wert As String = Eintrag.GetAttribute("Wert")
            If Wert <> "" AndAlso Text.Contains(Wert) Then
                Dialog.ListView_Liste.Items.Add(New ListViewItem(New String() {Wert, If(Eintrag("B_1")?.InnerText, "")}))
            End If
        Next
        Dialog.SelectPage(0)
    End Sub

    Private Sub Terminologie_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New TerminologyEditor.TerminologyForm
        Dialog.FileName = Terminologiedatei()
        Dialog.ShortFileName = IO.Path.GetFileName(Dialog.FileName)
        Dialog.ShowDialog()
    End Sub

    ' Find/replace on the document's terminology: its file is the database, Begriff its table.
    Private Sub SuchenErsetzen_Click(ByVal sender As Object, ByVal e As EventArgs)
        ng.Suchdatenbank.Name = IO.Path.GetFileName(Terminologiedatei())
        pb.Suchtabellen.Liste.Namen.Clear()
        pb.Suchtabellen.Liste.Namen.Add("Begriff")
        pb.Suchtabellen.Liste.Aktuell = 0
        Dim Dialog As New FindReplace.FindReplaceForm
        Dialog.ResetFilters()
        Dialog.ApplyFilter()
        Dialog.ShowDialog()
    End Sub

End Class
