''' Test helpers: start the program as Word does, and drive the modal screens its ribbon opens.
Public Module Oberflaeche

    ' Starts the Word stand-in on a new text document; returns its window (with the ribbon).
    Public Function Starten(Optional ByVal Text As String = "Ein Satz. Noch ein Satz.") As Form
        Dim Datei As String = IO.Path.Combine(IO.Path.GetTempPath(), "Testdokument" & Guid.NewGuid().ToString("N") & ".txt")
        IO.File.WriteAllText(Datei, Text)
        Dim Fenster As Form = WordHost.Starten(Datei)
        Fenster.Show()
        Application.DoEvents()
        Return Fenster
    End Function

    ' Clicks a ribbon button, hands the screen it opens to Pruefen and closes that screen.
    Public Function Klicken(ByVal Knopf As String, Optional ByVal Pruefen As Action(Of Form) = Nothing) As Form
        Dim Ribbon As QuerierRibbon = Globals.Ribbons.QuerierRibbon
        Return MitDialog(Sub() CType(Ribbon.Controls.Find(Knopf, True)(0), Button).PerformClick(), Pruefen)
    End Function

    ' The calls of MitDialog still waiting, oldest first: a new screen goes to the oldest, as
    ' the screens open in the order of the calls (a file dialog before the screen it leads to)
    Private ReadOnly Wartende As New List(Of Timer)

    ' Runs Ausloesen, which opens a screen (modal or not); on the screen's first idle moment
    ' Pruefen sees it, then the screen is closed. Returns the screen; fails when none opened.
    Public Function MitDialog(ByVal Ausloesen As Action, Optional ByVal Pruefen As Action(Of Form) = Nothing) As Form
        Dim Vorher As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim Gefunden As Form = Nothing
        Dim Fehler As Exception = Nothing
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick, Sub()
                                 Dim Neu As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) Not Vorher.Contains(f) AndAlso f.Visible)
                                 If Neu Is Nothing OrElse Wartende(0) IsNot Uhr Then Return
                                 Uhr.Stop()
                                 Wartende.Remove(Uhr)
                                 Gefunden = Neu
                                 Try
                                     If Pruefen IsNot Nothing Then Pruefen(Neu)
                                 Catch ex As Exception
                                     Fehler = ex
                                 End Try
                                 If Not Neu.IsDisposed AndAlso Neu.Visible Then Neu.Close()
                                 If Not Neu.IsDisposed AndAlso Neu.Visible Then Neu.Hide()
                             End Sub
        Wartende.Add(Uhr)
        Uhr.Start()
        Try
            Ausloesen()
            Dim Ende As Date = Now.AddSeconds(10)
            While Gefunden Is Nothing AndAlso Now < Ende
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
        Finally
            Uhr.Stop()
            Wartende.Remove(Uhr)
        End Try
        Assert.True(Gefunden IsNot Nothing, "Es hat sich kein Fenster geöffnet")
        If Fehler IsNot Nothing Then Throw New Exception("Prüfung fehlgeschlagen", Fehler)
        Return Gefunden
    End Function

    ' The text of a message box (on Mono a form that keeps its text in msgbox_text)
    Public Function Meldung(ByVal f As Form) As String
        Return CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
    End Function

    ' Picks Datei in the file dialog that Ausloesen opens (Mono's dialog: its name box and its
    ' open/save button)
    Public Sub DateiWaehlen(ByVal Ausloesen As Action, ByVal Datei As String)
        Dim Flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        MitDialog(Ausloesen, Sub(Dateiwahl)
                                 Dim Dialog = CType(Dateiwahl.GetType().GetField("owner", Flags).GetValue(Dateiwahl), FileDialog)
                                 CType(GetType(FileDialog).GetField("fileNameComboBox", Flags).GetValue(Dialog), ComboBox).Text = Datei
                                 CType(GetType(FileDialog).GetField("openSaveButton", Flags).GetValue(Dialog), Button).PerformClick()
                             End Sub)
    End Sub

End Module
