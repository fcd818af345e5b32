Imports System.Data.SQLite

Namespace TableWizard
    ''' <summary>
    ''' The tables of the chosen SQLite database (ExportSettings.dbName), in name order, each with
    ''' its columns (schema only, no rows).
    ''' </summary>
    Friend Module TableCatalog

        Public ReadOnly Property Tables As DataTable()
            Get
                ' First only the table names are read and the reader is closed; after that each
                ' table gets its columns.
                Dim Tabellen As New List(Of DataTable)
                ' FailIfMissing makes Open throw when the file does not exist, instead of creating
                ' an empty database.
                Dim Verbindung As New SQLiteConnectionStringBuilder With {.DataSource = ExportSettings.dbName, .FailIfMissing = True}
                Using Datenbank As New SQLiteConnection(Verbindung.ConnectionString)
                    Datenbank.Open()
                    ' Internal sqlite_ tables are left out; ORDER BY name gives the name order.
                    Using Abfrage As New SQLiteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%' ORDER BY name", Datenbank)
                        Using Leser As SQLiteDataReader = Abfrage.ExecuteReader()
                            While Leser.Read()
                                Tabellen.Add(New DataTable(Leser.GetString(0)))
                            End While
                        End Using
                    End Using
                    For Each Tabelle As DataTable In Tabellen
                        ' The name is quoted as an identifier with inner double quotes doubled;
                        ' for example a"b becomes "a""b".
                        Using Adapter As New SQLiteDataAdapter("SELECT * FROM """ & Tabelle.TableName.Replace("""", """""") & """", Datenbank)
                            ' FillSchema with SchemaType.Source adds only the columns, no rows.
                            Adapter.FillSchema(Tabelle, SchemaType.Source)
                        End Using
                    Next
                End Using
                ' A database with no tables gives an empty array.
                Return Tabellen.ToArray()
            End Get
        End Property

    End Module
End Namespace
