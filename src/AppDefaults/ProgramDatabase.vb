Imports System.Data.SQLite

''' <summary>
''' The program's own data: a SQLite file in the user's application data folder with the client
''' table and the program's named entries (such as the humans). Tables are read like recordsets:
''' TabelleLaden loads one, ZeileWaehlen moves to one of its rows, FeldLesen reads a column of that row, FeldSchreiben writes a
''' column of a row.
''' </summary>
Friend Class ProgramDatabase

    Public ReadOnly Datei As String
    Private ReadOnly Tabellen As New Dictionary(Of String, DataTable)
    Private ReadOnly Zeilen As New Dictionary(Of String, Integer)

    Public Sub New(ByVal Datei As String)
        Me.Datei = Datei
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Datei))
        Call Ausfuehren("CREATE TABLE IF NOT EXISTS Clients (ClientID INTEGER PRIMARY KEY, ClientName TEXT NOT NULL, UseDefaultDb BOOLEAN, DatabaseFile TEXT)")
        Call Ausfuehren("CREATE TABLE IF NOT EXISTS Entries (EntryID INTEGER PRIMARY KEY, Kind TEXT NOT NULL, Name TEXT NOT NULL)")
    End Sub

#Region " Recordsets "
    ' Loads a table in the order of its first column; the current row is the first
    Public Sub TabelleLaden(ByVal Tabelle As String)
        Tabellen(Tabelle) = Lesen("SELECT * FROM " & Tabelle & " ORDER BY 1")
        Zeilen(Tabelle) = 0
    End Sub

    ' Moves to a row of a loaded table; False past its last row
    Public Function ZeileWaehlen(ByVal Zeile As Integer, ByVal Tabelle As String) As Boolean
        Zeilen(Tabelle) = Zeile
        Return Zeile < Tabellen(Tabelle).Rows.Count
    End Function

    ' A column of the current row (DBNull when empty)
    Public Function FeldLesen(ByVal Spalte As Integer, ByVal Tabelle As String) As Object
        Return Tabellen(Tabelle).Rows(Zeilen(Tabelle))(Spalte)
    End Function

    ' Writes Wert (Nothing: empty) into a column of the row whose first column holds Schluessel
    Public Sub FeldSchreiben(ByVal Spalte As Integer, ByVal Wert As Object, ByVal Schluessel As Object, ByVal Tabelle As String)
        Dim Spalten As DataColumnCollection = Tabellen(Tabelle).Columns
        Call Ausfuehren("UPDATE " & Tabelle & " SET " & Spalten(Spalte).ColumnName & " = @p0 WHERE " & Spalten(0).ColumnName & " = @p1", Wert, Schluessel)
    End Sub
#End Region

#Region " Named entries "
    ' Adds the field Feld of each entry of kind Art to Liste
    Public Sub ListeFuellen(ByVal Feld As String, ByVal Art As String, ByVal Liste As List(Of String))
        For Each Zeile As DataRow In Lesen("SELECT " & Feld & " FROM Entries WHERE Kind = @p0 ORDER BY EntryID", Art).Rows
            Liste.Add(CStr(Zeile(0)))
        Next
    End Sub

    ' Fills Register with the entries of kind Art, in the order ListeFuellen lists them
    Public Sub RegisterFuellen(ByVal Art As String, ByVal Register As App.Registry.HashRegistry)
        Call Register.Build()
        For Each Zeile As DataRow In Lesen("SELECT EntryID, Name FROM Entries WHERE Kind = @p0 ORDER BY EntryID", Art).Rows
            Call Register.Add(CInt(Zeile(0)), CStr(Zeile(1)))
        Next
    End Sub

    Public Sub EintragAnlegen(ByVal Art As String, ByVal Name As String)
        Call Ausfuehren("INSERT INTO Entries (Kind, Name) VALUES (@p0, @p1)", Art, Name)
    End Sub

    Public Sub EintragUmbenennen(ByVal Id As Integer, ByVal Name As String)
        Call Ausfuehren("UPDATE Entries SET Name = @p0 WHERE EntryID = @p1", Name, Id)
    End Sub

    Public Sub EintragLoeschen(ByVal Id As Integer)
        Call Ausfuehren("DELETE FROM Entries WHERE EntryID = @p0", Id)
    End Sub
#End Region

    Private Function Befehl(ByVal Sql As String, ByVal Werte() As Object) As SQLiteCommand
        Dim Verbindung As New SQLiteConnection("Data Source=" & Datei)
        Verbindung.Open()
        Dim b As New SQLiteCommand(Sql, Verbindung)
        For i As Integer = 0 To Werte.Length - 1
            b.Parameters.AddWithValue("@p" & i, If(Werte(i), DBNull.Value))
        Next
        Return b
    End Function

    ' Runs a statement; Werte are its parameters @p0, @p1, ...
    Private Sub Ausfuehren(ByVal Sql As String, ByVal ParamArray Werte() As Object)
        Using b As SQLiteCommand = Befehl(Sql, Werte), Verbindung As SQLiteConnection = b.Connection
            b.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Lesen(ByVal Sql As String, ByVal ParamArray Werte() As Object) As DataTable
        Dim Tabelle As New DataTable
        Using b As SQLiteCommand = Befehl(Sql, Werte), Verbindung As SQLiteConnection = b.Connection, Adapter As New SQLiteDataAdapter(b)
            Adapter.Fill(Tabelle)
        End Using
        Return Tabelle
    End Function

End Class

Friend Module ProgramData
    ' The program's database
    Public CurrentDb As New ProgramDatabase(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), My.Application.Info.AssemblyName, "Programmdaten.db"))

    ' Ends the connection to a program database: ProgramDatabase opens and closes a connection
    ' for each statement, so none is left open.
    Public Sub LINQ_Disconnect(ByVal Datenbank As ProgramDatabase)
    End Sub
End Module
