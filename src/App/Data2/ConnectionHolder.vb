' Groups five public strings and one public connection per provider (SQLite, OLE DB, SQL Server,
' MySQL, PostgreSQL) alongside a shared Instance slot; no method here opens, closes or assigns any
' of them.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports Npgsql
Imports System.Data.SQLite

Namespace App.Data2
Friend Class ConnectionHolder

    Public FirstText, SecondText, ThirdText, FourthText, FifthText As String

    Public SqliteLink As SQLiteConnection
    Public OleDbLink As OleDbConnection
    Public SqlServerLink As SqlConnection
    Public MySqlLink As MySqlConnection
    Public PostgresLink As NpgsqlConnection

    ''' <summary>
    ''' Nothing in this class sets it, so it stays Nothing until outside code assigns it.
    ''' </summary>
    Friend Shared Instance As ConnectionHolder

    Public Sub New()


    End Sub


    Public Sub Initialize()
    End Sub


    Public Sub Release()
    End Sub


    Friend Shared Sub Noop()
    End Sub

    Friend Shared Function IsEnabled() As Boolean


        Return True

    End Function

    ''' <summary>
    ''' Returns Nothing, so callers must check the result before use.
    ''' </summary>
    Friend Shared Function CreateDefault() As ConnectionHolder

        Return Nothing

    End Function


    ''' <summary>
    ''' Returns Nothing for any index.
    ''' </summary>
    Friend Shared Function GetValue(ByVal i As Integer) As Object
        Return Nothing
    End Function

End Class

End Namespace
