' Plain holder of project metadata as public String fields; nothing validates or converts them, so
' each stays Nothing until a caller assigns it.
Namespace ProjectOptions
Friend Class ProjectSettings

    Public ProjectFile As String
    Public ProjectName As String
    Public SourceLanguage As String
    Public TargetLanguage As String
    Public Client As String
    Public Owner As String
    Public CreatedBy As String
    Public CreatedOn As String
    Public Description As String
    Public Note As String
    Public Subject As String
    Public Domain As String
    Public Remarks As String

End Class
End Namespace
