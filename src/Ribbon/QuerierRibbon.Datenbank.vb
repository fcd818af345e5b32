''' Ribbon buttons of the screens J25-J31.
Partial Public Class QuerierRibbon

    Private Sub DatenbankKnöpfe()
    End Sub

End Class
