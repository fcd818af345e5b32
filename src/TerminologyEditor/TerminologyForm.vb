Namespace TerminologyEditor
Partial Friend Class TerminologyForm

  Private _formPlacements As App.Layout.FormLayout.FormPlacement()
  Private _placementCount As Integer
  Private _splitRatio As Double

  Public IsEditing As Boolean
  Public VerweiseDB As App.Search.SearchSession
  Public EntryId As Integer
  Public EntryStatus As Byte
  Public EntrySource As String
  Public EntryNumber As Integer
  Public EntryText As String

  Private _dateinameTM As String

  Public TranslationId As Integer
  Public ContextId As Integer
  Public IsPreferred As Boolean
  Public Priority As Byte
  Public Definition As String
  Public Examples As String
  Public IsNormative As Boolean
  Public Comment As String
  Public SourceReference As String
  Public TranslationText As String
  Public ContextNote As String
  Public ProcessStatus As String
  Public Authorization As String
  Public Language As String
  Public Categories As String
  Public WordType As String
  Public HasImages As Boolean
  Public ImageCount As Integer
  Public IsSingular As Boolean
  Public LastUsedDate As String
  Public UsageCount As Integer
  Public FirstUsedId As Integer
  Public LastUsedId As Integer
  Public IsAutoSave As Boolean
  Public SegmentIndex As Integer
  Public SegmentCount As Integer
  Public SortMode As Integer
  Public FileName As String
  Public ShortFileName As String

#Region "Use Region"

  Private _masterFilterIsActive As Boolean  'Beschreibt, ob der MasterFilter angewandt wird

  Private _haveToSave As Boolean  'Muß gespeichert werden?

  Private _controlsEnabled As Boolean
  Private _datensaetzeAvailable As Boolean

  Private _neueSprachpaareSavedInThisSession As List(Of String)

  Private _segmentID As String
  Private _aktuelleTextID As Integer
  Private _handleToStarter As Object
  Private _letzteSprache As Integer
  Private _mouseTimer As Integer  'Dient zum Abfragen, ob die Maus-Taste länger bzw. kürzer gedrückt wurde
  Private _letzteSpracheKurz As String
  Private _suchkriterium1 As String
  Private _suchkriterium2 As String
  Private _mouseTimerEnabled As Boolean  'Dient zum Abfragen, ob die Maus-Taste länger bzw. kürzer gedrückt wurde

  Private _autoSaveTimer As Integer
  Private _autoSaveEnabled As Boolean
  Private _alsoTranslationUpdate As Boolean

  Private _anzahlSelektierterEntries As Integer
  Private _lastSelectedIndexOfVisibleArray As Integer
  Private _listScrollRatio As Double
  Private _numberOfEntriesToProcess As Integer
  Private _startSprache As Byte
  Private _actualNumberOfEntriesToProcess As Integer
  Private _firstVisibleIndex As Integer
  Private _lastVisibleIndex As Integer
  Private _visibleCount As Integer
  Private _selectedIndex As Integer
  Private _massProcessingActive As Boolean

  Private _documents As App.Documents.DocumentInfo()
  Private _filteredDocuments As App.Documents.DocumentInfo()
  Private _documentCount As Integer
  Private _currentDocument As App.Documents.DocumentInfo
  Private _kategorie As String
  Private _kommentar As String

  Friend Shared _defaultInstance As TerminologyForm

  Private TextMDir As IO.FileStream  'Die geöffnete Terminologiedatei FileName

#End Region

  Public Sub New()

    ' Dieser Aufruf ist für den Designer erforderlich.
    InitializeComponent()

    ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

  End Sub

#Region "Diverses"

  Public Sub ReBuildIndex()
    ' The index path may exist as a file or as a directory, so both are checked before anything is
    ' removed. Kill raises an error on a missing file, which is why it is guarded.
    If IO.File.Exists(FileName & ".idx") Then Kill(FileName & ".idx")
    ' The recursive delete removes the whole old index tree before CreateIndexDirectory builds a
    ' new one.
    If IO.Directory.Exists(FileName & ".idx") Then IO.Directory.Delete(FileName & ".idx", True)
    CreateIndexDirectory()

    ' This message only appears if both deletions and the rebuild finished without raising.
    MsgBox("Index Directory wurde erneuert")
  End Sub

  ''' <summary>Legt das Indexverzeichnis der Terminologiedatei an (FileName & ".idx").</summary>
  Private Sub CreateIndexDirectory()
    MyXML.SchreibeIndex(FileName)
  End Sub

  ''' <summary>
  ''' Legt in der Terminologiedatei einen neuen Begriff mit der nächsten freien ID und den
  ''' angezeigten Kategorien an und macht ihn zum aktuellen Begriff.
  ''' </summary>
  Private Sub NeueTextID()
    Dim NeueID As Integer = Integer.MinValue
    MyXML.ValueNachID_Exist(FileName, NeueID, True)
    MyMetaTerm.Add(FileName, NeueID, "B_1", TextBox_Kategorien.Text, True, True)
    _aktuelleTextID = NeueID
    _datensaetzeAvailable = True
    Me.TextBox_Ausgangstext.Text = ""
  End Sub

  Private Sub AbspeichernANZEIGEN()
  End Sub
#End Region

#Region "Activation"

  Private Sub TerminologyForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    ' Activated fires each time the window regains focus, so with controls disabled any pending
    ' save flag is dropped again on every activation.
    If Me._controlsEnabled = False Then
      _haveToSave = False
    End If

    ' With no records the window closes itself from its own Activated handler. TextMDir is closed
    ' first and set to Nothing only after this form is disposed.
    If Me._datensaetzeAvailable = False Then
      TextMDir.Close()
      Me.Close()
      Me.Dispose()
      TextMDir = Nothing
    End If


  End Sub

  Private Sub TerminologyForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate

  End Sub

#End Region

#Region "Operatoren / Neu / Delete Begriff"

  Private Sub TerminologyForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Die Terminologiedatei bleibt geöffnet (TextMDir), solange das Fenster offen ist; eine
    ' fehlende wird leer angelegt. Ihr erster Begriff ist der aktuelle.
    TextMDir = New IO.FileStream(FileName, IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite)
    Me.TextBox_Dateiname.Text = FileName
    Me.TextBox_DateinameKurz.Text = ShortFileName
    Dim Begriffe As List(Of Integer) = MyXML.IDs(FileName, True)
    _datensaetzeAvailable = Begriffe.Count > 0
    If _datensaetzeAvailable Then _aktuelleTextID = Begriffe(0)
  End Sub

  ' Die Terminologiedatei wird mit dem Fenster geschlossen (ohne Datensätze ist sie schon zu).
  Private Sub TerminologyForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    If TextMDir IsNot Nothing Then TextMDir.Close()
  End Sub

#End Region

#Region "ControlFunctionality"

  ''' <summary>
  ''' The value goes through the clipboard and overwrites whatever the user had there. Null or
  ''' empty text is shown directly and leaves the clipboard untouched.
  ''' </summary>
  Public Sub ShowFieldValue(ByVal pText As String, ByVal pTextbox As System.Windows.Forms.TextBox)
    If String.IsNullOrEmpty(pText) Then
      pTextbox.Text = String.Empty
      Exit Sub
    End If

    'Leere die Zwischenablage
    My.Computer.Clipboard.Clear()

    'Kopiere die notwendigen Daten in die Zwischenablage
    My.Computer.Clipboard.SetText(pText)

    pTextbox.Text = My.Computer.Clipboard.GetText()
  End Sub

#End Region

#Region "Position im Berarbeitungsfeld gedrückt"

  Private Sub CommandButton_Anfang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    AbspeichernANZEIGEN()

  End Sub

#End Region

#Region " CommandButton_Neu "

  Private Sub CommandButton_Neu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Neu.Click

    Dim Antwort_ID_zuBearbeiten As MsgBoxResult = MsgBox("Ja: Neuen Begriff anlegen." & vbCrLf & _
                                                         "Nein: Aktuellen Begriff als Ausgangsbegriff übernehmen." & vbCrLf & _
                                                         "Abbrechen: Kein neuer Begriff soll angelegt werden.", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Information, "Wollen Sie einen neuen Begriff anlegen?")
    ' Cancel, or closing the box, leaves the database unchanged.
    If Antwort_ID_zuBearbeiten = MsgBoxResult.Yes Then
      'neuer Begriff
      NeueTextID()


    ElseIf Antwort_ID_zuBearbeiten = MsgBoxResult.No Then
      'Begriff übernehmen

      Dim tempKategorie As String = TextBox_Kategorien.Text

      Dim NewIDlevel0 As Integer = Integer.MinValue

      ' If this check fails, the No branch does nothing, not even NeueTextID.
      If MyXML.ValueNachID_Exist(FileName, NewIDlevel0, True) = True Then

        'Einen Level eins nach unten

        'bereits im Value steckende Anzahl von Varianten bestimmen
        Dim tempVarianten As String

        'Spracheinträge in die Plustabelle schreiben
        tempVarianten = "A_3" & _letzteSprache
        ' Both IDs are taken from _aktuelleTextID before NeueTextID runs, so they refer to the
        ' entry that was current when No was chosen.
        Dim newIndexLevel0 As Integer = MyXML.getIndexOfID(cProgUndFileInfo.ziehDir(FileName),
                                                           _aktuelleTextID,
                                                           True)
        Dim newIDlevel1 As Integer = MyXML.getID(cProgUndFileInfo.ziehDir(FileName),
                                                 newIndexLevel0,
                                                 tempVarianten,
                                                 True)

        NeueTextID()

        ' tempKategorie was read before NeueTextID, so this stores the categories that were shown
        ' when the button was pressed.
        MyMetaTerm.Add(FileName, newIDlevel1, "B_1", tempKategorie, True, False)

        MyMetaTerm.Add(FileName, newIDlevel1, "A_1", _letzteSpracheKurz, True, False)

        'D.h. ich setze den Value des aktuellen Pfades in den Kontext
        MyMetaTerm.Add(FileName, newIDlevel1, "E_1", NewIDlevel0, True, False)


      End If

    Else
      'Canceln
    End If

  End Sub

#End Region

End Class
End Namespace
