' Keeps session entries of key, value and timestamp in an array with a separate count and
' capacity, beside a HashRegistry index. Every member here has an empty body or returns a fixed
' value.
Namespace App.Sessions4
Class SessionStore

    Dim entryIndex As App.Registry.HashRegistry
    Dim entries() As SessionEntry
    Dim entryCount As Integer
    Dim capacity As Integer

    Private Structure SessionEntry
        Dim Key As String
        Dim Value As String
        Dim Stamp As Date
    End Structure

    Private Sub Reset()

    End Sub

    Public Sub New()

    End Sub

    Private Sub Load()

    End Sub

    Public Sub Save()

    End Sub
    ''' <summary>
    ''' Returns True without assigning value or owner, so both keep whatever the caller passed in.
    ''' </summary>
    Public Function TryGetEntry(ByRef key As String, ByRef value As String, ByRef owner As String) As Boolean
        Return True
    End Function

    Public Function Clone() As SessionStore
        Return Nothing
    End Function

End Class
End Namespace
