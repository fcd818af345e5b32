''' Ribbon buttons of the screens J32-J34.
Partial Public Class QuerierRibbon

    Private Sub VerwaltungKnöpfe()
    End Sub

End Class
