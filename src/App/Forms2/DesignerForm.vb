Namespace App.Forms2
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class DesignerForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds designer-created components that aren't controls, such as ToolTip1. Such components
    ''' are not in any Controls collection, so they are released only through a container like this
    ''' one, not by disposing the form's controls.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses that name this field. Assigning a
    ''' new control to the field moves those handlers to it, and setting it to Nothing detaches
    ''' them. A rename must be carried into every Handles clause that names the field.
    ''' </summary>
    Friend WithEvents MultiPage1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' A TabControl shows its pages in the order of its TabPages collection. The order of these
    ''' declarations has no effect on tab order.
    ''' </summary>
    Friend WithEvents Miscellaneous As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A TabPage appears only once it is added to a TabControl's TabPages collection. A control has
    ''' one parent at a time, so adding this page to a second TabControl takes it out of the first.
    ''' </summary>
    Friend WithEvents TMs As System.Windows.Forms.TabPage
    Friend WithEvents TDBs As System.Windows.Forms.TabPage
    Friend WithEvents Segmenting As System.Windows.Forms.TabPage
    Friend WithEvents MachineTranslation As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A GroupBox passes its state to every child it contains. Setting Enabled to False disables
    ''' all the abbreviation controls inside it at once, and setting Visible to False hides them.
    ''' </summary>
    Friend WithEvents Frame_Abbreviations As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Checked starts as False. CheckedChanged fires only when the value really changes, and it
    ''' fires for assignments made in code as well as for clicks, so a Handles-bound handler also
    ''' runs while settings are being loaded into the form.
    ''' </summary>
    Friend WithEvents CheckBox_AusnahmenlisteAktiv As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Reading Text gives an empty string when nothing has been typed, not Nothing. TextChanged
    ''' fires on every keystroke, so a handler bound to it sees partial input such as "Ab" before
    ''' "Abb".
    ''' </summary>
    Friend WithEvents TextBox_NeueAusnahme As System.Windows.Forms.TextBox
    Friend WithEvents CommandButton_AusnahmeEntfernen As System.Windows.Forms.Button
    Friend WithEvents CommandButton_AddAbbreviation As System.Windows.Forms.Button
    Friend WithEvents CommandButton_ImportAbbreviation As System.Windows.Forms.Button
    Friend WithEvents CheckBox_LCaseDotAsAbbr As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This is a ListBox, while the end-marker lists are ListViews, so entries cannot be moved
    ''' between them as the same item objects. SelectedIndex is -1 when nothing is selected, and
    ''' Items.RemoveAt(-1) throws ArgumentOutOfRangeException, so removal must check the index
    ''' first.
    ''' </summary>
    Friend WithEvents ListBox_Ausnahmenliste As System.Windows.Forms.ListBox
    Friend WithEvents Frame_Satzendezeichen As System.Windows.Forms.GroupBox
    Friend WithEvents CommandButton_SatzendezeichenEntfernen As System.Windows.Forms.Button
    Friend WithEvents CommandButton_AddSegMark As System.Windows.Forms.Button
    Friend WithEvents TextBox_NeuesSatzendezeichen As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Segmentieren As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Leerzeichen As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ListView reports its selection through SelectedItems. When nothing is selected that
    ''' collection has a Count of 0, and reading SelectedItems(0) then throws. In Details view,
    ''' subitems beyond the number of columns are not shown.
    ''' </summary>
    Friend WithEvents ListView_Satzendezeichen As System.Windows.Forms.ListView
    Friend WithEvents Frame_Satzendezeichen2 As System.Windows.Forms.GroupBox
    Friend WithEvents CommandButton_Satzendezeichen2Entfernen As System.Windows.Forms.Button
    Friend WithEvents Label_Satzendezeichen2 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no entry is chosen. With the DropDown
    ''' style, Text can hold typed text that matches no entry in Items, so Text and SelectedItem can
    ''' disagree.
    ''' </summary>
    Friend WithEvents ComboBox_Satzendezeichen2 As System.Windows.Forms.ComboBox
    Friend WithEvents CommandButton_AddSegMark2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Second ListView for end markers, paired by name with the ComboBox above. It is a separate
    ''' control from ListView_Satzendezeichen, so each keeps its own Items and its own selection.
    ''' </summary>
    Friend WithEvents ListView_Satzendezeichen2 As System.Windows.Forms.ListView
    Friend WithEvents Frame_Verschiedenes As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_ZahlAlsJahreszahl As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_OrdnungszahlNichtAlsSatzende As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DoNotSegmentParsWithNumberOnly As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DoNotSegmentParWithNumbersWithDigits As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Both range boxes hold text only. A numeric range such as 1900 to 2100 needs each box
    ''' converted on its own: Integer.TryParse("1900", n) gives True and 1900, while "" or "19a0"
    ''' gives False and leaves n at 0. Nothing in a TextBox keeps the first value from being larger
    ''' than the second.
    ''' </summary>
    Friend WithEvents TextBox_Jahreszahlbereich1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Jahreszahlbereich2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Label never takes focus. If its text has an ampersand mnemonic, pressing that key moves
    ''' focus to the next control in tab order, so the label works only if it sits just before the
    ''' box it names.
    ''' </summary>
    Friend WithEvents Label_Jahreszahlbereich As System.Windows.Forms.Label
    Friend WithEvents Label_Bindestrich As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ZeichenfolgeMitPunktAmAbsatzAnfangNichtAlsSatz As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_TreatSuperScriptNumbersLikeFootnote As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DoNotSegmentWithoutLetters As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SkipNumberAtParStart As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SkipOrdinalNumbersOnly As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SkipHiddenText As System.Windows.Forms.CheckBox
    Friend WithEvents Label_NoOfSpaces As System.Windows.Forms.Label
    ''' <summary>
    ''' The count is typed as text. CInt("2") gives 2, but CInt("") throws InvalidCastException and
    ''' CInt("two") fails as well, so an empty or non-numeric box has to be handled before the value
    ''' is used.
    ''' </summary>
    Friend WithEvents TextBox_NumberOfSpaces As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TabControl nested inside a page of MultiPage1. Its own SelectedIndex is separate from the
    ''' outer one, so switching outer pages does not reset which inner page is shown.
    ''' </summary>
    Friend WithEvents MultiPage4 As System.Windows.Forms.TabControl
    Friend WithEvents Page_DoNotSegment As System.Windows.Forms.TabPage
    Friend WithEvents Page_Skip As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Paired with the ListView and style ComboBox below it. The CheckBox, list and ComboBox are
    ''' independent controls, so clearing the CheckBox does not by itself disable or empty the list.
    ''' </summary>
    Friend WithEvents CheckBox_ExcludePars As System.Windows.Forms.CheckBox
    Friend WithEvents Label_AddStyle As System.Windows.Forms.Label
    ''' <summary>
    ''' When no style is chosen, SelectedItem is Nothing. Adding that to a ListView as text would
    ''' produce an empty entry, so a chosen item should be present before it is copied into
    ''' ListView_NichtZerlegenListe.
    ''' </summary>
    Friend WithEvents ComboBox_Formatvorlagenliste As System.Windows.Forms.ComboBox
    Friend WithEvents CommandButton_FormatvorlageEntfernen As System.Windows.Forms.Button
    Friend WithEvents ListView_NichtZerlegenListe As System.Windows.Forms.ListView
    Friend WithEvents CheckBox_SkipPars As System.Windows.Forms.CheckBox
    Friend WithEvents Label_AddStyle2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Formatvorlagenliste2 As System.Windows.Forms.ComboBox
    Friend WithEvents CommandButton_FormatvorlageEntfernen2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Separate list on Page_Skip. The same text can sit both here and in
    ''' ListView_NichtZerlegenListe, because neither ListView knows about the other.
    ''' </summary>
    Friend WithEvents ListView_SkipList As System.Windows.Forms.ListView
    Friend WithEvents Frame_Bearbeitungsoptionen As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_TranslateComments As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SegmentTrennzeichenAnzeigen As System.Windows.Forms.CheckBox
    Friend WithEvents Label_DokumentTyp As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox and TextBox with the same suffix. Each keeps its own Text, so a change in one shows
    ''' up in the other only when code copies it across.
    ''' </summary>
    Friend WithEvents ComboBox_DokumentTyp As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_DokumentTyp As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The TextBoxes and Labels for translator details below belong inside this GroupBox, so moving
    ''' or hiding the frame moves or hides all of them together.
    ''' </summary>
    Friend WithEvents Frame_TranslatorInfos As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This identifier contains a non-ASCII letter. The source file has to be kept in an encoding
    ''' that preserves it, or the name changes and every reference to it stops resolving.
    ''' </summary>
    Friend WithEvents TextBox_ÜbersetzerInfoString As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each translator field is a separate TextBox that holds free text with no format check.
    ''' Values such as a phone number or email address are kept exactly as typed.
    ''' </summary>
    Friend WithEvents TextBox_Translator_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label_Translator_Name As System.Windows.Forms.Label
    Friend WithEvents Label_Translator_Adresse As System.Windows.Forms.Label
    Friend WithEvents TextBox_Translator_Firma As System.Windows.Forms.TextBox
    Friend WithEvents Label_Translator_Firma As System.Windows.Forms.Label
    Friend WithEvents TextBox_Translator_Telefon As System.Windows.Forms.TextBox
    Friend WithEvents Label_Translator_Telefon As System.Windows.Forms.Label
    Friend WithEvents TextBox_Translator_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label_Translator_Email As System.Windows.Forms.Label
    Friend WithEvents TextBox_Translator_Fax As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Translator_Adresse As System.Windows.Forms.TextBox
    Friend WithEvents Label_Translator_Fax As System.Windows.Forms.Label
    Friend WithEvents Label_Translator_ID As System.Windows.Forms.Label
    ''' <summary>
    ''' When DropDown style allows typing, Text may hold an ID that matches no entry in Items. In
    ''' that case SelectedIndex stays -1, so code that looks up the chosen ID has to decide whether
    ''' Text or SelectedItem counts.
    ''' </summary>
    Friend WithEvents ComboBox_Translator_ID As System.Windows.Forms.ComboBox
    Friend WithEvents CommandButton_AddTranslatorInfo As System.Windows.Forms.Button
    Friend WithEvents CommandButton_DeleteTranslatorInfo As System.Windows.Forms.Button
    Friend WithEvents Frame_TranslationDirection As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The two language ComboBoxes are independent. Nothing in the controls keeps the same value
    ''' from being chosen on both sides.
    ''' </summary>
    Friend WithEvents ComboBox_Zielsprache As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Ausgangssprache As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Ausgangssprache As System.Windows.Forms.Label
    Friend WithEvents Label_Zielsprache As System.Windows.Forms.Label
    Friend WithEvents Frame_WatchList As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Holds text only. Whether more than one line can be typed depends on its Multiline property,
    ''' and without it Enter does not start a new line.
    ''' </summary>
    Friend WithEvents TextBox_WatchList As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_SchwarzeListeAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_WarnWhenOpeningTU As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_WarnWhenClosingTU As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Button does nothing on Click until a handler is attached, here through a Handles clause
    ''' that names this WithEvents field.
    ''' </summary>
    Friend WithEvents CommandButton_EditWatchlist As System.Windows.Forms.Button
    Friend WithEvents Frame_Projekt As System.Windows.Forms.GroupBox
    Friend WithEvents CommandButton_Delete As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Add As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Info As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Gehezu As System.Windows.Forms.Button
    Friend WithEvents TextBox_ProjectName As System.Windows.Forms.TextBox
    Friend WithEvents Label_ProjectName As System.Windows.Forms.Label
    Friend WithEvents Label_Projektliste As System.Windows.Forms.Label
    ''' <summary>
    ''' Project entries live in Items. A removal that deletes the selected item while SelectedItems
    ''' is being enumerated changes the collection during the loop, so the selection is taken first
    ''' and removed afterwards.
    ''' </summary>
    Friend WithEvents ListView_Projektliste As System.Windows.Forms.ListView
    Friend WithEvents Frame_Satzarchiv As System.Windows.Forms.GroupBox
    Friend WithEvents CommandButton_SelectFile As System.Windows.Forms.Button
    ''' <summary>
    ''' Two file-name TextBoxes side by side. Neither updates the other, so a long path and its
    ''' short form can fall out of step unless code writes both.
    ''' </summary>
    Friend WithEvents TextBox_Dateiname As System.Windows.Forms.TextBox
    Friend WithEvents CommandButton_DateiErstellen As System.Windows.Forms.Button
    Friend WithEvents TextBox_DateinameKurz As System.Windows.Forms.TextBox
    Friend WithEvents CommandButton_DeleteFile As System.Windows.Forms.Button
    Friend WithEvents CommandButton_DateiInfo As System.Windows.Forms.Button
    Friend WithEvents TextBox_TMInfo As System.Windows.Forms.TextBox
    Friend WithEvents Frame_AdditionalTMs As System.Windows.Forms.GroupBox
    Friend WithEvents CommandButton_EntfernenSatzarchiv As System.Windows.Forms.Button
    Friend WithEvents CommandButton_AddTM As System.Windows.Forms.Button
    Friend WithEvents CommandButton_NachObenSatzarchiv As System.Windows.Forms.Button
    Friend WithEvents CommandButton_NachUntenSatzarchiv As System.Windows.Forms.Button
    Friend WithEvents CommandButton_InfoSatzarchiv As System.Windows.Forms.Button
    ''' <summary>
    ''' Move-up and move-down buttons in this frame act on item order. Items.Insert at index 0 puts
    ''' an item at the top, and removing it then inserting it one position lower or higher swaps it
    ''' with its neighbour, for example turning order A,B,C into B,A,C when A moves down.
    ''' </summary>
    Friend WithEvents ListView_Satzarchive As System.Windows.Forms.ListView
    ''' <summary>
    ''' Third TabControl with its own pages for saving, searching, results and colouring. Its
    ''' SelectedIndex is independent of MultiPage1 and MultiPage4.
    ''' </summary>
    Friend WithEvents MultiPage_TM As System.Windows.Forms.TabControl
    Friend WithEvents Page_TMSave As System.Windows.Forms.TabPage
    Friend WithEvents Page_TMSearch As System.Windows.Forms.TabPage
    Friend WithEvents Page_TMResults As System.Windows.Forms.TabPage
    Friend WithEvents Page_Coloring As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox_SearchInTMAutomatically As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Sprachklassensuche As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Kategorien As System.Windows.Forms.TextBox
    Friend WithEvents Label_Kategorien As System.Windows.Forms.Label
    Friend WithEvents Label_Translator As System.Windows.Forms.Label
    Friend WithEvents TextBox_Translator As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Radio buttons exclude each other only among siblings with the same parent. This pair and the
    ''' TDB pair below stay independent only while they sit in different containers.
    ''' </summary>
    Friend WithEvents OptionButton_UntranslatedUnitsOnly As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' When AutoCheck is on, checking one button of a group clears the other, and CheckedChanged
    ''' fires on both. A handler bound to both sees two events for one click: one for the button
    ''' that turned on and one for the button that turned off.
    ''' </summary>
    Friend WithEvents OptionButton_AllUnits As System.Windows.Forms.RadioButton
    Friend WithEvents Label_MinMatchValue As System.Windows.Forms.Label
    Friend WithEvents Label_MinMatchValueSubSegment As System.Windows.Forms.Label
    ''' <summary>
    ''' CInt("75") gives 75 but CInt("75%") fails, so the percent sign belongs only in the adjacent
    ''' Label. CInt also rounds half to even: "74.5" becomes 74 and "75.5" becomes 76.
    ''' </summary>
    Friend WithEvents TextBox_MinMatchValue As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_MinMatchValueSubSegment As System.Windows.Forms.TextBox
    Friend WithEvents Label_Percent1 As System.Windows.Forms.Label
    Friend WithEvents Label_Percent2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Settings that sit in separate CheckBoxes are independent by default, so any pair of them can
    ''' be checked at the same time.
    ''' </summary>
    Friend WithEvents CheckBox_InverseSearchTM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LanguageChainSearchingTM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_UseTMasTDB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_TakeIntoAccountFormattingTranslation As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_TakeIntoAccountFormattingSource As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Customer As System.Windows.Forms.Label
    Friend WithEvents TextBox_Customer As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Hundertprozentige As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AlternativenAnzeigen As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Text beside the alternatives CheckBox. Converting "5" gives 5, while "0" and negative text
    ''' also convert, so a range check after conversion is still needed before the value is used as
    ''' a count.
    ''' </summary>
    Friend WithEvents TextBox_MaxNoOfAlternatives As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_InsertRTF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ShowMatchValue As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ReihenfolgeSatzsegmenteAnzeigen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_IdentischeSatzsegmenteKennzeichnen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CaseSensitive As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ExcludePunctuationMarks As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ZahlenAutoErsetzen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_BeiNeuerAlternativeFragen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AllowTranslationAlternatives As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_UpdateTMAutomatically As System.Windows.Forms.CheckBox
    Friend WithEvents Label_SpeicherKategorien As System.Windows.Forms.Label
    Friend WithEvents TextBox_SpeicherKategorien As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_RTFSpeichern As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SegmentinfoSpeichern As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_InverseSavingTM As System.Windows.Forms.CheckBox
    Friend WithEvents Label_SaveCustomer As System.Windows.Forms.Label
    Friend WithEvents TextBox_SaveCustomer As System.Windows.Forms.TextBox
    Friend WithEvents Frame_AdditionalTDBs As System.Windows.Forms.GroupBox
    Friend WithEvents CommandButton_EntfernenTerminologie As System.Windows.Forms.Button
    Friend WithEvents CommandButton_AddTDB As System.Windows.Forms.Button
    Friend WithEvents CommandButton_NachObenTerminologie As System.Windows.Forms.Button
    Friend WithEvents CommandButton_NachUntenTerminologie As System.Windows.Forms.Button
    Friend WithEvents CommandButton_InfoTerminologie As System.Windows.Forms.Button
    ''' <summary>
    ''' Terminology database list with its own up, down, add and remove buttons. Its items and
    ''' selection are separate from ListView_Satzarchive even though the button sets look alike.
    ''' </summary>
    Friend WithEvents ListView_Terminologiedatenbanken As System.Windows.Forms.ListView
    Friend WithEvents Frame_Terminologiedatenbank As System.Windows.Forms.GroupBox
    Friend WithEvents CommandButton_DateiErstellenTerminologie As System.Windows.Forms.Button
    Friend WithEvents CommandButton_SelectFileTDB As System.Windows.Forms.Button
    Friend WithEvents TextBox_DateinameTerminologie As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DateinameTerminologieKurz As System.Windows.Forms.TextBox
    Friend WithEvents CommandButton_DeleteFileTerminologie As System.Windows.Forms.Button
    Friend WithEvents CommandButton_DateiInfoTerminologie As System.Windows.Forms.Button
    Friend WithEvents TextBox_TDBInfo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Fourth TabControl on the terminology page. Page_Page1 is a TabPage like the others, and what
    ''' it shows depends only on the controls placed in it.
    ''' </summary>
    Friend WithEvents MultiPage_TDB As System.Windows.Forms.TabControl
    Friend WithEvents Page_Search As System.Windows.Forms.TabPage
    Friend WithEvents Page_Page1 As System.Windows.Forms.TabPage
    Friend WithEvents Page_TDBResults1 As System.Windows.Forms.TabPage
    Friend WithEvents Page_TDBResults2 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox_TerminologieDatenbankAutomatischDurchsuchen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SprachklassensucheTerminologie As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_TranslatorTerminologie As System.Windows.Forms.TextBox
    Friend WithEvents Label_TranslatorTerminologie As System.Windows.Forms.Label
    Friend WithEvents TextBox_KategorienTerminologie As System.Windows.Forms.TextBox
    Friend WithEvents Label_KategorienTerminologie As System.Windows.Forms.Label
    ''' <summary>
    ''' Separate CheckBox, independent of the radio choices declared just below.
    ''' </summary>
    Friend WithEvents CheckBox_KeineSucheBei100Prozent As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_InverseSearchTDB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_UseTDBasTM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LanguageChainSearchingTDB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CaseSensitiveTDBsearch As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Declaration order does not group these three options. Which of them exclude each other
    ''' depends only on which container each one is placed in.
    ''' </summary>
    Friend WithEvents OptionButton_AllTerms As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_FirstLetterUppercase As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_TermsInUppercase As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Customer box for terminology. It is a different control from TextBox_Customer and
    ''' TextBox_SaveCustomer, so the three may hold different values.
    ''' </summary>
    Friend WithEvents Label_CustomerTDB As System.Windows.Forms.Label
    Friend WithEvents TextBox_CustomerTDB As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_TerminologiepaareAnzeigen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_InsertTermsInCopy As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_InsertTermsInSource As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_TerminologiebereichAnzeigen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AusgangsbegriffeErhaltenKopie As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AusgangsbegriffeErhaltenAusgangstext As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These five RadioButtons are declared among CheckBoxes. CheckBoxes never take part in radio
    ''' exclusion, so only the RadioButtons that share a parent switch each other off.
    ''' </summary>
    Friend WithEvents OptionButton_TerminologieNurInDialog As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' One of five RadioButtons whose grouping is set by their parent containers. If all five share
    ''' one parent, exactly one of them can be checked at a time.
    ''' </summary>
    Friend WithEvents OptionButton_TerminologieInDokument As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_TerminologieImmerKennzeichnen As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_WennAusgangstestErhalten As System.Windows.Forms.CheckBox
    Friend WithEvents OptionButton_TerminologieKennzeichnenWenn As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_MoreThanOneTranslation As System.Windows.Forms.CheckBox
    Friend WithEvents OptionButton_TerminologieNieKennzeichnen As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_TerminologieKlammernAutoEntfernen As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The convert options are four independent CheckBoxes, so clearing CheckBox_ConvertCase does
    ''' not clear or disable the three narrower options beside it.
    ''' </summary>
    Friend WithEvents CheckBox_ConvertCase As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ConvertToUpperOnly As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ConvertSegStartOnly As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ConvertFirstWordOnly As System.Windows.Forms.CheckBox
    Friend WithEvents Frame_MTServers As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Button for the MT server frame. The ListView that follows holds its own Items, which stay
    ''' empty until code adds them.
    ''' </summary>
    Friend WithEvents CommandButton_MTGetAvailLangs As System.Windows.Forms.Button
    Friend WithEvents ListView_AvailMTProgs As System.Windows.Forms.ListView
    ''' <summary>
    ''' A Button closes a form shown with ShowDialog by itself only when its DialogResult property
    ''' is set to something other than None. Otherwise closing happens only in handler code.
    ''' </summary>
    Friend WithEvents CommandButton_OK As System.Windows.Forms.Button
    Friend WithEvents CommandButton_AlsStandardSpeichern As System.Windows.Forms.Button
    ''' <summary>
    ''' The Escape key triggers this button only if it is assigned to the form's CancelButton
    ''' property. Otherwise Escape does nothing on its own.
    ''' </summary>
    Friend WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    ''' <summary>
    ''' A PictureBox only displays whatever Image it is given. How the picture is scaled depends on
    ''' SizeMode, not on this declaration.
    ''' </summary>
    Friend WithEvents Image1 As System.Windows.Forms.PictureBox
    Friend WithEvents CommandButton_Fabrikeinstellung As System.Windows.Forms.Button
    Friend WithEvents CommandButton_StandardWiederherstellen As System.Windows.Forms.Button
    Friend WithEvents CommandButton_AnderesDokument As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Help As System.Windows.Forms.Button
    Friend WithEvents Frame_TermResults1 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_TermResults2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Toggle button that sits beside the status Label. A Button keeps no on or off state of its
    ''' own, so any toggled state has to be held and shown by code, for instance in Label_MTStatus.
    ''' </summary>
    Friend WithEvents CommandButton_MTToggleActivity As System.Windows.Forms.Button
    Friend WithEvents Label_MTServers As System.Windows.Forms.Label
    Friend WithEvents Label_MTStatus As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ShowTDBResultsInScout As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ShowTDBResultsInDoc As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Colors As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoErsetzenKennzeichnen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DatumZeitAutoErsetzen As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each colour CheckBox has a Button of matching name below it. The pairing is by name only,
    ''' and nothing in the controls links a CheckBox to its Button.
    ''' </summary>
    Friend WithEvents CheckBox_Color100 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ColorFuzzyToBeEdited As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ColorNotTransl As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ColorFuzzyEdited As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ColorManual As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Separate button for the whole document, beside the per-category colour buttons.
    ''' </summary>
    Friend WithEvents CommandButton_ColorCompleteDoc As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Color100 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_ColorFuzzyToBeEdited As System.Windows.Forms.Button
    Friend WithEvents CommandButton_ColorFuzzyEdited As System.Windows.Forms.Button
    Friend WithEvents CommandButton_ColorNotTransl As System.Windows.Forms.Button
    Friend WithEvents CommandButton_ColorManual As System.Windows.Forms.Button
    Friend WithEvents CheckBox_ColorMT As System.Windows.Forms.CheckBox
    Friend WithEvents CommandButton_ColorMT As System.Windows.Forms.Button
    Friend WithEvents CheckBox_ShowTMResultsInScout As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ShowTMResultsInDoc As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Stand-alone CheckBox. Unlike a RadioButton, checking it affects no other control.
    ''' </summary>
    Friend WithEvents CheckBox_RestrUpdateSearchToMainTM As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Placing these in the same container as the TM pair above would make all four one exclusive
    ''' group. Checking one would then clear the other side.
    ''' </summary>
    Friend WithEvents OptionButton_UntranslatedUnitsOnlyTDB As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_AllUnitsTDB As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Frame that can contain the TDB search option buttons. Radio buttons placed inside it form a
    ''' group apart from those on the form's other pages.
    ''' </summary>
    Friend WithEvents Frame_TDBSearchOptions As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_WordsWithDigitsAutoReplace As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ColorTDBhitsInSource As System.Windows.Forms.CheckBox
    Friend WithEvents CommandButton_ColorForTDBhitsInSource As System.Windows.Forms.Button
    ''' <summary>
    ''' This wildcard pair and the other RadioButtons follow the same parent rule. If both sat
    ''' directly on Page_TMSearch alongside OptionButton_AllUnits, checking one would clear that
    ''' button too.
    ''' </summary>
    Friend WithEvents OptionButton_UseDBWildcardSettings As System.Windows.Forms.RadioButton
    Friend WithEvents Label_AllowedWildcards As System.Windows.Forms.Label
    Friend WithEvents ComboBox_AllowedWildcards As System.Windows.Forms.ComboBox
    Friend WithEvents Label_MaxWildcardLength As System.Windows.Forms.Label
    ''' <summary>
    ''' Text holding a length. Integer.TryParse("3", n) gives 3, while "" leaves n at 0, which would
    ''' otherwise pass as a real length of zero.
    ''' </summary>
    Friend WithEvents TextBox_MaxWildcardLength As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_EnableWildcardSearching As System.Windows.Forms.CheckBox
    Friend WithEvents OptionButton_UseDocWildcardSettings As System.Windows.Forms.RadioButton
    Friend WithEvents Label_PrevalentWordsThreshold As System.Windows.Forms.Label
    ''' <summary>
    ''' Numeric text paired with Label_Percent3. "40" converts to 40, and a value such as "140" also
    ''' converts, so the 0 to 100 percent range is not enforced by the TextBox.
    ''' </summary>
    Friend WithEvents TextBox_PrevalentWordsThreshold As System.Windows.Forms.TextBox
    Friend WithEvents Label_Percent3 As System.Windows.Forms.Label
    Friend WithEvents Label_PrevalentWordsMode As System.Windows.Forms.Label
    ''' <summary>
    ''' Mode choice in a ComboBox. SelectedIndex -1 means no mode is chosen, which differs from
    ''' choosing the first entry at index 0.
    ''' </summary>
    Friend WithEvents ComboBox_PrevalentWordsMode As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_InterneTagsIgnorieren As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_IgnoreIndexFields As System.Windows.Forms.CheckBox
    Friend WithEvents Label_TagPenalty As System.Windows.Forms.Label
    ''' <summary>
    ''' Penalty text paired with Label_Percent4. TryParse yields an Integer, so "2.5" fails under
    ''' Integer.TryParse rather than rounding.
    ''' </summary>
    Friend WithEvents TextBox_TagPenalty As System.Windows.Forms.TextBox
    Friend WithEvents Label_Percent4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Two buttons with similar purpose by name: this one and CommandButton_AlsStandardSpeichern
    ''' are separate controls with separate Click events.
    ''' </summary>
    Friend WithEvents CommandButton_SaveAsDefault As System.Windows.Forms.Button
    Friend WithEvents CommandButton_TypOptionen As System.Windows.Forms.Button
    Friend WithEvents CheckBox_CorrectSpacesBetweenSegments As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_RemoveTagsForNonTaggedDocs As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_MarkInternalTags As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoWildcardPrep As System.Windows.Forms.CheckBox
    Friend WithEvents Label_AutoWildcardMinLen As System.Windows.Forms.Label
    ''' <summary>
    ''' Minimum length and the two short lengths below are three separate texts. Each has to be
    ''' converted on its own, and nothing in the TextBoxes keeps them consistent with each other.
    ''' </summary>
    Friend WithEvents TextBox_AutoWildcardMinLen As System.Windows.Forms.TextBox
    Friend WithEvents Label_AutoWildcardShortStart As System.Windows.Forms.Label
    Friend WithEvents TextBox_AutoWildcardShortStart As System.Windows.Forms.TextBox
    Friend WithEvents Label_AutoWildcardShortEnd As System.Windows.Forms.Label
    Friend WithEvents TextBox_AutoWildcardShortEnd As System.Windows.Forms.TextBox
    Friend WithEvents CommandButton_MTOptions As System.Windows.Forms.Button
    Friend WithEvents Frame_Dictionaries As System.Windows.Forms.GroupBox
    Friend WithEvents CommandButton_DicToggleActivity As System.Windows.Forms.Button
    Friend WithEvents CommandButton_DicGetAvailLangs As System.Windows.Forms.Button
    Friend WithEvents Label_DicServers As System.Windows.Forms.Label
    Friend WithEvents Label_DicStatus As System.Windows.Forms.Label
    Friend WithEvents CommandButton_DicOptions As System.Windows.Forms.Button
    ''' <summary>
    ''' Dictionary ListView parallel to ListView_AvailMTProgs. The two lists share no items.
    ''' </summary>
    Friend WithEvents ListView_AvailDicProgs As System.Windows.Forms.ListView
    Friend WithEvents Frame_MTactivity As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The activity, results and server-selection choices are separate radio sets. Each stays
    ''' independent only while its buttons share a parent and the other sets use different parents.
    ''' </summary>
    Friend WithEvents OptionButton_MToff As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_MTall As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_MTnoTMResult As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Results frame, a container apart from Frame_MTactivity, so its two RadioButtons switch only
    ''' each other off.
    ''' </summary>
    Friend WithEvents Frame_MTResults As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_MTShowInSpecialBox As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_MTInMainBoxIfEmpty As System.Windows.Forms.RadioButton
    Friend WithEvents Frame_ServerSelection As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_PriorityLocalServer As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The server-selection pair sits under Frame_ServerSelection, so checking one clears only the
    ''' other member of this pair.
    ''' </summary>
    Friend WithEvents OptionButton_PriorityInternetServer As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_ShowMTResultsInScout As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ShowMTResultsInDoc As System.Windows.Forms.CheckBox
    Friend WithEvents Label_ProjectID As System.Windows.Forms.Label
    Friend WithEvents TextBox_ProjectID As System.Windows.Forms.TextBox
    Friend WithEvents Label_ProjectClient As System.Windows.Forms.Label
    Friend WithEvents TextBox_ProjectClient As System.Windows.Forms.TextBox
    Friend WithEvents Label_ProjectStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' Status ComboBox. With the DropDownList style only entries from Items can be chosen, while
    ''' with DropDown any typed text is accepted as Text.
    ''' </summary>
    Friend WithEvents ComboBox_ProjectStatus As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_ProjectCategories As System.Windows.Forms.TextBox
    Friend WithEvents Label_ProjectCategories As System.Windows.Forms.Label
    Friend WithEvents Frame_DicResults As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_DicShowInSpecialBox As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_DicInMainBoxIfEmpty As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Radio exclusion here again depends on the parent container, not on the buttons' names or
    ''' declaration order.
    ''' </summary>
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Numbered RadioButtons in Frame2. Their grouping follows their parent, as for the named ones.
    ''' </summary>
    Friend WithEvents OptionButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_ShowDicResultsInScout As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ShowDicResultsInDoc As System.Windows.Forms.CheckBox
    Friend WithEvents Frame_DicActivity As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Dictionary activity buttons in Frame_DicActivity, parallel to the MT ones. These three
    ''' exclude one another only when all three share that frame.
    ''' </summary>
    Friend WithEvents OptionButton_DicOff As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_DicAll As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_DicNoTMResult As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_DoNotDeleteSpacesAtEndOfSegment As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The three first-TM options are independent CheckBoxes. Checking the first does not check or
    ''' enable the two narrower ones.
    ''' </summary>
    Friend WithEvents CheckBox_FirstTMonly As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_FirstTMonlyMainTM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_FirstTMonlyFullMatches As System.Windows.Forms.CheckBox
    Friend WithEvents CommandButton_SecTMOptions As System.Windows.Forms.Button
    Friend WithEvents CommandButton_SecTDBOptions As System.Windows.Forms.Button
    ''' <summary>
    ''' Numbered headers carry no owner in their names. A ColumnHeader belongs to one ListView's
    ''' Columns collection at a time, so each is tied to a single list.
    ''' </summary>
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' ColumnHeader.Index is -1 until the header is added to a ListView's Columns collection. After
    ''' that it gives the header's position, for example 0 for the first column.
    ''' </summary>
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' A ToolTip is a component rather than a control. It shows text only for controls it has been
    ''' given text for, and it must be released through a container since no Controls collection
    ''' holds it.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Numbered header declared after ToolTip1. Its column position comes from its place in the
    ''' owning Columns collection, not from its number or where it is declared.
    ''' </summary>
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' Declared after the numbered headers but grouped by name with the abbreviation controls.
    ''' Declaration order has no effect on layout or tab order.
    ''' </summary>
    Friend WithEvents CommandButton_AbbreviationsDefault As System.Windows.Forms.Button

    ''' <summary>
    ''' Fields of the working state. Booleans start as False, strings as Nothing and Integers as 0
    ''' until something assigns them. Any code that reads them before that sees these defaults.
    ''' </summary>
    Public _changed As Boolean
    ''' <summary>
    ''' Private, so only members of this class can set it, including code in every part of this
    ''' Partial class. The Public fields around it can be written by any code in the assembly that
    ''' holds a reference, because the class itself is Friend.
    ''' </summary>
    Private _currentFileName As String
    Public _projectName As String
    Public _projectId As String
    Public _autoSave As Boolean
    Public _showWarnings As Boolean
    Public _tmPath As String
    Public _currentSettings As be.FormFiller
    Public _currentProject As bg.DocumentOptions
    ''' <summary>
    ''' These lists are Nothing until an instance is created and assigned. Any access before that
    ''' fails with a null reference.
    ''' </summary>
    Private _exceptionList As List(Of String)
    ''' <summary>
    ''' Sentence end markers kept as a List(Of String), which allows duplicates. Adding "." twice
    ''' stores it twice unless Contains is checked first.
    ''' </summary>
    Private _sentenceEndMarkers As List(Of String)
    ''' <summary>
    ''' Boolean flags that start as False. Being Private, they change only through members of this
    ''' class.
    ''' </summary>
    Private _isLoading As Boolean
    Private _isUpdating As Boolean
    Private _hasUnsavedChanges As Boolean
    Public _defaultFileName As String
    Public _defaultTmName As String
    ''' <summary>
    ''' Integer fields start at 0, so they read as 0 until assigned. The TextBoxes that sit beside
    ''' the percent labels hold only text, which has to be converted before it can be stored here.
    ''' </summary>
    Public _minMatchValue As Integer
    ''' <summary>
    ''' Public Integer, so any code in the assembly can set it directly, including values outside a
    ''' percent range such as -5 or 150.
    ''' </summary>
    Public _minMatchValueSubSegment As Integer
    ''' <summary>
    ''' Private, unlike the two match values above, so a value for it can come only through this
    ''' class's own members.
    ''' </summary>
    Private _maxAlternatives As Integer
    Private _isInitialized As Boolean
    ''' <summary>
    ''' Private strings that start as Nothing. Comparing Nothing with "" using the VB = operator
    ''' gives True, while String.Equals(Nothing, "") gives False, so the chosen comparison decides
    ''' whether an unset value counts as unchanged.
    ''' </summary>
    Private _originalDocumentType As String
    Private _originalTranslatorInfo As String
    ''' <summary>
    ''' Boolean that starts as False. A form raises FormClosing before FormClosed, and setting
    ''' Cancel in FormClosing keeps the form open.
    ''' </summary>
    Private _isFormClosing As Boolean
    ''' <summary>
    ''' Only reachable from inside the class.
    ''' </summary>
    Private _translationEngine As ProjectManagement.ProjectModule.ProjectDetails
    ''' <summary>
    ''' Shared, so there is one slot for the whole application domain, common to every instance of
    ''' the form. It stays Nothing until assigned. While it is set, it keeps the referenced form
    ''' reachable even after that form has been closed.
    ''' </summary>
    Private Shared _instance As DesignerForm
End Class
End Namespace
