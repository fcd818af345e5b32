Namespace pb
''' <summary>Die Tabellen der Datenbank, auf der Suchen/Ersetzen arbeitet.</summary>
Module Suchtabellen
    Public Liste As New Tabellen
End Module

Friend Class Tabellen
    Public Namen As New List(Of String)
    ''' <summary>Die Position der aktuellen Tabelle in Namen.</summary>
    Public Aktuell As Integer

    ''' <summary>Der Name der Tabelle an der Position; -1 für die aktuelle.</summary>
    Public Function Tabellenname(ByVal Index As Integer) As String
        If Index = -1 Then Index = Aktuell
        Return Namen(Index)
    End Function
End Class
End Namespace
