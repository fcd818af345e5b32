' Defines the value-type records used by StatisticsExporter. TableLayout combines a CellRange with
' many ConversionState slots and CellEntry arrays. TableBlock holds a CellRange and its own
' TableLayout array, and ExportJob holds a Word document reference with arrays of both.
' ReportTable nests PageGroup, RecordGroup and FieldSet by value. Since these are structures,
' assigning one copies its scalar fields, but every array field still points at the same array
' afterwards.
Imports Microsoft.Office.Interop

Namespace Statistics.Export
Partial Friend Module StatisticsExporter

	''' <summary>
	''' Groups caption and title text, thirteen ConversionState slots, a CellRange and a TableLayout
	''' array. In a default instance the strings and Layouts are Nothing.
	''' </summary>
	Friend Structure TableBlock
    Dim Caption As String
    Dim Title As String
    Dim LeftCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim RightCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim TopCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim BottomCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim TotalCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim SubTotalCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim CountCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim RateCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim NoteCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim FooterCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim HeaderCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim LabelCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim ValueCell As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Range As CellRange
    ''' <summary>
    ''' Layouts starts as Nothing and must be ReDim'd before any element is read or written, or
    ''' indexing throws NullReferenceException.
    ''' </summary>
    Dim Layouts() As TableLayout

    ''' <summary>
    ''' Visual Basic does not let a structure declare a parameterless Sub New, hence the Boolean
    ''' parameter. Writing New TableBlock() with no argument still produces the default instance.
    ''' </summary>
    Public Sub New(ByVal initialize As Boolean)
    End Sub
	End Structure

	''' <summary>
	''' Holds one job's Word.Document reference, page numbers, paths, text fields, formatting flags
	''' and its own TableLayout and TableBlock arrays. Copying an ExportJob by assignment copies the
	''' Document reference, not the Word document it refers to.
	''' </summary>
	Friend Structure ExportJob
    Dim Document As Word.Document
    Dim FirstPage As Integer
    Dim LastPage As Integer
    Dim IsEnabled As Boolean
    Dim Policy As be.FormFiller
    Dim Format As bg.DocumentOptions
    Dim Retries As Integer
    Dim SourcePath As String
    Dim TargetPath As String
    Dim Heading As String
    Dim Author As String
    Dim Subject As String
    Dim RowCount As Integer
    Dim ColumnCount As Integer
    Dim Headers() As String
    Dim Footers() As String
    Dim ShowBorders As Boolean
    Dim ShowTotals As Boolean
    ''' <summary>
    ''' Byte keeps Mode within 0 to 255; assigning a larger Integer throws OverflowException under
    ''' checked conversion.
    ''' </summary>
    Dim Mode As Byte
    Dim UseHeader As Boolean
    Dim UseFooter As Boolean
    Dim IsLandscape As Boolean
    Dim IsBold As Boolean
    Dim IsItalic As Boolean
    Dim IsUnderlined As Boolean
    Dim IsSelected As Boolean
    Dim Notes As String
    Dim Caption2 As String
    Dim Prefix As String
    Dim Suffix As String
    Dim AutoFit As Boolean
    Dim ShowGrid As Boolean
    Dim KeepTogether As Boolean
    Dim ShowIndex As Boolean
    Dim ShowSummary As Boolean
    Dim Compact As Boolean
    Dim Sorted As Boolean
    Dim Filter As String
    ''' <summary>
    ''' TableLayouts and Blocks start as Nothing. BlockCount is a separate Integer, so nothing in
    ''' the structure keeps it in step with the upper bound of Blocks.
    ''' </summary>
    Dim TableLayouts() As TableLayout
    Dim Blocks() As TableBlock
    Dim BlockCount As Integer

    Public Sub New(ByVal initialize As Boolean)
    End Sub
	End Structure

	''' <summary>
	''' DefaultValue and Value are Object, so they can hold Nothing or any boxed value. A value type
	''' stored in either field is boxed, and reading it back needs a conversion.
	''' </summary>
	Friend Structure ColumnInfo
    Dim Name As String
    Dim Width As Integer
    Dim Index As Integer
    Dim DefaultValue As Object
    Dim Value As Object
    Dim Align As Integer
    Dim Format As String
    Dim Label As String
	End Structure

	''' <summary>
	''' In a default instance every Boolean here is False, every Integer is 0 and every String is
	''' Nothing.
	''' </summary>
	Friend Structure ExportSettings
    Dim Version As Integer
    Dim FileName As String
    Dim IncludeHeader As Boolean
    Dim Level As Integer
    Dim ShowSummaryRows As Boolean
    Dim ShowDetails As Boolean
    Dim ShowLogo As Boolean
    Dim ShowDate As Boolean
    Dim ShowPageNumbers As Boolean
    Dim ShowTotalRows As Boolean
    Dim ShowNotes As Boolean
    Dim ShowFooterRow As Boolean
    Dim ShowBorderLines As Boolean
    Dim ShowRowIndex As Boolean
    Dim Spacing As Integer
    Dim AllowEdit As Boolean
    Dim AllowPrint As Boolean
    Dim Copies As Integer
    Dim Compress As Boolean
    Dim Encrypt As Boolean
    Dim Overwrite As Boolean
    Dim Backup As Boolean
    Dim Verbose As Boolean
    Dim Silent As Boolean
    Dim Confirm As Boolean
    Dim Preview As Boolean
    Dim Sign As Boolean
    Dim Timeout As Integer
    Dim Retry As Boolean
    Dim SortedRows As Boolean
    Dim Grouped As Boolean
    Dim Filtered As Boolean
    Dim Password As String
	End Structure

	''' <summary>
	''' As with ExportSettings, a fresh instance has every flag False, Order, Zoom and Columns at 0,
	''' and Template and Comment as Nothing.
	''' </summary>
	Friend Structure WordSettings
    Dim Order As Integer
    Dim Template As String
    Dim IsActive As Boolean
    Dim IsVisible As Boolean
    Dim IsLocked As Boolean
    Dim IsHidden As Boolean
    Dim IsDefault As Boolean
    Dim IsSaved As Boolean
    Dim IsReadOnly As Boolean
    Dim IsPrinted As Boolean
    Dim Zoom As Integer
    Dim IsCompact As Boolean
    Dim Columns As Integer
    Dim IsWrapped As Boolean
    Dim IsFrozen As Boolean
    Dim IsMerged As Boolean
    Dim IsBordered As Boolean
    Dim IsShaded As Boolean
    Dim IsHighlighted As Boolean
    Dim IsTracked As Boolean
    Dim IsProtected As Boolean
    Dim Comment As String
	End Structure

	''' <summary>
	''' Eight Boolean switches, all False by default. ResetOptions, CountStatistics and
	''' ComputeTotals take this type ByRef, so they can change the caller's copy in place.
	''' </summary>
	Friend Structure ExportOptions2
    Dim UseHeaders As Boolean
    Dim UseFooters As Boolean
    Dim UseBorders As Boolean
    Dim UseTotals As Boolean
    Dim UseNotes As Boolean
    Dim UseIndex As Boolean
    Dim UseSummary As Boolean
    Dim UseLogo As Boolean
	End Structure

	Friend Structure FieldSet
    Dim Name As String
    Dim Description As String
    Dim Source As String
    Dim Target As String
    Dim Key As String
    ''' <summary>
    ''' Default is a Visual Basic keyword, so the field name must be bracketed here and wherever it
    ''' is declared; code can still reach it as fields.Default.
    ''' </summary>
    Dim [Default] As String
	End Structure

	''' <summary>
	''' A RecordGroup embeds two FieldSets by value, so each RecordGroup carries twelve strings plus
	''' its own Title.
	''' </summary>
	Friend Structure RecordGroup
    Dim Title As String
    Dim Header As FieldSet
    Dim Footer As FieldSet
	End Structure

	Friend Structure PageGroup
    Dim PrimaryRecord As RecordGroup
    Dim SecondaryRecord As RecordGroup
	End Structure

	''' <summary>
	''' Four PageGroups, each holding two RecordGroups, each holding two FieldSets, give one
	''' ReportTable 4 × 2 × 2 = 16 FieldSets stored inline. Assigning a ReportTable copies that
	''' whole tree; the strings inside are immutable, so sharing them between copies has no visible
	''' effect.
	''' </summary>
	Friend Structure ReportTable
    Dim Title As String
    Dim Subtitle As String
    Dim TopGroup As PageGroup
    Dim BottomGroup As PageGroup
    Dim LeftGroup As PageGroup
    Dim RightGroup As PageGroup
    Dim Total As Integer
	End Structure

	''' <summary>
	''' Seven independent Integers, all 0 by default. Nothing in the structure ties StartRow to
	''' EndRow or StartColumn to EndColumn.
	''' </summary>
	Friend Structure CellRange
    Dim StartRow As Integer
    Dim EndRow As Integer
    Dim StartColumn As Integer
    Dim EndColumn As Integer
    Dim Row As Integer
    Dim Column As Integer
    Dim Span As Integer
	End Structure

	''' <summary>
	''' Declared Public, unlike its Friend siblings. Because it is nested in a Friend module, it is
	''' still reachable only within the assembly.
	''' </summary>
	Public Structure CellEntry
    Dim Kind As Byte
    Dim Value As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Display As VisualBasicCompat.LegacyVbFunctions.ConversionState
	End Structure

	''' <summary>
	''' Assignment semantics matter for this type. After b = a, setting b.Range.StartRow leaves a
	''' unchanged, yet writing b.Cells(0) changes a.Cells(0), because both copies share one array.
	''' Every array field is Nothing until ReDim'd.
	''' </summary>
	Friend Structure TableLayout
    Dim Range As CellRange
    Dim Origin As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Anchor As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Corner As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Edge As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Border As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Fill As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Text As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim LabelText As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim NoteText As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Cells() As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Rows() As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Entries() As CellEntry
    Dim Columns() As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim HeaderEntries() As CellEntry
    Dim FooterEntries() As CellEntry
    Dim Totals() As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Summaries() As CellEntry
    Dim Details() As CellEntry
    Dim NoteEntries() As CellEntry
    Dim Caption As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Heading As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Subheading As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Leading As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Trailing As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Inner As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Outer As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Padding As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Shade As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Tint As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Mark As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Stamp As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Extras() As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Overflows() As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Spares() As CellEntry
    Dim Primary As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Secondary As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Tertiary As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Quaternary As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Quinary As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Senary As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Septenary As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Octonary() As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Nonary() As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Decenary() As CellEntry
    Dim Alpha As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Beta As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Gamma As VisualBasicCompat.LegacyVbFunctions.ConversionState
    Dim Delta As VisualBasicCompat.LegacyVbFunctions.ConversionState
	End Structure

End Module
End Namespace
