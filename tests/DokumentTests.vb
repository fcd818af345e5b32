''' Statistics, document and translation screens (J7-J10), opened from the ribbon.
Public Class DokumentTests

    ''' <summary>
    ''' Writes Inhalt to a new file in the temp folder and returns its path. The GUID in "N" form
    ''' (32 hex digits, no hyphens) goes in front of Name, so each call gets its own path and Name
    ''' also sets the extension; ".csv" gives a name like "&lt;guid&gt;.csv".
    ''' </summary>
    Private Shared Function Datei(ByVal Name As String, ByVal Inhalt As String) As String
        Dim Pfad As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & Name)
        ' WriteAllText creates or overwrites the file and writes the text as UTF-8 without a byte
        ' order mark.
        IO.File.WriteAllText(Pfad, Inhalt)
        Return Pfad
    End Function

    ' J7: figures of the active document; Help shows topic 46000; OK closes
    <Fact>
    Public Sub Bearbeitungsstatistik_ZeigtZahlenUndHilfe()
        ' The text has 5 words and 24 characters including spaces ("Ein"=3, " Satz."=9, "
        ' Noch"=14, " ein"=18, " Satz."=24). It also has two sentences ending in a full stop,
        ' which matches the 2 segments expected below.
        Starten("Ein Satz. Noch ein Satz.")
        ' Offen starts True, so the final assertion can only pass if the callback ran and found
        ' the form hidden after OK.
        Dim Offen As Boolean = True
        Klicken("Button_Bearbeitungsstatistik", Sub(f)
                                                    ' The callback receives the opened screen as a plain
                                                    ' Form, so it is cast to reach the named controls.
                                                    Dim s As DocumentStatistics.EditStatisticsForm = CType(f, DocumentStatistics.EditStatisticsForm)
                                                    ' The word and character figures share one text box
                                                    ' as two lines joined by CRLF.
                                                    Assert.Equal("5 Wörter" & vbCrLf & "24 Zeichen", s.TextBox_WordCountSource.Text)
                                                    Assert.Equal("2", s.TextBox_Datenbanksegmente.Text)
                                                    ' MitDialog returns the form that the Help click
                                                    ' raises, and Meldung reads its text; only the
                                                    ' ending with the topic number is fixed.
                                                    Assert.EndsWith("Thema: 46000", Meldung(MitDialog(Sub() s.CommandButton_Help.PerformClick())))
                                                    s.CommandButton_OK.PerformClick()
                                                    ' Visible is read inside the callback, right after
                                                    ' OK, while the form is still in hand.
                                                    Offen = s.Visible
                                                End Sub)
        Assert.False(Offen)
    End Sub

    ' J7 rules: Ctrl+A selects all of the active list; the label double-click moves the label
    ' beside its text box
    <Fact>
    Public Sub Bearbeitungsstatistik_StrgAUndBeschriftung()
        Starten()
        Klicken("Button_Bearbeitungsstatistik", Sub(f)
                                                    Dim s As DocumentStatistics.EditStatisticsForm = CType(f, DocumentStatistics.EditStatisticsForm)
                                                    ' Two rows give Ctrl+A something to select beyond a
                                                    ' single item.
                                                    s.ListView_Verlauf.Items.Add("1")
                                                    s.ListView_Verlauf.Items.Add("2")
                                                    ' The list must be the ActiveControl, because the
                                                    ' rule selects all rows of whichever list is active
                                                    ' when the keys arrive.
                                                    s.ActiveControl = s.ListView_Verlauf
                                                    ' Keys.Control Or Keys.A builds the KeyData for
                                                    ' Ctrl+A in a single value.
                                                    s.ProcessKeyPress(New KeyEventArgs(Keys.Control Or Keys.A))
                                                    Assert.Equal(2, s.ListView_Verlauf.SelectedItems.Count)
                                                    ' OnDoubleClick is protected on Control, so
                                                    ' reflection with NonPublic Or Instance calls it on
                                                    ' the label, raising DoubleClick as a real
                                                    ' double-click would.
                                                    GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.Label_LetzterBearbeiter, New Object() {EventArgs.Empty})
                                                    ' The label's left edge is expected two pixels past
                                                    ' the text box's right edge; a box ending at x=120
                                                    ' puts the label at 122.
                                                    Assert.Equal(s.TextBox_LetzterBearbeiter.Right + 2, s.Label_LetzterBearbeiter.Left)
                                                End Sub)
    End Sub

    ' J8: enable rules, then OK writes the settings into the active document as a document
    ' variable and as a bookmark
    <Fact>
    Public Sub Kostenkalkulation_RegelnUndDokumentvariablen()
        ' The document starts as "Text", and the last assertion checks that this text is still at
        ' the front after OK wrote the settings.
        Starten("Text")
        Klicken("Button_Kostenkalkulation", Sub(f)
                                                Dim s As StatisticsSettings.StatisticsSettingsForm = CType(f, StatisticsSettings.StatisticsSettingsForm)
                                                ' The translator frame starts disabled and follows
                                                ' the state of the save check box.
                                                Assert.False(s.Frame_TranslatorStats.Enabled)
                                                s.CheckBox_TranslatorStatSave.CheckState = CheckState.Checked
                                                Assert.True(s.Frame_TranslatorStats.Enabled)
                                                ' With calculation type index 1 the unit frame is
                                                ' disabled; choosing document area index 0 then
                                                ' enables it, along with the time check box.
                                                s.ComboBox_CalcTypeSave.SelectedIndex = 1
                                                Assert.False(s.Frame_Unit1.Enabled)
                                                s.ComboBox_DocAreaSave.SelectedIndex = 0
                                                Assert.True(s.Frame_Unit1.Enabled)
                                                Assert.True(s.CheckBox_TranslatorStatTime.Enabled)
                                                s.CommandButton_OK.PerformClick()
                                            End Sub)
        ' ActiveDocument is read after the form has closed, so it is the document that OK wrote
        ' into.
        Dim Doc As Microsoft.Office.Interop.Word.Document = Globals.ThisAddIn.Application.ActiveDocument
        ' The variable holds Name=Value pairs, each ended by a semicolon; Contains checks two of
        ' them without fixing their order.
        Assert.Contains("CheckBox_TranslatorStatSave=True;", Doc.Variables("StatistikKosten").Value)
        Assert.Contains("ComboBox_CalcTypeSave=1;", Doc.Variables("StatistikKosten").Value)
        ' The bookmark's range text must equal the variable exactly, so the two copies carry the
        ' same string.
        Assert.Equal(Doc.Variables("StatistikKosten").Value, Doc.Bookmarks("StatistikKosten").Range.Text)
        ' The settings now sit in the document as bookmarked text, so Content is longer than
        ' "Text"; StartsWith only checks that the original text stays in front.
        Assert.StartsWith("Text", Doc.Content.Text)
    End Sub

    ' J8: "aus Datei laden" sets the controls from the file
    <Fact>
    Public Sub Kostenkalkulation_AusDateiLaden()
        Starten()
        ' The file mixes two separators: two pairs joined by ";" on one line and a third pair
        ' after a CRLF. All three values are asserted, so loading must split on both.
        Dim Pfad As String = Datei(".ini", "CheckBox_Overview2=True;ComboBox_CalcTypeSave=2" & vbCrLf & "OptionButton_PerCharSave=True")
        Klicken("Button_Kostenkalkulation", Sub(f)
                                                Dim s As StatisticsSettings.StatisticsSettingsForm = CType(f, StatisticsSettings.StatisticsSettingsForm)
                                                ' DateiWaehlen runs the click and answers the file
                                                ' dialog it opens with Pfad.
                                                DateiWaehlen(Sub() s.CommandButton_LoadSettings.PerformClick(), Pfad)
                                                Assert.True(s.CheckBox_Overview2.Checked)
                                                Assert.Equal(2, s.ComboBox_CalcTypeSave.SelectedIndex)
                                                Assert.True(s.OptionButton_PerCharSave.Checked)
                                            End Sub)
    End Sub

    ' J8: the controls the enable rules switch lie inside their frames and the form; no frame
    ' covers OK
    <Fact>
    Public Sub Kostenkalkulation_SteuerelementeSichtbar()
        Starten()
        Klicken("Button_Kostenkalkulation", Sub(f)
                                                Dim s As StatisticsSettings.StatisticsSettingsForm = CType(f, StatisticsSettings.StatisticsSettingsForm)
                                                ' OK is in the list so that the same containment
                                                ' check also covers the button, not only the
                                                ' switched controls.
                                                For Each c As Control In New Control() {s.CheckBox_CostTypeSaveOn, s.CheckBox_TranslatorStatWords, s.CheckBox_TranslatorStatTime, s.OptionButton_PerCharSave, s.OptionButton_TransSave, s.ComboBox_TRADOSViewMode, s.CommandButton_OK}
                                                    ' The loop climbs from each control through its
                                                    ' parents up to the form. At each level the
                                                    ' control's Bounds, which are in parent client
                                                    ' coordinates, must lie wholly inside the parent's
                                                    ' client area; c.Name labels a failure.
                                                    Do Until c Is s
                                                        Assert.True(c.Parent.ClientRectangle.Contains(c.Bounds), c.Name)
                                                        c = c.Parent
                                                    Loop
                                                Next
                                                ' The document statistics frame must not overlap OK,
                                                ' so it cannot hide the button.
                                                Assert.False(s.Frame_DocStats.Bounds.IntersectsWith(s.CommandButton_OK.Bounds))
                                            End Sub)
    End Sub

    ' J9: the monitor opens at (0,0) with its title; Close closes it
    <Fact>
    Public Sub Dokumentmonitor_OeffnetObenLinks()
        Starten()
        Dim Offen As Boolean = True
        Klicken("Button_Dokumentmonitor", Sub(f)
                                              ' The position is checked as soon as the monitor is
                                              ' handed over, before activation is raised.
                                              Assert.Equal(New Point(0, 0), f.Location)
                                              ' Xvfb has no window manager to activate the window
                                              GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {EventArgs.Empty})
                                              ' The title is checked only after Activated has been
                                              ' raised through reflection above.
                                              Assert.Equal("Termin- und Patientenverwaltung", f.Text)
                                              ' Close is reached through the concrete form type;
                                              ' Offen then records whether the form hid.
                                              CType(f, DocumentInfo.DocumentInfoForm).CommandButton_Close.PerformClick()
                                              Offen = f.Visible
                                          End Sub)
        Assert.False(Offen)
    End Sub

    ' J10: both files picked, OK checks them and opens the project form
    <Fact>
    Public Sub Projektdateien_OeffnenProjekt()
        Starten()
        ' Both files have a header row naming two language columns, followed by one data row. The
        ' data rows differ, so the two text boxes can be told apart.
        Dim Quelle As String = Datei(".csv", "de-DE,en-US" & vbCrLf & "Hallo,Hello")
        Dim Ziel As String = Datei(".csv", "de-DE,en-US" & vbCrLf & "Welt,World")
        Dim Projekt As Form = Nothing
        Klicken("Button_Projektdateien", Sub(f)
                                             Dim t As TranslationApp.TranslationForm = CType(f, TranslationApp.TranslationForm)
                                             DateiWaehlen(Sub() t.CommandButton_SelectFileSource.PerformClick(), Quelle)
                                             DateiWaehlen(Sub() t.CommandButton_SelectFileTranslation.PerformClick(), Ziel)
                                             ' The source box shows the full path, while the
                                             ' translation box below shows only the file name.
                                             Assert.Equal(Quelle, t.TextBox_Ausgangstext.Text)
                                             Assert.Equal(IO.Path.GetFileName(Ziel), t.TextBox_TranslationKurz.Text)
                                             ' MitDialog returns the form that the OK click opens;
                                             ' the assertion after Klicken requires it to be the
                                             ' project form.
                                             Projekt = MitDialog(Sub() t.CommandButton_OK.PerformClick())
                                         End Sub)
        Assert.IsType(Of TranslationProjects.ProjectForm)(Projekt)
    End Sub

    ' J10: Cancel closes the dialog and tells the project form
    <Fact>
    Public Sub Projektdateien_Abbrechen()
        Starten()
        Dim Offen As Boolean = True
        ' t is declared outside the callback so its Settings can still be read after Klicken
        ' returns.
        Dim t As TranslationApp.TranslationForm = Nothing
        Klicken("Button_Projektdateien", Sub(f)
                                             t = CType(f, TranslationApp.TranslationForm)
                                             t.CommandButton_Cancel.PerformClick()
                                             Offen = t.Visible
                                         End Sub)
        Assert.False(Offen)
        ' Besides hiding the dialog, Cancel must leave DialogResult.Cancel on the object in
        ' t.Settings.
        Assert.Equal(DialogResult.Cancel, t.Settings.DialogResult)
    End Sub

    ' J10 rule: OK checks the language columns of the translation file; a file without them
    ' gives its message and the dialog stays open
    <Fact>
    Public Sub Projektdateien_SprachspaltenPruefen()
        Starten()
        ' A single row with no language-code header gives the column check nothing to find.
        Dim Ziel As String = Datei(".csv", "Wort,Word")
        Klicken("Button_Projektdateien", Sub(f)
                                             Dim t As TranslationApp.TranslationForm = CType(f, TranslationApp.TranslationForm)
                                             DateiWaehlen(Sub() t.CommandButton_SelectFileTranslation.PerformClick(), Ziel)
                                             ' The second argument inspects the message form
                                             ' raised by OK; its text must name the missing
                                             ' language columns.
                                             MitDialog(Sub() t.CommandButton_OK.PerformClick(), Sub(m) Assert.Contains("keine Sprachspalten", Meldung(m)))
                                             ' After the message the dialog must still be visible,
                                             ' so the user can pick another file.
                                             Assert.True(t.Visible)
                                         End Sub)
    End Sub

End Class
