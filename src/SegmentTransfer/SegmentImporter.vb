' Entry points for moving segment pairs in, out and together, each taking the same seven ByRef
' arguments: a count, parallel arrays of text pairs and segment infos, an index range, and source
' and target hash registries. As written, every routine returns without touching its arguments, so
' the ByRef values come back exactly as passed, and the start, stop and finish calls need no
' particular order.
Namespace SegmentTransfer
Friend Module SegmentImporter


#Region " TranslationUnitDictionaries "

#Region " Global "

    Public Sub ImportSegments(ByRef count As Integer, ByRef pairs As App.FileUtils.FileUtils2.TextPair(), ByRef infos As App.FileUtils.FileUtils2.SegmentInfo(), ByRef startIndex As Integer, ByRef endIndex As Integer, ByRef sourceMap As App.Registry.HashRegistry, ByRef targetMap As App.Registry.HashRegistry)
    End Sub

    Public Sub ExportSegments(ByRef count As Integer, ByRef pairs As App.FileUtils.FileUtils2.TextPair(), ByRef infos As App.FileUtils.FileUtils2.SegmentInfo(), ByRef startIndex As Integer, ByRef endIndex As Integer, ByRef sourceMap As App.Registry.HashRegistry, ByRef targetMap As App.Registry.HashRegistry)
    End Sub

    Public Sub MergeSegments(ByRef count As Integer, ByRef pairs As App.FileUtils.FileUtils2.TextPair(), ByRef infos As App.FileUtils.FileUtils2.SegmentInfo(), ByRef startIndex As Integer, ByRef endIndex As Integer, ByRef sourceMap As App.Registry.HashRegistry, ByRef targetMap As App.Registry.HashRegistry)
    End Sub

#End Region

#Region " Update current "

    Public Sub StartImport()
    End Sub

    Public Sub StopImport()
    End Sub

    Public Sub FinishImport()
    End Sub

#End Region

#End Region
End Module
End Namespace
