Namespace ng
''' <summary>Die Datenbank, auf der Suchen/Ersetzen arbeitet.</summary>
Module rx
    ''' <summary>Der Name der Datenbank.</summary>
    Public meia As String = ""
End Module
End Namespace
