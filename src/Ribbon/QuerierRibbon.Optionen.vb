''' Ribbon buttons of the screens J18-J24.
Partial Public Class QuerierRibbon

    Private Sub OptionenKnöpfe()
    End Sub

End Class
