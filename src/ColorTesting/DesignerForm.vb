' Declares the fields of a Windows Forms dialog: the controls of a tabbed settings window and a
' small set of form-level state values. The controls are grouped by type into tab controls with
' their pages, group boxes, labels, buttons, check boxes, radio buttons, combo boxes, numeric
' up-down boxes, text boxes, and list views with column headers. Every control field is Friend and
' WithEvents, so other code in the assembly can reach it and Handles clauses can bind to its
' events. The trailing fields hold private flags, page indexes, colours and a file name, plus two
' public values and a shared instance slot. No field has an initializer, so each starts at its
' type's default value until something assigns it.
Namespace ColorTesting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class DesignerForm
    Inherits System.Windows.Forms.Form

    'Wichtig für den Windows Form-Designer.
    Private _componentContainer As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is Nothing until assigned. Because the field is WithEvents, assigning a
    ''' new control moves any Handles-bound handlers from the old object to the new one, and
    ''' assigning Nothing detaches them. A TabControl such as MultiPage5 shows a page only once the
    ''' page is in its TabPages collection, and SelectedIndex follows that collection's order, not
    ''' the order of the fields here.
    ''' </summary>
    Friend WithEvents MultiPage5 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Declaring a TabPage field attaches the page to no TabControl. A control has one Parent at a
    ''' time, so adding the same page to a second TabPages collection removes it from the first.
    ''' </summary>
    Friend WithEvents IdentischeSegmente As System.Windows.Forms.TabPage
    Friend WithEvents UnterschiedlicheSegmente As System.Windows.Forms.TabPage
    Friend WithEvents Label_SchriftfarbeIdentische As System.Windows.Forms.Label
    Friend WithEvents CommandButton_SchriftfarbeIdentische As System.Windows.Forms.Button
    Friend WithEvents CommandButton_SchriftfarbeNummerierung As System.Windows.Forms.Button
    Friend WithEvents Label_SchriftfarbeNummerierung As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container: controls in its Controls collection move, hide and disable with
    ''' it. RadioButtons group by parent container, so a box's child list decides which options
    ''' exclude one another.
    ''' </summary>
    Friend WithEvents Frame_Ausgangstext As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing until an item is chosen. With
    ''' the default DropDown style, Text can also hold typed text that matches no item in the list,
    ''' so Text and SelectedItem can disagree.
    ''' </summary>
    Friend WithEvents ComboBox_Spezialeffekt1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Textmarkierung1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Textmarkierung1 As System.Windows.Forms.Label
    Friend WithEvents Label_Spezialeffekt1 As System.Windows.Forms.Label
    Friend WithEvents Frame_Datenbanksegmente As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The suffix 2 controls repeat the types and name stems of the suffix 1 set above. These
    ''' declarations place no control inside any group box, so the shared suffix is the only pairing
    ''' visible at this point.
    ''' </summary>
    Friend WithEvents ComboBox_Spezialeffekt2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Textmarkierung2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Textmarkierung2 As System.Windows.Forms.Label
    Friend WithEvents Label_Spezialeffekt2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The six TabPage fields that follow MultiPage4 appear in a fixed declaration order. Tab order
    ''' and page indexes come only from the TabPages collection a page is added to, so reordering
    ''' these lines changes nothing at run time.
    ''' </summary>
    Friend WithEvents MultiPage4 As System.Windows.Forms.TabControl
    Friend WithEvents DatenbankAusgangstext100 As System.Windows.Forms.TabPage
    Friend WithEvents DatenbankAusgangstext95 As System.Windows.Forms.TabPage
    Friend WithEvents DatenbankAusgangstext80 As System.Windows.Forms.TabPage
    Friend WithEvents DatenbankAusgangstextU80 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Identifiers such as DatenbankÜbersetzung and Übersetzung contain non-ASCII letters, which
    ''' Visual Basic accepts. Every reference must spell them with exactly the same characters.
    ''' </summary>
    Friend WithEvents DatenbankÜbersetzung As System.Windows.Forms.TabPage
    Friend WithEvents Terminologie As System.Windows.Forms.TabPage
    Friend WithEvents Label_CheckColorTranslation As System.Windows.Forms.Label
    Friend WithEvents CommandButton_BackgroundColorTranslation As System.Windows.Forms.Button
    Friend WithEvents Label_FarbtestTerminologie As System.Windows.Forms.Label
    Friend WithEvents CommandButton_HintergrundfarbeTerminologie As System.Windows.Forms.Button
    ''' <summary>
    ''' A TabControl keeps controls on unselected pages alive and holding their values, so settings
    ''' entered on one page survive a switch to another page.
    ''' </summary>
    Friend WithEvents MultiPage3 As System.Windows.Forms.TabControl
    Friend WithEvents Ausgangstext As System.Windows.Forms.TabPage
    Friend WithEvents Übersetzung As System.Windows.Forms.TabPage
    Friend WithEvents Label_Absatzabstand1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown holds a Decimal Value kept between Minimum and Maximum, which default to 0
    ''' and 100. Typed input beyond the range is clamped to the nearest bound, so 120 becomes 100.
    ''' Assigning Value = 120 in code on a default-range box instead throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown_AbsatzabstandVor1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_AbsatzabstandVor1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_AbsatzabstandNach1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_AbsatzabstandNach1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_EinzugLinks1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_Einzug1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_EinzugRechts1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_EinzugRechts1 As System.Windows.Forms.Label
    Friend WithEvents Label_EinzugLinks1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Linienart1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Linienart1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Linienbreite1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Linienbreite1 As System.Windows.Forms.Label
    Friend WithEvents Label_Linienfarbe1 As System.Windows.Forms.Label
    Friend WithEvents Label_Linienabstand1 As System.Windows.Forms.Label
    Friend WithEvents Label_LinienabstandOben1 As System.Windows.Forms.Label
    Friend WithEvents Label_LinienabstandUnten1 As System.Windows.Forms.Label
    Friend WithEvents Label_LinienabstandLinks1 As System.Windows.Forms.Label
    Friend WithEvents Label_LinienabstandRechts1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each of the four NumericUpDown boxes below keeps its own Minimum, Maximum and Increment.
    ''' With the default DecimalPlaces of 0 they display whole numbers, while Value stays a Decimal
    ''' that a reader converts if it needs an Integer.
    ''' </summary>
    Friend WithEvents NumericUpDown_LinienabstandOben1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_LinienabstandUnten1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_LinienabstandLinks1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_LinienabstandRechts1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Button fields raise Click, which a method can bind through a clause such as Handles
    ''' CommandButton_Linienfarbe1.Click. The WithEvents declaration is what makes that clause
    ''' legal.
    ''' </summary>
    Friend WithEvents CommandButton_Linienfarbe1 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Hintergrundfarbe1 As System.Windows.Forms.Button
    Friend WithEvents Label_Farbtest2 As System.Windows.Forms.Label
    Friend WithEvents Frame_Absatz2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Absatzabstand2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_AbsatzabstandVor2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_AbsatzabstandVor2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_AbsatzabstandNach2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_AbsatzabstandNach2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_EinzugLinks2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_Einzug2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_EinzugRechts2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_EinzugLinks2 As System.Windows.Forms.Label
    Friend WithEvents Frame_Rahmenlinie2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Linienart2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Linienart2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Linienbreite2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Linienbreite2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_LinienabstandOben2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_LinienabstandUnten2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_LinienabstandLinks2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_LinienabstandRechts2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CommandButton_Linienfarbe2 As System.Windows.Forms.Button
    Friend WithEvents Label_Linienfarbe2 As System.Windows.Forms.Label
    Friend WithEvents Label_LinienabstandRechts2 As System.Windows.Forms.Label
    Friend WithEvents Label_LinienabstandLinks2 As System.Windows.Forms.Label
    Friend WithEvents Label_LinienabstandUnten2 As System.Windows.Forms.Label
    Friend WithEvents Label_LinienabstandOben2 As System.Windows.Forms.Label
    Friend WithEvents Label_Linienabstand2 As System.Windows.Forms.Label
    Friend WithEvents CommandButton_Hintergrundfarbe2 As System.Windows.Forms.Button
    ''' <summary>
    ''' On a form shown modally, a click on a Button closes the form only when the button's
    ''' DialogResult is not None or a handler closes the form itself. The Enter and Escape keys
    ''' reach these buttons only if they are set as the form's AcceptButton and CancelButton.
    ''' </summary>
    Friend WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Friend WithEvents CommandButton_OK As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Fabrikeinstellung As System.Windows.Forms.Button
    Friend WithEvents CommandButton_StandardWiederherstellen As System.Windows.Forms.Button
    Friend WithEvents CommandButton_AlsStandardSpeichern As System.Windows.Forms.Button
    ''' <summary>
    ''' MultiPage1 and the six Page_ fields after it are one more TabControl and a set of TabPages.
    ''' Which pages belong to which control is decided only by TabPages membership, not by where the
    ''' fields sit in this list.
    ''' </summary>
    Friend WithEvents MultiPage1 As System.Windows.Forms.TabControl
    Friend WithEvents Page_Miscellaneous1 As System.Windows.Forms.TabPage
    Friend WithEvents Page_Miscellaneous2 As System.Windows.Forms.TabPage
    Friend WithEvents Page_QualityCheck As System.Windows.Forms.TabPage
    Friend WithEvents Page_Shortcuts As System.Windows.Forms.TabPage
    Friend WithEvents Page_ColorsAndFrames As System.Windows.Forms.TabPage
    Friend WithEvents Page_ExternalPrograms As System.Windows.Forms.TabPage
    Friend WithEvents Frame_AndereCATTools As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_NavigationBehavior As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_AusgangssatzKopieren As System.Windows.Forms.CheckBox
    Friend WithEvents Frame_TranslationMode As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons like these three, and every OptionButton_ field below, exclude one another only
    ''' when they share one parent container and keep the default AutoCheck. Checking one then
    ''' unchecks the other and raises CheckedChanged on both the newly checked and the newly cleared
    ''' button.
    ''' </summary>
    Friend WithEvents OptionButton_Manuell As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_Immer As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_Bedingt As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_Datenbankrecherchen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Tabellen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_TextBoxes As System.Windows.Forms.CheckBox
    Friend WithEvents Label_MenuLang As System.Windows.Forms.Label
    Friend WithEvents ComboBox_MenuLang As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_TRADOSAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_WordfastAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents Frame_Externe1 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_Externe2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ListView shows the ColumnHeaders in its Columns collection only in Details view.
    ''' SelectedItems has Count 0 while nothing is selected, so indexing SelectedItems(0) in that
    ''' state throws.
    ''' </summary>
    Friend WithEvents ListView_Externe1 As System.Windows.Forms.ListView
    Friend WithEvents Label_Name1 As System.Windows.Forms.Label
    Friend WithEvents Label_Shortcut1 As System.Windows.Forms.Label
    Friend WithEvents Label_Name2 As System.Windows.Forms.Label
    Friend WithEvents ListView_Externe2 As System.Windows.Forms.ListView
    Friend WithEvents Label_Shortcut2 As System.Windows.Forms.Label
    Friend WithEvents CommandButton_Delete1 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Shortcut1 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Vordefinierte1 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Benutzerdefinierte1 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Vordefinierte2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Delete2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Shortcut2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Benutzerdefinierte2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Bearbeiten2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Bearbeiten1 As System.Windows.Forms.Button
    ''' <summary>
    ''' ListView_Shortcuts follows the same ListView rules. Each ListViewItem fills the first column
    ''' with its Text and the later columns with its SubItems, in column order.
    ''' </summary>
    Friend WithEvents ListView_Shortcuts As System.Windows.Forms.ListView
    Friend WithEvents CommandButton_ShortcutEdit As System.Windows.Forms.Button
    Friend WithEvents Label_Befehl As System.Windows.Forms.Label
    Friend WithEvents Label_Shortcuts As System.Windows.Forms.Label
    Friend WithEvents CommandButton_SchreibeInDokument As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Hintergrundfarbe95 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Hintergrundfarbe80 As System.Windows.Forms.Button
    Friend WithEvents Label_Farbtest80 As System.Windows.Forms.Label
    Friend WithEvents CommandButton_HintergrundfarbeU80 As System.Windows.Forms.Button
    Friend WithEvents Label_FarbtestU80 As System.Windows.Forms.Label
    Friend WithEvents CommandButton_Lokalisieren As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Help As System.Windows.Forms.Button
    Friend WithEvents CheckBox_TagSchutz As System.Windows.Forms.CheckBox
    Friend WithEvents Frame_ShortcutDarstellung As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_System As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_InterfaceSprache As System.Windows.Forms.RadioButton
    Friend WithEvents CommandButton_InternetVerbindungen As System.Windows.Forms.Button
    Friend WithEvents Frame_InternetVerbindungen As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_Winsock As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_InternetExplorer As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_LogoportAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents CommandButton_ConnectionOptions As System.Windows.Forms.Button
    Friend WithEvents Frame_ExecuteCommands As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_BefehleNachAktivierung As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CommandsBeforeClosing As System.Windows.Forms.CheckBox
    Friend WithEvents CommandButton_NachAktivierungBearbeiten As System.Windows.Forms.Button
    Friend WithEvents CommandButton_DeleteAfterActivation As System.Windows.Forms.Button
    Friend WithEvents CommandButton_DeleteBeforeClosing As System.Windows.Forms.Button
    Friend WithEvents CommandButton_AddBeforeClosing As System.Windows.Forms.Button
    Friend WithEvents CommandButton_EditBeforeClosing As System.Windows.Forms.Button
    Friend WithEvents CommandButton_AddAfterActivation As System.Windows.Forms.Button
    Friend WithEvents ListView_CommandsBeforeClosing As System.Windows.Forms.ListView
    Friend WithEvents ListView_BefehleNachAktivierung As System.Windows.Forms.ListView
    Friend WithEvents Frame_UserInterface As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Werkzeugleiste As System.Windows.Forms.CheckBox
    Friend WithEvents CommandButton_WerkzeugleisteAnpassen As System.Windows.Forms.Button
    ''' <summary>
    ''' A CheckBox exposes a Boolean Checked. With the default ThreeState off, CheckState is only
    ''' Checked or Unchecked. CheckedChanged fires whenever the value actually changes, including
    ''' when code sets it, so setting a box to the value it already has raises no event.
    ''' </summary>
    Friend WithEvents CheckBox_CopyNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AdaptNumberFormatting As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AdaptTableRowHeight As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SwitchOffPagination As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ActivateNormalViewMode As System.Windows.Forms.CheckBox
    Friend WithEvents Frame_DatabaseHandling As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_AutoCompressTMs As System.Windows.Forms.CheckBox
    Friend WithEvents Frame_Scout As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_AlignLeft As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_AlignRight As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_AutomaticWindowAlignment As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AdjustWindowsVertically As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AdjustWindowsHorizontally As System.Windows.Forms.CheckBox
    Friend WithEvents Frame_DisplayOptionsList As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_RTFList As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_GridList As System.Windows.Forms.RadioButton
    Friend WithEvents Frame_UserInteraction As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_ShowDialogForNewTranslator As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AskForCATToolDeactivation As System.Windows.Forms.CheckBox
    Friend WithEvents OptionButton_ShowStartAssistant As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_ShowDocumentOptions As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_KeepSourceInClipboard As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CheckForProgUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AskBeforeUpdateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OptionButton_UpdateCheckMonthly As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_UpdateCheckWeekly As System.Windows.Forms.RadioButton
    Friend WithEvents Frame_QualityCheck As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_CheckWordCount As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_TooFewWords As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TextBox.Text is a String with no numeric constraint, so whatever a user types in this and
    ''' the other TextBox fields below reaches any reader unchanged. Integer.TryParse returns False
    ''' for input like 12a, while CInt throws InvalidCastException for it.
    ''' </summary>
    Friend WithEvents TextBox_TooFewWords As System.Windows.Forms.TextBox
    Friend WithEvents Label_TooFewWords As System.Windows.Forms.Label
    Friend WithEvents CheckBox_TooManyWords As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_TooManyWords As System.Windows.Forms.TextBox
    Friend WithEvents Label_TooManyWords As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ZahlenzahlWarnung As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SpellCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CheckSource As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CheckTranslation As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_BeforeClosing As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_NachAktivierung As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_QualityCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ZeichenzahlWarnung As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ZuWenigeZeichen As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_ZuWenigeZeichen As System.Windows.Forms.TextBox
    Friend WithEvents Label_ZuWenigeZeichen As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ZuVieleZeichen As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_ZuVieleZeichen As System.Windows.Forms.TextBox
    Friend WithEvents Label_ZuVieleZeichen As System.Windows.Forms.Label
    Friend WithEvents CheckBox_CheckTagConsistency As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CheckNumberFormatting As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CheckTagOrder As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_GoToStopsAtTUnotInMainTM As System.Windows.Forms.CheckBox
    Friend WithEvents Frame_ProgramUpdates As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_ProjectStart As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_FileExtensions As System.Windows.Forms.GroupBox
    Friend WithEvents Label_ZalriDexDoc As System.Windows.Forms.Label
    Friend WithEvents Label_FinalVersion As System.Windows.Forms.Label
    ''' <summary>
    ''' Each Preview TextBox is a separate control from its editable counterpart. Nothing in these
    ''' declarations links the two, so any copying of text between them has to be done in code.
    ''' </summary>
    Friend WithEvents TextBox_ZalriDexDocuments As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_FinalVersion As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_FinalVersionPreview As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ZalriDexDocumentsPreview As System.Windows.Forms.TextBox
    Friend WithEvents CommandButton_ZalriDexDocumentsDefault As System.Windows.Forms.Button
    Friend WithEvents CommandButton_FinalVersionDefault As System.Windows.Forms.Button
    Friend WithEvents CheckBox_ShowSelectionDialogForDB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_KeepCategorizationForTDB As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ColumnHeader fields are components, not controls. A header appears only after it is added to
    ''' one ListView's Columns collection, and its position there, not the number in its name, sets
    ''' its column index.
    ''' </summary>
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CommandButton_Hintergrundfarbe100 As System.Windows.Forms.Button
    Friend WithEvents Label_Farbtest100 As System.Windows.Forms.Label
    Friend WithEvents Frame_Rahmenlinie1 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_Absatz1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_EinzugRechts2 As System.Windows.Forms.Label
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
    ''' <summary>
    ''' ColumnHeader21 and ColumnHeader22 are declared before ColumnHeader19 and ColumnHeader20.
    ''' Since no field has an initializer, declaration order has no effect at run time.
    ''' </summary>
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' CheckBox and Label here, like Color below, are written without a namespace, so they resolve
    ''' through the imports in effect for this class.
    ''' </summary>
    Friend WithEvents CheckBox_AdaptBackgroundColor As CheckBox
    Friend WithEvents Label_Farbtest1 As Label
    Friend WithEvents Label_Farbtest95 As Label

    ''' <summary>
    ''' These four flags are private to the class and start as False. A new form object therefore
    ''' begins with none of them set, and only code inside the class can change them.
    ''' </summary>
    Dim _isLoading As Boolean
    Dim _isDirty As Boolean
    Dim _skipValidation As Boolean
    Dim _isInitialized As Boolean
    ''' <summary>
    ''' Both page indexes start at 0, so they are equal until one is assigned. Note that 0 is also
    ''' the index of a first tab, so the starting value does not mean "no page".
    ''' </summary>
    Dim _activePageIndex As Integer
    Dim _previousPageIndex As Integer
    ''' <summary>
    ''' A Color field starts as Color.Empty, whose IsEmpty is True. Empty compares unequal to
    ''' colours built with Color.FromArgb, so IsEmpty is how to tell that one of these colours has
    ''' never been set.
    ''' </summary>
    Dim _translationColor As Color
    Dim _highlightColor As Color
    ''' <summary>
    ''' _previousFileName is Nothing until assigned, so calling a String instance method on it
    ''' before then throws NullReferenceException.
    ''' </summary>
    Dim _previousFileName As String
    ''' <summary>
    ''' StatusText and LastPageIndex are public fields, not properties, so any code holding the form
    ''' can read or overwrite them without raising an event. They start as Nothing and 0.
    ''' </summary>
    Public StatusText As String
    Public LastPageIndex As Integer

    ''' <summary>
    ''' DefaultInstance is Shared, so one slot serves every DesignerForm object and stays Nothing
    ''' until assigned. A form stored here stays referenced after it is closed and disposed, so
    ''' IsDisposed on the stored form shows whether it can still be shown.
    ''' </summary>
    Friend Shared DefaultInstance As DesignerForm
End Class
End Namespace
