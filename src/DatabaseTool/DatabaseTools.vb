Imports System.Data.SQLite

Namespace DatabaseTool

''' <summary>
''' The state of the database tool: the program folder and the figures of the last statistics. The
''' database file chosen is TableWizard.ExportSettings.dbName.
''' </summary>
Friend Module PubVars

    Public ReadOnly Zustand As New Menue

    Friend Class Menue
        ' The program folder (help files beside App.exe)
        Public Programmordner As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar)
        Public ReadOnly LetzteStatistik As New Statistik
    End Class

    ''' <summary>
    ''' Records per table of the last statistics.
    ''' </summary>
    Friend Class Statistik
        Public ReadOnly Datensaetze As New Dictionary(Of String, Long)

        Public Sub ClearAggregate()
            Datensaetze.Clear()
        End Sub
    End Class

End Module

''' <summary>
''' Set by Esc in the database tool: a running operation stops.
''' </summary>
Friend Module SearchTools
    Public AbbruchAngefordert As Boolean
End Module

''' <summary>
''' The buttons of the database tool: new database, select, view data, statistics.
''' </summary>
Friend Module DBTools

    Private Const Filter As String = "SQLite-Datenbanken (*.db;*.db3;*.sqlite)|*.db;*.db3;*.sqlite|Alle Dateien (*.*)|*.*"

    ''' <summary>
    ''' Creates a new, empty database file under a name the user gives.
    ''' </summary>
    Public Sub NeueDatenbank()
        Using Auswahl As New SaveFileDialog With {.Filter = Filter, .DefaultExt = "db", .Title = "Neue Datenbank"}
            If Auswahl.ShowDialog() <> DialogResult.OK Then Exit Sub
            SQLiteConnection.CreateFile(Auswahl.FileName)
            Anzeigen(Auswahl.FileName)
        End Using
    End Sub

    ''' <summary>
    ''' Selects an existing database file.
    ''' </summary>
    Public Sub DatenbankAuswaehlen()
        Using Auswahl As New OpenFileDialog With {.Filter = Filter, .Title = "Datenbank auswählen"}
            If Auswahl.ShowDialog() <> DialogResult.OK Then Exit Sub
            Anzeigen(Auswahl.FileName)
        End Using
    End Sub

    ' Keeps the database chosen and shows it in the file boxes of the database tool
    Private Sub Anzeigen(ByVal Datei As String)
        TableWizard.ExportSettings.dbName = Datei
        For Each Dialog As DatabaseDialog In System.Windows.Forms.Application.OpenForms.OfType(Of DatabaseDialog)()
            Dialog.TextBox_Dateiname.Text = Datei
            Dialog.TextBox_DateinameKurz.Text = IO.Path.GetFileName(Datei)
        Next
    End Sub

    ''' <summary>
    ''' Shows the data of the database, one tab per table.
    ''' </summary>
    Public Sub DatenAnzeigen()
        If Not Gewaehlt() Then Exit Sub
        Using Ansicht As New Form With {.Text = "Daten: " & IO.Path.GetFileName(TableWizard.ExportSettings.dbName), .Size = New Size(700, 450), .StartPosition = FormStartPosition.CenterParent}
            Dim Reiter As New TabControl With {.Dock = DockStyle.Fill}
            Using Verbindung As SQLiteConnection = Oeffnen()
                For Each Tabelle As DataTable In TableWizard.TableCatalog.Tables
                    Using Adapter As New SQLiteDataAdapter("SELECT * FROM " & Bezeichner(Tabelle.TableName), Verbindung)
                        Adapter.Fill(Tabelle)
                    End Using
                    Dim Seite As New TabPage(Tabelle.TableName)
                    Seite.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .DataSource = Tabelle, .ReadOnly = True, .AllowUserToAddRows = False})
                    Reiter.TabPages.Add(Seite)
                Next
            End Using
            Ansicht.Controls.Add(Reiter)
            Ansicht.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Counts the records of each table (kept in LetzteStatistik) and shows the figures.
    ''' </summary>
    Public Sub StatistikErstellen()
        If Not Gewaehlt() Then Exit Sub
        Dim Text As New System.Text.StringBuilder
        Dim Summe As Long = 0
        PubVars.Zustand.LetzteStatistik.ClearAggregate()
        Using Verbindung As SQLiteConnection = Oeffnen()
            For Each Name As String In TableWizard.TableCatalog.Tables.Select(Function(t) t.TableName)
                Using Befehl As New SQLiteCommand("SELECT COUNT(*) FROM " & Bezeichner(Name), Verbindung)
                    PubVars.Zustand.LetzteStatistik.Datensaetze(Name) = CLng(Befehl.ExecuteScalar())
                End Using
                Summe += PubVars.Zustand.LetzteStatistik.Datensaetze(Name)
                Text.AppendLine(Name & ": " & PubVars.Zustand.LetzteStatistik.Datensaetze(Name) & " Datensätze")
            Next
        End Using
        Text.AppendLine("Gesamt: " & Summe & " Datensätze")
        MsgBox(Text.ToString(), MsgBoxStyle.Information, "Statistik")
    End Sub

    Friend Function Gewaehlt() As Boolean
        If TableWizard.ExportSettings.dbName <> "" AndAlso IO.File.Exists(TableWizard.ExportSettings.dbName) Then Return True
        MsgBox("Bitte zuerst eine Datenbank anlegen oder auswählen.", MsgBoxStyle.Exclamation)
        Return False
    End Function

    Private Function Oeffnen() As SQLiteConnection
        Dim Verbindung As New SQLiteConnection(New SQLiteConnectionStringBuilder With {.DataSource = TableWizard.ExportSettings.dbName, .FailIfMissing = True}.ConnectionString)
        Verbindung.Open()
        Return Verbindung
    End Function

    ' A table name quoted for SQL (names cannot be parameters)
    Private Function Bezeichner(ByVal Name As String) As String
        Return """" & Name.Replace("""", """""") & """"
    End Function

End Module

''' <summary>
''' Opens a file of the program (the help pages) in the help viewer; Melden reports a missing file.
''' </summary>
Friend Module DateiOeffnen
    Public Sub OpenFile(ByVal Datei As String, ByVal Melden As Boolean)
        If Not IO.File.Exists(Datei) Then
            If Melden Then MsgBox("Die Datei " & Datei & " wurde nicht gefunden.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        HelpViewer.Anzeigen(Datei, "")
    End Sub
End Module

End Namespace
