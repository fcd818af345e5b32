' Holds UserRight objects behind a default indexer, an IEnumerable enumerator and Add, Remove,
' Update and Clone members. In the bodies shown, Count returns 0, the lookups return Nothing and
' Add and Remove return True without changing items.
Namespace App.RightLists
Class UserRightCollection
    Implements IEnumerable

    ''' <summary>
    ''' A Microsoft.VisualBasic.Collection indexes from 1 and can also store items under string
    ''' keys.
    ''' </summary>
    Private items As Microsoft.VisualBasic.Collection

    Public Sub Reload()

    End Sub

    Public Function Count() As Integer
        Return 0
    End Function

    ''' <summary>
    ''' Because Item is the Default property, callers can write rights(i) in place of
    ''' rights.Item(i).
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As App.Rights.UserRight
        Get
            Return Nothing
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Nothing
    End Function

    Public Function GetRightAt(ByRef index As Integer) As App.Rights.UserRight
        Return Nothing
    End Function

    Public Function Update(ByRef UserRight As App.Rights.UserRight) As App.Rights.UserRight
        Return Nothing
    End Function

    Public Function Add(ByVal UserRight As App.Rights.UserRight) As Boolean
        Return True
    End Function

    Public Function Remove(ByVal UserRight As App.Rights.UserRight) As Boolean
        Return True
    End Function

    Public Function Clone() As UserRightCollection
        Return Nothing
    End Function

End Class

End Namespace
