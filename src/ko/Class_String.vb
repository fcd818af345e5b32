Namespace ko
''' <summary>
''' A text as a list item: the list shows the text.
''' </summary>
Friend Class Class_String

    Public Value As String

    Public Sub New(ByVal Value As String)
        Me.Value = Value
    End Sub

    Public Overrides Function ToString() As String
        Return Value
    End Function

End Class
End Namespace
