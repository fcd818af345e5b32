' Holds one database profile as public fields: connection data, schema and import options, and the
' timestamps and counters of the last run. Its only behaviour is Clone, which returns a shallow
' copy.
Option Explicit On
Option Strict On
Namespace DatabaseProfiles
Friend Class DbProfile
    Public ProfileId As Integer
    Public ServerPort As Integer
    Public ProfileType As String
    Public TimeoutSeconds As Integer
    Public UserName As String
    Public Password As String
    ''' <summary>
    ''' DateTime fields are value types that start at DateTime.MinValue until assigned; compare
    ''' against it to detect a field that was never set.
    ''' </summary>
    Public CreatedAt As System.DateTime
    Public ModifiedAt As System.DateTime

    Public Description As String
    ''' <summary>
    ''' Options holds a reference to a collection, so copies made by Clone share and change the same
    ''' collection as the original.
    ''' </summary>
    Public Options As App.UserLists.UserCollection

    Public DatabaseName As String
    Public CollationName As String
    Public ConnectionString As String
    Public SchemaName As String

    Public IsEnabled As Boolean
    Public UseWindowsAuth As Boolean
    Public UseSsl As Boolean
    Public Pooling As Boolean
    Public AutoCommit As Boolean
    ''' <summary>
    ''' The brackets escape the ReadOnly keyword so it can be used as a field name.
    ''' </summary>
    Public [ReadOnly] As Boolean
    Public ShowSystemTables As Boolean
    Public IncludeIndexes As Boolean
    Public IncludeTriggers As Boolean
    Public IncludeViews As Boolean

    Public IncludeProcedures As Boolean
    Public IncludeForeignKeys As Boolean
    Public IncludeDefaults As Boolean
    Public IncludeComments As Boolean
    Public IncludeData As Boolean
    Public ExportSchema As Boolean
    Public CreateIfMissing As Boolean
    Public DropIfExists As Boolean
    Public OverwriteExisting As Boolean
    Public SkipErrors As Boolean
    Public LogErrors As Boolean
    Public StopOnError As Boolean
    Public ConvertTextToUnicode As Boolean
    Public TrimStrings As Boolean
    Public QuoteStrings As Boolean
    Public QuoteIdentifiers As Boolean
    Public UseNullForEmpty As Boolean
    Public AllowDuplicates As Boolean
    ''' <summary>
    ''' The Byte fields hold 0 to 255; this class enforces no narrower range.
    ''' </summary>
    Public TextEncoding As Byte
    Public UseCustomDelimiter As Boolean
    Public DelimiterKind As Byte

    Public UseQualifiedNames As Boolean
    Public BatchSize As Integer
    Public ShowProgress As Boolean
    Public CodePage As Byte
    Public UseTransactions As Boolean
    Public IsolationLevel As Byte
    Public UseRowLocks As Boolean
    Public RetainIdentity As Boolean

    Public LastImportPath As String
    Public LastImportRowCount As Integer

    Public LastImportedAt As System.DateTime
    Public ErrorCount As Integer
    Public LastConnectedAt As System.DateTime
    Public LastError As String

    Public StartedAt As System.DateTime
    Public FinishedAt As System.DateTime

#Region "Instanzierung und Dispose"
    Public Sub New()

    End Sub
    ''' <summary>
    ''' MemberwiseClone copies each field as is. Value fields and String references are duplicated,
    ''' and strings cannot change in place, so they need no deeper copy. DirectCast succeeds because
    ''' MemberwiseClone keeps the runtime type, which is DbProfile or a type derived from it.
    ''' </summary>
    Public Function Clone() As DbProfile
        Return DirectCast(Me.MemberwiseClone, DbProfile)
    End Function
#End Region

End Class
End Namespace
