Namespace App.Forms
Partial Friend Class DesignerForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a different control to one
    ''' of these fields moves those handlers from the old control to the new one. Because the class
    ''' is Friend, Public here reaches only code in the same assembly.
    ''' </summary>
    Public WithEvents Label_ManuallyTranslated As System.Windows.Forms.Label
    ''' <summary>
    ''' Every field here starts as Nothing because none has an initializer, so reading a property
    ''' such as Text before a control has been created and assigned throws a NullReferenceException.
    ''' </summary>
    Public WithEvents TextBox_SegsManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_WordsManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_CharsManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_WordsManuallyPerc As System.Windows.Forms.TextBox
    Public WithEvents TextBox_CharsManuallyPerc As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SegsManuallyPerc As System.Windows.Forms.TextBox
    Public WithEvents TextBox_CharsPerWordManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_CharsPerSegManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_WordsPerSegManually As System.Windows.Forms.TextBox
    Public WithEvents Label_SourceManually As System.Windows.Forms.Label
    Public WithEvents TextBox_SourceCharsManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceSegsManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceWordsManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceParsManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceLettersManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceLettersCJKManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceDigitsManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourcePunctuationManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourcePunctuationCJKManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceSpacesManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceNumbersManually As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceParagraphsManually As System.Windows.Forms.TextBox
    Public WithEvents Label_Tags As System.Windows.Forms.Label
    ''' <summary>
    ''' The tag boxes are separate TextBox controls, and setting the Text of one never changes
    ''' another, so any total shown in TextBox_TotalTags is consistent with the per-source boxes
    ''' only if the code writes them together.
    ''' </summary>
    Public WithEvents TextBox_TotalTags As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceTags As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceTagsMT As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceTagsTMInt As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceTagsNotTranslated As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceTagsTMExt As System.Windows.Forms.TextBox
    Public WithEvents TextBox_SourceTagsManually As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_SaveStatsXML As System.Windows.Forms.Button
    ''' <summary>
    ''' WinForms raises CheckedChanged whenever Checked changes, including when code sets it, so any
    ''' handler attached to this check box also runs on programmatic changes.
    ''' </summary>
    Public WithEvents CheckBox_CombinedTRADOSStats As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' WinForms raises SelectedIndexChanged for programmatic changes as well as user choices, and
    ''' SelectedIndex is -1 while nothing is selected, so code reading it must allow for that value.
    ''' </summary>
    Public WithEvents ComboBox_TRADOSViewMode As System.Windows.Forms.ComboBox
    Public WithEvents Label_TRADOSViewMode As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoCheck left at its default of True, WinForms keeps radio buttons that share a parent
    ''' container mutually exclusive, so checking OptionButton_Line clears OptionButton_PerLine when
    ''' both sit in the same container, and each raises CheckedChanged.
    ''' </summary>
    Public WithEvents OptionButton_Line As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' TextBox.Text is always a String, so using the line length as a number requires a conversion,
    ''' and an empty or non-numeric entry will not convert.
    ''' </summary>
    Public WithEvents TextBox_LineLen As System.Windows.Forms.TextBox
    Public WithEvents OptionButton_PerLine As System.Windows.Forms.RadioButton
    Public WithEvents Label_AverageLineLength As System.Windows.Forms.Label

    ''' <summary>
    ''' Being Public on a Friend class, this and the other Public methods can be called from
    ''' anywhere in the assembly, but WinForms controls may only be touched on the thread that
    ''' created them, so callers on other threads must marshal through Control.Invoke. DocNo is
    ''' passed ByVal, so reassigning it inside never reaches the caller.
    ''' </summary>
    Public Sub SaveStats(ByVal DocNo As Integer)
    End Sub

    Public Sub ResetStatistics()
    End Sub

    Public Sub RecalculateStatistics()
    End Sub

    ''' <summary>
    ''' Both parameters are Integer, so swapping the two arguments still compiles, and nothing in
    ''' the signature catches a wrong order.
    ''' </summary>
    Public Sub SetSegmentCounts(ByVal firstCount As Integer, ByVal secondCount As Integer)
    End Sub

    ''' <summary>
    ''' Takes thirteen positional values: three Integers, seven Booleans and three Strings. Because
    ''' neighbouring parameters share a type, swapping two of them compiles without warning, so
    ''' named arguments such as option4:=True make calls safer to edit. All are ByVal, so
    ''' reassigning any of them, the Strings included, is not visible to the caller.
    ''' </summary>
    Public Sub ApplyStatisticsOptions(ByVal value1 As Integer, ByVal value2 As Integer, ByVal value3 As Integer,
                                      ByVal option1 As Boolean, ByVal option2 As Boolean, ByVal option3 As Boolean,
                                      ByVal option4 As Boolean, ByVal option5 As Boolean, ByVal option6 As Boolean,
                                      ByVal option7 As Boolean, ByVal text1 As String, ByVal text2 As String,
                                      ByVal text3 As String)
    End Sub

    ''' <summary>
    ''' This signature matches System.EventHandler, so the handler can be attached to standard
    ''' control events such as Click, TextChanged or CheckedChanged. Being Private, it can be
    ''' attached only from within this class.
    ''' </summary>
    Private Sub HandleStatsChange01(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Like HandleStatsChange01, none of these handlers carries a Handles clause, so each runs only
    ''' after AddHandler attaches it to an event, and sender, typed as Object, must be cast before
    ''' control members can be used.
    ''' </summary>
    Private Sub HandleStatsChange02(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange03(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange04(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange05(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange06(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange07(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange08(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange09(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange10(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub ExportStatistics()
    End Sub

    Public Sub ClearStatistics()
    End Sub

    Public Sub ShowStatistics()
    End Sub

    Private Sub HandleStatsChange11(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange12(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange13(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub CopyStatistics()
    End Sub

    Private Sub HandleStatsChange14(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange15(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange16(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange17(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange18(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange19(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange20(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange21(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub PrintStatistics()
    End Sub

    Private Sub HandleStatsChange22(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub LoadStatistics()
    End Sub

    ''' <summary>
    ''' Taking a plain Boolean, this can be called with the Checked value of a check box or radio
    ''' button directly.
    ''' </summary>
    Public Sub SetCombinedView(ByVal enabled As Boolean)
    End Sub

    Public Sub SetLineMode(ByVal enabled As Boolean)
    End Sub

    Public Sub UpdateLineLengthDisplay()
    End Sub

    ''' <summary>
    ''' length is Double and count is Integer, so an Integer passed for length widens implicitly,
    ''' while a Double passed for count is a narrowing conversion, accepted only when Option Strict
    ''' is Off and then rounded.
    ''' </summary>
    Public Sub SetAverageLineLength(ByVal length As Double, ByVal count As Integer)
    End Sub

    Private Sub HandleStatsChange23(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange24(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange25(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange26(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange27(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange28(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange29(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange30(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleStatsChange31(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub RefreshLayout()
    End Sub

    ''' <summary>
    ''' This is the last of thirty-two handlers, numbered 01 to 32, and all share the EventHandler
    ''' shape, so one handler can be attached to events on several controls, with sender identifying
    ''' which control raised the event.
    ''' </summary>
    Private Sub HandleStatsChange32(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

End Class
End Namespace
