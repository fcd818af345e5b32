' Holds shared data shapes and a small translation store: module-level record and time arrays, a
' current id and name, and message items kept in a 1-based list. XmlImporter creates its
' MessageList lazily inside Uebersetzungen, and its own lookup and insert methods both go through
' that call rather than reading Messages directly. New translations are numbered as the list count
' plus one, and that number as text becomes the key. The time module also declares the Windows
' GetSystemTime call, which fills a SystemTime structure by reference.
Namespace App.Records4
Module RecordHelpers
    Public PrimaryEntries() As RecordEntry
    Public SecondaryEntries() As RecordEntry
    Friend Structure RecordEntry
        Dim Name As String
        Dim Id As Integer
        Dim Path As String
        Dim Author As String
        Dim Description As String
        Dim Category As String
        Dim Position As Integer
        Dim Size As Integer
        Dim Kind As Integer
        Dim Selected As Boolean
    End Structure
End Module
End Namespace


Namespace App.Common
Module CommonHelpers
    Public CurrentId As Integer
    Public CurrentName As String = ""

End Module
End Namespace

Namespace App.Messages
Friend Class MessageItem
    Public Key As String
    Public Number As Integer
    Public Kind As Integer
    Public Source As String
    Public Target As String
    Public Comment As String
    Public Author As String
    Public Created As String
    Public Modified As String
    Public Category As String
    Public Context As String
    Public Status As Short
    Public Checked As Boolean
    Public Title As String
    Public Length As Integer

    ''' <summary>Der Ausgangstext.</summary>
    Public Function Ausgangstext() As String
        Return Source
    End Function

    ''' <summary>Die Übersetzung.</summary>
    Public Function Uebersetzung() As String
        Return Target
    End Function

    ''' <summary>Der Übersetzer der Übersetzung.</summary>
    Public Function Uebersetzer() As String
        Return Author
    End Function
End Class
End Namespace

Namespace App.Xml
Friend Class XmlImporter
    Friend Messages As App.Collections2.MessageList
    Friend Warnings As App.Collections2.MessageList

    ''' <summary>Die vorhandenen Übersetzungen (Messages).</summary>
    Public Function Uebersetzungen() As App.Collections2.MessageList
        If Messages Is Nothing Then Messages = New App.Collections2.MessageList
        Return Messages
    End Function

    ''' <summary>Position (ab 1) der Übersetzung mit dem Schlüssel; 0, wenn es keine gibt.</summary>
    Public Function PositionDerUebersetzung(ByVal Schluessel As String) As Integer
        ' Scans linearly from 1 because MessageList wraps a 1-based Collection; on an empty list
        ' the loop body never runs and 0 is returned.
        For i As Integer = 1 To Uebersetzungen().Count
            If Uebersetzungen().Item(i).Key = Schluessel Then Return i
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Nimmt eine neue Übersetzung auf (Schlüssel = fortlaufende Nummer); mit Übersetzer auch das
    ''' aktuelle Datum. Mit Pruefen wird eine leere oder schon vorhandene Übersetzung abgelehnt
    ''' (False).
    ''' </summary>
    Public Function UebersetzungAufnehmen(ByVal Uebersetzung As String, ByVal Uebersetzer As String, ByVal Kommentar As String, ByVal Ausgangstext As String, ByVal Pruefen As Boolean) As Boolean
        If Pruefen Then
            ' Whitespace-only text is rejected; the duplicate check compares Target exactly, so a
            ' difference in case or spacing still counts as new.
            If Uebersetzung.Trim = "" Then Return False
            For i As Integer = 1 To Uebersetzungen().Count
                If Uebersetzungen().Item(i).Target = Uebersetzung Then Return False
            Next
        End If
        Dim Eintrag As New App.Messages.MessageItem
        ' With three entries already stored, the new item gets Number 4 and Key "4".
        Eintrag.Number = Uebersetzungen().Count + 1
        Eintrag.Key = CStr(Eintrag.Number)
        Eintrag.Source = Ausgangstext
        Eintrag.Target = Uebersetzung
        Eintrag.Comment = Kommentar
        Eintrag.Author = Uebersetzer
        ' Created is filled only when a translator is given, in day.month.year hours:minutes form;
        ' otherwise it stays unset.
        If Uebersetzer <> "" Then Eintrag.Created = Now.ToString("dd.MM.yyyy HH:mm")
        Uebersetzungen().Add(Eintrag)
        Return True
    End Function
End Class
End Namespace
Namespace App.Collections2
Friend Class MessageList
    Private mItems As Collection

    Public Sub New()
        mItems = New Collection
    End Sub

    Public Sub Add(ByVal Eintrag As App.Messages.MessageItem)
        ' Added without a key, so each item goes to the end and its position matches the Number
        ' assigned in UebersetzungAufnehmen.
        mItems.Add(Eintrag)
    End Sub

    ''' <summary>Der Eintrag an der Position (ab 1).</summary>
    Public Function Item(ByVal Index As Integer) As App.Messages.MessageItem
        ' Collection indexes start at 1; an index outside 1 to Count throws.
        Return mItems(Index)
    End Function

    Public ReadOnly Property Count As Integer
        Get
            Return mItems.Count
        End Get
    End Property
End Class
End Namespace
Namespace App.Time
Module TimeHelpers
    Public Structure TimeRecord
        Dim Hour As Integer
        Dim Minute As Integer
        Dim Second As Integer
        Dim Label As String
        Dim Text As String
        Dim Active As Boolean
        Dim Note As String
    End Structure
    Public Records() As TimeRecord
    ''' <summary>
    ''' The eight 16-bit fields follow the Windows SYSTEMTIME layout order, so reordering them would
    ''' scramble the values GetSystemTime writes.
    ''' </summary>
    Public Structure SystemTime
        Dim Year As Short
        Dim Month As Short
        Dim DayOfWeek As Short
        Dim Day As Short
        Dim HourOfDay As Short
        Dim Minute As Short
        Dim Second As Short
        Dim Milliseconds As Short
    End Structure
    ''' <summary>
    ''' Writes into the passed structure through ByRef; Windows reports this time in UTC.
    ''' </summary>
    Public Declare Sub GetSystemTime Lib "kernel32" (ByRef lpSystemTime As SystemTime)
End Module
End Namespace
