Imports System.Reflection
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Toolkit

''' <summary>
''' Shared state and helpers used across the add-in. As a module, every member is Shared, so there
''' is one instance of each list per AppDomain.
''' </summary>
Module ControlHelpers
    ''' <summary>
    ''' The field is Private, so only this module's own members can reach it.
    ''' </summary>
    Private cachedValue As Single
    ''' <summary>
    ''' Holds the selected files. List(Of String) keeps insertion order and allows duplicates.
    ''' Contains and Remove compare case-sensitively and ordinally, so two spellings of the same
    ''' Windows path count as different entries.
    ''' </summary>
    Public SelectedFiles As List(Of String)
    ''' <summary>
    ''' Holds the ignored files, with the same ordering, duplicate and comparison rules as
    ''' SelectedFiles. Nothing here stops a path from being in both lists at once.
    ''' </summary>
    Public IgnoredFiles As List(Of String)
    ''' <summary>
    ''' A module's Sub New is its shared constructor. It runs once, before the first use of any
    ''' member, so both lists are non-null when callers first read them. Both fields are public and
    ''' not ReadOnly, so a caller can assign a new list or Nothing and replace these instances for
    ''' everyone.
    ''' </summary>
    Sub New()
        ' Each list starts empty, so Count is 0 and a Contains check on any path returns False
        ' until a caller adds entries.
        SelectedFiles = New List(Of String)
        IgnoredFiles = New List(Of String)
    End Sub
    Public Sub ResetState()

    End Sub
    Public Sub RefreshDisplay()

    End Sub
    Public Sub ApplyDefaults()

    End Sub
    ''' <summary>
    ''' Returns True for any control and name, including a Nothing control or an empty name, so a
    ''' caller's check always takes its success branch.
    ''' </summary>
    Public Function ValidateControl(ByRef targetControl As Control, ByVal controlName As String) As Boolean
        Return True
    End Function

    Public Sub LoadListViewItems(ByRef targetList As ListView, ByVal key As String, ByRef filler As be.FormFiller)

    End Sub
    Public Function CombineNames(ByRef firstName As String, ByRef secondName As String) As String
        ' With only Nothing assigned, callers get a null String, not an empty one.
        CombineNames = Nothing

    End Function
    Public Sub ExportToWord(ByRef targetList As ListView, ByRef document As Microsoft.Office.Interop.Word.Document, ByRef mode As Byte, ByRef title As String, ByRef fileName As String)

    End Sub
    Public Sub ClearListView(ByRef targetList As ListView)

    End Sub
    Public Sub SortListView(ByRef targetList As ListView)
    End Sub
    ''' <summary>
    ''' Returns Nothing for every text, flag and suffix. Joining the result with the &amp; operator
    ''' behaves like an empty string, because VB treats a null String as "" there, but reading
    ''' .Length on it throws a NullReferenceException.
    ''' </summary>
    Public Function FormatText(ByVal text As String, ByVal flag As Boolean, ByVal suffix As String) As String
        FormatText = Nothing

    End Function
    Public Sub ShowForm(ByRef targetForm As System.Windows.Forms.Form, ByVal caption As String)
    End Sub
    ''' <summary>
    ''' The optional parameters default to center True and both offsets 0, so PositionForm(f,
    ''' "Main") is the same call as PositionForm(f, "Main", True, 0, 0).
    ''' </summary>
    Public Sub PositionForm(ByRef targetForm As System.Windows.Forms.Form, ByVal caption As String, Optional ByVal center As Boolean = True, Optional ByVal offsetX As Int32 = 0, Optional ByVal offsetY As Int32 = 0)
    End Sub

    Public Sub ApplyFormMode(ByRef targetForm As System.Windows.Forms.Form, ByVal mode As Byte, ByVal caption As String)

    End Sub
    ''' <summary>
    ''' Because isReadOnly defaults to False, a call that leaves out the flag passes False.
    ''' </summary>
    Public Sub SetTextBoxReadOnly(ByRef targetTextBox As System.Windows.Forms.TextBox, Optional ByVal isReadOnly As Boolean = False)
    End Sub
    Public Sub CloseForm(ByRef targetForm As System.Windows.Forms.Form)
    End Sub

    ''' <summary>
    ''' Returns True for any control and any colour, including Color.Empty and a Nothing control.
    ''' </summary>
    Public Function SetControlColor(ByRef targetControl As System.Windows.Forms.Control, ByVal newColor As System.Drawing.Color) As Boolean
        Return True

    End Function


    Public Sub AddLogEntry(ByVal text As String, ByVal number As Int32, ByVal source As String, ByVal level As Int32)

    End Sub
    Public Function CompareComboBoxes(ByRef firstBox As ComboBox, ByRef secondBox As ComboBox) As Boolean

        ' The result is True for any two boxes, even when they hold different items or one of them
        ' is Nothing.
        Return True
    End Function

    Public Function CombineFlags(ByVal firstFlag As Boolean, ByVal secondFlag As Boolean, ByVal thirdFlag As Boolean) As Byte
        ' The result is always 0, whatever the three flags are.
        CombineFlags = 0
    End Function

    Public Function UpdateCheckBoxes(ByVal flags As Byte, ByRef firstBox As CheckBox, ByRef secondBox As CheckBox, ByRef thirdBox As CheckBox) As Byte
        ' Nothing converts to the Byte default, so this returns 0.
        Return Nothing

    End Function

    Public Function UpdateRadioButtons(ByVal flags As Byte, ByRef firstButton As RadioButton, ByRef secondButton As RadioButton, ByRef thirdButton As RadioButton) As Byte
        ' Nothing converts to the Byte default, so this returns 0.
        Return Nothing

    End Function

    Public Sub SetDatabaseType()

    End Sub

    Public Sub SetServerType()

    End Sub

    ''' <summary>
    ''' Returns True for every value of the database type byte and for both server modes.
    ''' </summary>
    Public Function CreateDB(ByRef TextBoxComplete As TextBox, ByRef TextBoxDisplay As TextBox, ByRef ListViewSecondary As ListView, ByRef TextBoxInfo As TextBox, ByRef ToolTipDisplay As ToolTip, ByRef ZalriDexDBType As Byte, ByVal ServerMode As Boolean) As Boolean
        Return True

    End Function

    Public Sub LogMessage(ByVal message As String)

    End Sub
    ''' <summary>
    ''' BackUpData, NumberLanguage and FreeText are ByRef, but no assignment here changes them, so
    ''' the caller's variables keep the values they had before the call.
    ''' </summary>
    Public Function ValidateDatabaseSettings(ByRef TextBoxComplete As TextBox, ByRef TextBoxDisplay As TextBox, ByRef ListViewSecondary As ListView, ByRef TextBoxInfo As TextBox, ByRef ToolTipDisplay As ToolTip, ByRef BackUpData As ReportSettings.ExportOptions2, ByRef NumberLanguage As Boolean, ByRef FreeText As Byte, ByVal ServerMode As Boolean) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' CheckConnectionSettings and CheckServerSettings take the same parameters in the same order,
    ''' and both return True, so a caller cannot tell them apart by their results.
    ''' </summary>
    Public Function CheckConnectionSettings(ByRef TextBoxComplete As TextBox, ByRef TextBoxDisplay As TextBox, ByRef ListViewSecondary As ListView, ByRef TextBoxInfo As TextBox, ByRef ToolTipDisplay As ToolTip, ByRef Database As String, ByRef ZalriDexDBType As String, ByRef ServerMode As Boolean, ByRef DatabasesComplete As App.Xml.XmlImporter, ByVal InActivationOhneKonflikt As Boolean) As Boolean

        Return True

    End Function
    Public Function CheckServerSettings(ByRef TextBoxComplete As TextBox, ByRef TextBoxDisplay As TextBox, ByRef ListViewSecondary As ListView, ByRef TextBoxInfo As TextBox, ByRef ToolTipDisplay As ToolTip, ByRef Database As String, ByRef ZalriDexDBType As String, ByRef ServerMode As Boolean, ByRef DatabasesComplete As App.Xml.XmlImporter, ByVal InActivationOhneKonflikt As Boolean) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' ValidateTableSettings and ValidateIndexSettings share one signature, and each returns True
    ''' whether SetWidthMode is True or False.
    ''' </summary>
    Public Function ValidateTableSettings(ByRef TextBoxComplete As TextBox, ByRef TextBoxDisplay As TextBox, ByRef ListViewSecondary As ListView, ByRef TextBoxInfo As TextBox, ByRef ToolTipDisplay As ToolTip, ByVal SetWidthMode As Boolean) As Boolean

        Return True

    End Function

    Public Function ValidateIndexSettings(ByRef TextBoxComplete As TextBox, ByRef TextBoxDisplay As TextBox, ByRef ListViewSecondary As ListView, ByRef TextBoxInfo As TextBox, ByRef ToolTipDisplay As ToolTip, ByVal SetWidthMode As Boolean) As Boolean

        Return True


    End Function

    Public Function BuildConnectionString(ByVal dbType As Byte, ByVal serverMode As Boolean, ByVal databaseName As String) As String

        ' Returns a null String for every database type, server mode and name.
        Return Nothing


    End Function

    ''' <summary>
    ''' Returns True for any database name, including Nothing or an empty string, and for both
    ''' values of CompressExec.
    ''' </summary>
    Public Function TestDatabaseConnection(ByVal databaseName As String, ByRef TextBoxComplete As TextBox, ByRef TextBoxDisplay As TextBox, ByRef ListViewSecondary As ListView, ByRef TextBoxInfo As TextBox, ByRef ToolTipDisplay As ToolTip, ByVal CompressExec As Boolean) As Boolean

        Return True

    End Function


    ''' <summary>
    ''' All four arguments are ByRef, but none is assigned here, so the caller's query, filter flag,
    ''' table and field keep their values, and the result is Nothing.
    ''' </summary>
    Public Function BuildQueryText(ByRef query As String, ByRef useFilter As Boolean, ByRef tableName As String, ByRef fieldName As String) As String
        BuildQueryText = Nothing

    End Function

    ''' <summary>
    ''' The result is True even when no item in the list has the given text.
    ''' </summary>
    Public Function SelectListItem(ByVal itemText As String, ByVal targetList As ListView) As Boolean
        Return True

    End Function
    ''' <summary>
    ''' The two optional parameters default to appendText False and BearbNrFromCollect "", so a call
    ''' that gives only the text and the controls passes those values.
    ''' </summary>
    Public Sub WriteStatusText(ByVal text As String, ByRef TextBoxComplete As TextBox, ByRef TextBoxDisplay As TextBox, ByRef TextBoxInfo As TextBox, ByRef ToolTipDisplay As ToolTip, Optional ByVal appendText As Boolean = False, Optional ByVal BearbNrFromCollect As String = "")
    End Sub

    ''' <summary>
    ''' Returns True for every mode from 0 to 255 and for every filter text.
    ''' </summary>
    Public Function ApplyListFilter(ByVal mode As Byte, ByVal filterText As String, ByRef targetList As ListView) As Boolean
        Return True

    End Function
    ''' <summary>
    ''' The text is ByRef but no assignment here changes it, so a caller's value such as "a,b,"
    ''' comes back as "a,b," and the result is still True.
    ''' </summary>
    Public Function TrimTrailingSeparator(ByRef text As String, Optional ByVal force As Boolean = False) As Boolean

        Return True


    End Function
    ''' <summary>
    ''' This works like TrimTrailingSeparator: a value such as ",a,b" comes back unchanged, and the
    ''' result is True whether force is set or not.
    ''' </summary>
    Public Function TrimLeadingSeparator(ByRef text As String, Optional ByVal force As Boolean = False) As Boolean

        Return True

    End Function
    ''' <summary>
    ''' No value is assigned, so the result is the String default, Nothing.
    ''' </summary>
    Public Function GetCurrentTimestamp() As String

    End Function

    ''' <summary>
    ''' No value is assigned, so the result is Nothing for any input.
    ''' </summary>
    Public Function BuildFilePath(ByVal part1 As [String], ByVal part2 As [String], ByVal part3 As [String], ByVal part4 As [String], ByVal part5 As [String], ByVal part6 As [String]) As [String]
    End Function
    ''' <summary>
    ''' The body assigns no value, so GetFileExtension("report.docx") returns Nothing rather than
    ''' ".docx".
    ''' </summary>
    Public Function GetFileExtension(ByVal filePath As String) As String
    End Function
    Public Function GetFileName(ByVal filePath As String) As String
    End Function
    ''' <summary>
    ''' The body assigns no value, so JoinValues("a", "b", ";") returns Nothing, and concatenating
    ''' that result with &amp; gives "".
    ''' </summary>
    Public Function JoinValues(ByVal first As String, ByVal second As String, ByVal separator As String) As String
    End Function
    Public Function ReplaceTokens(ByVal text As String, ByVal token As String, ByVal replacement As String) As String
    End Function

    ''' <summary>
    ''' The function returns True but leaves the ByRef isValid as it was. A caller that passes
    ''' isValid = False gets True back while isValid is still False, so the two results can
    ''' disagree.
    ''' </summary>
    Public Function ValidateFormFields(ByRef firstBox As TextBox, ByRef secondBox As TextBox, ByRef thirdBox As TextBox, ByRef toolTipDisplay As ToolTip, ByRef firstValue As String, ByRef secondValue As String, ByRef thirdValue As String, ByRef isValid As Boolean) As Boolean

        Return True
    End Function

    ''' <summary>
    ''' The ByRef result is not assigned here, so after the call it still holds the text it had
    ''' before, whatever addNewLine is.
    ''' </summary>
    Public Sub AppendLine(ByVal first As String, ByVal second As String, ByVal separator As String, ByRef result As String, ByVal addNewLine As Boolean)
    End Sub
    Public Function EscapeIdentifier(ByVal identifier As String) As String

        ' The result is Nothing for every identifier, including one that is already bracketed or
        ' quoted.
        EscapeIdentifier = Nothing

    End Function


    ''' <summary>
    ''' ReadSettingsFromForm and LoadSettingsFromForm have the same signature. Each returns True and
    ''' leaves the ByRef settingsText and isValid as the caller set them.
    ''' </summary>
    Public Function ReadSettingsFromForm(ByRef firstBox As TextBox, ByRef secondBox As TextBox, ByRef thirdBox As TextBox, ByRef toolTipDisplay As ToolTip, ByRef settingsText As String, ByRef isValid As Boolean) As Boolean

        Return True
    End Function

    ''' <summary>
    ''' outputPath is ByRef but is not assigned here, so the caller's variable keeps its earlier
    ''' path whether overwrite is True or False.
    ''' </summary>
    Public Sub SetOutputPath(ByVal sourcePath As String, ByRef outputPath As String, ByVal overwrite As Boolean)

    End Sub


    ''' <summary>
    ''' QuoteValue("abc") returns Nothing. In VB, comparing that result with = to "" gives True,
    ''' because the operator treats a null String as empty.
    ''' </summary>
    Public Function QuoteValue(ByVal value As String) As String

        Return Nothing
    End Function


    Public Function LoadSettingsFromForm(ByRef firstBox As TextBox, ByRef secondBox As TextBox, ByRef thirdBox As TextBox, ByRef toolTipDisplay As ToolTip, ByRef settingsText As String, ByRef isValid As Boolean) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' As in SetOutputPath, the caller's logPath keeps the value it had before the call.
    ''' </summary>
    Public Sub SetLogPath(ByVal sourcePath As String, ByRef logPath As String, ByVal overwrite As Boolean)
    End Sub
    ''' <summary>
    ''' Neither ByRef string is assigned, so with first = "a" and second = "b" both still hold "a"
    ''' and "b" after the call, whatever the condition.
    ''' </summary>
    Public Sub ExchangeStrings(ByRef first As String, ByRef second As String, ByVal condition As Boolean)
    End Sub

    Public Sub AddListViewRow(ByRef targetList As ListView, ByVal firstText As String, ByVal secondText As String, ByVal selectRow As Boolean)

    End Sub

    ''' <summary>
    ''' detail defaults to "", and the result is Nothing with or without it.
    ''' </summary>
    Public Function FormatMessage(ByVal text As String, Optional ByVal detail As String = "") As String
        Return Nothing
    End Function


    Public Sub ShowError(ByVal message As String)

    End Sub



    ''' <summary>
    ''' No clamping happens here. With value 150, minimum 0 and maximum 100 the result is Nothing,
    ''' not "100", and the ByRef control is not assigned.
    ''' </summary>
    Public Function FormatNumericValue(ByRef targetControl As NumericUpDown, ByVal value As Int32, ByVal minimum As Int32, ByVal maximum As Int32, ByVal decimals As Int32, Optional ByVal prefix As String = "", Optional ByVal suffix As String = "", Optional ByVal silent As Boolean = False) As String

        Return Nothing

    End Function


    Public Sub SetNumericText(ByRef targetTextBox As TextBox, ByVal value As Int32, ByVal minimum As Int32, ByVal maximum As Int32, ByVal decimals As Int32, Optional ByVal prefix As String = "", Optional ByVal suffix As String = "", Optional ByVal silent As Boolean = False)


    End Sub
    ''' <summary>
    ''' This has the same range and format parameters as FormatNumericValue, and it returns Nothing
    ''' for any text or value.
    ''' </summary>
    Public Function FormatNumericText(ByVal text As String, ByVal value As Int32, ByVal minimum As Int32, ByVal maximum As Int32, ByVal decimals As Int32, Optional ByVal prefix As String = "", Optional ByVal suffix As String = "", Optional ByVal silent As Boolean = False) As String

        Return Nothing

    End Function

    Public Sub SetListBoxEnabled(ByRef targetList As ListBox, ByVal state As Boolean)
    End Sub
    Public Sub SetListBoxVisible(ByRef targetList As ListBox, ByVal state As Boolean)

    End Sub
    ''' <summary>
    ''' After SwapValues(x, y) with x = "1" and y = "2", x is still "1" and y is still "2", because
    ''' neither ByRef argument is assigned.
    ''' </summary>
    Public Sub SwapValues(ByRef first As String, ByRef second As String)

    End Sub
    Public Sub SetListBoxSelection(ByRef targetList As ListBox, ByVal state As Boolean)

    End Sub

    ''' <summary>
    ''' When the optional ByRef arguments are left out, VB passes temporary variables set to "", ""
    ''' and False, so the caller has no variable that could change. The result is True in every
    ''' case.
    ''' </summary>
    Public Function LoadListViewRows(ByRef targetList As ListView, ByRef key As String, Optional ByRef firstColumn As String = "", Optional ByRef secondColumn As String = "", Optional ByRef append As Boolean = False) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Returns True for any text, even Nothing or an empty string, and whether selectItem is set or
    ''' not.
    ''' </summary>
    Public Function AddListBoxItem(ByRef targetList As ListBox, ByVal itemText As String, Optional ByVal selectItem As Boolean = False) As Boolean

        Return True

    End Function


    ''' <summary>
    ''' itemType is ByRef but is not assigned, so the caller's byte keeps its prior value while the
    ''' function returns True.
    ''' </summary>
    Public Function ResolveItemType(ByRef itemName As String, ByRef itemType As Byte, ByRef settings As App.Models.SettingsRecord) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' The body assigns no value, so every path, whether relative, absolute or empty, gives
    ''' Nothing.
    ''' </summary>
    Public Function NormalizePath(ByVal filePath As String) As String

    End Function

    ''' <summary>
    ''' The result is True, and the ByRef value is not assigned, so " x " comes back as " x ".
    ''' </summary>
    Public Function TryTrimValue(ByRef value As String) As Boolean

        Return True

    End Function


    Public Sub ProcessRecord(ByRef record As TerminologyEditor.TerminologyForm)

    End Sub

    Public Function GetComboIndex(ByRef targetBox As ComboBox) As Int32
        ' Nothing converts to the Int32 default, so this returns 0. That is also the index of a
        ' combo box's first item.
        Return Nothing

    End Function

    Public Function FindComboIndex(ByRef targetBox As ComboBox, ByRef startIndex As Int32) As Int32
        ' Returns 0 for any start index, even when startIndex is past the last item.
        Return Nothing
    End Function

    Public Sub ResetComboBoxes(ByRef firstBox As ComboBox, ByRef secondBox As ComboBox, ByRef thirdBox As ComboBox, ByRef fourthBox As ComboBox)
    End Sub

    Public Sub SyncComboBoxes(ByRef firstBox As ComboBox, ByRef secondBox As ComboBox, ByRef thirdBox As ComboBox, ByRef fourthBox As ComboBox)

    End Sub

    Public Sub ClearComboBox(ByRef targetBox As ComboBox)

    End Sub

    ''' <summary>
    ''' Every call returns Nothing, so two keys built from different inputs compare equal with =.
    ''' VB's = also treats Nothing as equal to "", so the key matches an empty string too.
    ''' </summary>
    Public Function BuildKey(ByVal first As String, ByVal second As String, ByVal flag As Boolean) As String

        Return Nothing

    End Function

    Public Sub ClearComboItems(ByRef targetBox As ComboBox)
    End Sub
    ''' <summary>
    ''' ReloadComboItems and ClearComboItems both take a single ByRef combo box and assign nothing
    ''' to it, so the caller's reference stays the same object.
    ''' </summary>
    Public Sub ReloadComboItems(ByRef targetBox As ComboBox)

    End Sub

    Public Sub EnableComboBox(ByRef targetBox As ComboBox)

    End Sub
    ''' <summary>
    ''' EnableComboBox and DisableComboBox share one signature and differ only by name, and neither
    ''' reassigns the box passed to it.
    ''' </summary>
    Public Sub DisableComboBox(ByRef targetBox As ComboBox)

    End Sub

End Module
End Namespace
