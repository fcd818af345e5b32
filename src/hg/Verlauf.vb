Namespace hg
''' <summary>
''' Selected entries of the histories, kept in the add-in's store under the history's key.
''' </summary>
Module Verlauf
    Public Sub AuswahlMerken(ByVal Kennung As String, ByVal Index As Integer)
        Globals.ThisAddIn.Application.Item("Verlauf" & Kennung) = Index
    End Sub
End Module
End Namespace
