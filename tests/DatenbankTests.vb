''' Database and connection screens (J25-J30), opened from the ribbon against the local PostgreSQL
''' server and SQLite files.
Public Class DatenbankTests

    ' Clicks OK in a message box
    Private Shared Sub Ok(ByVal f As Form)
        ' The form's non-public OkClick handler is looked up by name on its runtime type and
        ' invoked with the form as sender, so its own OK logic runs; for a form without such a
        ' method GetMethod returns Nothing and Invoke fails.
        f.GetType().GetMethod("OkClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub

    Private Shared Function Eintraege(ByVal Liste As ListBox) As String()
        ' Items are compared through ToString, so assertions see the names as the list displays
        ' them.
        Return Liste.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    ' J25: the user types the server's login; each field queries the server at once, the boxes of
    ' the refused tries are closed
    Private Shared Sub Anmelden(ByVal d As DatabaseSettings.SettingsForm)
        ' Each box that appears while the four fields are set is closed at once, whatever its
        ' number, so no refused try halts the typing; the later assertions rely on the complete
        ' login working.
        Nacheinander(Sub()
                         d.TextBox_Server.Text = "127.0.0.1"
                         d.TextBox_Port.Text = "5432"
                         d.TextBox_UserID.Text = "postgres"
                         d.TextBox_Password.Text = "postgres"
                     End Sub, Sub(m, i) m.Close())
    End Sub

    ' J25: "List..." lists the server's databases; selecting one stores it; Help; OK saves the
    ' encodings, Cancel on the next opening keeps them
    <Fact>
    Public Sub J25_Repository_ListetUndWaehlt()
        Starten()
        Klicken("Button_RepositoryEinstellungen", Sub(f)
                                                      Dim d = CType(f, DatabaseSettings.SettingsForm)
                                                      Anmelden(d)
                                                      ' List... runs only after the login above; postgres
                                                      ' must be among the names the server returns.
                                                      d.CommandButton_GetDBprofiles.PerformClick()
                                                      Assert.Contains("postgres", Eintraege(d.ListBox_DBprofiles))
                                                      d.ListBox_DBprofiles.SelectedIndex = Array.IndexOf(Eintraege(d.ListBox_DBprofiles), "postgres")
                                                      ' Selecting a row writes its index to
                                                      ' ServerDataLast, which is read back as an integer
                                                      ' and must equal the list's selected index.
                                                      Assert.Equal(d.ListBox_DBprofiles.SelectedIndex, CInt(Globals.ThisAddIn.Application.Item("ServerDataLast")))
                                                      ' Encoding index 1 is the choice expected to be
                                                      ' saved as UNICODE once OK is clicked.
                                                      d.ComboBox_EncodingMethod.SelectedIndex = 1
                                                      ' The help message must end in Thema: followed by
                                                      ' the numeric value of the help index enum, not its
                                                      ' name.
                                                      Assert.EndsWith("Thema: " & CInt(DatabaseSettings.rdbC1_V3Help.HelpIndex_WindowConnectionStringToADatabase), Meldung(MitDialog(Sub() d.CommandButton_Help.PerformClick())))
                                                      d.CommandButton_OK.PerformClick()
                                                  End Sub)
        Assert.Equal("UNICODE", Globals.ThisAddIn.Application.Item("StringEncoding"))
        ' Reopening and cancelling must leave the StringEncoding saved by OK unchanged.
        Klicken("Button_RepositoryEinstellungen", Sub(f) CType(f, DatabaseSettings.SettingsForm).CommandButton_Cancel.PerformClick())
        Assert.Equal("UNICODE", Globals.ThisAddIn.Application.Item("StringEncoding"))
    End Sub

    ' J25: a refused login shows the driver's error, lists nothing and keeps the stored password
    <Fact>
    Public Sub J25_Repository_FalschesPasswort()
        Starten()
        Klicken("Button_RepositoryEinstellungen", Sub(f)
                                                      Dim d = CType(f, DatabaseSettings.SettingsForm)
                                                      Anmelden(d)
                                                      ' Typing a wrong password queries the server at
                                                      ' once; 28P01 is PostgreSQL's SQLSTATE for a failed
                                                      ' password check, and the driver's message shown
                                                      ' must carry it.
                                                      MitDialog(Sub() d.TextBox_Password.Text = "falsch", Sub(m) Assert.Contains("28P01", Meldung(m)))
                                                      Assert.Empty(d.ListBox_DBprofiles.Items)
                                                  End Sub)
        ' The stored Password is still the one typed by Anmelden, so a refused login is not
        ' written to the store.
        Assert.Equal("postgres", Globals.ThisAddIn.Application.Item("Password"))
    End Sub

    ' J25: a saved list of several databases reloads with every name intact
    <Fact>
    Public Sub J25_Repository_GespeicherteListe()
        Starten()
        ' The saved list joins names with ChrW(29), the ASCII group separator; the names contain
        ' underscores, and all three must come back whole and in order.
        Globals.ThisAddIn.Application.Item("ServerDataList") = "postgres" & ChrW(29) & "vf_alpha" & ChrW(29) & "vf_beta"
        Klicken("Button_RepositoryEinstellungen", Sub(f) Assert.Equal({"postgres", "vf_alpha", "vf_beta"}, Eintraege(CType(f, DatabaseSettings.SettingsForm).ListBox_DBprofiles)))
    End Sub

    ' Runs Ausloesen; each screen it shows in turn goes to Antwort (with its number, from 0), which
    ' answers or closes it. Returns those screens.
    Private Shared Function Nacheinander(ByVal Ausloesen As Action, ByVal Antwort As Action(Of Form, Integer)) As List(Of Form)
        ' Fenster collects the new screens in order of appearance; Gesehen also holds the forms
        ' open beforehand, so those are never passed to Antwort.
        Dim Fenster As New List(Of Form)
        Dim Gesehen As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick, Sub()
                                 ' Each tick takes at most one new visible form; a form that
                                 ' Antwort leaves open stays in Gesehen and is not reported twice.
                                 Dim Neu As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not Gesehen.Contains(f) AndAlso f.Visible)
                                 If Neu Is Nothing Then Return
                                 Gesehen.Add(Neu)
                                 Fenster.Add(Neu)
                                 ' The number is the form's position in Fenster, so the first
                                 ' screen gets 0 and the second 1.
                                 Antwort(Neu, Fenster.Count - 1)
                             End Sub
        Uhr.Start()
        Ausloesen()
        ' A screen that appears after Ausloesen returns is not seen; ticks only run while
        ' Ausloesen pumps messages, as in a modal loop.
        Uhr.Stop()
        Return Fenster
    End Function

    ' J25: deleting the last used repository asks twice; OK on the first removes it and clears the index
    <Fact>
    Public Sub J25_Repository_LoeschenFragtZweimal()
        Starten()
        Klicken("Button_RepositoryEinstellungen", Sub(f)
                                                      Dim d = CType(f, DatabaseSettings.SettingsForm)
                                                      Anmelden(d)
                                                      d.ListBox_DBprofiles.SelectedIndex = Array.IndexOf(Eintraege(d.ListBox_DBprofiles), "postgres")
                                                      ' The first question is confirmed through Ok and the
                                                      ' second closed; each screen's text is then read
                                                      ' through Meldung.
                                                      Dim Texte = Nacheinander(Sub() d.CommandButton_EditUserData.PerformClick(), Sub(m, i) If i = 0 Then Ok(m) Else m.Close()).Select(AddressOf Meldung).ToList()
                                                      Assert.Equal(2, Texte.Count)
                                                      Assert.Equal(My.Resources.ResourceManager.GetString("cdMsg_Delete_Previously"), Texte(0))
                                                      ' The second text quotes the button name "Delete..."
                                                      ' and must contain no % sign, so no placeholder is
                                                      ' left in it.
                                                      Assert.Contains("""Delete...""", Texte(1))
                                                      Assert.DoesNotContain("%", Texte(1))
                                                      Assert.DoesNotContain("postgres", Eintraege(d.ListBox_DBprofiles))
                                                      ' Removing the entry that was last used resets
                                                      ' ServerDataLast to -1.
                                                      Assert.Equal(-1, CInt(Globals.ThisAddIn.Application.Item("ServerDataLast")))
                                                  End Sub)
    End Sub

    ' J26: OK saves the values (password encoded); reopening shows them
    <Fact>
    Public Sub J26_Serververbindung_SpeichertUndZeigt()
        Starten()
        Klicken("Button_Serververbindung", Sub(f)
                                               Dim d = CType(f, App.Connection.ConnectionDialog)
                                               d.TextBox_Server.Text = "127.0.0.1"
                                               d.TextBox_Port.Text = "5432"
                                               d.TextBox_UserID.Text = "postgres"
                                               d.TextBox_Password.Text = "postgres"
                                               d.TextBox_Database.Text = "postgres"
                                               d.CommandButton_OK.PerformClick()
                                           End Sub)
        ' The password is saved in the app config under the server connection's section, and the
        ' stored value must differ from the plain postgres.
        Assert.NotEqual("postgres", App.Connection.AppConfig.ReadAppConfig(App.Connection.ServerConnection.Section, "Password", ""))
        Klicken("Button_Serververbindung", Sub(f)
                                               Dim d = CType(f, App.Connection.ConnectionDialog)
                                               ' Reopening reads the saved values back; the
                                               ' password box shows the decoded postgres.
                                               Assert.Equal("5432", d.TextBox_Port.Text)
                                               Assert.Equal("postgres", d.TextBox_Password.Text)
                                           End Sub)
    End Sub

    ' J27: Enter saves the fields under the server's key, the password protected; an empty field
    ' deletes its value
    <Fact>
    Public Sub J27_Anmeldung_SpeichertUndLoescht()
        Starten()
        Klicken("Button_Anmeldung", Sub(f)
                                        Dim d = CType(f, LoginForms.LoginForm)
                                        d.TextBox_Server.Text = "127.0.0.1"
                                        d.TextBox_UserID.Text = "postgres"
                                        d.TextBox_Port.Text = "5432"
                                        d.TextBox_Password.Text = "postgres"
                                        d.CommandButton_OK.PerformClick()
                                    End Sub)
        Assert.Equal("5432", GetSetting(My.Settings.defaultProgID, "127.0.0.1", "Port", ""))
        ' The default here is postgres, so a missing Password key would also fail: the key must
        ' exist and its value must not contain the plain text.
        Assert.DoesNotContain("postgres", GetSetting(My.Settings.defaultProgID, "127.0.0.1", "Password", "postgres"))
        Klicken("Button_Anmeldung", Sub(f)
                                        Dim d = CType(f, LoginForms.LoginForm)
                                        Assert.Equal("postgres", d.TextBox_UserID.Text)
                                        Assert.Equal("postgres", d.TextBox_Password.Text)
                                        ' Clearing the port and confirming must delete the Port
                                        ' key, so GetSetting returns the default fehlt; UserID,
                                        ' left filled, stays postgres.
                                        d.TextBox_Port.Text = ""
                                        d.CommandButton_OK.PerformClick()
                                    End Sub)
        Assert.Equal("fehlt", GetSetting(My.Settings.defaultProgID, "127.0.0.1", "Port", "fehlt"))
        Assert.Equal("postgres", GetSetting(My.Settings.defaultProgID, "127.0.0.1", "UserID", ""))
    End Sub

    ' J28: OK hands over the codes of the choice; Help opens its topic
    <Fact>
    Public Sub J28_Datenbanktyp_OkUndHilfe()
        Starten()
        ' Klicken returns the dialog, whose result properties are read after it has closed.
        Dim Dialog = CType(Klicken("Button_Datenbanktyp", Sub(f)
                                                              Dim d = CType(f, App.DatabaseSetup.DatabaseTypeDialog)
                                                              Assert.EndsWith("Thema: DatabaseType", Meldung(MitDialog(Sub() d.CommandButton_Help.PerformClick())))
                                                              d.OptionButton_PostGreSQLODBC.Checked = True
                                                              d.CheckBox_EnableInverseFeatures.Checked = True
                                                              d.CommandButton_OK.PerformClick()
                                                          End Sub), App.DatabaseSetup.DatabaseTypeDialog)
        ' The PostgreSQL ODBC option gives kind 5, UseAccess 0 and, with the inverse features box
        ' ticked, 1.
        Assert.Equal("5", Dialog.DatabaseKind)
        Assert.Equal("0", Dialog.UseAccess)
        Assert.Equal("1", Dialog.InverseFeaturesEnabled)
        Assert.False(Dialog.DatabaseTypeChanged)
    End Sub

    ' J28: with bit 1 of the stored type set, choosing MySQL marks the type as changed; Cancel returns Cancel
    <Fact>
    Public Sub J28_Datenbanktyp_GespeicherterTypUndAbbrechen()
        Starten()
        ' The options file path is shared state, so it is swapped for a temp file and restored in
        ' Finally for the other tests.
        Dim Vorher As String = ReportSettings.ExportOptions2.Datei
        ReportSettings.ExportOptions2.Datei = IO.Path.GetTempFileName()
        ' DatabaseType=3 is binary 11, so bit 1 (value 2) is set.
        IO.File.WriteAllText(ReportSettings.ExportOptions2.Datei, "[GlobalOptions]" & vbCrLf & "DatabaseType=3" & vbCrLf)
        Try
            Dim Dialog = CType(Klicken("Button_Datenbanktyp", Sub(f)
                                                                  CType(f, App.DatabaseSetup.DatabaseTypeDialog).OptionButton_MySQL.Checked = True
                                                                  CType(f, App.DatabaseSetup.DatabaseTypeDialog).CommandButton_OK.PerformClick()
                                                              End Sub), App.DatabaseSetup.DatabaseTypeDialog)
            Assert.True(Dialog.DatabaseTypeChanged)
            ' MySQL is handed over as kind 2.
            Assert.Equal("2", Dialog.DatabaseKind)
            Dialog = CType(Klicken("Button_Datenbanktyp", Sub(f) CType(f, App.DatabaseSetup.DatabaseTypeDialog).CommandButton_Cancel.PerformClick()), App.DatabaseSetup.DatabaseTypeDialog)
            Assert.Equal(DialogResult.Cancel, Dialog.DialogResult)
            ' After Cancel no kind is handed over.
            Assert.Null(Dialog.DatabaseKind)
        Finally
            ReportSettings.ExportOptions2.Datei = Vorher
        End Try
    End Sub

    ' J29: choosing an option stores its type; reopening shows it
    <Fact>
    Public Sub J29_Verbindungstyp_GespeichertUndGezeigt()
        Starten()
        ' PerformClick on an option stores the type at once, with no OK; MySQL is saved as 6 and
        ' Local below as 1.
        Klicken("Button_Verbindungstyp", Sub(f) CType(f, ConnectionDialogs.ConnectionTypeForm).OptionButton_MySQL.PerformClick())
        Assert.Equal(6, ConnectionDialogs.ConnectionTypeStore.SavedConnectionType())
        Klicken("Button_Verbindungstyp", Sub(f)
                                             Dim d = CType(f, ConnectionDialogs.ConnectionTypeForm)
                                             Assert.True(d.OptionButton_MySQL.Checked)
                                             d.OptionButton_Local.PerformClick()
                                         End Sub)
        Assert.Equal(1, ConnectionDialogs.ConnectionTypeStore.SavedConnectionType())
    End Sub

    ' Answers the file dialog that Ausloesen opens with Datei
    Private Shared Sub Ausfuehren(ByVal Datei As String, ByVal Befehl As String)
        ' Runs the command text Befehl on the SQLite file Datei; System.Data.SQLite creates a
        ' missing file on Open, and ExecuteNonQuery runs each statement of a text separated by
        ' semicolons, which the calls below rely on.
        Using Verbindung As New Data.SQLite.SQLiteConnection("Data Source=" & Datei)
            Verbindung.Open()
            Using c As New Data.SQLite.SQLiteCommand(Befehl, Verbindung)
                c.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' J30: "Neue Datenbank" creates the file named and shows it; "Statistik erstellen" counts its
    ' records, and without a database asks for one first
    <Fact>
    Public Sub J30_Datenbankwerkzeug_NeuUndStatistik()
        Starten()
        ' An empty dbName means no database is chosen, so the first statistics click is expected
        ' to ask for one with a message mentioning Datenbank.
        TableWizard.ExportSettings.dbName = ""
        Dim Datei As String = IO.Path.Combine(IO.Path.GetTempPath(), "Werkzeug" & Guid.NewGuid().ToString("N") & ".db")
        Klicken("Button_Datenbankwerkzeug", Sub(f)
                                                Dim d = CType(f, DatabaseTool.DatabaseDialog)
                                                MitDialog(Sub() d.CommandButton_CreateStatistics.PerformClick(), Sub(m) Assert.Contains("Datenbank", Meldung(m)))
                                                ' DateiWaehlen is given the new file's path while
                                                ' the button is clicked; the text box must then hold
                                                ' that full path.
                                                DateiWaehlen(Sub() d.CommandButton_Neu.PerformClick(), Datei)
                                                Assert.True(IO.File.Exists(Datei))
                                                Assert.Equal(Datei, d.TextBox_Dateiname.Text)
                                                ' Three rows go into Termini, so the statistics must
                                                ' report Gesamt: 3 Datensätze.
                                                Ausfuehren(Datei, "CREATE TABLE Termini (Wort TEXT); INSERT INTO Termini VALUES ('Haus'), ('Baum'), ('Auto')")
                                                MitDialog(Sub() d.CommandButton_CreateStatistics.PerformClick(), Sub(m) Assert.Contains("Gesamt: 3 Datensätze", Meldung(m)))
                                            End Sub)
        ' The last statistics stay available per table name after the dialog has closed.
        Assert.Equal(3, DatabaseTool.PubVars.Zustand.LetzteStatistik.Datensaetze("Termini"))
    End Sub

    ' J30: "..." selects a database; its data, the import and export screens, Help and Esc
    <Fact>
    Public Sub J30_Datenbankwerkzeug_AuswahlDatenImportExport()
        Starten()
        Dim Datei As String = IO.Path.Combine(IO.Path.GetTempPath(), "Werkzeug" & Guid.NewGuid().ToString("N") & ".db")
        ' The file and its single row are made before the dialog opens; SQLite creates the file on
        ' Open.
        Ausfuehren(Datei, "CREATE TABLE Kunden (Name TEXT); INSERT INTO Kunden VALUES ('Muster')")
        Klicken("Button_Datenbankwerkzeug", Sub(f)
                                                Dim d = CType(f, DatabaseTool.DatabaseDialog)
                                                DateiWaehlen(Sub() d.CommandButton_SelectDatabase.PerformClick(), Datei)
                                                ' The short box shows only the file name, not the
                                                ' path.
                                                Assert.Equal(IO.Path.GetFileName(Datei), d.TextBox_DateinameKurz.Text)
                                                MitDialog(Sub() d.CommandButton_View.PerformClick(),
                                                          Sub(v)
                                                              ' Single throws unless the viewer holds exactly one
                                                              ' TabControl and its first page exactly one grid,
                                                              ' whose DataTable's first row must name Muster.
                                                              Dim Raster = v.Controls.OfType(Of TabControl)().Single().TabPages(0).Controls.OfType(Of DataGridView)().Single()
                                                              Assert.Equal("Muster", CType(Raster.DataSource, DataTable).Rows(0)("Name"))
                                                          End Sub)
                                                ' MitDialog hands back the export form, whose file
                                                ' box must already hold the chosen database's path.
                                                Dim Export = CType(MitDialog(Sub() d.CommandButton_Exportieren.PerformClick()), ExportTool.ExportOptionsForm)
                                                Assert.Equal(Datei, Export.TextBox_Dateiname.Text)
                                                ' Import must show two screens in turn, each closed
                                                ' as it appears: first the CSV import, then the
                                                ' field mapping.
                                                Dim Import = Nacheinander(Sub() d.CommandButton_Importieren.PerformClick(), Sub(i, n) i.Close())
                                                Assert.IsType(Of CsvImport2.CsvImportForm)(Import(0))
                                                Assert.IsType(Of FieldMapping.ImportMappingForm)(Import(1))
                                                ' After those screens close, the tool dialog must be
                                                ' enabled again.
                                                Assert.True(d.Enabled)
                                                Assert.Contains("Dateien.html" & vbCrLf, Meldung(MitDialog(Sub() d.CommandButton_Help.PerformClick())))
                                                ' OnKeyDown is protected, so Escape is delivered by
                                                ' reflection; it must set the shared
                                                ' AbbruchAngefordert flag.
                                                d.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d, {New KeyEventArgs(Keys.Escape)})
                                                Assert.True(DatabaseTool.SearchTools.AbbruchAngefordert)
                                            End Sub)
    End Sub

End Class
