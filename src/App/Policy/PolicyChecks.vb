' Groups name, path, user and token checks with right lookups that work on UserRightCollection and
' UserRecord. The checks return True for any argument. LoadRights and GetRightName return Nothing,
' GetRightId returns 0, and SetEnabled and SetPriority leave the collection they are given
' unchanged.
Namespace App.Policy
    Module PolicyChecks

        Public Function IsAllowedName(ByRef name As String) As Boolean
            Return True
        End Function
        Public Function IsAllowedPath(ByRef path As String) As Boolean
            Return True
        End Function
        Public Function IsAllowedUser(ByRef user As String) As Boolean
            Return True
        End Function

        Public Function LoadRights() As App.RightLists.UserRightCollection
            Return Nothing
        End Function
        Public Function GetRightName(ByRef id As Integer) As String
            Return Nothing
        End Function
        ''' <summary>
        ''' Returns 0 for every name, so GetRightName(GetRightId(x)) gives Nothing for any x.
        ''' </summary>
        Public Function GetRightId(ByRef name As String) As Integer
            Return 0
        End Function
        Public Sub SetEnabled(ByRef rights As App.RightLists.UserRightCollection, ByVal enabled As Boolean)

        End Sub
        ''' <summary>
        ''' Both arguments are ByRef, but neither the collection reference nor priority is
        ''' reassigned.
        ''' </summary>
        Public Sub SetPriority(ByRef rights As App.RightLists.UserRightCollection, ByRef priority As Integer)

        End Sub
        Public Function CheckPassword(ByRef user As App.Users.UserRecord, ByVal password As String) As Boolean
            Return True
        End Function

        Public Function IsValidToken(ByRef token As String) As Boolean
            Return True
        End Function

    End Module
End Namespace
