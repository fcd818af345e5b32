Namespace ng
''' <summary>Die Datenbank, auf der Suchen/Ersetzen arbeitet.</summary>
Module Suchdatenbank
    ''' <summary>Der Name der Datenbank.</summary>
    Public Name As String = ""
End Module
End Namespace
