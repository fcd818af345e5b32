Imports System.Reflection

''' Options screens (J18-J24).
Public Class OptionenTests

    ' Clicks a check box or option button as the user does (Checked changes, then Click fires)
    Private Shared Sub Anklicken(ByVal Element As Control)
        ' Calls the protected OnClick through reflection, because a check box or option button has
        ' no public method that raises Click. With AutoCheck on, the control's own click handling
        ' changes Checked before the Click handlers run.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Element, New Object() {EventArgs.Empty})
    End Sub

    ' J18: unticking "Optimieren" clears and disables "Aggressiv"; Defaults restores bg.DocumentOptions
    <Fact>
    Public Sub Optimierung_RegelUndDefaults()
        ' Each test opens its own document first, because Klicken finds the button on the ribbon
        ' that Globals holds.
        Starten()
        Dim Dialog As Form = Klicken("Button_Optimierungseinstellungen",
            Sub(f)
                Dim d As Configuration.OptionsDialog = CType(f, Configuration.OptionsDialog)
                ' Ticked first, so the simulated click below toggles the box to unticked, which is
                ' the state whose rule is checked.
                d.CheckBox_InterneOptimieren.Checked = True
                Anklicken(d.CheckBox_InterneOptimieren)
                Assert.False(d.CheckBox_InterneAggressivOptimieren.Checked)
                Assert.False(d.CheckBox_InterneAggressivOptimieren.Enabled)
                ' The expected values come from a freshly built bg.DocumentOptions rather than
                ' fixed values, so the test follows whatever that class defaults to.
                d.CommandButton_Default.PerformClick()
                Dim Vorgabe As New bg.DocumentOptions
                Assert.Equal(Vorgabe.OptimizeInternal, d.CheckBox_InterneOptimieren.Checked)
                Assert.Equal(Vorgabe.OptimizeAggressively, d.CheckBox_InterneAggressivOptimieren.Checked)
                ' After Defaults, Aggressiv must again be enabled exactly when Optimieren is
                ' ticked, the same rule as above.
                Assert.Equal(Vorgabe.OptimizeInternal, d.CheckBox_InterneAggressivOptimieren.Enabled)
            End Sub)
        ' Klicken returns the screen it handed to the check, so its type can still be tested after
        ' the screen was closed.
        Assert.IsType(Of Configuration.OptionsDialog)(Dialog)
    End Sub

    ' J18: "Speichern…" writes the ticked boxes into a settings file; "Laden…" (in the dialog
    ' opened again, boxes cleared) ticks them again
    <Fact>
    Public Sub Optimierung_DateiHinUndZurueck()
        Starten()
        ' A new name in the temp folder each run, with the extension the options class reports.
        ' Runs cannot collide, and the load pass reads only what this run saved.
        Dim Datei As String = IO.Path.Combine(IO.Path.GetTempPath(), "Optimierung" & Guid.NewGuid().ToString("N") & "." & bg.DocumentOptions.FileExtension())
        ' The first pass (True) ticks both boxes and saves. The second pass (False) opens the
        ' dialog again, clears both boxes and loads the same file. Loading needs the file that the
        ' first pass wrote.
        For Each Speichern As Boolean In {True, False}
            Klicken("Button_Optimierungseinstellungen",
                Sub(f)
                    Dim d As Configuration.OptionsDialog = CType(f, Configuration.OptionsDialog)
                    d.CheckBox_InterneOptimieren.Checked = Speichern
                    d.CheckBox_InterneAggressivOptimieren.Checked = Speichern
                    Dim Knopf As Button = If(Speichern, d.CommandButton_SaveSettings, d.CommandButton_LoadSettings)
                    ' This MitDialog runs inside the one that Klicken started. That outer timer
                    ' was already removed from Wartende when it found the options screen, so the
                    ' file dialog goes to this inner call.
                    DateiWaehlen(AddressOf Knopf.PerformClick, Datei)
                    ' After saving, the file must have been created; when loading, it must still
                    ' be there.
                    Assert.True(IO.File.Exists(Datei))
                    ' The save pass ends here, because the checks below only hold after loading.
                    If Speichern Then Return
                    ' Both boxes were cleared just before loading, so ticked boxes here can only
                    ' come from the file.
                    Assert.True(d.CheckBox_InterneOptimieren.Checked)
                    Assert.True(d.CheckBox_InterneAggressivOptimieren.Checked)
                    Assert.True(d.CheckBox_InterneAggressivOptimieren.Enabled)
                End Sub)
        Next
    End Sub

    ' Activates a screen as a window manager does (Xvfb has none, so Mono raises no Activated)
    Private Shared Sub Aktivieren(ByVal Fenster As Form)
        ' Raises the protected OnActivated through reflection, so the screen's Activated handling
        ' runs.
        GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Fenster, New Object() {EventArgs.Empty})
    End Sub

    ' J19: each click writes ThisAddIn.TransSuchOptionen, reopening shows it; Help
    <Fact>
    Public Sub Suchoptionen_KlickSchreibtUndWirdWiederGezeigt()
        Starten()
        ' Fresh options, so the assertions after closing see only what this test's clicks wrote.
        ThisAddIn.TransSuchOptionen = New TransSuchOptionen
        Klicken("Button_Suchoptionen",
            Sub(f)
                Dim d As TermOptions.OptionsForm = CType(f, TermOptions.OptionsForm)
                ' Activation is raised before any control is read. With the fresh options,
                ' MinMatchValue is expected to be the selected button.
                Aktivieren(d)
                Assert.True(d.OptionButton_MinMatchValue.Checked)
                Anklicken(d.CheckBox_TerminologiepaareAnzeigen)
                Anklicken(d.OptionButton_NurHundertprozentige)
                ' Help opens a message box while this screen is still open. The nested MitDialog
                ' catches that box, Meldung reads its text, and only the ending of the text is
                ' compared.
                Assert.EndsWith("Thema: Suchoptionen", Meldung(MitDialog(Sub() d.CommandButton_Help.PerformClick())))
                ' OK closes the screen. The outer MitDialog then finds it disposed or hidden and
                ' skips its own Close.
                d.CommandButton_OK.PerformClick()
            End Sub)
        Assert.True(ThisAddIn.TransSuchOptionen.DBOption_DisplayResults)
        Assert.True(ThisAddIn.TransSuchOptionen.DBOption_OnlyExact)
        ' Opened a second time, so the stored options are read back into the controls.
        Klicken("Button_Suchoptionen",
            Sub(f)
                Dim d As TermOptions.OptionsForm = CType(f, TermOptions.OptionsForm)
                Aktivieren(d)
                Assert.True(d.CheckBox_TerminologiepaareAnzeigen.Checked)
                Assert.True(d.OptionButton_NurHundertprozentige.Checked)
                ' This box was never clicked and stays unticked, which shows that only the clicked
                ' settings changed.
                Assert.False(d.CheckBox_AuchTerminologieDatenbanken.Checked)
            End Sub)
    End Sub

    ' J19: Tab and Shift+Tab follow HandleKey's chains
    <Fact>
    Public Sub Suchoptionen_TabFolge()
        Starten()
        Klicken("Button_Suchoptionen",
            Sub(f)
                Dim d As TermOptions.OptionsForm = CType(f, TermOptions.OptionsForm)
                ' Focus starts on OK. HandleKey is then called directly instead of sending real
                ' keystrokes.
                d.CommandButton_OK.Focus()
                d.HandleKey(New KeyEventArgs(Keys.Tab))
                Assert.Same(d.CommandButton_Cancel, d.ActiveControl)
                d.HandleKey(New KeyEventArgs(Keys.Tab Or Keys.Shift))
                Assert.Same(d.CommandButton_OK, d.ActiveControl)
                ' Backward from OK leads to MinMatchValue, not to Cancel, so the forward and
                ' backward chains are checked separately.
                d.HandleKey(New KeyEventArgs(Keys.Tab Or Keys.Shift))
                Assert.Same(d.OptionButton_MinMatchValue, d.ActiveControl)
            End Sub)
    End Sub

    ' J20: the metadata scope opens with "Ausgewählt"
    <Fact>
    Public Sub Metadatenumfang_OeffnetMitAusgewaehlt()
        Starten()
        Klicken("Button_Metadatenumfang", Sub(f) Assert.True(CType(f, ao.OptionsForm).OptionButton_Selected.Checked))
    End Sub

    ' J21: opens where the registry says, charsets filled (Autocad: disabled and logged); closing
    ' stores the position and deletes conversion.log
    <Fact>
    Public Sub Cap2ML_FensterPositionUndProtokoll()
        Starten()
        ' The position is saved under cap2ml/Options before the screen opens. X and Y become Left
        ' and Top, B the width and H the height, so the bounds are Rectangle(20, 120, 560, 600).
        SaveSetting("cap2ml", "Options", "FensterPosX", "20")
        SaveSetting("cap2ml", "Options", "FensterPosY", "120")
        SaveSetting("cap2ml", "Options", "FensterPosH", "600")
        SaveSetting("cap2ml", "Options", "FensterPosB", "560")
        ' The Autocad flag makes the screen disable the charsets and write to the log. It is reset
        ' in Finally, so a failed check cannot leave it set.
        HtmlCleaner.qz.Quelldatei.MitAutocadErstellt = True
        Try
            Klicken("Button_Cap2MLOptionen",
                Sub(f)
                    Dim d As HtmlCleaner.OptionsForm = CType(f, HtmlCleaner.OptionsForm)
                    Assert.Equal(New Rectangle(20, 120, 560, 600), d.Bounds)
                    Assert.Equal("Windows 1252", d.ComboBox_Zeichensatz1.SelectedItem)
                    Assert.Contains("iso-8859-2", d.ComboBox_Zeichensatz2.Items.Cast(Of String)())
                    Assert.False(d.Frame_Charsets.Enabled)
                    ' The log is read while the screen is still open, because after closing the
                    ' file is expected to be gone.
                    Assert.Contains("Autocad", IO.File.ReadAllText(HtmlCleaner.Konvertierungsdateien.Protokolldatei))
                    ' Moving the screen changes Left. On closing, "33" is expected under
                    ' FensterPosX.
                    d.Left = 33
                End Sub)
        Finally
            HtmlCleaner.qz.Quelldatei.MitAutocadErstellt = False
        End Try
        ' The default "" makes a missing key fail the comparison.
        Assert.Equal("33", GetSetting("cap2ml", "Options", "FensterPosX", ""))
        Assert.False(IO.File.Exists(HtmlCleaner.Konvertierungsdateien.Protokolldatei))
    End Sub

    ' J21: the checkboxes refresh the options (Change_Value); "Als Standard-Preset speichern" writes
    ' the keys into mtsettings.ini, a second save replaces them
    <Fact>
    Public Sub Cap2ML_PresetInMtsettings()
        Starten()
        ' Deleted first, so everything read afterwards was written by this test. File.Delete does
        ' not throw when the file does not exist.
        Dim Datei As String = IO.Path.Combine(HtmlCleaner.oz.Einstellungsordner.DateiPfad, "mtsettings.ini")
        IO.File.Delete(Datei)
        Klicken("Button_Cap2MLOptionen",
            Sub(f)
                Dim d As HtmlCleaner.OptionsForm = CType(f, HtmlCleaner.OptionsForm)
                ' The entries have spaces around them, and the file is expected to hold them
                ' trimmed ("Verarbeitet=b").
                d.ListBox_Interne.Items.Add(" b ")
                d.ListBox_SpezielleExterne.Items.Add(" x ")
                d.CheckBox_InterneOptimieren.Checked = True
                d.CheckBox_OnlyInPTags.Checked = True
                ' OptimizeInternal follows the box as soon as Checked changes, without any click.
                Assert.True(d.OptimizeInternal)
                d.CommandButton_SaveAsDefault.PerformClick()
                ' A second save with Optimieren unticked. The file must then hold that key only
                ' once, with "Nein", so the save replaces the key rather than appending it.
                d.CheckBox_InterneOptimieren.Checked = False
                d.CommandButton_SaveAsDefault.PerformClick()
            End Sub)
        Dim Zeilen() As String = IO.File.ReadAllLines(Datei)
        Assert.Equal("[Tags]", Zeilen(0))
        Assert.Contains("Verarbeitet=b", Zeilen)
        Assert.Contains("Spezielle Externe=x", Zeilen)
        ' StartsWith("Optimieren=") does not match "AggressivOptimieren=…", so exactly one line is
        ' counted.
        Assert.Equal(1, Zeilen.Count(Function(z) z.StartsWith("Optimieren=")))
        Assert.Contains("Optimieren=Nein", Zeilen)
        Assert.Contains("AggressivOptimieren=Nein", Zeilen)
        Assert.Contains("SpanTagsEntfernen=Nein", Zeilen)
        Assert.Contains("AddNewLine=Ja", Zeilen)
    End Sub

    ' J22: the storage mode is stored and shown again; OK closes
    <Fact>
    Public Sub Speichermodus_WahlGespeichertUndWiederGezeigt()
        Starten()
        ' Starts in permanent mode, so Temporary can only come from the click below.
        nst.Dat_TMP.TemporaerSetzen(False)
        Klicken("Button_Speichermodus",
            Sub(f)
                Dim d As cj.StorageModeDialog = CType(f, cj.StorageModeDialog)
                Assert.True(d.OptionButton_Dauerhaft.Checked)
                ' The option button checks itself in its own click handling.
                Anklicken(d.OptionButton_Temporary)
                d.CommandButton_OK.PerformClick()
                Assert.Equal(DialogResult.OK, d.DialogResult)
            End Sub)
        ' Stored by the time the screen has closed.
        Assert.True(nst.Dat_TMP.IstTemporaer)
        Klicken("Button_Speichermodus", Sub(f) Assert.True(CType(f, cj.StorageModeDialog).OptionButton_Temporary.Checked))
    End Sub

    ' J22: F1 shows help, Esc cancels
    <Fact>
    Public Sub Speichermodus_Tasten()
        Starten()
        Klicken("Button_Speichermodus",
            Sub(f)
                Dim d As cj.StorageModeDialog = CType(f, cj.StorageModeDialog)
                ' F1 sent through HandleKeyDown opens a help message box, which the nested
                ' MitDialog catches.
                Assert.EndsWith("Thema: Speichermodus", Meldung(MitDialog(Sub() d.HandleKeyDown(New KeyEventArgs(Keys.F1)))))
                d.HandleKeyDown(New KeyEventArgs(Keys.Escape))
                Assert.Equal(DialogResult.Cancel, d.DialogResult)
            End Sub)
    End Sub

    ' J23: the upgrade notice opens (its Load sets the base font)
    <Fact>
    Public Sub Aktualisierungshinweis_Oeffnet()
        Starten()
        ' With no check given, Klicken just opens the screen, closes it and returns it.
        Assert.IsType(Of Dialogs.UpgradeNoticeForm)(Klicken("Button_Aktualisierungshinweis"))
    End Sub

    ' J24: the Google API key screen opens, Cancel closes it
    <Fact>
    Public Sub GoogleApiSchluessel_AbbrechenSchliesst()
        Starten()
        Klicken("Button_GoogleApiSchluessel",
            Sub(f)
                CType(f, App.GoogleApi.GoogleApiKeyForm).CommandButton_Cancel.PerformClick()
                ' The result is read through the base Form after Cancel.
                Assert.Equal(DialogResult.Cancel, f.DialogResult)
            End Sub)
    End Sub

End Class
