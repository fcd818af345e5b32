Imports System.Data.SQLite

''' <summary>
''' Each test calls Starten, then opens a management dialog through Klicken, whose handler receives
''' that form. Any dialog the form raises is caught by MitDialog and either answered or returned.
''' </summary>
Public Class VerwaltungTests

    ' A phonebook of the RAS stand-in with these entries
    Private Shared Sub Telefonbuch(ByVal ParamArray Eintraege() As String)
        ' A new GUID-named file on each call keeps tests apart. A second call inside a test points
        ' the dialer at a different phonebook while its dialog is already open.
        CtlAutoDial.CtlAutoDial.Telefonbuch = IO.Path.Combine(IO.Path.GetTempPath(), "rasphone" & Guid.NewGuid().ToString("N") & ".pbk")
        ' Each entry becomes a bracketed section line plus a PhoneNumber line, so "Büro" gives
        ' "[Büro]" and then "PhoneNumber=0305550".
        IO.File.WriteAllLines(CtlAutoDial.CtlAutoDial.Telefonbuch, Eintraege.Select(Function(e) "[" & e & "]" & vbLf & "PhoneNumber=0305550"))
        ' This runs after the path change, so the Verbunden checks start from no connection.
        CtlAutoDial.CtlAutoDial.SubHangUp()
    End Sub

    ' A new program database; Sql fills it
    Private Shared Function Datenbank(ByVal ParamArray Sql() As String) As ProgramDatabase
        ' Assigning CurrentDb makes the forms under test use this file. The INSERTs then run on a
        ' separate connection, so the Clients and Entries tables must exist once ProgramDatabase
        ' is constructed.
        CurrentDb = New ProgramDatabase(IO.Path.Combine(IO.Path.GetTempPath(), "Programmdaten" & Guid.NewGuid().ToString("N") & ".db"))
        Using v As New SQLiteConnection("Data Source=" & CurrentDb.Datei)
            v.Open()
            For Each s In Sql
                Using b As New SQLiteCommand(s, v)
                    b.ExecuteNonQuery()
                End Using
            Next
        End Using
        Return CurrentDb
    End Function

    ' Runs Ausloesen, which asks with InputBox, and answers Antwort
    Private Shared Sub Antworten(ByVal Ausloesen As Action, ByVal Antwort As String)
        ' The handler gets the InputBox form, fills its first TextBox and clicks the button
        ' captioned OK, so the prompt returns Antwort.
        MitDialog(Ausloesen, Sub(f)
                                 f.Controls.OfType(Of TextBox)().First().Text = Antwort
                                 f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                             End Sub)
    End Sub

    ''' <summary>
    ''' This gives the visible names of ListBox_Available in display order, ready to compare with
    ''' string arrays.
    ''' </summary>
    Private Shared Function Namen(ByVal f As App.Editor.ProfileEditorForm) As String()
        Return f.ListBox_Available.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function

    ' J32: entries listed, the chosen one dialled; closing the dialog hangs up
    <Fact>
    Public Sub Waehlverbindung_WaehltUndLegtAuf()
        Starten()
        Telefonbuch("Büro", "Rechenzentrum")
        Klicken("Button_Waehlverbindung", Sub(f)
                                               Dim d = CType(f, RasDialer.RasDialerForm)
                                               ' The list keeps phonebook order, so index 1 is
                                               ' Rechenzentrum.
                                               Assert.Equal(New Object() {"Büro", "Rechenzentrum"}, d.ListBox_AvailableRAS.Items.Cast(Of Object)().ToArray())
                                               d.ListBox_AvailableRAS.SelectedIndex = 1
                                               d.CommandButton_Dial.PerformClick()
                                           End Sub)
        Assert.Equal("Rechenzentrum", CtlAutoDial.CtlAutoDial.Verbunden)
        ' Clicking without a handler lets the dialog close with no choice made, after which
        ' Verbunden must be Nothing.
        Klicken("Button_Waehlverbindung")
        Assert.Null(CtlAutoDial.CtlAutoDial.Verbunden)
    End Sub

    ' J32: an entry gone from the phonebook is not dialled; its error is shown and the dialog stays
    <Fact>
    Public Sub Waehlverbindung_UnbekannterEintrag()
        Starten()
        Telefonbuch("Büro", "Rechenzentrum")
        Klicken("Button_Waehlverbindung", Sub(f)
                                               Dim d = CType(f, RasDialer.RasDialerForm)
                                               ' The list was filled from the old phonebook, so
                                               ' index 1 still shows Rechenzentrum although the new
                                               ' phonebook lacks it.
                                               Telefonbuch("Büro")
                                               d.ListBox_AvailableRAS.SelectedIndex = 1
                                               ' MitDialog returns the message box raised by the
                                               ' click. Its caption and the form still being
                                               ' visible are both checked.
                                               Dim Meldung = MitDialog(Sub() d.CommandButton_Dial.PerformClick())
                                               Assert.Equal("Auto Dial", Meldung.Text)
                                               Assert.True(d.Visible)
                                           End Sub)
        Assert.Null(CtlAutoDial.CtlAutoDial.Verbunden)
    End Sub

    ' J33: clients listed; a chosen one enables OK, Enter confirms and closes
    <Fact>
    Public Sub Standardmandant_WaehlenUndBestaetigen()
        Starten()
        ' This is a real file, so Beta's path passes the existence check and shows in the
        ' ListView's second column.
        Dim Vorhanden As String = IO.Path.GetTempFileName()
        ' Columns are id, name, a flag (1 or 0) and the database path, which is NULL for Alpha.
        Datenbank("INSERT INTO Clients VALUES (1, 'Alpha', 1, NULL)", "INSERT INTO Clients VALUES (2, 'Beta', 0, '" & Vorhanden & "')")
        Dim Dialog As App.ClientSelection.ClientSelectionForm = Nothing
        Klicken("Button_Standardmandant", Sub(f)
                                               Dialog = CType(f, App.ClientSelection.ClientSelectionForm)
                                               Assert.Equal(New Object() {"Alpha", "Beta"}, Dialog.ComboBox_Clients.Items.Cast(Of Object)().ToArray())
                                               Assert.Equal(Vorhanden, Dialog.ListView_Clients.Items(1).SubItems(1).Text)
                                               ' OK stays disabled until a client is picked in the
                                               ' combo box.
                                               Assert.False(Dialog.CommandButton_OK.Enabled)
                                               Dialog.ComboBox_Clients.SelectedIndex = 1
                                               Assert.True(Dialog.CommandButton_OK.Enabled)
                                               ' Enter goes through ProcessKey, which must hide the
                                               ' form. SelectionConfirmed is read after Klicken
                                               ' returns.
                                               Dialog.ProcessKey(New KeyEventArgs(Keys.Enter))
                                               Assert.False(Dialog.Visible)
                                           End Sub)
        Assert.True(Dialog.SelectionConfirmed)
    End Sub

    ' J33: a missing client database is reported and unlinked; an empty link is not checked
    <Fact>
    Public Sub Standardmandant_FehlendeDatei()
        Starten()
        ' Both paths are absent, but the message expected names only b.db. Alpha's flag is NULL,
        ' while Beta's is 0.
        Dim Db = Datenbank("INSERT INTO Clients VALUES (1, 'Alpha', NULL, '/nicht/da/a.db')", "INSERT INTO Clients VALUES (2, 'Beta', 0, '/nicht/da/b.db')")
        Using Dialog As New App.ClientSelection.ClientSelectionForm
            Dim Box = MitDialog(Sub() Dialog.ReloadClients())
            Assert.StartsWith("Data base (/nicht/da/b.db) linked to client Beta does not exist.", Meldung(Box))
            ' Both clients stay listed even though the check failed.
            Assert.Equal(2, Dialog.ComboBox_Clients.Items.Count)
        End Using
        ' This reloads the client table from the store, so the check sees what ReloadClients wrote
        ' rather than what the form shows.
        Db.TabelleLaden(Kennungen.Mandantentabelle)
        Db.ZeileWaehlen(1, Kennungen.Mandantentabelle)
        ' Field 2 of row 1 must now be DBNull, which is the stored trace of the unlink.
        Assert.True(IsDBNull(Db.FeldLesen(2, Kennungen.Mandantentabelle)))
    End Sub

    ' J34: humans listed; create, edit, save as and delete change the store and the list
    <Fact>
    Public Sub Personen_AnlegenAendernLoeschen()
        Starten()
        ' The tool row must never appear, because only Kind 'human' entries are listed.
        Dim Db = Datenbank("INSERT INTO Entries (Kind, Name) VALUES ('human', 'Anna')", "INSERT INTO Entries (Kind, Name) VALUES ('tool', 'Hammer')")
        Klicken("Button_Personen", Sub(f)
                                        Dim d = CType(f, App.Editor.ProfileEditorForm)
                                        Assert.Equal({"Anna"}, Namen(d))
                                        ' Create appends the new name after the existing ones.
                                        Antworten(Sub() d.CommandButton_Create.PerformClick(), "Bert")
                                        Assert.Equal({"Anna", "Bert"}, Namen(d))
                                        d.ListBox_Available.SelectedIndex = 0
                                        ' Edit renames the selected entry in place, keeping its
                                        ' position.
                                        Antworten(Sub() d.CommandButton_Edit.PerformClick(), "Anne")
                                        Assert.Equal({"Anne", "Bert"}, Namen(d))
                                        ' Save As adds a new entry, while the selected Anne stays
                                        ' as it is.
                                        Antworten(Sub() d.CommandButton_SaveAs.PerformClick(), "Carla")
                                        Assert.Equal({"Anne", "Bert", "Carla"}, Namen(d))
                                        d.ListBox_Available.SelectedIndex = 1
                                        ' Delete removes the selected Bert, and no prompt is
                                        ' answered for it.
                                        d.CommandButton_Delete.PerformClick()
                                        Assert.Equal({"Anne", "Carla"}, Namen(d))
                                    End Sub)
        Dim Gespeichert As New List(Of String)
        ' This reads the store directly, so it proves the changes were saved and not only listed.
        Db.ListeFuellen("name", "human", Gespeichert)
        Assert.Equal({"Anne", "Carla"}, Gespeichert)
    End Sub

    ' J34: with humans of the same name, delete and edit act on the selected one (its own id)
    <Fact>
    Public Sub Personen_GleicheNamen()
        Starten()
        ' Three rows share the name Anna, with ids 4, 6 and 8. Columns are EntryID, Kind and Name.
        Dim Db = Datenbank("INSERT INTO Entries VALUES (4, 'human', 'Anna')", "INSERT INTO Entries VALUES (6, 'human', 'Anna')", "INSERT INTO Entries VALUES (8, 'human', 'Anna')")
        Klicken("Button_Personen", Sub(f)
                                        Dim d = CType(f, App.Editor.ProfileEditorForm)
                                        d.ListBox_Available.SelectedIndex = 0
                                        d.CommandButton_Delete.PerformClick()
                                        ' After id 4 is deleted, index 0 is id 6. The edit must
                                        ' rename only that row, so id 8 keeps Anna.
                                        d.ListBox_Available.SelectedIndex = 0
                                        Antworten(Sub() d.CommandButton_Edit.PerformClick(), "Anne")
                                    End Sub)
        Dim Gespeichert As New List(Of String)
        ' The SQL expression joins id and name, so the assertion shows exactly which row was
        ' deleted and which was renamed.
        Db.ListeFuellen("EntryID || ' ' || Name", "human", Gespeichert)
        Assert.Equal({"6 Anne", "8 Anna"}, Gespeichert)
    End Sub

End Class
