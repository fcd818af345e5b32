' Holds one user's account, contact, lock and audit data as public fields. It also carries a
' DbProfileList and the UserRightCollection that PolicyChecks.SetEnabled and SetPriority accept.
' Until they are assigned, fields keep their type defaults: Nothing for strings and collections, 0
' for integers, False for flags and the default Date for dates. Clone returns Nothing.
Namespace App.Users
Class UserRecord

    Public UserId As Integer
    Public GroupId As Integer
    Public LoginName As String
    ''' <summary>
    ''' FailedAttempts, like LoginCount and Priority, starts at 0 because no constructor or
    ''' initializer sets it.
    ''' </summary>
    Public FailedAttempts As Integer
    Public DisplayName As String
    Public Email As String
    Public IsLocked As Boolean
    Public IsAdmin As Boolean
    Public PasswordHash As String
    Public Salt As String
    Public CreatedOn As Date
    Public ModifiedOn As Date
    Public Department As String
    Public LastLogin As Date
    Public LastLogout As Date
    Public IsActive As Boolean
    Public IsExpired As Boolean

    ''' <summary>
    ''' Profiles and Rights are object references. Any code that copies this record field by field
    ''' would share these collections with the source record.
    ''' </summary>
    Public Profiles As ProfileCollections.DbProfileList
    Public Rights As App.RightLists.UserRightCollection
    Public Phone As String
    Public Mobile As String
    Public Street As String
    Public City As String
    Public State As String
    Public ZipCode As String
    Public Country As String
    Public Fax As String
    Public Company As String
    Public FirstName As String
    Public LastName As String
    Public MiddleName As String
    Public Title As String
    Public Website As String
    Public Notes As String
    Public Comments As String
    Public IsHidden As Boolean
    Public Language As String
    Public LoginCount As Integer
    Public PasswordChangedOn As Date
    Public Priority As Integer
    Public ExpiresOn As Date
    Public LockedBy As String
    Public LockedOn As Date
    Public DeletedOn As Date

    Public Function Clone() As UserRecord
        Return Nothing
    End Function

End Class
End Namespace
