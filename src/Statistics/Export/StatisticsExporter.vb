' Holds the StatisticsExporter module's shared state: one ExportOptions2, ReportTable,
' ExportSettings and WordSettings, plus an ExportJob array with an integer beside it. Alongside
' that state it declares the routines that read settings from XML nodes, save and load form
' controls, and read or write table rows and blocks. It also declares routines that write report,
' page, record and field levels to a Word.Document, along with number and text formatting helpers.
' Most routines take the structures and output document ByRef, so a routine can replace the
' caller's values or references instead of returning them.
Imports Microsoft.Office.Interop

Namespace Statistics.Export
Partial Friend Module StatisticsExporter
  ''' <summary>
  ''' Module fields exist once per application domain, and every caller in the assembly sees the
  ''' same values.
  ''' </summary>
  Public Options As ExportOptions2
  Public Table As ReportTable
  Public Settings As ExportSettings
  Public WordOptions As WordSettings
  ''' <summary>
  ''' Jobs is Nothing until ReDim'd. JobCount is a separate Integer and is not bound to the array's
  ''' length by any declaration.
  ''' </summary>
  Public Jobs() As ExportJob
  Public JobCount As Integer

  Public Sub SetFlags(ByVal initialize As Boolean, ByVal silent As Boolean)
  End Sub

  ''' <summary>
  ''' found and failed are ByRef Booleans, so the method can report through them to the caller. The
  ''' same pairing recurs in ReadXmlIndex and ReadTableHeader.
  ''' </summary>
  Public Sub ReadXmlNode(ByRef xmlSettings As App.Settings2.XmlSettings,
      ByRef node As System.Xml.XmlNode, ByRef nodeName As String, ByRef found As Boolean, ByRef failed As Boolean)
  End Sub

  Public Sub ReadXmlIndex(ByRef index As Integer, ByRef xmlSettings As App.Settings2.XmlSettings, ByRef node As System.Xml.XmlNode,
      ByRef found As Boolean, ByRef failed As Boolean)
  End Sub

  Public Sub ResetOptions(ByRef exportOptions As ExportOptions2)
  End Sub

  ''' <summary>
  ''' index, name, first, last and count are ByVal copies. The layouts and names arrays are ByRef,
  ''' so a ReDim inside would hand the caller the new arrays.
  ''' </summary>
  Public Sub ReadTableHeader(ByRef xmlSettings As App.Settings2.XmlSettings, ByRef node As System.Xml.XmlNode, ByVal index As Integer,
      ByVal name As String, ByVal first As Integer, ByVal last As Integer, ByVal count As Integer,
      ByRef layouts() As TableLayout, ByRef names() As String, ByRef found As Boolean, ByRef failed As Boolean)
  End Sub

  ''' <summary>
  ''' defaultText is Optional ByRef. When the caller omits it, a hidden temporary holding "" is
  ''' passed, and any write to it is lost.
  ''' </summary>
  Public Sub ReadTableCell(ByRef xmlSettings As App.Settings2.XmlSettings, ByRef node As System.Xml.XmlNode, ByRef cell As VisualBasicCompat.LegacyVbFunctions.ConversionState,
      ByRef cellName As String, Optional ByRef defaultText As String = "")
  End Sub

  Public Sub ReadTableLayout(ByRef xmlSettings As App.Settings2.XmlSettings, ByRef node As System.Xml.XmlNode, ByRef layouts() As TableLayout,
      ByRef layoutIndex As Integer, ByRef rowIndex As Integer, ByRef columnIndex As Integer, ByRef layoutName As String,
      ByRef firstRow As Integer, ByRef lastRow As Integer, ByRef count As Integer)
  End Sub

  Public Function GetFieldValue(ByVal fieldIndex As Integer) As Object
    Return Nothing

  End Function

  ''' <summary>
  ''' clear defaults to False when omitted. names is ByRef, so the caller's array reference can be
  ''' replaced.
  ''' </summary>
  Public Sub FillNames(ByVal count As Integer, ByRef names() As String, Optional ByVal clear As Boolean = False)
  End Sub

  ''' <summary>
  ''' valueType is the Microsoft.VisualBasic VariantType enumeration. The Word.Document is ByRef
  ''' while an Object is also returned, so the method can yield a result through both.
  ''' </summary>
  Public Function OpenDocument(ByVal valueType As VariantType, ByVal documentPath As String, ByVal templatePath As String, ByVal caption As String,
    ByVal password As String, ByRef document As Word.Document) As Object
    Return Nothing
  End Function

  ''' <summary>
  ''' SaveFormState and LoadFormState take the same ten arguments in the same order, so a caller can
  ''' pass one set of controls to both.
  ''' </summary>
  Public Sub SaveFormState(ByRef firstCheckBox As CheckBox, ByRef secondCheckBox As CheckBox, ByRef thirdCheckBox As CheckBox, ByRef fourthCheckBox As CheckBox,
      ByRef fifthCheckBox As CheckBox, ByRef sourceComboBox As ComboBox, ByRef targetComboBox As ComboBox, ByRef itemListView As ListView,
      ByRef formOptions As cr.Formularoptionen, ByRef preTranslate As TranslationTools.Dialogs.PreTranslateForm)
  End Sub

  Public Sub LoadFormState(ByRef firstCheckBox As CheckBox, ByRef secondCheckBox As CheckBox, ByRef thirdCheckBox As CheckBox, ByRef fourthCheckBox As CheckBox,
      ByRef fifthCheckBox As CheckBox, ByRef sourceComboBox As ComboBox, ByRef targetComboBox As ComboBox, ByRef itemListView As ListView,
      ByRef formOptions As cr.Formularoptionen, ByRef preTranslate As TranslationTools.Dialogs.PreTranslateForm)
  End Sub

  ''' <summary>
  ''' Takes the first eight arguments of SaveFormState and LoadFormState, without the options and
  ''' pre-translate form.
  ''' </summary>
  Public Sub ApplyFormControls(ByRef firstCheckBox As CheckBox, ByRef secondCheckBox As CheckBox, ByRef thirdCheckBox As CheckBox, ByRef fourthCheckBox As CheckBox,
      ByRef fifthCheckBox As CheckBox, ByRef sourceComboBox As ComboBox, ByRef targetComboBox As ComboBox, ByRef itemListView As ListView)
  End Sub

  ''' <summary>
  ''' cancelled and message are ByRef, so they can carry an outcome back alongside the changed job
  ''' list and flag values.
  ''' </summary>
  Public Sub ReadJobSettings(ByRef jobList() As ExportJob, ByRef formFiller As be.FormFiller, ByRef documentOptions As bg.DocumentOptions, ByRef names() As String,
      ByRef includeHeader As Boolean, ByRef includeFooter As Boolean, ByRef showBorders As Boolean, ByRef showTotals As Boolean,
      ByRef showIndex As Boolean, ByRef showSummary As Boolean, ByRef cancelled As Boolean, ByRef message As String)
  End Sub

  Public Sub LogMessage(ByVal message As String)
  End Sub

  Public Sub ResetProgress()
  End Sub

  ''' <summary>
  ''' Eighteen ByVal Integers follow the single ByRef cell, so the caller's integers cannot be
  ''' changed by this call.
  ''' </summary>
  Public Sub WriteRowValues(ByRef cell As VisualBasicCompat.LegacyVbFunctions.ConversionState, ByVal value1 As Integer, ByVal value2 As Integer,
    ByVal value3 As Integer, ByVal value4 As Integer, ByVal value5 As Integer, ByVal value6 As Integer,
    ByVal value7 As Integer, ByVal value8 As Integer, ByVal value9 As Integer,
    ByVal value10 As Integer, ByVal value11 As Integer, ByVal value12 As Integer, ByVal value13 As Integer,
    ByVal value14 As Integer, ByVal value15 As Integer, ByVal value16 As Integer, ByVal value17 As Integer,
    ByVal value18 As Integer)
  End Sub

  ''' <summary>
  ''' target comes first and source second, the same order as CopyTableLayout and CopyTableBlock.
  ''' </summary>
  Public Sub CopyCell(ByRef target As VisualBasicCompat.LegacyVbFunctions.ConversionState, ByRef source As VisualBasicCompat.LegacyVbFunctions.ConversionState)
  End Sub

  Public Function MergeCells(ByRef first As VisualBasicCompat.LegacyVbFunctions.ConversionState, ByRef second As VisualBasicCompat.LegacyVbFunctions.ConversionState) As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Return Nothing

  End Function

  ''' <summary>
  ''' Same operands as MergeCells plus separate, which is True when omitted.
  ''' </summary>
  Public Function MergeCellsOptional(ByRef first As VisualBasicCompat.LegacyVbFunctions.ConversionState, ByRef second As VisualBasicCompat.LegacyVbFunctions.ConversionState, Optional ByVal separate As Boolean = True) As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Return Nothing

  End Function

  Public Sub ClearTableLayout(ByRef layout As TableLayout)
  End Sub

  ''' <summary>
  ''' Nearly all arguments are ByRef, including mode, kind and style as Bytes limited to 0 to 255.
  ''' failed is last, so a caller can check it after the call.
  ''' </summary>
  Public Sub WriteTableRow(ByRef layouts() As TableLayout, ByRef sourceCell As VisualBasicCompat.LegacyVbFunctions.ConversionState, ByRef targetCell As VisualBasicCompat.LegacyVbFunctions.ConversionState, ByRef mode As Byte,
      ByRef rowIndex As Integer, ByRef isHeader As Boolean, ByRef kind As Byte, ByRef isFooter As Boolean,
      ByRef columnIndex As Integer, ByRef isTotal As Boolean, ByRef firstRow As Integer, ByRef lastRow As Integer,
      ByRef count As Integer, ByRef text As String, ByRef style As Byte, ByRef merged As Boolean,
      ByRef failed As Boolean)
  End Sub

  ''' <summary>
  ''' Takes the layout, block and column arrays together with blockCount, all ByRef, plus a
  ''' DocumentInfo.
  ''' </summary>
  Public Sub ReadTableRows(ByRef rowCount As Integer, ByRef layouts() As TableLayout, ByRef blocks() As TableBlock, ByRef blockCount As Integer,
      ByRef columns() As ColumnInfo, ByRef documentInfo As App.Documents.DocumentInfo, ByRef failed As Boolean)
  End Sub

  ''' <summary>
  ''' jobIndex is the only ByVal argument; the row bounds, caption, language strings, prefix and
  ''' suffix are ByRef.
  ''' </summary>
  Public Sub WriteTableRows(ByVal jobIndex As Integer, ByRef layouts() As TableLayout, ByRef blocks() As TableBlock, ByRef sourceCell As VisualBasicCompat.LegacyVbFunctions.ConversionState, ByRef targetCell As VisualBasicCompat.LegacyVbFunctions.ConversionState,
      ByRef rowIndex As Integer, ByRef caption As String, ByRef mode As Byte, ByRef firstRow As Integer,
      ByRef lastRow As Integer, ByRef sourceLanguage As String, ByRef targetLanguage As String, ByRef prefix As String, ByRef suffix As String)
  End Sub

  ''' <summary>
  ''' Both key and startIndex are ByRef, so the caller's start position can be changed by the call.
  ''' </summary>
  Public Function FindRowIndex(ByRef key As String, ByRef startIndex As Integer, ByRef blocks() As TableBlock) As Integer
    Return Nothing

  End Function

  ''' <summary>
  ''' Combines WriteTableRow's arguments with a columns array, a title and seven Integer values, all
  ''' passed ByRef.
  ''' </summary>
  Public Sub WriteTableBlock(ByRef layouts() As TableLayout, ByRef blocks() As TableBlock, ByRef columns() As ColumnInfo, ByRef sourceCell As VisualBasicCompat.LegacyVbFunctions.ConversionState, ByRef targetCell As VisualBasicCompat.LegacyVbFunctions.ConversionState,
      ByRef mode As Byte, ByRef rowIndex As Integer, ByRef columnIndex As Integer, ByRef isHeader As Boolean, ByRef caption As String,
      ByRef firstRow As Integer, ByRef title As String, ByRef lastRow As Integer, ByRef kind As Byte, ByRef isFooter As Boolean,
      ByRef text As String, ByRef style As Byte, ByRef value1 As Integer, ByRef value2 As Integer, ByRef value3 As Integer,
      ByRef value4 As Integer, ByRef value5 As Integer, ByRef value6 As Integer, ByRef value7 As Integer, ByRef merged As Boolean,
      ByRef failed As Boolean)
  End Sub

  ''' <summary>
  ''' Gives its result through the ByRef equal argument instead of a return value, so the caller
  ''' must pass a variable to read it.
  ''' </summary>
  Public Sub CompareRanges(ByRef first As CellRange, ByRef second As CellRange, ByRef equal As Boolean)
  End Sub

  Public Sub CopyTableLayout(ByRef target As TableLayout, ByRef source As TableLayout)
  End Sub

  Public Sub ResetTableLayout()
  End Sub

  Public Sub CopyTableBlock(ByRef target As TableBlock, ByRef source As TableBlock)
  End Sub

  ''' <summary>
  ''' SetLayoutMarginsFlag takes the same arguments plus a trailing apply Boolean.
  ''' </summary>
  Public Sub SetLayoutMargins(ByRef layout As TableLayout, ByVal leftMargin As Integer, ByVal topMargin As Integer, ByVal rightMargin As Integer,
      ByVal bottomMargin As Integer, ByVal spacing As Integer)
  End Sub

  Public Sub SetLayoutMarginsFlag(ByRef layout As TableLayout, ByVal leftMargin As Integer, ByVal topMargin As Integer, ByVal rightMargin As Integer,
      ByVal bottomMargin As Integer, ByVal spacing As Integer, ByVal apply As Boolean)
  End Sub

  ''' <summary>
  ''' Takes three arrays ByRef: CellEntry items alongside the two ConversionState arrays matching
  ''' CellEntry's Value and Display fields.
  ''' </summary>
  Public Sub LoadCellEntries(ByRef entries() As CellEntry, ByRef values() As VisualBasicCompat.LegacyVbFunctions.ConversionState, ByRef displays() As VisualBasicCompat.LegacyVbFunctions.ConversionState)
  End Sub

  ''' <summary>
  ''' WriteReportTable, WritePageGroup, WriteRecordGroup and WriteFieldSet take the four nesting
  ''' levels ReportTable, PageGroup, RecordGroup and FieldSet. Each has the same caption, prefix,
  ''' suffix and document tail.
  ''' </summary>
  Public Sub WriteReportTable(ByRef reportTable As ReportTable, ByRef caption As String, ByRef prefix As String, ByRef suffix As String, ByRef document As Word.Document)
  End Sub

  Public Sub WritePageGroup(ByRef group As PageGroup, ByRef caption As String, ByRef prefix As String, ByRef suffix As String, ByRef document As Word.Document)
  End Sub

  Public Sub WriteRecordGroup(ByRef group As RecordGroup, ByRef caption As String, ByRef prefix As String, ByRef suffix As String, ByRef document As Word.Document)
  End Sub

  Public Sub WriteFieldSet(ByRef fields As FieldSet, ByRef caption As String, ByRef prefix As String, ByRef suffix As String, ByRef document As Word.Document)
  End Sub

  ''' <summary>
  ''' WriteField, WriteTextBox, WriteRadioButton and WriteCheckBox share a ByVal caption, level,
  ''' prefix and suffix, followed by the ByRef document.
  ''' </summary>
  Public Sub WriteField(ByVal value As Object, ByVal caption As String, ByVal level As Integer, ByVal prefix As String, ByVal suffix As String,
      ByRef document As Word.Document)
  End Sub

  Public Sub WriteTextBox(ByRef textBox As TextBox, ByVal caption As String, ByVal level As Integer, ByVal prefix As String, ByVal suffix As String,
      ByRef document As Word.Document)
  End Sub

  Public Sub WriteRadioButton(ByRef radioButton As RadioButton, ByVal caption As String, ByVal level As Integer, ByVal prefix As String, ByVal suffix As String,
      ByRef document As Word.Document)
  End Sub

  Public Sub WriteCheckBox(ByRef checkBox As CheckBox, ByVal caption As String, ByVal level As Integer, ByVal prefix As String, ByVal suffix As String,
      ByRef document As Word.Document)
  End Sub

  ''' <summary>
  ''' Adds a leading name and an Object value to the shared caption, level, prefix, suffix and
  ''' document arguments.
  ''' </summary>
  Public Sub WriteHeader(ByVal name As String, ByVal value As Object, ByVal caption As String, ByVal level As Integer, ByVal prefix As String,
      ByVal suffix As String, ByRef document As Word.Document)
  End Sub

  ''' <summary>
  ''' The summary writers follow the same four nesting levels and argument tail as WriteReportTable
  ''' and its siblings.
  ''' </summary>
  Public Sub WriteReportSummary(ByRef reportTable As ReportTable, ByRef caption As String, ByRef prefix As String, ByRef suffix As String, ByRef document As Word.Document)
  End Sub

  Public Sub WritePageSummary(ByRef group As PageGroup, ByRef caption As String, ByRef prefix As String, ByRef suffix As String, ByRef document As Word.Document)
  End Sub

  Public Sub WriteRecordSummary(ByRef group As RecordGroup, ByRef caption As String, ByRef prefix As String, ByRef suffix As String, ByRef document As Word.Document)
  End Sub

  Public Sub WriteFieldSummary(ByRef fields As FieldSet, ByRef caption As String, ByRef prefix As String, ByRef suffix As String, ByRef document As Word.Document)
  End Sub

  ''' <summary>
  ''' Matches OpenDocument without the VariantType and document path arguments.
  ''' </summary>
  Public Function OpenTemplate(ByVal templatePath As String, ByVal caption As String, ByVal password As String,
      ByRef document As Word.Document) As Object
    Return Nothing

  End Function

  ''' <summary>
  ''' WriteRadioOption, WriteCheckOption and WriteTextOption take a ByVal text string where the
  ''' WriteRadioButton family takes an Integer level.
  ''' </summary>
  Public Sub WriteRadioOption(ByRef radioButton As RadioButton, ByVal caption As String, ByVal text As String, ByVal prefix As String, ByVal suffix As String,
      ByRef document As Word.Document)
  End Sub

  Public Sub WriteCheckOption(ByRef checkBox As CheckBox, ByVal caption As String, ByVal text As String, ByVal prefix As String, ByVal suffix As String,
      ByRef document As Word.Document)
  End Sub

  Public Sub WriteTextOption(ByRef textBox As TextBox, ByVal caption As String, ByVal text As String, ByVal prefix As String, ByVal suffix As String,
      ByRef document As Word.Document)
  End Sub

  ''' <summary>
  ''' Takes bold and separator ahead of the document and returns an Object.
  ''' </summary>
  Public Function BuildFooter(ByVal caption As String, ByVal bold As Boolean, ByVal text As String, ByVal prefix As String, ByVal suffix As String,
      ByVal separator As String, ByRef document As Word.Document) As Object
    Return Nothing

  End Function

  Public Sub ClearOutput()
  End Sub

  Public Function ParseNumber(ByVal text As String) As Double
    Return Nothing

  End Function

  Public Function CountStatistics(ByRef exportOptions As ExportOptions2, ByRef cell As VisualBasicCompat.LegacyVbFunctions.ConversionState) As Integer
    Return Nothing

  End Function

  ''' <summary>
  ''' The four Double totals are ByRef, along with every flag, so the caller's running totals can be
  ''' updated in place.
  ''' </summary>
  Public Sub ComputeTotals(ByVal jobIndex As Integer, ByRef layout As TableLayout, ByRef found As Boolean, ByRef reportTable As ReportTable, ByRef rowIndex As Integer, ByRef exportOptions As ExportOptions2, ByRef includeHeader As Boolean, ByRef includeFooter As Boolean, ByRef showBorders As Boolean, ByRef showTotals As Boolean, ByRef showIndex As Boolean, ByRef showSummary As Boolean, ByRef showNotes As Boolean, ByRef firstTotal As Double, ByRef secondTotal As Double, ByRef thirdTotal As Double, ByRef fourthTotal As Double, ByRef caption As String, ByRef prefix As String, ByRef suffix As String)
  End Sub

  Public Function ComputeOffset(ByVal value As Integer, ByVal total As Integer) As Integer
    Return Nothing

  End Function

  Public Function FormatRange(ByVal first As Integer, ByVal last As Integer) As String
    Return Nothing

  End Function

  Public Function ComputePercent(ByVal part As Integer, ByVal total As Integer) As Integer
    Return Nothing

  End Function

  ''' <summary>
  ''' unit defaults to "" and padded defaults to True when omitted.
  ''' </summary>
  Public Function FormatCaption(ByVal value As Integer, ByVal total As Integer, ByVal width As Integer, Optional ByVal unit As String = "",
      Optional ByVal padded As Boolean = True) As String
    Return Nothing

  End Function

  Public Function NormalizePath(ByVal path As String) As String
    Return Nothing

  End Function

  Public Function NormalizeKey(ByVal key As String) As String
    Return Nothing

  End Function

  Public Function EncodeLabel(ByVal label As String) As String
    Return Nothing

  End Function

  ''' <summary>
  ''' CreateTDBStatistics and CreateTMStatistics take no arguments, so any input they use must come
  ''' from module-level state.
  ''' </summary>
  Public Sub CreateTDBStatistics()

  End Sub

  Public Sub CreateTMStatistics()

  End Sub

  Public Sub SetExportMode(ByVal mode As Byte)
  End Sub

  ''' <summary>
  ''' SetStatisticsSource and SetStatisticsTarget share one shape: a Byte database type from 0 to
  ''' 255 and a path string.
  ''' </summary>
  Public Sub SetStatisticsSource(ByVal dbType As Byte, ByVal path As String)
  End Sub

  Public Sub SetStatisticsTarget(ByVal dbType As Byte, ByVal path As String)

  End Sub

  ''' <summary>
  ''' ZalriDexDBType is a Byte and DBPath a String, the same pair of types as SetStatisticsSource.
  ''' </summary>
  Public Sub MakeDBStatistics(ByVal ZalriDexDBType As Byte, ByVal DBPath As String)

  End Sub

  ''' <summary>
  ''' Returns an Integer and also takes index ByRef, so a result can come back through both
  ''' channels.
  ''' </summary>
  Public Function FindJobIndex(ByRef jobList() As ExportJob, ByVal name As String, ByRef index As Integer) As Integer
    Return Nothing

  End Function
End Module
End Namespace
