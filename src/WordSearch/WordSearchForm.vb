' Holds the state for a word-search form: a SQLite connection, several hash registries, index
' counters and two segment collections. GetColumnText reads key text from the current collection,
' and the load handler hides a placeholder frame.
Imports Microsoft.Office.Tools.Ribbon
Imports Microsoft.Office.Interop
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports System.Drawing.Font
Imports Word = Microsoft.Office.Interop.Word
Imports Microsoft.Office.Core
Imports System.Data.SQLite
Imports MySql.Data.MySqlClient
Namespace WordSearch
Friend Class WordSearchForm
    Private _currentText As String
    Private ueberdieformswichtgeladen As Boolean
    Private Tuewas As Boolean
    Private _databasePath As String
    Private fts_connect As SQLiteConnection
    Private _wordIndex As App.Registry.HashRegistry
    Private _languageIndex As App.Registry.HashRegistry
    Private _areaIndex As App.Registry.HashRegistry
    Private _sorterIndex As App.Registry.HashRegistry
    Private FTStabellenname As String
    Private fqdn_der_FTSTabelle As String
    Private restrict As Boolean
    Private sprache As Integer
    Private log As Integer
    Private exact As Integer
    Private sorter As Integer
    Private vorigerindex As Integer
    Private ergebnisindex As Integer
    Private speicherstartindex As Integer
    Private speicherendeindex As Integer
    ''' <summary>
    ''' Speicherfts and aktuellwort are SegmentState structures, so assigning one to the other
    ''' copies the fields, but both copies still refer to the same _entries array.
    ''' </summary>
    Private Speicherfts As SegmentState
    Private aktuellwort As SegmentState
    Private schreibindices As Integer
    Public _sourcePath As String
    Public _targetPath As String
    Dim parseras As Integer
    Dim bereicharray As Integer
    Private Structure SegmentInfo
        Public _keyText As String
        Public _valueText As String
        Public _startOffset As Integer
        Public _endOffset As Integer
        Public _rank As Integer
        Public _label As String
        Public _sourceName As String
    End Structure
    ''' <summary>
    ''' Bundles a segment array with the registry it came from and a count; _entryCount is its own
    ''' field and is not tied to the array's length.
    ''' </summary>
    Private Structure SegmentState
        Public _entries() As SegmentInfo
        Public _origin As App.Registry.HashRegistry
        Public _entryCount As Integer
    End Structure
    ''' <summary>
    ''' Returns the key text of entry i in aktuellwort. _entries must already be allocated, or a
    ''' NullReferenceException is thrown; i must be within its bounds, or an
    ''' IndexOutOfRangeException is thrown.
    ''' </summary>
    Public Function GetColumnText(ByVal i As Integer) As String
        Return aktuellwort._entries(i)._keyText
    End Function
    ' The empty dummy frame has the list's bounds; on Mono it would cover the list.
    Private Sub WordSearchForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Frame_ListBoxDummy.Visible = False
    End Sub
End Class
End Namespace
