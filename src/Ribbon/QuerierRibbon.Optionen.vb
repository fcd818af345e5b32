''' Ribbon buttons of the option screens: optimisation, search options, metadata scope, Cap2ML
''' options, storage mode, upgrade notice and Google API key.
Partial Public Class QuerierRibbon

    ''' <summary>
    ''' Called after BilderKnöpfe and before DatenbankKnöpfe, so these seven buttons come between
    ''' the image and database buttons.
    ''' </summary>
    Private Sub OptionenKnöpfe()
        Knopf("Button_Optimierungseinstellungen", "Optimierungseinstellungen", AddressOf Optimierungseinstellungen_Click)
        Knopf("Button_Suchoptionen", "Suchoptionen", AddressOf Suchoptionen_Click)
        Knopf("Button_Metadatenumfang", "Metadaten-Umfang", AddressOf Metadatenumfang_Click)
        Knopf("Button_Cap2MLOptionen", "Cap2ML-Optionen", AddressOf Cap2MLOptionen_Click)
        Knopf("Button_Speichermodus", "Speichermodus", AddressOf Speichermodus_Click)
        Knopf("Button_Aktualisierungshinweis", "Aktualisierungshinweis", AddressOf Aktualisierungshinweis_Click)
        Knopf("Button_GoogleApiSchluessel", "Google-API-Schlüssel", AddressOf GoogleApiSchluessel_Click)
    End Sub

    Private Sub Optimierungseinstellungen_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New Configuration.OptionsDialog
        ' Modal makes the host window usable again after the dialog closes.
        Modal(Dialog)
    End Sub

    Private Sub Suchoptionen_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New TermOptions.OptionsForm
        Modal(Dialog)
    End Sub

    Private Sub Metadatenumfang_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New ao.OptionsForm
        Dialog.ShowDialog()
    End Sub

    Private Sub Cap2MLOptionen_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The layout is reset before the shared Cap2ML options form from GetInstance is shown;
        ' Tastatursteuerung sends its keys to this same instance.
        HtmlCleaner.OptionsForm.ResetLayout()
        HtmlCleaner.OptionsForm.GetInstance.ShowDialog()
    End Sub

    Private Sub Speichermodus_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Each click puts a new dialog into _defaultInstance, so code that reads that field while
        ' it is open sees this one; ApplySelection runs before it is shown.
        cj.StorageModeDialog._defaultInstance = New cj.StorageModeDialog
        cj.StorageModeDialog._defaultInstance.ApplySelection()
        cj.StorageModeDialog._defaultInstance.ShowDialog()
    End Sub

    Private Sub Aktualisierungshinweis_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New Dialogs.UpgradeNoticeForm
        Dialog.ShowDialog()
    End Sub

    Private Sub GoogleApiSchluessel_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New App.GoogleApi.GoogleApiKeyForm
        Dialog.ShowDialog()
    End Sub

End Class
