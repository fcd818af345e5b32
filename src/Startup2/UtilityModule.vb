' Holds Reset and Prepare, with empty bodies, and ValidateFlag, which returns True whatever flag
' it gets.
Namespace Startup2
Module UtilityModule

    Public Sub Reset()
    End Sub

    Public Function ValidateFlag(ByVal flag As Boolean) As Boolean
        Return True
    End Function

    Public Sub Prepare()
    End Sub

End Module
End Namespace
