''' Export and import screens (J1-J6, J31), opened from the ribbon.
Public Class ExportTests

    ' The text of a message box (on Mono a form that keeps its text in msgbox_text)
    Private Shared Function Meldung(ByVal f As Form) As String
        Dim Feld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return CStr(Feld.GetValue(f))
    End Function

    ' J2: the simple export options open and Cancel closes them with Cancel
    <Fact>
    Public Sub J2_ExportOptionenEinfach_AbbrechenSchliesst()
        Starten()
        Dim Dialog As Form = Klicken("Button_ExportOptionenEinfach", Sub(f) CType(f.Controls.Find("CommandButton_Cancel", True)(0), Button).PerformClick())
        Assert.IsType(Of App.ExportOptions.ExportOptionsForm)(Dialog)
        Assert.Equal(DialogResult.Cancel, Dialog.DialogResult)
        Assert.False(Dialog.Visible)
    End Sub

    ' J3: a preset fills separator and qualifier, a typed separator wins, Weiter stores both
    <Fact>
    Public Sub J3_CsvImport_WeiterUebernimmtTrennzeichen()
        Starten()
        Dim Dialog = CType(Klicken("Button_CsvImport", Sub(f)
                                                            Dim d = CType(f, CsvImport2.CsvImportForm)
                                                            d.ComboBox_VordefinierteFormate.SelectedItem = "CSV"
                                                            Assert.Equal("'", d.TextBox_ContentDelimiter.Text)
                                                            d.TextBox_FieldSeparator.Text = "|"
                                                            d.CommandButton_Weiter.PerformClick()
                                                        End Sub), CsvImport2.CsvImportForm)
        Assert.Same(CsvImport2.CsvImportForm.GetInstance(), Dialog)
        Assert.Equal("|", Dialog.FieldSeparator)
        Assert.Equal("'", Dialog.ContentDelimiter)
    End Sub

    ' J5: pairs are added, updated and removed; OK sets the flags
    <Fact>
    Public Sub J5_Klammerpaare_HinzufuegenAendernEntfernen()
        Starten()
        Dim Dialog = CType(Klicken("Button_Klammerpaare", Sub(f)
                                                              Dim d = CType(f, App.BracketConverter.BracketSettingsForm)
                                                              d.TextBox_NeueKlammer1.Text = "[" : d.TextBox_NeueKlammer2.Text = "]"
                                                              d.CommandButton_AddBrackets.PerformClick()
                                                              d.TextBox_NeueKlammer2.Text = "}"
                                                              d.CommandButton_AddBrackets.PerformClick()
                                                              d.TextBox_NeueKlammer1.Text = "<" : d.TextBox_NeueKlammer2.Text = ""
                                                              d.CommandButton_AddBrackets.PerformClick()
                                                              Assert.Equal("<", d.ListView_Klammern.Items(1).SubItems(1).Text)
                                                              d.CommandButton_KlammernEntfernen.PerformClick()
                                                              Assert.Equal(1, d.ListView_Klammern.Items.Count)
                                                              Assert.Equal("[", d.ListView_Klammern.Items(0).Text)
                                                              Assert.Equal("}", d.ListView_Klammern.Items(0).SubItems(1).Text)
                                                              d.CommandButton_OK.PerformClick()
                                                          End Sub), App.BracketConverter.BracketSettingsForm)
        Assert.True(Dialog.DoNotTranslateUpTo)
    End Sub

    ' J6: the caller's date is pre-filled, the typed date comes back
    <Fact>
    Public Sub J6_DatumZeit_GibtEingegebenesDatumZurueck()
        Starten()
        Dim Dialog = CType(Klicken("Button_DatumZeit", Sub(f)
                                                           Dim d = CType(f, DateTimeInput.DateTimeInputForm)
                                                           Assert.Equal(CStr(Now.Year), d.TextBox_Year.Text)
                                                           d.TextBox_Day.Text = "24" : d.TextBox_Month.Text = "12" : d.TextBox_Year.Text = "2026"
                                                           d.TextBox_Hour.Text = "18" : d.TextBox_Minute.Text = "30" : d.TextBox_Second.Text = "15"
                                                           d.CommandButton_OK.PerformClick()
                                                       End Sub), DateTimeInput.DateTimeInputForm)
        Assert.Equal(DialogResult.OK, Dialog.DialogResult)
        Assert.Equal(#12/24/2026 6:30:15 PM#, Dialog.SelectedDate)
        Assert.True(Dialog.HasDate And Dialog.HasTime)
    End Sub

    ' J6 rules: each wrong field shows its message and the dialog stays open; Clear gives an empty result
    <Fact>
    Public Sub J6_FalscheFelderMeldenUndClearLeert()
        Starten()
        Dim Felder = {"Day:32:Tag", "Month:13:Monat", "Year:99:Jahr", "Hour:24:Stunde", "Minute:60:Minute", "Second:60:Sekunde"}
        Dim Dialog = CType(Klicken("Button_DatumZeit", Sub(f)
                                                           Dim d = CType(f, DateTimeInput.DateTimeInputForm)
                                                           For Each Fall In Felder
                                                               Dim t = Fall.Split(":"c)
                                                               Dim Box = CType(d.Controls("TextBox_" & t(0)), TextBox)
                                                               Dim Alt = Box.Text
                                                               Box.Text = t(1)
                                                               Dim Text As String = ""
                                                               MitDialog(Sub() d.CommandButton_OK.PerformClick(), Sub(m) Text = Meldung(m))
                                                               Assert.Contains(t(2), Text)
                                                               Assert.True(d.Visible)
                                                               Box.Text = Alt
                                                           Next
                                                           d.CommandButton_Clear.PerformClick()
                                                       End Sub), DateTimeInput.DateTimeInputForm)
        Assert.Equal(DialogResult.OK, Dialog.DialogResult)
        Assert.True(Dialog.IsEmpty)
        Assert.False(Dialog.HasDate Or Dialog.HasTime)
    End Sub

End Class
