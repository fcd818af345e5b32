Namespace av
''' <summary>
''' Module in namespace av containing no members and performing no work.
''' </summary>
Module ValidationHelpers

End Module
End Namespace
