' Holds the program's shared database state as module-level fields, one copy for the whole
' program, together with the value types that describe records, columns, indexes, cursors, layout
' and search options. Most fields start empty or Nothing; only AppState and ResultList are created
' up front. Cursors, paths, names, modes and session arrays come in matching primary and secondary
' sets. PageRecord alone carries behaviour: it turns stored thumbnail bytes into image objects and
' finds a record by the pixel width of its image.
Namespace DbTools
Module DatabaseHelper

    ''' <summary>
    ''' Created when the module loads, whereas SessionState below stays Nothing until some code
    ''' assigns it.
    ''' </summary>
    Public AppState As App.FlagSet.ProjectFlags = New App.FlagSet.ProjectFlags
    Public DataFolder As String = ""
    Public TempFolder As String = ""
    Public RecordLimit As Integer
    ''' <summary>
    ''' Nothing until an array is assigned, so reading its Length before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Public PageSizes() As Integer
    ''' <summary>
    ''' CursorState is a structure, so copying this field copies its index numbers, but the copy
    ''' shares the same Columns array and Owner object by reference.
    ''' </summary>
    Public PrimaryCursor As CursorState
    Public SecondaryCursor As CursorState
    Public ResultList As RecordCollections.RecordList = New RecordCollections.RecordList
    Public LastPath As String = ""
    Public LastTable As String = ""
    Public LastMessage As String = ""
    Public CurrentFolder As String = ""
    Public LastAccessTime As Date
    ''' <summary>
    ''' Path, name, mode and session array for the primary side, mirrored field for field by the
    ''' secondary set that follows.
    ''' </summary>
    Private primaryPath As String = ""
    Private primaryName As String = ""
    Private primaryMode As Byte
    Private primarySessions() As App.Search.SearchSession
    Private secondaryPath As String = ""
    Private secondaryName As String = ""
    Private secondaryMode As Byte
    Private secondarySessions() As App.Search.SearchSession
    Public Searcher As SearchEngine.TranslationSearch2
    Public SessionState As App.FlagSet.ProjectFlags

    Friend Structure PageRecord
        Public Title As String
        Public Path As String
        Public Source As String
        Public Summary As String
        ''' <summary>
        ''' Encoded image bytes; FindByWidth decodes them with Image.FromStream, so they must be in
        ''' a format that call can read.
        ''' </summary>
        Public Thumbnail() As Byte

        ' The image object of record Nummer of Liste: its stored bytes, as the preview shows them.
        Public Function ImageObjectAt(ByVal Liste As PageRecord(), ByVal Nummer As Integer) As ZalriDex.ImageObject
            Dim Objekt As New ZalriDex.ImageObject
            ' Array indexing throws IndexOutOfRangeException when Nummer lies outside 0 to
            ' Liste.Length - 1, and a NullReferenceException when Liste is Nothing.
            Objekt.ObjektDaten = Liste(Nummer).Thumbnail
            Objekt.Nutzdaten = Objekt.ObjektDaten
            ' Called only after ObjektDaten and Nutzdaten both point to the thumbnail bytes, so it
            ' sees the same data in either field.
            Objekt.BreiteLesen()
            Return Objekt
        End Function

        ' The image object of a stored image, read anew from the image store by its place there.
        Public Function ReadImageObject(ByVal Schluessel As ZalriDex.Bildschluessel) As ZalriDex.ImageObject
            Dim Objekt As New ZalriDex.ImageObject
            ' Only ObjektDaten is filled here; unlike ImageObjectAt, Nutzdaten is left unset and
            ' BreiteLesen is not called.
            Objekt.ObjektDaten = TerminologyEditor2.TermEditorForm.Bildspeicher()(Schluessel.Index).Thumbnail
            Return Objekt
        End Function

        ' The record of Liste whose image is Breite pixels wide, or Nothing.
        Public Shared Function FindByWidth(ByVal Liste As PageRecord(), ByVal Breite As String) As ZalriDex.ImageObjektListe
            ' A Nothing list and an empty list both end with Nothing, the first here and the
            ' second because the loop never runs.
            If Liste Is Nothing Then Return Nothing
            For Nummer As Integer = 0 To Liste.Length - 1
                ' Each decoded image is disposed by the Using block before the next record; a
                ' Nothing or undecodable thumbnail throws instead of being skipped.
                Using Bild As Image = Image.FromStream(New IO.MemoryStream(Liste(Nummer).Thumbnail))
                    ' The width is compared as text, so Breite "120" matches a 120-pixel image but
                    ' "0120" does not; the first match wins and Id_Nummer is one-based, so the
                    ' record at index 2 gives 3.
                    If Bild.Width.ToString = Breite Then Return New ZalriDex.ImageObjektListe With {.Id_Nummer = Nummer + 1}
                End Using
            Next
            Return Nothing
        End Function
    End Structure

    ''' <summary>
    ''' A plain key and value pair of strings with no rule tying one to the other.
    ''' </summary>
    Friend Structure PathPair
        Public Key As String
        Public Value As String
    End Structure

    Friend Structure SearchOptions
        Public IsEnabled As Boolean
        Public IsVisible As Boolean
        Public IsLocked As Boolean
        Public IsDefault As Boolean
        Public IsRequired As Boolean
        Public IsReadOnly As Boolean
        Public IsSorted As Boolean
        Public IsUnique As Boolean
        Public IsIndexed As Boolean
        Public IsFiltered As Boolean
        Public IsCaseSensitive As Boolean
        Public IsExact As Boolean
        Public FilterText As String
        Public SortText As String
        Public GroupText As String
        Public PageSize As Integer
        Public PageCount As Integer
        Public AllowEdit As Boolean
        Public AllowDelete As Boolean
        Public AllowInsert As Boolean
        Public ShowHeader As Boolean
        Public ShowFooter As Boolean
        Public ShowBorder As Boolean
        Public ShowGrid As Boolean
        Public ShowToolbar As Boolean
        Public ShowStatus As Boolean
        Public ShowHidden As Boolean
        Public ShowDeleted As Boolean
        Public TitleText As String
        Public SubtitleText As String
        Public FooterText As String
        Public MaxRows As Integer
        Public MinRows As Integer
        Public UseCache As Boolean
        Public UseTransactions As Boolean
        Public UseTimeout As Boolean
        Public UseValidation As Boolean
        Public UseLocks As Boolean
        Public UseDefaults As Boolean
        Public UseRetry As Boolean
        Public UseLogging As Boolean
        Public UseQueue As Boolean
        Public UseCompression As Boolean
    End Structure

    Friend Structure ColumnDescriptor
        Public IsNullable As Boolean
        Public ColumnName As String
        Public Width As Integer
        Public Height As Integer
        Public Offset As Integer
        Public Length As Integer
        Public DisplayName As String
        Public Position As Integer
        Public Precision As Integer
    End Structure

    Friend Structure IndexDescriptor
        Public TableName As String
        Public RowCount As Integer
        Public ColumnCount As Integer
        Public KeyCount As Integer
        Public IndexName As String
        Public Rank As Integer
        Public IsUnique As Boolean
        Public IsClustered As Boolean
    End Structure

    Friend Structure IndexGroup
        Public PrimaryIndexes() As IndexDescriptor
        Public SecondaryIndexes() As IndexDescriptor
    End Structure

    ''' <summary>
    ''' Row, column and page positions are plain integers; nothing here checks them against the
    ''' length of Columns.
    ''' </summary>
    Friend Structure CursorState
        Public Columns() As ColumnDescriptor
        Public RowIndex As Integer
        Public ColumnIndex As Integer
        Public PageIndex As Integer
        Public Owner As App.Registry.HashRegistry
    End Structure

    Friend Structure LayoutInfo
        Public IsVisible As Boolean
        Public Level As Integer
        Public Label As String
        Public Ratio As Single
        Public MaxRatio As Single
        Public ColumnSpan As Integer
        Public RowSpan As Integer
        Public IsExpanded As Boolean
        Public Order As Integer
        Public IsFixed As Boolean
        Public IsStretched As Boolean
    End Structure

    Friend Structure ItemSet
        Public Items() As App.Counters.CounterSet
        ''' <summary>
        ''' Kept apart from Items.Length, so whoever fills Items must set this count as well.
        ''' </summary>
        Public ItemCount As Integer
        Public Maps() As App.Registry.HashRegistry
    End Structure

End Module
End Namespace
