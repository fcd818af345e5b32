Namespace HtmlCleaner
Partial Friend Class OptionsForm

    Public CurrentOptions As bg.DocumentOptions
    Public OptimizeInternal, OptimizeAggressive, DeleteSpanTags As Boolean
    Dim SuppressChange As Boolean ' normalerweise False; bei True wird Change-Routine übersprungen
    Dim PresetName As String
    Dim IsModified As Boolean
    Dim StoredText1, StoredText2, StoredText3 As String
    Dim StoredValue1, StoredValue2, StoredValue3 As Integer
    Dim DocBookStarted As Boolean
    ''' <summary>
    ''' All event handlers below act on this shared instance via GetInstance, not on Me, so
    ''' ResetLayout must have run first or those calls receive Nothing.
    ''' </summary>
    Private Shared Instance As OptionsForm

    Friend Shared Sub ResetLayout()
        ' Each call replaces the shared instance; an older form still open stays alive, but the
        ' handlers no longer reach it.
        Instance = New OptionsForm()
    End Sub
    Friend Shared Function IsFormValid() As Boolean
        Return Not Instance Is Nothing
    End Function
    Friend Shared Function GetInstance() As OptionsForm
        Return Instance
    End Function

#Region "SettingsForm"

    Private Sub OptionsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim posX, posY, posH As String
        Dim posB As String
        CoInitialize(0)
        SuppressChange = True
        oz.Einstellungsordner.OrdnerAnlegen(oz.Einstellungsordner.DateiPfad)
        Me.ComboBox_Zeichensatz1.Items.Clear()
        Me.ComboBox_Zeichensatz1.Items.Add("Windows 1252")
        'Wird die Datei mit Autocad erstellt, fallen alle ISO_8859-Zeichen raus.
        'Dateien mit anderen Zeichensätzen sollte daher außerhalb von Autocad erstellt werden.
        If mq.Zeichensaetze.Iso8859_1 Then Me.ComboBox_Zeichensatz1.Items.Add("ISO 8859-1")
        If mq.Zeichensaetze.Iso8859_2 Then Me.ComboBox_Zeichensatz1.Items.Add("ISO 8859-2")
        If mq.Zeichensaetze.Iso8859_3 Then Me.ComboBox_Zeichensatz1.Items.Add("ISO 8859-3")
        If mq.Zeichensaetze.Iso8859_4 Then Me.ComboBox_Zeichensatz1.Items.Add("ISO 8859-4")
        If mq.Zeichensaetze.Iso8859_5 Then Me.ComboBox_Zeichensatz1.Items.Add("ISO 8859-5")
        If mq.Zeichensaetze.Iso8859_9 Then Me.ComboBox_Zeichensatz1.Items.Add("ISO 8859-9")
        ' Windows 1252 is always added above, so this selection always succeeds; the same holds
        ' for iso-8859-1 below.
        Me.ComboBox_Zeichensatz1.SelectedItem = "Windows 1252"
        Me.ComboBox_Zeichensatz2.Items.Clear()
        Me.ComboBox_Zeichensatz2.Items.Add("iso-8859-1")
        If mq.Zeichensaetze.Iso8859_2 Then Me.ComboBox_Zeichensatz2.Items.Add("iso-8859-2")
        If mq.Zeichensaetze.Iso8859_3 Then Me.ComboBox_Zeichensatz2.Items.Add("iso-8859-3")
        If mq.Zeichensaetze.Iso8859_4 Then Me.ComboBox_Zeichensatz2.Items.Add("iso-8859-4")
        If mq.Zeichensaetze.Iso8859_5 Then Me.ComboBox_Zeichensatz2.Items.Add("iso-8859-5")
        If mq.Zeichensaetze.Iso8859_9 Then Me.ComboBox_Zeichensatz2.Items.Add("iso-8859-9")
        Me.ComboBox_Zeichensatz2.SelectedItem = "iso-8859-1"
        If qz.Quelldatei.MitAutocadErstellt Then
            ' Eine Datei, die Autocad erzeugt hat, kann unmöglich Umlaute in der Form &auml; enthalten.
            Konvertierungszustand.enthaeltUmlaute = False
            Me.ComboBox_Zeichensatz1.Enabled = False
            Me.ComboBox_Zeichensatz2.Enabled = False
            ' Disabling the frame also disables its combo boxes, so the charsets cannot be changed
            ' for this file.
            Me.Frame_Charsets.Enabled = False

            ' Autocad wandelt eventuelle iso-8859-x-Sonderzeichen in das entsprechende 3stellige Zeichen
            ' (ä = Chr245) um. Da diese Zeichen nicht als ASCII-Zeichen reinkommen können, hat die Option
            ' Zeichensatz keine Bedeutung.

            ProtokollUndText.History("Autocad has no escape-char problem.")
        End If

        ' Die Einstellungen aus der Datei mtsettings.ini auslesen und im Formular anzeigen.
        Call ClearInternalTags()
        ' Both tag lists are empty after loading; they are filled only when entries are added.
        Call ClearSpecialExternalTags()

        If Fensterdarstellung.GrauDarstellen Then

            ' Only the colours change; the controls stay enabled.
            Me.Frame_Charsets.BackColor = System.Drawing.Color.Gray
            Me.CommandButton_AddExternalTag.BackColor = System.Drawing.Color.Gray
            Me.CommandButton_ExternenEntfernen.BackColor = System.Drawing.Color.Gray
            Me.CommandButton_InternenEntfernen.BackColor = System.Drawing.Color.Gray
            Me.CommandButton_AddInternalTag.BackColor = System.Drawing.Color.Gray
            Me.CommandButton_AddBrackets.BackColor = System.Drawing.Color.Gray
            Me.CommandButton_KlammernEntfernen.BackColor = System.Drawing.Color.Gray

        End If

        DocBookStarted = False ' stellt sicher, dass der DocBook-Start nur beim ersten mal Klick gestartet wird!


        ' Height is stored under H and width under B; defaults are 10, 100, 640 and 550. CLng
        ' throws if a stored value is not numeric.
        posX = GetSetting("cap2ml", "Options", "FensterPosX", "10")
        posY = GetSetting("cap2ml", "Options", "FensterPosY", "100")
        posH = GetSetting("cap2ml", "Options", "FensterPosH", "640")
        posB = GetSetting("cap2ml", "Options", "FensterPosB", "550")

        myZalriDexSetpos(CLng(posX), CLng(posY), CLng(posH), CLng(posB))

        ' Set back only at the end of loading, so the setup above runs with change handling
        ' skipped.
        SuppressChange = False

    End Sub

    Private Sub OptionsForm_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Dim posX As Long
        Dim posY As Long
        Dim posH As Long
        Dim posB As Long
        posX = GetInstance.Left
        posY = GetInstance.Top
        posH = GetInstance.Height
        posB = GetInstance.Width

        ' These four keys must match those read in OptionsForm_Load and written in
        ' SaveWindowPosition.
        SaveSetting("cap2ml", "Options", "FensterPosX", (CStr(posX)))
        SaveSetting("cap2ml", "Options", "FensterPosY", (CStr(posY)))
        SaveSetting("cap2ml", "Options", "FensterPosH", (CStr(posH)))
        SaveSetting("cap2ml", "Options", "FensterPosB", (CStr(posB)))

        DeleteFile(Konvertierungsdateien.Protokolldatei)
        'Berechtigt zum Löschen der Datei conversion.log

    End Sub

    Public Function GetFileCharsetText() As String
        ' Die Bezeichnung des Zeichensatzes der Datei zurückliefern.
        Return (Me.ComboBox_Zeichensatz1.Text)
    End Function

    Public Function GetMetaCharsetText() As String
        ' Die Bezeichnung des Zeichensatzes für das Meta-Tag zurückliefern.
        Return (Me.ComboBox_Zeichensatz2.Text)
    End Function

    ''' <summary>
    ''' Joins the internal-tag entries with commas and no spaces, e.g. items "b", "i", "u" give
    ''' "b,i,u"; the loop starts at the second item because the first is taken before it.
    ''' </summary>
    Public Function GetInternalTagList() As String

        ' Die Einträge der ListBox Interne durch Kommas getrennt als String
        ' zurückliegefern.

        Dim index As Integer
        Dim result As String
        If Me.ListBox_Interne.Items.Count > 0 Then
            result = Me.ListBox_Interne.Items(0)
            For index = 2 To Me.ListBox_Interne.Items.Count
                result = result + "," + CStr(Me.ListBox_Interne.Items(index - 1))
            Next index
            Return (result)
        Else
            ' An empty list returns the Boolean False, which becomes the string "False", not an
            ' empty string; callers must test for that.
            Return (False)
        End If

    End Function

    Public Sub ClearInternalTags()
        Me.ListBox_Interne.Items.Clear()

    End Sub

    Public Function GetSpecialExternalTagList() As String
        ' Die Einträge der ListBox SpeziellenExternen zurückliefern.
        Dim index As Integer
        Dim result As String
        If Me.ListBox_SpezielleExterne.Items.Count > 0 Then
            result = Me.ListBox_SpezielleExterne.Items(0)

            For index = 2 To Me.ListBox_SpezielleExterne.Items.Count

                result = result + "," + CStr(Me.ListBox_SpezielleExterne.Items(index - 1))
            Next index

            Return (result)
        Else
            ' An empty list returns the string "False", as in GetInternalTagList.
            Return (False)
        End If
    End Function

    Public Sub ClearSpecialExternalTags()
        ' Die SpeziellenExternen ListBox leeren
        Me.ListBox_SpezielleExterne.Items.Clear()

    End Sub

    Public Sub SetOptimizeInternal(ByVal value As String)
        ' Die Interne optimieren - Checkbox entsprechend setzen.
        If (value) = "Ja" Then
            Me.CheckBox_InterneOptimieren.Checked = True
        Else
            Me.CheckBox_InterneOptimieren.Checked = False
        End If
    End Sub

    Public Sub SetOptimizeAggressive(ByVal value As String)
        ' Die Aggressiv optimieren - Checkbox entsprechend setzen.
        If (value) = "Ja" Then
            Me.CheckBox_InterneAggressivOptimieren.Checked = True
        Else
            Me.CheckBox_InterneAggressivOptimieren.Checked = False
        End If
    End Sub

    Public Sub SetDeleteSpanTags(ByVal value As String)
        ' Die SPAN-Tags-löschen - Checkbox entsprechend setzen.
        If (value) = "Ja" Then
            Me.CheckBox_DeleteSPANTags.Checked = True
        Else
            Me.CheckBox_DeleteSPANTags.Checked = False
        End If
    End Sub

    Public Sub SetOnlyInPTags(ByVal value As String)
        ' Alle Tags marken - Checkbox entsprechend setzen.
        If (value) = "Ja" Then
            Me.CheckBox_OnlyInPTags.Checked = True
        Else
            Me.CheckBox_OnlyInPTags.Checked = False
        End If
    End Sub
    Private Sub CheckBox_InterneOptimieren_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_InterneOptimieren.CheckedChanged
        GetInstance().Change_Value()
    End Sub

    Private Sub CheckBox_InterneAggressivOptimieren_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_InterneAggressivOptimieren.CheckedChanged
        GetInstance().Change_Value()
    End Sub

    Private Sub CheckBox_DeleteSPANTags_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_DeleteSPANTags.CheckedChanged
        GetInstance().Change_Value()
    End Sub

    Private Sub CheckBox_OnlyInPTags_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_OnlyInPTags.CheckedChanged
        GetInstance().Change_Value()
    End Sub

    Public Sub SaveSettings(ByVal ID As String)
        ' Schreibt die Einstellung in die Datei mtsettings.ini

        Dim charset1, charset2, tagEntry, spare1, spare2, internalTags, spare3, spare4, specialExternals As String

        'Zeichensätze
        charset1 = OptionsForm.GetInstance.ComboBox_Zeichensatz1.Text
        charset2 = OptionsForm.GetInstance.ComboBox_Zeichensatz2.Text

        'Interne Tags
        tagEntry = " "
        Dim purgedTag As String
        internalTags = ""
        ' Each entry is followed by vbNewLine, so two entries give two lines, each with a trailing
        ' line break, and an empty list writes an empty string.
        For Each tagEntry In Me.ListBox_Interne.Items()
            purgedTag = ProtokollUndText.PurgeSpaces(tagEntry)
            internalTags = internalTags & (purgedTag & vbNewLine)
        Next

        qz.IniDatei.WertSchreiben(ID, "Tags", "Verarbeitet", internalTags)

        ' Inline Option
        If Me.CheckBox_InterneOptimieren.Checked = True Then
            ' Written as "Ja" or "Nein" to match the readers, which test only for "Ja".
            qz.IniDatei.WertSchreiben(ID, "Tags", "Optimieren", ("Ja"))
        Else
            qz.IniDatei.WertSchreiben(ID, "Tags", "Optimieren", ("Nein"))
        End If

        'Aggressiv Inline Option
        If Me.CheckBox_InterneAggressivOptimieren.Checked = True Then
            qz.IniDatei.WertSchreiben(ID, "Tags", "AggressivOptimieren", ("Ja"))
        Else
            qz.IniDatei.WertSchreiben(ID, "Tags", "AggressivOptimieren", ("Nein"))
        End If

        'SPAN-Tag löschen Option
        If Me.CheckBox_DeleteSPANTags.Checked = True Then
            qz.IniDatei.WertSchreiben(ID, "Tags", "SpanTagsEntfernen", ("Ja"))
        Else
            qz.IniDatei.WertSchreiben(ID, "Tags", "SpanTagsEntfernen", ("Nein"))
        End If

        'Alle Tags markieren Option
        If Me.CheckBox_OnlyInPTags.Checked = True Then
            ' This checkbox is stored under the key AddNewLine, not under a name matching the
            ' checkbox.
            qz.IniDatei.WertSchreiben(ID, "Tags", "AddNewLine", ("Ja"))
        Else
            qz.IniDatei.WertSchreiben(ID, "Tags", "AddNewLine", ("Nein"))
        End If

        specialExternals = ""
        For Each tagEntry In Me.ListBox_SpezielleExterne.Items()
            specialExternals = specialExternals & (ProtokollUndText.PurgeSpaces(tagEntry) & vbNewLine)
        Next
        qz.IniDatei.WertSchreiben(ID, "Tags", "Spezielle Externe", specialExternals)
        qz.IniDatei.WertSchreiben(ID, "Tags", "BrIndexGrenze", CStr(Konvertierungszustand.BrIndexGrenze))
        qz.IniDatei.WertSchreiben(ID, "Tags", "OutputChar", Konvertierungszustand.Ausgabezeichen(0))

        purgedTag = Nothing
        internalTags = Nothing
    End Sub

    ''' <summary>
    ''' The fileName argument is not used; both charsets come from the registry.
    ''' </summary>
    Public Sub LoadCharsets(ByVal fileName As String)
        ' Liest die Einstellungen aus der Datei mtsettings.ini

        Dim charsetText, charsetMeta As String


        ' Zeichensätze
        'alt noch fest codiert
        charsetText = GetSetting("cap2ml", "Options", "Zeichensatz1", "Windows 1252")


        ' FindStringExact ignores case and returns -1 when the stored name is not in the list,
        ' which clears the selection; "ISO 8859-1" is only listed when mq.Zeichensaetze.Iso8859_1 is set.
        OptionsForm.GetInstance.ComboBox_Zeichensatz1.SelectedIndex = OptionsForm.GetInstance.ComboBox_Zeichensatz1.FindStringExact(charsetText)

        charsetMeta = GetSetting("cap2ml", "Options", "Zeichensatz2", "iso-8859-1")
        OptionsForm.GetInstance.ComboBox_Zeichensatz2.SelectedIndex = OptionsForm.GetInstance.ComboBox_Zeichensatz2.FindStringExact(charsetMeta)

    End Sub

    Public Sub SaveWindowPosition(ByVal fileName As String)
        ' Schreibt die Einstellung in die Datei mtsettings.ini
        ' Einstellung des Fenster s - merken.
        Dim posX, posY, posH, posB As Long

        posX = GetInstance.Left
        posY = GetInstance.Top
        posH = GetInstance.Height
        posB = GetInstance.Width
        SaveSetting("cap2ml", "Options", "FensterPosX", (CStr(posX)))
        SaveSetting("cap2ml", "Options", "FensterPosY", (CStr(posY)))
        SaveSetting("cap2ml", "Options", "FensterPosH", (CStr(posH)))
        SaveSetting("cap2ml", "Options", "FensterPosB", (CStr(posB)))

        ' Hinweis: Da das Speichern der Einstellungen identisch sind mit dem
        ' Speichern als Default-Preset und nur der Speicherort sich unterscheidet,
        ' werden die Einstellungen in SaveAsDefault_Click() geschrieben.

    End Sub

    Private Sub OptionsForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Tastatursteuerung.TasteVerarbeiten(e)
    End Sub

    ' Diese Funktion wird beim Start des Forms aufgerufen.
    Private Sub CommandButton_Vorschau_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Vorschau.GotFocus
        Change_Value()
    End Sub

    Public Sub ProcessKeyInput(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Damit ESC funktioniert, muss der PreviewButton den Focus haben.
        If CommandButton_Vorschau.Focused And e.KeyValue = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Public Sub ResetPresetName(ByVal index As Integer)
        ' The index argument is not used; the preset name is always reset to Vorlage.dat.
        SaveSetting("cap2ml", "Options", "PresetText", "Vorlage.dat")
        Exit Sub

    End Sub

    ' Schreibt die Einstellungen als Standard-Preset in mtsettings.ini
    Private Sub CommandButton_SaveAsDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_SaveAsDefault.Click
        SaveSettings(System.IO.Path.Combine(oz.Einstellungsordner.DateiPfad, "mtsettings.ini"))
    End Sub

    ' Übernimmt die Optionen aus den Checkboxen (nicht während des Ladens)
    Public Sub Change_Value()
        If SuppressChange Then Exit Sub
        OptimizeInternal = Me.CheckBox_InterneOptimieren.Checked
        OptimizeAggressive = Me.CheckBox_InterneAggressivOptimieren.Checked
        DeleteSpanTags = Me.CheckBox_DeleteSPANTags.Checked
        IsModified = True
    End Sub

    ' Setzt Position, Höhe und Breite des Fensters
    Private Sub myZalriDexSetpos(ByVal posX As Long, ByVal posY As Long, ByVal posH As Long, ByVal posB As Long)
        Me.Left = CInt(posX)
        Me.Top = CInt(posY)
        Me.Height = CInt(posH)
        Me.Width = CInt(posB)
    End Sub

    ' Löscht die Datei
    Private Sub DeleteFile(ByVal Datei As String)
        System.IO.File.Delete(Datei)
    End Sub
#End Region

End Class
End Namespace
