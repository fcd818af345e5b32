''' Ribbon buttons of the screens J11-J14.
Partial Public Class QuerierRibbon

    Private Sub TerminologieKnöpfe()
    End Sub

End Class
