Imports System.Data.SQLite

Namespace DatabaseTool

''' <summary>
''' The state of the database tool: the program folder, the database file chosen and the figures
''' of the last statistics.
''' </summary>
Friend Module PubVars

    Public ReadOnly vpmen As New Menue

    Friend Class Menue
        ' The program folder (help files beside App.exe)
        Public vpufil As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar)
        ' The SQLite database file chosen
        Public Datenbank As String = ""
        Public ReadOnly grvset As New Statistik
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
    Public axAR As Boolean
End Module

''' <summary>
''' The buttons of the database tool: new database, select, view data, statistics.
''' </summary>
Friend Module DBTools

    Private Const Filter As String = "SQLite-Datenbanken (*.db;*.db3;*.sqlite)|*.db;*.db3;*.sqlite|Alle Dateien (*.*)|*.*"

    ''' <summary>
    ''' Creates a new, empty database file under a name the user gives.
    ''' </summary>
    Public Sub axnb()
        Using Auswahl As New SaveFileDialog With {.Filter = Filter, .DefaultExt = "db", .Title = "Neue Datenbank"}
            If Auswahl.ShowDialog() <> DialogResult.OK Then Exit Sub
            SQLiteConnection.CreateFile(Auswahl.FileName)
            Anzeigen(Auswahl.FileName)
        End Using
    End Sub

    ''' <summary>
    ''' Selects an existing database file.
    ''' </summary>
    Public Sub convk()
        Using Auswahl As New OpenFileDialog With {.Filter = Filter, .Title = "Datenbank auswählen"}
            If Auswahl.ShowDialog() <> DialogResult.OK Then Exit Sub
            Anzeigen(Auswahl.FileName)
        End Using
    End Sub

    ' Keeps the database chosen and shows it in the file boxes of the database tool
    Private Sub Anzeigen(ByVal Datei As String)
        PubVars.vpmen.Datenbank = Datei
        Dim Dialog As Form = System.Windows.Forms.Application.OpenForms("DatabaseDialog")
        If Dialog Is Nothing Then Exit Sub
        Dialog.Controls("TextBox_Dateiname").Text = Datei
        Dialog.Controls("TextBox_DateinameKurz").Text = IO.Path.GetFileName(Datei)
    End Sub

    ''' <summary>
    ''' Shows the data of the database, one tab per table.
    ''' </summary>
    Public Sub butg()
        If Not Gewaehlt() Then Exit Sub
        Using Ansicht As New Form With {.Text = "Daten: " & IO.Path.GetFileName(PubVars.vpmen.Datenbank), .Size = New Size(700, 450), .StartPosition = FormStartPosition.CenterParent}
            Dim Reiter As New TabControl With {.Dock = DockStyle.Fill}
            Using Verbindung As SQLiteConnection = Oeffnen()
                For Each Name As String In Tabellennamen(Verbindung)
                    Dim Tabelle As New DataTable(Name)
                    Using Adapter As New SQLiteDataAdapter("SELECT * FROM " & Bezeichner(Name), Verbindung)
                        Adapter.Fill(Tabelle)
                    End Using
                    Dim Seite As New TabPage(Name)
                    Seite.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .DataSource = Tabelle, .ReadOnly = True, .AllowUserToAddRows = False})
                    Reiter.TabPages.Add(Seite)
                Next
            End Using
            Ansicht.Controls.Add(Reiter)
            Ansicht.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Counts the records of each table (kept in grvset) and shows the figures.
    ''' </summary>
    Public Sub stk()
        If Not Gewaehlt() Then Exit Sub
        Dim Text As New System.Text.StringBuilder
        Dim Summe As Long = 0
        PubVars.vpmen.grvset.ClearAggregate()
        Using Verbindung As SQLiteConnection = Oeffnen()
            For Each Name As String In Tabellennamen(Verbindung)
                Using Befehl As New SQLiteCommand("SELECT COUNT(*) FROM " & Bezeichner(Name), Verbindung)
                    PubVars.vpmen.grvset.Datensaetze(Name) = CLng(Befehl.ExecuteScalar())
                End Using
                Summe += PubVars.vpmen.grvset.Datensaetze(Name)
                Text.AppendLine(Name & ": " & PubVars.vpmen.grvset.Datensaetze(Name) & " Datensätze")
            Next
        End Using
        Text.AppendLine("Gesamt: " & Summe & " Datensätze")
        MsgBox(Text.ToString(), MsgBoxStyle.Information, "Statistik")
    End Sub

    Private Function Gewaehlt() As Boolean
        If PubVars.vpmen.Datenbank <> "" AndAlso IO.File.Exists(PubVars.vpmen.Datenbank) Then Return True
        MsgBox("Bitte zuerst eine Datenbank anlegen oder auswählen.", MsgBoxStyle.Exclamation)
        Return False
    End Function

    Private Function Oeffnen() As SQLiteConnection
        Dim Verbindung As New SQLiteConnection(New SQLiteConnectionStringBuilder With {.DataSource = PubVars.vpmen.Datenbank, .FailIfMissing = True}.ConnectionString)
        Verbindung.Open()
        Return Verbindung
    End Function

    Private Function Tabellennamen(ByVal Verbindung As SQLiteConnection) As List(Of String)
        Dim Namen As New List(Of String)
        Using Befehl As New SQLiteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%' ORDER BY name", Verbindung)
            Using Leser As SQLiteDataReader = Befehl.ExecuteReader()
                While Leser.Read()
                    Namen.Add(Leser.GetString(0))
                End While
            End Using
        End Using
        Return Namen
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
