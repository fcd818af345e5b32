''' Ribbon buttons of the screens J1-J6.
Partial Public Class QuerierRibbon

    Private Sub ExportKnöpfe()
        Knopf("Button_ExportOptionenEinfach", "Exportoptionen (einfach)", AddressOf ExportOptionenEinfach_Click)
    End Sub

    Private Sub ExportOptionenEinfach_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New App.ExportOptions.ExportOptionsForm
        Dialog.ShowDialog()
    End Sub

End Class
