' Lets the user pick a client from the client table of the current database. ReloadClients walks
' every row of that table, has RefreshClients check the database file linked to each row, and then
' fills the combo box and the list view from the table. The OK and Cancel buttons, form key-ups
' and activation all pass through ProcessKey, which closes the form. It sets SelectionConfirmed
' first on Enter, so the caller can tell a confirmed choice from a cancel. ApplyDefaultClient
' decides whether OK is enabled, and Enter depends on that.
Namespace App.ClientSelection
Friend Class ClientSelectionForm

    ''' <summary>
    ''' Set True only in ProcessKey's Enter branch, just before closing. It is never reset here, so
    ''' it stays False when the form closes through Escape or Cancel.
    ''' </summary>
    Public SelectionConfirmed As Boolean
    ''' <summary>
    ''' While True, Escape and the Cancel button leave the form open. Enter is not affected.
    ''' </summary>
    Private _suppressClose As Boolean

#Region " Buttons and ComboBox Clients "
    Private Sub CommandButton_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click
        Call AppDefaults.StartupHelper.HilfeAnzeigen(HilfeStandardmandant)
    End Sub

    Public Sub ReloadClients()

        ' Each client is checked first (RefreshClients reports and unlinks a missing database
        ' file and loads the table again), then the combo and the list are filled.
        Dim row As Integer
        ' The table is loaded before walking it, so ZeileWaehlen sees its current rows.
        CurrentDb.TabelleLaden(Kennungen.Mandantentabelle)
        Do While CurrentDb.ZeileWaehlen(row, Kennungen.Mandantentabelle)
            Call Me.RefreshClients()
            row += 1
        Loop

        ' Both controls are cleared first, so calling ReloadClients again does not add every
        ' client a second time.
        Me.ComboBox_Clients.Items.Clear()
        Me.ListView_Clients.Items.Clear()
        ' The first loop left row past the last client. It restarts at 0 for the filling pass,
        ' after RefreshClients has reloaded the table.
        row = 0
        Do While CurrentDb.ZeileWaehlen(row, Kennungen.Mandantentabelle)
            Me.ComboBox_Clients.Items.Add(CurrentDb.FeldLesen(1, Kennungen.Mandantentabelle))
            ' Column 1 is passed through CStr, which throws on DBNull, so every row needs a client
            ' value there. A DBNull path in column 3 is shown as an empty second column.
            Me.ListView_Clients.Items.Add(New System.Windows.Forms.ListViewItem(New String() {CStr(CurrentDb.FeldLesen(1, Kennungen.Mandantentabelle)), CStr(If(IsDBNull(CurrentDb.FeldLesen(3, Kennungen.Mandantentabelle)), "", CurrentDb.FeldLesen(3, Kennungen.Mandantentabelle)))}))
            row += 1
        Loop

    End Sub

    Private Sub CommandButton_DeleteClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_DeleteClient.Click
        Call AppDefaults.StartupHelper.HinweisAnzeigen("Delete all client's records in the database or cancel the operation")
    End Sub

    Private Sub CommandButton_EditClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_EditClient.Click
        Call AppDefaults.StartupHelper.HinweisAnzeigen("Edit client's profile")
    End Sub

    Private Sub ComboBox_Clients_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Clients.SelectedIndexChanged
        Me.ApplyDefaultClient()
    End Sub

    Private Sub CommandButton_AddClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_AddClient.Click
        Call AppDefaults.StartupHelper.HinweisAnzeigen("Add new client's profile")
    End Sub

    Public Sub RefreshClients()

        ' A row whose column 2 is DBNull or True is skipped. Only other values lead to the file
        ' check below.
        If IsDBNull(CurrentDb.FeldLesen(2, Kennungen.Mandantentabelle)) OrElse CurrentDb.FeldLesen(2, Kennungen.Mandantentabelle) = True Then
        Else
            ' A missing file is reported with the client from column 1 and the path from column 3,
            ' then FeldSchreiben is given the row's column 0 value.
            If System.IO.File.Exists(CurrentDb.FeldLesen(3, Kennungen.Mandantentabelle)) = False Then
                Programmstand.Schritt = "Q0XxR0xu1"
                Benutzermeldungen.Fehlermeldung.Anzeigen("Data base (" & CurrentDb.FeldLesen(3, Kennungen.Mandantentabelle) & ") linked to client " & CurrentDb.FeldLesen(1, Kennungen.Mandantentabelle) & " does not exist. Automatic query of existing client's database or permanent deletion of the link to this database is required.")
                CurrentDb.FeldSchreiben(2, Nothing, CurrentDb.FeldLesen(0, Kennungen.Mandantentabelle), Kennungen.Mandantentabelle)
            End If
        End If

        Programmstand.Schritt = "fy7zI1ll6"
        CurrentDb.TabelleLaden(Kennungen.Mandantentabelle)
        ' After the reload the table is positioned at row 0. A synthetic Delete key then goes
        ' through the same dispatcher the keyboard uses.
        CurrentDb.ZeileWaehlen(0, Kennungen.Mandantentabelle)

        Call Me.ProcessKey(New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.Delete))

    End Sub

    ''' <summary>
    ''' Has the EventHandler signature but no Handles clause, so it runs only when attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub RefreshRequested(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Me.RefreshClients()
    End Sub

#End Region

#Region " Dialogue with numerous clients "
    Private Sub ListView_Clients_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView_Clients.ColumnClick

    End Sub

    ''' <summary>
    ''' Routing OK through ProcessKey gives the button and the Enter key one shared path, including
    ''' the check that OK is enabled.
    ''' </summary>
    Private Sub CommandButton_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_OK.Click
        Call Me.ProcessKey(New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.Enter))
    End Sub

    Private Sub CommandButton_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click
        ' Escape goes through ProcessKey, so Cancel also respects _suppressClose.
        Call Me.ProcessKey(New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.Escape))
    End Sub

#End Region

#Region " Numerous clients listview "
    Private Sub ListView_Clients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView_Clients.Click
        With Me.ListView_Clients
            ' With nothing selected, the click changes nothing.
            If .SelectedItems.Count <> 0 Then
                .SelectedItems(0).Checked = True
            End If
        End With
    End Sub

#End Region

    Public Sub ApplyDefaultClient()

        Me.CommandButton_OK.Enabled = False
        ' The Or evaluates both sides. A typed name that is not in the list gives SelectedIndex -1
        ' but non-empty Text, so OK is still enabled.
        If String.IsNullOrEmpty(Me.ComboBox_Clients.Text) = False Or Me.ComboBox_Clients.SelectedIndex <> -1 Then Me.CommandButton_OK.Enabled = True

    End Sub

    Private Sub Form_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Call Me.ProcessKey(e)
    End Sub

    Private Sub Form_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Call Me.ProcessKey(New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.D1))
    End Sub

    Public Sub ProcessKey(ByVal keyArgs As System.Windows.Forms.KeyEventArgs)

        ' KeyData includes modifier flags, so Shift+Escape or Ctrl+Enter match none of these
        ' branches.
        If keyArgs.KeyData = System.Windows.Forms.Keys.Escape Then
            If Me._suppressClose = False Then
                Call Me.Close()
            End If

        ElseIf keyArgs.KeyData = System.Windows.Forms.Keys.Enter Then
            If Me.CommandButton_OK.Enabled Then
                Me.SelectionConfirmed = True
                Call Me.Close()
            End If
        ElseIf keyArgs.KeyData = System.Windows.Forms.Keys.Delete Then

        ElseIf keyArgs.KeyData = System.Windows.Forms.Keys.Back Then
        ElseIf keyArgs.KeyData = System.Windows.Forms.Keys.Up Then
        ElseIf keyArgs.KeyData = System.Windows.Forms.Keys.Down Then

        End If

    End Sub

    Public Sub MoveSelection(ByRef index As Integer)

    End Sub

End Class
End Namespace
