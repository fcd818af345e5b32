' Pairs a right's numeric Id with its Name. Clone returns Nothing.
Namespace App.Rights
Class UserRight

    Public Id As Integer
    Public Name As String

    Public Function Clone() As UserRight
        Return Nothing
    End Function

End Class
End Namespace
