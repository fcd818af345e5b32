' Combines a profile list, whose members return fixed values, with a PostgreSQL database lister.
' GetAll builds an Npgsql connection string, reads the non-template database names into a private
' list and records any exception message in lastError; IsSuccessful and GetLastError report it.
' Initialize copies the names into the optional list box and into the application's ServerDataList
' item. SetDataBase reuses the stored connection builder to test a logon. GetAll must therefore
' run before SetDataBase, and before Initialize if the list is to contain names.
Option Explicit On
Option Strict On
Namespace ProfileCollections
Friend Class DbProfileList
    Implements System.Collections.IEnumerable

    Private profileItems As Microsoft.VisualBasic.Collection
    '-------------------------

    Public Sub New()

    End Sub

#Region "Virtuelle  Eigenschaften"
    Public Sub ReloadProfiles()

    End Sub
    ''' <summary>
    ''' Count returns 0 and the default Item property returns Nothing for any index, with no range
    ''' check.
    ''' </summary>
    Public Function Count() As Integer
        Return 0
    End Function
    Default Public ReadOnly Property Item(ByVal index As Integer) As DatabaseProfiles.DbProfile
        Get
            Return Nothing
        End Get
    End Property
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Nothing
    End Function
    ''' <summary>
    ''' FindProfile and Update have no Return, so each yields Nothing for any arguments.
    ''' </summary>
    Public Function FindProfile(ByRef DataType As String, ByRef sFilter As String) As DatabaseProfiles.DbProfile
    End Function
    Public Function Update(ByRef DBProfile As DatabaseProfiles.DbProfile) As DatabaseProfiles.DbProfile
    End Function
    ''' <summary>
    ''' Add and Remove return True without touching the stored items, so a True result does not show
    ''' that the list changed.
    ''' </summary>
    Public Function Add(ByVal DBProfile As DatabaseProfiles.DbProfile) As Boolean
        Return True
    End Function
    Public Function Remove(ByRef DBProfile As DatabaseProfiles.DbProfile) As Boolean
        Return True
    End Function
#End Region

#Region "Datenbanken eines Servers"
    ' Used by the repository settings (DatabaseSettings.SettingsForm): lists the databases of a
    ' PostgreSQL server into its list box.
    Private addIn As ThisAddIn
    Private application As Microsoft.Office.Interop.Word.Application
    Private listBox As System.Windows.Forms.ListBox
    ''' <summary>
    ''' The builder lives between calls: GetAll creates it, and SetDataBase changes its Database in
    ''' place, so afterwards the builder targets that database.
    ''' </summary>
    Private connectionString As Npgsql.NpgsqlConnectionStringBuilder
    ''' <summary>
    ''' ReadOnly fixes only the list reference; GetAll clears and refills its contents.
    ''' </summary>
    Private ReadOnly databaseNames As New List(Of String)
    Private lastError As String = ""

    ''' <summary>
    ''' Initialize uses application, and only this constructor sets it, so create instances with
    ''' this constructor before calling Initialize.
    ''' </summary>
    Public Sub New(ByVal addIn As ThisAddIn, ByVal application As Microsoft.Office.Interop.Word.Application, Optional ByVal sItemToListAutoQuerier As System.Windows.Forms.ListBox = Nothing)
        Me.addIn = addIn
        Me.application = application
        Me.listBox = sItemToListAutoQuerier
    End Sub

    ''' <summary>
    ''' Reads the names of the databases from the server through its maintenance database.
    ''' </summary>
    Public Sub GetAll(ByVal server As String, ByVal port As Integer, ByVal userId As String, ByVal password As String, ByVal maintenanceDb As String)
        ' Clearing first means names from an earlier server never linger, and resetting lastError
        ' makes IsSuccessful reflect this call.
        Me.databaseNames.Clear()
        Me.lastError = ""
        ' Timeout is the connect timeout in seconds, so an unreachable server fails after about 5
        ' seconds. With Pooling False, End Using closes the physical connection instead of keeping
        ' it in a pool.
        Me.connectionString = New Npgsql.NpgsqlConnectionStringBuilder With {.Host = server, .Port = port, .Username = userId, .Password = password, .Database = maintenanceDb, .Timeout = 5, .Pooling = False}
        Try
            Using connection As New Npgsql.NpgsqlConnection(Me.connectionString.ConnectionString)
                connection.Open()
                ' datistemplate excludes template databases such as template0 and template1, and
                ' ORDER BY datname gives the list its alphabetical order.
                Using command As New Npgsql.NpgsqlCommand("SELECT datname FROM pg_database WHERE NOT datistemplate ORDER BY datname", connection)
                    Using reader As Npgsql.NpgsqlDataReader = command.ExecuteReader()
                        While reader.Read()
                            Me.databaseNames.Add(reader.GetString(0))
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Names read before an exception stay in databaseNames, so a failed call can leave a
            ' partial list; check IsSuccessful before using it.
            Me.lastError = ex.Message
        End Try
    End Sub

    Public Function IsSuccessful() As Boolean
        ' SetDataBase sets lastError on failure but never clears it, so this reports the latest
        ' failure since the last GetAll.
        Return Me.lastError = ""
    End Function

    Public Function GetLastError() As String
        Return Me.lastError
    End Function

    Public Sub OutputMessage(ByVal sMessText As String)
        ' MsgBox is modal and blocks until the user closes it.
        MsgBox(sMessText, MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' Puts the databases read into the list box (each with its separator ChrW(29)) and keeps
    ''' them in the store as "ServerDataList".
    ''' </summary>
    Public Function Initialize() As Boolean
        If Me.listBox IsNot Nothing Then
            Me.listBox.Items.Clear()
            For Each name As String In Me.databaseNames
                ' Each list entry ends with ChrW(29), while the joined string stored next only
                ' separates names. For names a and b, the box gets a+ChrW(29) and b+ChrW(29), but
                ' the item holds a+ChrW(29)+b.
                Me.listBox.Items.Add(New DatabaseSettings.ListBoxItem(name & ChrW(29), name & ChrW(29)))
            Next
        End If
        Me.application.Item("ServerDataList") = String.Join(ChrW(29), Me.databaseNames)
        ' Returns True whenever it completes; the list box step is skipped when no list box was
        ' given.
        Return True
    End Function

    ''' <summary>
    ''' Logs on to the database with the values of the last GetAll.
    ''' </summary>
    Public Function SetDataBase(ByVal dataBase As String, ByVal maintenanceDb As String) As Boolean
        If Me.connectionString Is Nothing Then Return False
        ' An empty dataBase falls back to maintenanceDb; for example, ("", "mdb") logs on to mdb.
        Me.connectionString.Database = If(dataBase = "", maintenanceDb, dataBase)
        Try
            Using connection As New Npgsql.NpgsqlConnection(Me.connectionString.ConnectionString)
                ' The connection is opened only to test the logon and is closed at End Using, so
                ' nothing stays connected.
                connection.Open()
            End Using
            Return True
        Catch ex As Exception
            Me.lastError = ex.Message
            Return False
        End Try
    End Function
#End Region

#Region "Instanzierung und Dispose"
    ''' <summary>
    ''' There is no Return, so Clone yields Nothing.
    ''' </summary>
    Public Function Clone() As DbProfileList
    End Function
#End Region

End Class
End Namespace
