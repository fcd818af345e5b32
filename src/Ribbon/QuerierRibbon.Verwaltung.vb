''' Ribbon buttons of the administration screens: dial-up connection, default client and persons.
Partial Public Class QuerierRibbon

    ''' <summary>
    ''' Called last in the constructor, so these three buttons end the panel.
    ''' </summary>
    Private Sub VerwaltungKnöpfe()
        Knopf("Button_Waehlverbindung", "DFÜ-Verbindung", AddressOf Waehlverbindung_Click)
        Knopf("Button_Standardmandant", "Standardmandant", AddressOf Standardmandant_Click)
        Knopf("Button_Personen", "Personen", AddressOf Personen_Click)
    End Sub

    Private Sub Waehlverbindung_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New RasDialer.RasDialerForm
        ' The dial-up entries are filled before the dialog shows; Modal makes the host window
        ' usable again afterwards.
        Dialog.RefreshRasEntries()
        Modal(Dialog)
    End Sub

    Private Sub Standardmandant_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New App.ClientSelection.ClientSelectionForm
        ' The clients are reloaded before the dialog opens.
        Dialog.ReloadClients()
        Dialog.ShowDialog()
    End Sub

    Private Sub Personen_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New App.Editor.ProfileEditorForm
        Dialog.ShowDialog()
    End Sub

End Class
