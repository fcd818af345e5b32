Namespace Persistence.Helpers
    ''' String helpers of the persistence layer.
    Friend Module StringHelpers
        ''' State of a string being parsed.
        Friend Class ParseState
        End Class
    End Module
End Namespace
