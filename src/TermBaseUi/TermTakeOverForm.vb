' Shows terminology and translation suggestions in a list and a rich text box, with buttons to
' take over a term or a translation, cancel, or close from the keyboard. The record list, IDs,
' proposal, source and attribute arrays, counters and flags live in private fields of one form
' object. Shared accessors read and write those fields through the Shared Instance field, so other
' code can fill and query the form without holding a reference. Clicking the list enables both
' take-over buttons, the Shown handler may enable the term button, and SelectPage opens the form
' modally.
Namespace TermBaseUi
Friend Class TermTakeOverForm

    'Flag appearance window
    Private isWindowShown As Boolean

    'marked item from listview
    Public TermText As String

    'flag of item got marked from listview
    Private isItemMarked As Boolean

    'original background color of richtextboxes
    Private originalBackColor As Color

    'current record list
    Private currentRecords As RecordCollections.RecordList

    '<summary>The ID of the translation (guid) in the current state/iteration</summary>
    Private translationId As String
    '<summary>The origin of the translation (guid) in the current state/iteration</summary>
    Private originId As String
    '<summary>The level of automatic origin of the translation</summary>
    Private originLevel As String

    'list of the single proposals
    Private proposalCount As Integer
    ''' <summary>
    ''' Read one element at a time by GetProposal; an index outside the array bounds throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private proposals() As String

    'list of the single sources
    Private sourceCount As Integer
    ''' <summary>
    ''' Set and read only as a whole array; sourceCount is a separate field that SetSources does not
    ''' change.
    ''' </summary>
    Private sources() As DbTools.DatabaseHelper.PathPair

    'count of attributes
    Private attributeCount As Integer
    Private attributes() As DbTools.DatabaseHelper.PathPair

    'dictionary entry counter
    Private entryCount As Integer
    Private entries() As DbTools.DatabaseHelper.PathPair

    'terminology counter
    Private terminologyCount As Integer

    ''' <summary>
    ''' Returned whole by GetTerminologyIds, and changed in place one slot at a time by
    ''' CopyTerminologyId.
    ''' </summary>
    Private terminologyIds() As String

    'dictionary entry counter
    Private dictionaryEntryCount As Integer

    ''' <summary>
    ''' Replaced only as a whole array by SetOriginLevels.
    ''' </summary>
    Private originLevels() As String
    'dictionary ID
    Private dictionaryIds() As String

    Private isFirstOpen As Boolean

    ''' <summary>
    ''' Records that the first-showing branch of the Shown handler has already run.
    ''' </summary>
    Private shownOnce As Boolean

    'allows only one click on the ListViewListe
    Private allowListClick As Boolean

    Private isTermChosen As Boolean

    Private isTranslationChosen As Boolean

    ''' <summary>
    ''' Reported to outside code by CanTakeOver.
    ''' </summary>
    Private takeOverAllowed As Boolean

    ''' <summary>
    ''' Decides whether the first showing enables the term button without a list click.
    ''' </summary>
    Private suggestionAvailable As Boolean
    Private isBusy As Boolean
    Private isClosing As Boolean

    ''' <summary>
    ''' Every Shared accessor below dereferences this field, so it must be assigned before any of
    ''' them is called, or they throw NullReferenceException.
    ''' </summary>
    Friend Shared Instance As TermTakeOverForm

    ''' <summary>
    ''' InitializeComponent creates the designer controls, so it must run before any handler or
    ''' accessor touches a control.
    ''' </summary>
    Public Sub New()
        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Resets the mark flag and disables the term button before closing, so the button stays off
    ''' until a list click or the Shown handler enables it again.
    ''' </summary>
    Private Sub CommandButton_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click
        'initiate the closing of the form
        'but first we set various flags
        isItemMarked = False
        CommandButton_TakeOverTerm.Enabled = False

        isWindowShown = False

        Me.Close()
    End Sub

    ''' <summary>
    ''' Enables both take-over buttons. The If only skips setting a term button that is already
    ''' enabled, so the end result is the same either way.
    ''' </summary>
    Private Sub ListView_Liste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView_Liste.Click
        If CommandButton_TakeOverTerm.Enabled = False Then
            CommandButton_TakeOverTerm.Enabled = True
        End If

        CommandButton_TakeOverTranslation.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears the shown flag and closes; nothing is copied to or from the fields here.
    ''' </summary>
    Private Sub CommandButton_TakeOverTranslation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_TakeOverTranslation.Click
        isWindowShown = False

        Me.Close()
    End Sub

    Private Sub CommandButton_TakeOverTerm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_TakeOverTerm.Click
    End Sub

    Private Sub CommandButton_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click
    End Sub

    ''' <summary>
    ''' Empties both the terminology text box and the list; filling them again is left to the
    ''' caller.
    ''' </summary>
    Public Sub ReloadTerminology()
        Me.RichTextBox_Terminology.Text = ""
        ListView_Liste.Items.Clear()
    End Sub

    ''' <summary>
    ''' Escape always closes; Enter closes only when Alt is held, and plain Enter falls through with
    ''' no effect.
    ''' </summary>
    Private Sub TermTakeOverForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'esc closes the form
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = Keys.Enter Then

            If e.Alt = True Then

                Me.Close()
            End If

        End If
    End Sub

    ''' <summary>
    ''' On the first run with suggestionAvailable False, isItemMarked and the term button keep their
    ''' earlier values, and shownOnce still becomes True.
    ''' </summary>
    Private Sub TermTakeOverForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'The first time the form is shown, the take over button is only enabled if a suggestion is available
        If Me.shownOnce <> True Then
            If Me.suggestionAvailable = True Then
                isItemMarked = True
                CommandButton_TakeOverTerm.Enabled = True
            End If

            Me.shownOnce = True
        Else
            isItemMarked = True
            CommandButton_TakeOverTerm.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same Escape and Alt+Enter rules as the KeyDown handler to key events passed in
    ''' by other code.
    ''' </summary>
    Public Sub ProcessKeyInput(ByVal keyArgs As System.Windows.Forms.KeyEventArgs)
        If keyArgs.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf keyArgs.KeyCode = Keys.Enter Then

            If keyArgs.Alt = True Then

                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' ShowDialog blocks the caller until the form closes.
    ''' </summary>
    Public Sub SelectPage(ByVal page As Integer)

        'open dialog window
        Me.ShowDialog()
    End Sub

    Private Sub MarkSuggestions(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Friend Shared Function CanTakeOver() As Boolean
        Return Instance.takeOverAllowed
    End Function

    Friend Shared Function GetInstance() As TermTakeOverForm
        Return Instance
    End Function


    ''' <summary>
    ''' The Object value is converted to String when it is assigned to the String field, and Nothing
    ''' stays Nothing.
    ''' </summary>
    Friend Shared Sub SetTranslationId(ByVal item As Object, ByVal value As Object)
        Instance.translationId = value
    End Sub


    Friend Shared Function GetTranslationId(ByVal item As Object) As Object
        Return Instance.translationId
    End Function


    Friend Shared Sub SetFirstOpen(ByVal item As Object, ByVal value As Boolean)
        Instance.isFirstOpen = value
    End Sub


    Friend Shared Sub SetTerminologyCount(ByVal item As Object, ByVal value As Integer)
        Instance.terminologyCount = value
    End Sub

    Friend Shared Sub SetSources(ByVal item As Object, ByVal value As Object)
        Instance.sources = value
    End Sub

    ''' <summary>
    ''' The Object value is converted to Integer on assignment, so a value that cannot be converted
    ''' throws InvalidCastException.
    ''' </summary>
    Friend Shared Sub SetEntryCount(ByVal item As Object, ByVal value As Object)
        Instance.entryCount = value
    End Sub

    ''' <summary>
    ''' Resizes the shared form object directly.
    ''' </summary>
    Friend Shared Sub SetFormSize(ByVal item As Object, ByVal value As System.Drawing.Size)
        Instance.Size = value
    End Sub

    Friend Shared Function GetAttributes(ByVal item As Object) As Object
        Return Instance.attributes
    End Function

    ''' <summary>
    ''' Throws IndexOutOfRangeException for an index outside the array bounds, and
    ''' NullReferenceException if no attribute array has been set yet.
    ''' </summary>
    Friend Shared Function GetAttribute(ByVal index As Integer) As Object
        Return Instance.attributes(index)
    End Function


    Friend Shared Sub SetAttributes(ByVal item As Object, ByVal value As Object)
        Instance.attributes = value
    End Sub

    Friend Shared Function GetCurrentRecords(ByVal item As Object) As Object
        Return Instance.currentRecords
    End Function


    ''' <summary>
    ''' The Object value is converted to RecordList on assignment, so any other type throws
    ''' InvalidCastException.
    ''' </summary>
    Friend Shared Sub SetCurrentRecords(ByVal item As Object, ByVal value As Object)
        Instance.currentRecords = value
    End Sub
    Friend Shared Sub SetWindowShown(ByVal item As Object, ByVal value As Boolean)
        Instance.isWindowShown = value
    End Sub

    Friend Shared Sub SetAttributeCount(ByVal item As Object, ByVal value As Object)
        Instance.attributeCount = value
    End Sub

    Friend Shared Sub HideTerminologyLabel(ByVal item As Object)
        Instance.Label_Terminologie.Visible = False
    End Sub


    Friend Shared Function GetSourceCount(ByVal item As Object) As Integer
        Return Instance.sourceCount
    End Function


    Friend Shared Function GetDictionaryEntryCount(ByVal item As Object) As Integer
        Return Instance.dictionaryEntryCount
    End Function


    Friend Shared Function FindItemIndex(ByVal item As Object, ByVal value As Object, ByVal flag As Boolean) As Integer
        Return 0
    End Function


    ''' <summary>
    ''' Only index selects the element.
    ''' </summary>
    Friend Shared Function GetProposal(ByVal index As Integer, ByVal position As Integer) As Object
        Return Instance.proposals(index)
    End Function


    ''' <summary>
    ''' item is converted to an Integer index. For example, with item 2 and position 5, slot 2
    ''' receives the ID held in slot 5, and slot 5 is left unchanged.
    ''' </summary>
    Friend Shared Sub CopyTerminologyId(ByVal item As Object, ByVal position As Integer)
        Instance.terminologyIds(item) = Instance.terminologyIds(position)
    End Sub


    ''' <summary>
    ''' The column argument is the array index.
    ''' </summary>
    Friend Shared Function GetDictionaryId(ByVal item As Object, ByVal column As Integer) As Object
        Return Instance.dictionaryIds(column)
    End Function


    Friend Shared Function GetTerminologyCount(ByVal item As Object) As Object
        Return Instance.terminologyCount
    End Function


    Friend Shared Function GetSources(ByVal item As Object) As Object
        Return Instance.sources
    End Function


    Friend Shared Function GetEntryCount(ByVal item As Object) As Object
        Return Instance.entryCount
    End Function

    Friend Shared Function GetTerminologyIds(ByVal item As Object) As Object
        Return Instance.terminologyIds
    End Function


    Friend Shared Sub SetOriginLevels(ByVal item As Object, ByVal value As Object)
        Instance.originLevels = value
    End Sub

    Friend Shared Function GetFirstOpen(ByVal item As Object) As Boolean
        Return Instance.isFirstOpen
    End Function

    ''' <summary>
    ''' Hides the form without closing it, so the object and its fields stay in place for later
    ''' accessor calls.
    ''' </summary>
    Friend Shared Sub HideForm(ByVal item As Object)
        Instance.Hide()
    End Sub
End Class
End Namespace
