Namespace ZalriDex.iTM

    ''' Access to the program's SQLite database (the address book mapping) in its app data folder.
    Friend Class SQLiteZugriff
        Public Datei As String

        ' Runs a query with the values @0, @1, ... and returns its first value as a number (0 when
        ' there is none).
        Public Function ZahlAbfragen(ByVal Sql As String, ByVal ParamArray Werte() As Object) As Integer
            Using Verbindung As New System.Data.SQLite.SQLiteConnection("Data Source=" & Datei)
                Verbindung.Open()
                Using Befehl As New System.Data.SQLite.SQLiteCommand(Sql, Verbindung)
                    For Nummer As Integer = 0 To Werte.Length - 1
                        Befehl.Parameters.AddWithValue("@" & Nummer, Werte(Nummer))
                    Next
                    Dim Ergebnis As Object = Befehl.ExecuteScalar()
                    If Ergebnis Is Nothing OrElse IsDBNull(Ergebnis) Then Return 0
                    Return CInt(Ergebnis)
                End Using
            End Using
        End Function
    End Class

    Friend Module Datenbank

        Public ReadOnly Property DatenbankZugriff As SQLiteZugriff
            Get
                Return New SQLiteZugriff With {.Datei = App.Search.SearchSession.Current.AppDataFolder & My.Application.Info.AssemblyName & IO.Path.DirectorySeparatorChar & "Adressbuch.db3"}
            End Get
        End Property
    End Module

End Namespace

Namespace ZalriDex.StringOperations

    Friend Module Meldungen

        ' The text of the dialog message Nummer.
        Public Function NACHRICHTEN_DIALOGE(ByVal Nummer As Integer, ByVal Sprache As Programmvariante) As String
            Select Case Nummer
                Case 23
                    Return "Das Bild konnte nicht eingefügt werden."
                Case 45
                    Return "Bitte wählen Sie zuerst ein Bild aus der Liste aus."
                Case 46
                    Return "Soll das ausgewählte Bild wirklich gelöscht werden?"
                Case 81
                    Return "Die Benutzereinstellungen wurden nicht gefunden."
            End Select
            Return ""
        End Function

    End Module

End Namespace
