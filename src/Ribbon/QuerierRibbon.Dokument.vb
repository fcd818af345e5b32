''' Ribbon buttons of the screens J7-J10.
Partial Public Class QuerierRibbon

    Private Sub DokumentKnöpfe()
    End Sub

End Class
