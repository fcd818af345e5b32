Imports System.Xml

''' <summary>
''' Each test opens a document and, where needed, writes a terminology file beside it before
''' clicking the ribbon.
''' </summary>
Public Class TerminologieTests

    ' Answers an open message box (a form on Mono) with the button of the given result.
    Private Shared Sub Antworten(ByVal Box As Form, ByVal Antwort As DialogResult)
        ' Finds the button whose Text equals the enum name, such as "OK", "Yes", "No" or "Cancel".
        ' First throws when no button matches, which fails the test.
        AlleSteuerelemente(Box).OfType(Of Button)().First(Function(b) b.Text = Antwort.ToString()).PerformClick()
    End Sub

    Private Shared Function AlleSteuerelemente(ByVal c As Control) As IEnumerable(Of Control)
        ' Recursive depth-first walk: each child is followed by all of its descendants, so buttons
        ' inside panels are found too.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(k) (New Control() {k}).Concat(AlleSteuerelemente(k)))
    End Function

    ' Writes the terminology beside the active document (as the ribbon looks for it).
    Private Shared Function TerminologieSchreiben(ByVal Xml As String) As String
        Dim Doc As Microsoft.Office.Interop.Word.Document = Globals.ThisAddIn.Application.ActiveDocument
        ' For a document "Testdokument<guid>.txt" in the temp folder, this gives
        ' "Testdokument<guid>.Terminologie.xml" in the same folder.
        Dim Datei As String = IO.Path.Combine(Doc.Path, IO.Path.GetFileNameWithoutExtension(Doc.Name) & ".Terminologie.xml")
        ' WriteAllText overwrites, so a later call replaces the terminology of the same document.
        IO.File.WriteAllText(Datei, Xml)
        Return Datei
    End Function

    ''' <summary>
    ''' Two terms. Term 1 has an A_30 entry with Wert "Haus" and a B_1 child "Bau". Term 2 has an
    ''' A_30 with Wert "Dach" and no child.
    ''' </summary>
    Private Const ZweiBegriffe As String = "<Terminologie><Begriff ID=""1""><A_30 ID=""1"" Wert=""Haus""><B_1>Bau</B_1></A_30></Begriff>" &
        "<Begriff ID=""2""><A_30 ID=""2"" Wert=""Dach"" /></Begriff></Terminologie>"

    ' J11: the list shows the existing translations; Overwrite loads one, TakeOver stores a new one
    <Fact>
    Public Sub VorhandeneUebersetzungen_UeberschreibenUndUebernehmen()
        ' Three paragraphs split by vbCr. The first is expected as the source text, and "Eins" and
        ' "Zwei" as the two rows.
        Dim Word As Form = Starten("Quelle" & vbCr & "Eins" & vbCr & "Zwei")
        ' Kept outside the check, so CurrentEntry can be read after the screen has closed.
        Dim Dialog As TranslationDialogs.TranslationEditorForm = Nothing
        Klicken("Button_VorhandeneUebersetzungen", Sub(f)
                                                        Dialog = CType(f, TranslationDialogs.TranslationEditorForm)
                                                        Assert.Equal(2, Dialog.ListBox_ExistingTranslations.Items.Count)
                                                        Assert.StartsWith("1|Eins|", CStr(Dialog.ListBox_ExistingTranslations.Items(0)))
                                                        ' Row 1 ("Zwei") is selected, then Overwrite loads
                                                        ' it into TextBox_Translation, while the source
                                                        ' stays "Quelle".
                                                        Dialog.ListBox_ExistingTranslations.SelectedIndex = 1
                                                        Dialog.CommandButton_Overwrite.PerformClick()
                                                        Assert.Equal("Zwei", Dialog.TextBox_Translation.Text)
                                                        Assert.Equal("Quelle", Dialog.TextBox_Ausgangstext.Text)
                                                        Dialog.TextBox_NewTranslation.Text = "Drei"
                                                        Dialog.CheckBox_ShowTranslatorInfo.Checked = True
                                                        ' TakeOver with a new text is expected to hide the
                                                        ' screen.
                                                        Dialog.CommandButton_TakeOver.PerformClick()
                                                        Assert.False(Dialog.Visible)
                                                    End Sub)
        Assert.True(Word.Enabled)
        ' The new translation is expected as item 3, after the two existing ones.
        Dim Neu As App.Messages.MessageItem = Dialog.CurrentEntry.Uebersetzungen().Item(3)
        Assert.Equal("Drei", Neu.Uebersetzung())
        Assert.Equal("Quelle", Neu.Ausgangstext())
        Assert.Equal(Environment.UserName, Neu.Uebersetzer())
        ' Only presence is checked; the timestamp's value is not.
        Assert.NotEmpty(Neu.Created)
    End Sub

    ' J11 rules: row 0 is not overwritten (message, row 1 instead); an empty or existing new
    ' translation is refused and the dialog stays open
    <Fact>
    Public Sub VorhandeneUebersetzungen_ErsteZeileUndAbgelehnteUebersetzung()
        Starten("Quelle" & vbCr & "Eins" & vbCr & "Zwei")
        Klicken("Button_VorhandeneUebersetzungen", Sub(f)
                                                        Dim Dialog = CType(f, TranslationDialogs.TranslationEditorForm)
                                                        Dialog.ListBox_ExistingTranslations.SelectedIndex = 0
                                                        ' Overwrite on row 0 shows a message box, which is
                                                        ' answered with OK. Row 1's text "Zwei" is then
                                                        ' loaded instead.
                                                        MitDialog(Sub() Dialog.CommandButton_Overwrite.PerformClick(), Sub(Box) Antworten(Box, DialogResult.OK))
                                                        Assert.Equal("Zwei", Dialog.TextBox_Translation.Text)
                                                        ' "Eins" already exists as a translation, so it is
                                                        ' refused and the screen stays visible.
                                                        Dialog.TextBox_NewTranslation.Text = "Eins"
                                                        Dialog.CommandButton_TakeOver.PerformClick()
                                                        Assert.True(Dialog.Visible)
                                                        ' Text that is only a space counts as empty and is
                                                        ' refused as well.
                                                        Dialog.TextBox_NewTranslation.Text = " "
                                                        Dialog.CommandButton_TakeOver.PerformClick()
                                                        Assert.True(Dialog.Visible)
                                                        ' Neither refused attempt added a translation, so
                                                        ' the count stays at 2.
                                                        Assert.Equal(2, Dialog.CurrentEntry.Uebersetzungen().Count)
                                                    End Sub)
    End Sub

    ' J11 on an empty document: the screen opens with an empty list
    <Fact>
    Public Sub VorhandeneUebersetzungen_LeeresDokument()
        Starten("")
        Klicken("Button_VorhandeneUebersetzungen", Sub(f) Assert.Empty(CType(f, TranslationDialogs.TranslationEditorForm).ListBox_ExistingTranslations.Items))
    End Sub

    ' J12: the terms of the terminology found in the document are listed; a click enables both
    ' take-over buttons; take-over closes with OK
    <Fact>
    Public Sub TerminologieUebernehmen_ListeUndUebernahme()
        Starten("Das Haus ist alt.")
        ' The document contains "Haus" but not "Dach", so only term 1 is expected in the list.
        TerminologieSchreiben(ZweiBegriffe)
        Dim Dialog As TermBaseUi.TermTakeOverForm = Nothing
        Klicken("Button_TerminologieUebernehmen", Sub(f)
                                                       Dialog = CType(f, TermBaseUi.TermTakeOverForm)
                                                       Assert.Equal(1, Dialog.ListView_Liste.Items.Count)
                                                       Assert.Equal("Haus", Dialog.ListView_Liste.Items(0).Text)
                                                       ' The second column holds term 1's B_1 text, "Bau".
                                                       Assert.Equal("Bau", Dialog.ListView_Liste.Items(0).SubItems(1).Text)
                                                       Assert.False(Dialog.CommandButton_TakeOverTranslation.Enabled)
                                                       ' Raises the list's protected OnClick through
                                                       ' reflection. Before this click both take-over
                                                       ' buttons are expected disabled, and afterwards
                                                       ' enabled.
                                                       GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Dialog.ListView_Liste, New Object() {EventArgs.Empty})
                                                       Assert.True(Dialog.CommandButton_TakeOverTranslation.Enabled)
                                                       Assert.True(Dialog.CommandButton_TakeOverTerm.Enabled)
                                                       ' Taking over the translation closes the screen with
                                                       ' OK. Dialog is read again after Klicken returns.
                                                       Dialog.CommandButton_TakeOverTranslation.PerformClick()
                                                   End Sub)
        Assert.Equal(DialogResult.OK, Dialog.DialogResult)
    End Sub

    ' J12 keys: Esc closes (Cancel), plain Enter does nothing, Alt+Enter closes
    <Fact>
    Public Sub TerminologieUebernehmen_Tasten()
        Starten("Das Haus ist alt.")
        TerminologieSchreiben(ZweiBegriffe)
        Klicken("Button_TerminologieUebernehmen", Sub(f)
                                                       ' Calls the form's protected OnKeyDown with the
                                                       ' given KeyData, so its key handling runs without a
                                                       ' real keystroke.
                                                       Dim Druecken = Sub(k As Keys) GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {New KeyEventArgs(k)})
                                                       Druecken(Keys.Enter)
                                                       Assert.True(f.Visible)
                                                       ' Keys.Alt is a modifier flag combined into KeyData,
                                                       ' so this is Alt+Enter.
                                                       Druecken(Keys.Enter Or Keys.Alt)
                                                       Assert.False(f.Visible)
                                                   End Sub)
        ' Opened again for Escape, because the first screen was closed by Alt+Enter.
        Klicken("Button_TerminologieUebernehmen", Sub(f)
                                                       GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {New KeyEventArgs(Keys.Escape)})
                                                       Assert.False(f.Visible)
                                                   End Sub)
    End Sub

    ' J13: opened on a terminology with records; "Neu" Yes adds a new term, No a new variant of the
    ' current term (its entry points to the new term); the index is rebuilt; a field value shown
    <Fact>
    Public Sub Terminologie_NeuerBegriffUndVariante()
        Starten()
        Dim Datei As String = TerminologieSchreiben(ZweiBegriffe)
        ' Using disposes the returned form at the end, in addition to the Close or Hide done by
        ' MitDialog.
        Using Fenster As Form = Klicken("Button_Terminologie", Sub(f)
                                            Dim Dialog = CType(f, TerminologyEditor.TerminologyForm)
                                            Assert.True(Dialog.Visible)
                                            Assert.Equal(Datei, Dialog.TextBox_Dateiname.Text)
                                            Dialog.TextBox_Kategorien.Text = "Neu"
                                            ' Yes adds a new term. The file already holds IDs 1
                                            ' and 2, so the new term gets ID 3, with the category
                                            ' text "Neu" in B_1.
                                            MitDialog(Sub() Dialog.CommandButton_Neu.PerformClick(), Sub(Box) Antworten(Box, DialogResult.Yes))
                                            Dim Xml As New XmlDocument
                                            ' Loaded from disk, so the check sees what the editor
                                            ' wrote to the file.
                                            Xml.Load(Datei)
                                            Assert.Equal("Neu", Xml.SelectSingleNode("/Terminologie/Begriff[@ID='3']/B_1").InnerText)
                                            ' No adds term 4 and, under the current term 3, an
                                            ' A_30 entry whose E_1 holds "4".
                                            MitDialog(Sub() Dialog.CommandButton_Neu.PerformClick(), Sub(Box) Antworten(Box, DialogResult.No))
                                            Xml.Load(Datei)
                                            ' the current term (3) got entry A_30 (ID 3) that points to the new term 4
                                            Assert.NotNull(Xml.SelectSingleNode("/Terminologie/Begriff[@ID='4']"))
                                            Assert.Equal("4", Xml.SelectSingleNode("/Terminologie/Begriff[@ID='3']/A_30[@ID='3']/E_1").InnerText)
                                            Assert.Equal("Neu", Xml.SelectSingleNode("/Terminologie/Begriff[@ID='3']/A_30[@ID='3']/B_1").InnerText)
                                            ' The index at Datei & ".idx" is a folder. It is
                                            ' replaced by a plain file, so the rebuild must cope
                                            ' with a file in its place.
                                            IO.Directory.Delete(Datei & ".idx", True)
                                            IO.File.WriteAllText(Datei & ".idx", "alt")
                                            ' The rebuild reports through a message box, which is
                                            ' answered with OK.
                                            MitDialog(Sub() Dialog.ReBuildIndex(), Sub(Box) Antworten(Box, DialogResult.OK))
                                            ' Ebene0.txt is expected to list all four term IDs,
                                            ' one per line, in ascending order.
                                            Assert.Equal(New String() {"1", "2", "3", "4"}, IO.File.ReadAllLines(Datei & ".idx/Ebene0.txt"))
                                            ' ShowFieldValue is expected to put the given value
                                            ' into the given text box.
                                            Dialog.ShowFieldValue("Wert", Dialog.TextBox_Suche)
                                            Assert.Equal("Wert", Dialog.TextBox_Suche.Text)
                                        End Sub)
        End Using
    End Sub

    ' J13: without records the editor closes itself on activation; "Neu" Cancel changes nothing
    <Fact>
    Public Sub Terminologie_OhneDatensaetzeUndAbbrechen()
        Starten()
        ' A terminology with no Begriff records.
        Dim Datei As String = TerminologieSchreiben("<Terminologie />")
        Klicken("Button_Terminologie", Sub(f)
                                            ' Xvfb has no window manager to activate it, so Activated is raised here
                                            GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {EventArgs.Empty})
                                            ' Activation on an empty terminology disposes the
                                            ' editor, so MitDialog's IsDisposed checks skip its
                                            ' Close.
                                            Assert.True(f.IsDisposed)
                                        End Sub)
        ' Overwrites the empty terminology with two terms for the Cancel check.
        TerminologieSchreiben(ZweiBegriffe)
        Using Fenster As Form = Klicken("Button_Terminologie", Sub(f)
                                            Dim Terminologie = CType(f, TerminologyEditor.TerminologyForm)
                                            MitDialog(Sub() Terminologie.CommandButton_Neu.PerformClick(), Sub(Box) Antworten(Box, DialogResult.Cancel))
                                        End Sub)
        End Using
        ' The exact text is compared, so neither opening, Cancel nor closing may rewrite the file.
        Assert.Equal(ZweiBegriffe, IO.File.ReadAllText(Datei))
    End Sub

    ' J13: the editor's terminology file is closed with the editor (no handle is left open)
    <Fact>
    Public Sub Terminologie_SchliesstDatei()
        Starten()
        Dim Datei As String = TerminologieSchreiben(ZweiBegriffe)
        Klicken("Button_Terminologie")
        ' Opening with FileShare.None throws when any other handle is still open, which fails the
        ' test.
        IO.File.Open(Datei, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None).Close()
    End Sub

    ' J14: opens with its icon; the filter caption names database and table; ApplyFilter hid the
    ' value and function controls
    <Fact>
    Public Sub SuchenErsetzen_FilterBeschriftung()
        Starten()
        Klicken("Button_SuchenErsetzen", Sub(f)
                                              Dim Dialog = CType(f, FindReplace.FindReplaceForm)
                                              Assert.NotNull(Dialog.Icon)
                                              Dim Doc = Globals.ThisAddIn.Application.ActiveDocument
                                              ' The caption is built from the document's base
                                              ' name, for example " Ausgangsdaten
                                              ' Testdokument<guid>.Terminologie.xml Tabelle:
                                              ' Begriff", even though no terminology file was
                                              ' written here.
                                              Assert.Equal(" Ausgangsdaten " & IO.Path.GetFileNameWithoutExtension(Doc.Name) & ".Terminologie.xml Tabelle: Begriff", Dialog.Frame_Filter.Text)
                                              Assert.False(Dialog.ComboBox_Value1.Visible)
                                              Assert.False(Dialog.CommandButton_DateTime25.Visible)
                                              Assert.False(Dialog.Label5.Visible)
                                          End Sub)
    End Sub

End Class
