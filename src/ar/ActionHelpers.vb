Namespace ar
''' <summary>
''' Module in namespace ar with no members, so it provides nothing callable.
''' </summary>
Module ActionHelpers

End Module
End Namespace
