Namespace App.FileUtils
    ''' File helpers for segment transfer.
    Friend Module FileUtils2
        ''' A source text with its translation.
        Friend Class TextPair
        End Class

        ''' Position and state of one segment.
        Friend Class SegmentInfo
        End Class
    End Module
End Namespace
