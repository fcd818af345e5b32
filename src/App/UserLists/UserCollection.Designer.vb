Namespace App.UserLists
Class UserCollection
    Implements IEnumerable

    Private items As Microsoft.VisualBasic.Collection

    Public Sub Reload()

    End Sub

    Public Function Count() As Integer
        Return 0
    End Function

    Default Public ReadOnly Property Item(ByVal index As Integer) As App.Users.UserRecord
        Get
            Return Nothing
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Nothing
    End Function

    Public Function FindUser(ByRef loginName As String, ByRef password As String) As App.Users.UserRecord
        Return Nothing
    End Function

    Public Function Update(ByRef User As App.Users.UserRecord) As App.Users.UserRecord
        Return Nothing
    End Function
    Public Function Add(ByVal User As App.Users.UserRecord) As Boolean
        Return True
    End Function

    Public Function Remove(ByRef User As App.Users.UserRecord) As Boolean
        Return True
    End Function
    Public Function Clone() As UserCollection
        Return Nothing
    End Function

End Class
End Namespace
