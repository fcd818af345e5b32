''' The add-in's globals, as the VSTO runtime would generate them.
Friend NotInheritable Class Globals

    Friend Shared ThisAddIn As ThisAddIn
    Friend Shared ReadOnly Ribbons As New ThisRibbonCollection
    Friend Shared ODBCmode As Boolean

    Friend NotInheritable Class ThisRibbonCollection
        Friend QuerierRibbon As QuerierRibbon
    End Class

End Class
