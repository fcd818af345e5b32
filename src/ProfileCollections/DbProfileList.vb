Option Explicit On
Option Strict On
Namespace ProfileCollections
Friend Class DbProfileList
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' A Microsoft.VisualBasic.Collection is 1-based. New leaves this field Nothing.
    ''' </summary>
    Private profileItems As Microsoft.VisualBasic.Collection
    '-------------------------

    Public Sub New()

    End Sub

#Region "Virtuelle  Eigenschaften"
    Public Sub ReloadProfiles()

    End Sub
    ''' <summary>
    ''' Returns 0 in every state, so loops bounded by Count never run.
    ''' </summary>
    Public Function Count() As Integer
        Return 0
    End Function
    ''' <summary>
    ''' Returns Nothing for every index.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As DatabaseProfiles.DbProfile
        Get
            Return Nothing
        End Get
    End Property
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Nothing
    End Function
    Public Function FindProfile(ByRef DataType As String, ByRef sFilter As String) As DatabaseProfiles.DbProfile
    End Function
    Public Function Update(ByRef DBProfile As DatabaseProfiles.DbProfile) As DatabaseProfiles.DbProfile
    End Function
    ''' <summary>
    ''' DBProfile is ByVal, but DbProfile is a class, so only the reference is copied and the stored
    ''' object stays shared with the caller.
    ''' </summary>
    Public Function Add(ByVal DBProfile As DatabaseProfiles.DbProfile) As Boolean
        Return True
    End Function
    Public Function Remove(ByRef DBProfile As DatabaseProfiles.DbProfile) As Boolean
        Return True
    End Function
#End Region

#Region "Instanzierung und Dispose"
    ''' <summary>
    ''' There is no Return, so Clone yields Nothing, as FindProfile and Update do.
    ''' </summary>
    Public Function Clone() As DbProfileList
    End Function
#End Region

End Class
End Namespace
