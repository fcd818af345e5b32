''' Ribbon buttons of the database and connection screens: repository settings, server connection,
''' login, database type, connection type and the database tool.
Partial Public Class QuerierRibbon

    ''' <summary>
    ''' Called from the constructor after OptionenKnöpfe and before VerwaltungKnöpfe, so these six
    ''' buttons follow the option buttons in the panel, in the order of the Knopf calls.
    ''' </summary>
    Private Sub DatenbankKnöpfe()
        Knopf("Button_RepositoryEinstellungen", "Repository-Einstellungen", AddressOf RepositoryEinstellungen_Click)
        Knopf("Button_Serververbindung", "Serververbindung", AddressOf Serververbindung_Click)
        Knopf("Button_Anmeldung", "Anmeldedaten", AddressOf Anmeldung_Click)
        Knopf("Button_Datenbanktyp", "Datenbanktyp", AddressOf Datenbanktyp_Click)
        Knopf("Button_Verbindungstyp", "Verbindungstyp", AddressOf Verbindungstyp_Click)
        Knopf("Button_Datenbankwerkzeug", "Datenbankwerkzeug", AddressOf Datenbankwerkzeug_Click)
    End Sub

    Private Sub RepositoryEinstellungen_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New DatabaseSettings.SettingsForm
        ' Modal makes the host window usable again after the dialog closes; Dispose comes only
        ' after that.
        Modal(Dialog)
        Dialog.Dispose()
    End Sub

    Private Sub Serververbindung_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The dialog comes from GetInstance rather than New, and ApplyInput and then LoadSettings
        ' run on it before it is shown.
        Dim Dialog As App.Connection.ConnectionDialog = App.Connection.ConnectionDialog.GetInstance()
        Dialog.ApplyInput()
        Dialog.LoadSettings()
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

    Private Sub Anmeldung_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The login form opens with its server preset to the loopback address 127.0.0.1.
        Dim Dialog As New LoginForms.LoginForm With {.ConnectionServer = "127.0.0.1"}
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

    Private Sub Datenbanktyp_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New App.DatabaseSetup.DatabaseTypeDialog
        ' The new dialog is put into the shared CurrentInstance before it shows, so code that
        ' reaches it through that field while it is open gets this instance.
        App.DatabaseSetup.DatabaseTypeDialog.CurrentInstance = Dialog
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

    Private Sub Verbindungstyp_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New ConnectionDialogs.ConnectionTypeForm
        ' ApplySelection runs before the form is shown.
        Dialog.ApplySelection()
        Dialog.ShowDialog()
        Dialog.Dispose()
    End Sub

    Private Sub Datenbankwerkzeug_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Dialog As New DatabaseTool.DatabaseDialog
        Dialog.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so each handler disposes it
        ' itself.
        Dialog.Dispose()
    End Sub

End Class
