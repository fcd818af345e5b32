' Defines a segment record holding source and target text with its start, length, style, author
' and comment, and a list class meant to keep such records in an array with a separate count. As
' written, Clone, GetAt, both Find methods and Count have no statements, so they return Nothing or
' zero, and AddRecord and Reset leave the list unchanged.
Namespace WordRecords
Friend Class SegmentRecord

#Region "Member-Variables"

    Public SourceText As String
    Public TargetText As String
    Public StartIndex As Integer
    Public Length As Integer
    Public Style As String
    Public Author As String
    Public Comment As String

#End Region

#Region " Deep-Copy - Clone "

    ''' <summary>
    '''     Erzeugt eine Kopie des Strukturobjekts
    ''' </summary>
    Public Shadows Function Clone() As SegmentRecord
    End Function

#End Region

End Class
End Namespace


Namespace RecordCollections
''' <summary>
'''     Wörterbuch zur Verwaltung von Struktur-Objekten
''' </summary>
Friend Class RecordList
    ''' <summary>
    ''' Stays Nothing, and recordCount stays zero, since no member of the class assigns either
    ''' field.
    ''' </summary>
    Private records As WordRecords.SegmentRecord()
    Private recordCount As Integer

#Region " Add "
    Public Sub Reset()
    End Sub

#End Region

    Public Sub AddRecord(ByVal sourceText As String,
                ByVal targetText As String,
                ByVal startIndex As Integer,
                ByVal length As Integer,
                ByVal style As String,
                ByVal author As String,
                Optional ByVal comment As String = "")

    End Sub

#Region " Access "

    ReadOnly Property Count() As Integer
        Get
        End Get
    End Property

    Public Function GetAt(ByVal index As Integer) As WordRecords.SegmentRecord
    End Function

    Public Function FindByName(ByVal name As String) As WordRecords.SegmentRecord
    End Function

    Public Function FindByKey(ByVal key As String) As WordRecords.SegmentRecord
    End Function

#End Region

    Public Shadows Function Clone() As RecordList
    End Function

End Class
End Namespace
