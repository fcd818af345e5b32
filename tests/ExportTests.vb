''' Export and import screens (J1-J6, J31), opened from the ribbon.
Public Class ExportTests

    ' Clicks a ribbon button that first asks for a database file: answers the file dialog with
    ' Datei, hands the screen that opens next to Pruefen and closes it. Returns that screen.
    Private Shared Function MitDatenbank(ByVal Knopf As String, ByVal Datei As String, ByVal Pruefen As Action(Of Form)) As Form
        Dim Ergebnis As Form = Nothing
        ' Klicken runs inside the action that DateiWaehlen wraps, so the file dialog raised by the
        ' button is answered with Datei. Ergebnis captures the screen that Klicken returns.
        DateiWaehlen(Sub() Ergebnis = Klicken(Knopf, Pruefen), Datei)
        Return Ergebnis
    End Function

    ' A new SQLite database file with the given CREATE TABLE statements
    Private Shared Function Datenbank(ByVal ParamArray Tabellen() As String) As String
        ' Each call makes a new .db file in the temp folder with a GUID in its name, so no two
        ' tests share tables.
        Dim Datei As String = IO.Path.Combine(IO.Path.GetTempPath(), "Export" & Guid.NewGuid().ToString("N") & ".db")
        ' SQLite creates the file on Open if it does not exist, so an empty database is in place
        ' before the statements run.
        Using Verbindung As New Data.SQLite.SQLiteConnection("Data Source=" & Datei)
            Verbindung.Open()
            ' Befehl is inferred as String from the ParamArray. The statements run in the given
            ' order, each with its own command, which is disposed before the next one.
            For Each Befehl In Tabellen
                Using c As New Data.SQLite.SQLiteCommand(Befehl, Verbindung)
                    c.ExecuteNonQuery()
                End Using
            Next
        End Using
        ' The Using has closed the connection by now, so the file is complete before the screen
        ' under test opens it.
        Return Datei
    End Function

    ' Clicks the Yes button of a message box
    Private Shared Sub Ja(ByVal f As Form)
        ' YesClick is a non-public instance method looked up on the message box's own runtime
        ' type. It is invoked with the form as sender and empty event args, as a click on Yes
        ' would call it.
        f.GetType().GetMethod("YesClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ' J1: fields listed from the chosen database, moved, preset applied; OK hands the choices over
    <Fact>
    Public Sub J1_ExportOptionen_UebergibtAuswahl()
        Starten()
        ' The column quelle_insmaltext carries the _insmaltext suffix that OK requires, so this
        ' field list passes the rules.
        Dim Datei = Datenbank("CREATE TABLE Segmente (ID INTEGER, quelle_insmaltext TEXT, ziel TEXT)")
        MitDatenbank("Button_ExportOptionen", Datei, Sub(f)
                                                          Dim d = CType(f, ExportTool.ExportOptionsForm)
                                                          ' Fields are listed in table order, and row 1 is the
                                                          ' TEXT column quelle_insmaltext.
                                                          Assert.Equal({"ID", "quelle_insmaltext", "ziel"}, d.ListView_Liste.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                                                          ' The second column shows the type as "String" for a
                                                          ' TEXT column.
                                                          Assert.Equal("String", d.ListView_Liste.Items(1).SubItems(1).Text)
                                                          ' Page 1 holds the list buttons, and page 2 holds
                                                          ' the format settings used further down.
                                                          d.MultiPage1.SelectedTab = d.Page_Page1
                                                          d.ListView_Liste.Items(1).Selected = True
                                                          ' Add moves the selected row into the export list,
                                                          ' and Entfernen moves it back.
                                                          d.CommandButton_Add.PerformClick()
                                                          Assert.Equal("quelle_insmaltext", d.ListView_ListeExport.Items(0).Text)
                                                          d.CommandButton_Entfernen.PerformClick()
                                                          Assert.Equal(0, d.ListView_ListeExport.Items.Count)
                                                          ' AddAll then AlleEntfernen returns all 3 rows to
                                                          ' the source list; the second AddAll leaves the
                                                          ' source list empty and the export list full.
                                                          d.CommandButton_AddAll.PerformClick()
                                                          d.CommandButton_AlleEntfernen.PerformClick()
                                                          Assert.Equal(3, d.ListView_Liste.Items.Count)
                                                          d.CommandButton_AddAll.PerformClick()
                                                          Assert.Equal(0, d.ListView_Liste.Items.Count)
                                                          d.MultiPage1.SelectedTab = d.Page_Page2
                                                          ' Preset index 0 fills the field separator with ";".
                                                          d.ComboBox_VordefinierteFormate.SelectedIndex = 0
                                                          Assert.Equal(";", d.TextBox_FieldSeparator.Text)
                                                          d.CommandButton_OK.PerformClick()
                                                      End Sub)
        ' ExportFelder holds the number of chosen fields as text, here "3".
        Assert.Equal("3", ExportTool.Quellsystem.ExportFelder)
        Assert.Equal("CSV", ExportTool.Quellsystem.ComboBox_Export.Text)
        Assert.Equal(Datei, ExportTool.Quellsystem.TextBox_Dateiname.Text)
        ' The fields are joined with ";" in export-list order, which is not table order. After
        ' Entfernen, quelle_insmaltext sits last in the source list, and the later moves keep that
        ' order.
        Assert.Equal("ID;ziel;quelle_insmaltext", Globals.ThisAddIn.Application.ActiveDocument.Variables("Exportfelder").Value)
    End Sub

    ' Runs Aktion, which shows a message box titled Programmname; returns the message
    Private Shared Function MeldungVon(ByVal Aktion As Action) As String
        ' Text is filled only inside the callback, which also checks that the message box title
        ' equals ExportTool.Programmname; if the callback never runs, Nothing is returned.
        Dim Text As String = Nothing
        MitDialog(Aktion, Sub(m)
                              Assert.Equal(ExportTool.Programmname, m.Text)
                              Text = Meldung(m)
                          End Sub)
        Return Text
    End Function

    ' J1 rules: OK refuses an empty list, a missing qualifier or separator, a separator holding
    ' the qualifier and a missing _insmaltext field (except for TMX), each with its message
    <Fact>
    Public Sub J1_OkPrueftSeineRegeln()
        Starten()
        ' The table has two columns, only one of them with the _insmaltext suffix; removing that
        ' one later triggers the Quelltext rule.
        Dim Datei = Datenbank("CREATE TABLE T (a TEXT, b_insmaltext TEXT)")
        MitDatenbank("Button_ExportOptionen", Datei, Sub(f)
                                                          Dim d = CType(f, ExportTool.ExportOptionsForm)
                                                          Dim OK As Action = Sub() d.CommandButton_OK.PerformClick()
                                                          ' The first OK comes while the export list is still
                                                          ' empty.
                                                          Assert.Contains("keine auszugebenden Werte", MeldungVon(OK))
                                                          d.MultiPage1.SelectedTab = d.Page_Page1
                                                          d.CommandButton_AddAll.PerformClick()
                                                          ' After AddAll, row 1 of the export list is
                                                          ' b_insmaltext, so removing it leaves only a.
                                                          d.ListView_ListeExport.Items(1).Selected = True
                                                          d.CommandButton_Entfernen.PerformClick()
                                                          d.MultiPage1.SelectedTab = d.Page_Page2
                                                          ' The rules are met one at a time, so each fix lets
                                                          ' the next message come up.
                                                          d.TextBox_ContentDelimiter.Text = ""
                                                          Assert.Contains("Feldbegrenzer", MeldungVon(OK))
                                                          d.TextBox_ContentDelimiter.Text = """"
                                                          d.TextBox_FieldSeparator.Text = ""
                                                          Assert.Contains("Feldtrennzeichen ist nicht", MeldungVon(OK))
                                                          ' The separator ;" contains the qualifier ", which
                                                          ' triggers the rule that the two must differ.
                                                          d.TextBox_FieldSeparator.Text = ";"""
                                                          Assert.Contains("verschieden", MeldungVon(OK))
                                                          d.TextBox_FieldSeparator.Text = ";"
                                                          ' With both characters valid, only the missing
                                                          ' _insmaltext field is left to report.
                                                          Assert.Contains("Quelltext", MeldungVon(OK))
                                                          ' TMX is exempt from the _insmaltext rule, so this
                                                          ' OK closes the dialog without a message.
                                                          d.ComboBox_Typ.Text = "TMX"
                                                          OK()
                                                          Assert.False(d.Visible)
                                                      End Sub)
        Assert.Equal("TMX", ExportTool.Quellsystem.ComboBox_Export.Text)
        ' One field, a, is exported.
        Assert.Equal("1", ExportTool.Quellsystem.ExportFelder)
    End Sub

    ' J1 .opt file: "Optionen sichern" writes Key TAB Value lines, "Optionen laden" reads them
    ' back, and DatenbankExportieren loads the file of the chosen database (or reports it missing)
    <Fact>
    Public Sub J1_OptionenSichernLadenUndDatenbankExportieren()
        Starten()
        Dim Datei = Datenbank("CREATE TABLE T (a TEXT, b_insmaltext TEXT)")
        MitDatenbank("Button_ExportOptionen", Datei, Sub(f)
                                                          Dim d = CType(f, ExportTool.ExportOptionsForm)
                                                          d.MultiPage1.SelectedTab = d.Page_Page1
                                                          d.ListView_Liste.Items(1).Selected = True
                                                          d.CommandButton_Add.PerformClick()
                                                          d.MultiPage1.SelectedTab = d.Page_Page2
                                                          d.TextBox_FieldSeparator.Text = "|"
                                                          ' The condition spans two lines and is saved as
                                                          ' "a<vbNewLine>b", keeping each option on a single
                                                          ' Key TAB Value line.
                                                          d.TextBox_ConditionForTakingOverDataset.Text = "a" & vbNewLine & "b"
                                                          ' OptionenSichern asks a yes/no question first; Ja
                                                          ' answers Yes so the file is written.
                                                          MitDialog(Sub() d.CommandButton_OptionenSichern.PerformClick(), AddressOf Ja)
                                                          ' The .opt file is written to DateienPfad and named
                                                          ' after the database file without its extension.
                                                          Dim Opt = IO.Path.Combine(ExportTool.DateienPfad, IO.Path.GetFileNameWithoutExtension(Datei) & ".opt")
                                                          Dim Zeilen = IO.File.ReadAllLines(Opt, Text.Encoding.Default)
                                                          Assert.Contains("Spaltentrennzeichen" & vbTab & "|", Zeilen)
                                                          Assert.Contains("Bedingung" & vbTab & "a<vbNewLine>b", Zeilen)
                                                          ' The Exportfelder line holds the field name
                                                          ' followed by its type entry as further
                                                          ' tab-separated columns.
                                                          Assert.Contains("Exportfelder" & vbTab & "b_insmaltext" & vbTab & "String1", Zeilen)

                                                          ' The values are changed so that OptionenLaden
                                                          ' visibly puts the saved ones back.
                                                          d.TextBox_FieldSeparator.Text = ","
                                                          d.TextBox_ConditionForTakingOverDataset.Text = ""
                                                          d.CommandButton_OptionenLaden.PerformClick()
                                                          Assert.Equal("|", d.TextBox_FieldSeparator.Text)
                                                          Assert.Equal("a" & vbNewLine & "b", d.TextBox_ConditionForTakingOverDataset.Text)
                                                          ' Single also fails if loading had added the field
                                                          ' twice.
                                                          Assert.Equal("b_insmaltext", d.ListView_ListeExport.Items.Cast(Of ListViewItem).Single().Text)

                                                          ' DatenbankExportieren looks for the full database
                                                          ' file name plus ".CSV.opt", which is not the name
                                                          ' saved above, so at first it reports the file as
                                                          ' missing.
                                                          Dim DbOpt = IO.Path.Combine(ExportTool.DateienPfad, IO.Path.GetFileName(Datei) & ".CSV.opt")
                                                          Assert.Contains("existiert nicht", MeldungVon(AddressOf d.DatenbankExportieren))
                                                          ' A copy under the expected name lets the second
                                                          ' call find the options.
                                                          IO.File.Copy(Opt, DbOpt)
                                                          d.TextBox_FieldSeparator.Text = ","
                                                          ' Called directly, it loads the separator back to
                                                          ' "|" and puts the database path into
                                                          ' TextBox_Dateiname.
                                                          d.DatenbankExportieren()
                                                          Assert.Equal("|", d.TextBox_FieldSeparator.Text)
                                                          Assert.Equal(Datei, d.TextBox_Dateiname.Text)
                                                      End Sub)
    End Sub

    ' J2: the simple export options open and Cancel closes them with Cancel
    <Fact>
    Public Sub J2_ExportOptionenEinfach_AbbrechenSchliesst()
        Starten()
        ' Controls.Find with True searches all nested containers, and (0) takes the first Cancel
        ' button it finds.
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
                                                            ' The CSV preset sets the qualifier to a single
                                                            ' quote; the separator typed next replaces the
                                                            ' preset one.
                                                            d.ComboBox_VordefinierteFormate.SelectedItem = "CSV"
                                                            Assert.Equal("'", d.TextBox_ContentDelimiter.Text)
                                                            d.TextBox_FieldSeparator.Text = "|"
                                                            d.CommandButton_Weiter.PerformClick()
                                                        End Sub), CsvImport2.CsvImportForm)
        ' GetInstance returns the very form the ribbon opened, so FieldSeparator and
        ' ContentDelimiter can be read after Weiter has closed it.
        Assert.Same(CsvImport2.CsvImportForm.GetInstance(), Dialog)
        Assert.Equal("|", Dialog.FieldSeparator)
        Assert.Equal("'", Dialog.ContentDelimiter)
    End Sub

    ' J4: opens with its .resx layout; mappings saved and loaded, Help, Start closes; Cancel closes
    <Fact>
    Public Sub J4_Importzuordnung_SichernLadenHilfeStartAbbrechen()
        Starten()
        Dim Dialog = CType(Klicken("Button_Importzuordnung", Sub(f)
                                                                 Dim d = CType(f, FieldMapping.ImportMappingForm)
                                                                 Assert.Equal("Importzuordnungen", d.Text)
                                                                 ' The button sits where the form's layout resource
                                                                 ' places it.
                                                                 Assert.Equal(New Point(424, 388), d.CommandButton_ImportvorgangStarten.Location)
                                                                 ' The rule lines are joined by vbLf here but come
                                                                 ' back joined by vbNewLine (CRLF) after saving and
                                                                 ' loading.
                                                                 d.TextBox_Regel.Text = "Sprache = 'de'" & vbLf & "Status = 1"
                                                                 ' The value box lives on the rule tab page.
                                                                 Assert.Same(d.TabPage_Rule, d.TextBox_Wert.Parent)
                                                                 d.TextBox_Standardwert.Text = "unbekannt"
                                                                 d.TextBox_Wert.Text = "Deutsch"
                                                                 ' The three fields are saved, then cleared so that
                                                                 ' ZuordnungenLaden visibly restores them.
                                                                 d.CommandButton_ZuordnungenSichern.PerformClick()
                                                                 d.TextBox_Regel.Text = ""
                                                                 d.TextBox_Standardwert.Text = ""
                                                                 d.TextBox_Wert.Text = ""
                                                                 d.CommandButton_ZuordnungenLaden.PerformClick()
                                                                 Assert.Equal("Sprache = 'de'" & vbNewLine & "Status = 1", d.TextBox_Regel.Text)
                                                                 Assert.Equal("unbekannt", d.TextBox_Standardwert.Text)
                                                                 Assert.Equal("Deutsch", d.TextBox_Wert.Text)
                                                                 Assert.EndsWith("Thema: Zuordnungseinstellungen", Meldung(MitDialog(Sub() d.CommandButton_Help.PerformClick())))
                                                                 ' ImportvorgangStarten closes the dialog, just as
                                                                 ' Cancel does on the second opening below.
                                                                 d.CommandButton_ImportvorgangStarten.PerformClick()
                                                                 Assert.False(d.Visible)
                                                             End Sub), FieldMapping.ImportMappingForm)
        Assert.IsType(Of FieldMapping.ImportMappingForm)(Dialog)
        ' A second click opens the dialog again to cover the Cancel path.
        Klicken("Button_Importzuordnung", Sub(f)
                                              CType(f, FieldMapping.ImportMappingForm).CommandButton_Cancel.PerformClick()
                                              Assert.False(f.Visible)
                                          End Sub)
    End Sub

    ' J5: pairs are added, updated and removed; OK sets the flags
    <Fact>
    Public Sub J5_Klammerpaare_HinzufuegenAendernEntfernen()
        Starten()
        Dim Dialog = CType(Klicken("Button_Klammerpaare", Sub(f)
                                                              Dim d = CType(f, App.BracketConverter.BracketSettingsForm)
                                                              ' The first pair added is "[" with "]".
                                                              d.TextBox_NeueKlammer1.Text = "[" : d.TextBox_NeueKlammer2.Text = "]"
                                                              d.CommandButton_AddBrackets.PerformClick()
                                                              ' Changing only the closing bracket and adding again
                                                              ' updates the "[" row, which ends up as "[" with "}"
                                                              ' instead of a second "[" row.
                                                              d.TextBox_NeueKlammer2.Text = "}"
                                                              d.CommandButton_AddBrackets.PerformClick()
                                                              ' "<" with an empty closing part is still added, as
                                                              ' row 1, and its second column also shows "<".
                                                              d.TextBox_NeueKlammer1.Text = "<" : d.TextBox_NeueKlammer2.Text = ""
                                                              d.CommandButton_AddBrackets.PerformClick()
                                                              Assert.Equal("<", d.ListView_Klammern.Items(1).SubItems(1).Text)
                                                              d.CommandButton_KlammernEntfernen.PerformClick()
                                                              ' After the removal only the "[" row is left, so the
                                                              ' "<" row is the one taken out.
                                                              Assert.Equal(1, d.ListView_Klammern.Items.Count)
                                                              Assert.Equal("[", d.ListView_Klammern.Items(0).Text)
                                                              Assert.Equal("}", d.ListView_Klammern.Items(0).SubItems(1).Text)
                                                              d.CommandButton_OK.PerformClick()
                                                          End Sub), App.BracketConverter.BracketSettingsForm)
        ' The flag is read from the form after OK has closed it.
        Assert.True(Dialog.DoNotTranslateUpTo)
    End Sub

    ' J6: the current time is pre-filled, the typed date comes back
    <Fact>
    Public Sub J6_DatumZeit_GibtEingegebenesDatumZurueck()
        Starten()
        Dim Dialog = CType(Klicken("Button_DatumZeit", Sub(f)
                                                           Dim d = CType(f, DateTimeInput.DateTimeInputForm)
                                                           ' The year box is prefilled from the current time.
                                                           Assert.Equal(CStr(Now.Year), d.TextBox_Year.Text)
                                                           d.TextBox_Day.Text = "24" : d.TextBox_Month.Text = "12" : d.TextBox_Year.Text = "2026"
                                                           d.TextBox_Hour.Text = "18" : d.TextBox_Minute.Text = "30" : d.TextBox_Second.Text = "15"
                                                           d.CommandButton_OK.PerformClick()
                                                       End Sub), DateTimeInput.DateTimeInputForm)
        Assert.Equal(DialogResult.OK, Dialog.DialogResult)
        ' VB date literals are written month first, so this literal equals the day, month and time
        ' typed above, with hour 18 shown as 6 PM.
        Assert.Equal(#12/24/2026 6:30:15 PM#, Dialog.SelectedDate)
        ' And on two Booleans requires both to be True.
        Assert.True(Dialog.HasDate And Dialog.HasTime)
    End Sub

    ' J6 rule: a wrong field (day 32, 31 February, year -1500) keeps the screen open, seen once the
    ' dialog's loop has run again; Clear then gives OK with an empty result
    <Fact>
    Public Sub J6_FalschesFeldBleibtOffenUndClearLeert()
        Starten()
        Dim Dialog As DateTimeInput.DateTimeInputForm = Nothing
        Dim Offen As Boolean
        ' The ribbon click below does not return until the dialog closes. This WinForms timer,
        ' ticking every 50 ms on the UI thread's message loop, therefore drives the dialog while
        ' it is open.
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick, Sub()
                                 ' The first tick that finds the dialog submits three wrong inputs
                                 ' with OK: day 32, then 31 February, then year -1500.
                                 If Dialog Is Nothing Then
                                     Dialog = Application.OpenForms.OfType(Of DateTimeInput.DateTimeInputForm)().FirstOrDefault()
                                     ' If the dialog is not open yet, the next tick tries again.
                                     If Dialog Is Nothing Then Return
                                     Dialog.TextBox_Day.Text = "32"
                                     Dialog.CommandButton_OK.PerformClick()
                                     Dialog.TextBox_Day.Text = "31" : Dialog.TextBox_Month.Text = "2"
                                     Dialog.CommandButton_OK.PerformClick()
                                     Dialog.TextBox_Day.Text = "1" : Dialog.TextBox_Year.Text = "-1500"
                                     Dialog.CommandButton_OK.PerformClick()
                                 Else
                                     ' The timer is stopped first so that no tick runs again while
                                     ' Clear closes the dialog.
                                     Uhr.Stop()
                                     ' By this later tick the loop has run since the OK clicks, so
                                     ' Visible shows whether any of them closed the dialog.
                                     Offen = Dialog.Visible
                                     Dialog.CommandButton_Clear.PerformClick()
                                 End If
                             End Sub
        Uhr.Start()
        CType(Globals.Ribbons.QuerierRibbon.Controls.Find("Button_DatumZeit", True)(0), Button).PerformClick()
        ' The timer is stopped again so that it cannot tick on after the test.
        Uhr.Stop()
        Assert.True(Offen)
        Assert.Equal(DialogResult.OK, Dialog.DialogResult)
        ' Clear returns OK with no date and no time at all.
        Assert.True(Dialog.IsEmpty)
        Assert.False(Dialog.HasDate Or Dialog.HasTime)
    End Sub

    ' J31: the tables of the chosen database are listed; Weiter needs a selected table
    <Fact>
    Public Sub J31_Tabellenauswahl_ListetTabellen()
        Starten()
        ' Segmente is created before Kunden, yet the list is expected in name order, with Kunden
        ' first.
        Dim Datei = Datenbank("CREATE TABLE Segmente (a TEXT)", "CREATE TABLE Kunden (b TEXT)")
        MitDatenbank("Button_Tabellenauswahl", Datei, Sub(f)
                                                           Dim d = CType(f, TableWizard.TableSelectionForm)
                                                           Assert.Equal({"Kunden", "Segmente"}, d.ListBox_Tabellen.Items.Cast(Of String)())
                                                           ' The dialog's title is the database path.
                                                           Assert.Equal(Datei, d.Text)
                                                           ' Weiter with no table selected leaves the dialog
                                                           ' open.
                                                           d.CommandButton_Weiter.PerformClick()
                                                           Assert.True(d.Visible)
                                                           ' Index 1 is Segmente, and with it selected Weiter
                                                           ' closes the dialog.
                                                           d.ListBox_Tabellen.SelectedIndex = 1
                                                           d.CommandButton_Weiter.PerformClick()
                                                           Assert.False(d.Visible)
                                                       End Sub)
    End Sub

End Class
