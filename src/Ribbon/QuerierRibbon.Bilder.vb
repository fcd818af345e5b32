''' Ribbon buttons of the screens J15-J17.
Partial Public Class QuerierRibbon

    Private Sub BilderKnöpfe()
    End Sub

End Class
