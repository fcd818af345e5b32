' Lists the table names from TableCatalog in a list box and closes the form either to continue or
' to cancel, recording the choice in a private flag. The list is rebuilt and the title set to the
' export database name each time the form is activated. Double-click, PageDown and SelectTable all
' go through the continue handler, and PageUp goes through the cancel handler.
Namespace TableWizard
Partial Friend Class TableSelectionForm


    '###############################################
    '###             Win Functions and sub       ###
    '###############################################

    Public Model As TerminologyEditor.TerminologyForm

    ''' <summary>
    ''' Set True only by the continue path when a table is selected, and set False by cancel.
    ''' </summary>
    Private _proceed As Boolean

    Friend Shared _defaultInstance As TableSelectionForm

    Private Sub CommandButton_Weiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Weiter.Click
        ' SelectedIndex is -1 when nothing is selected, so the form stays open and _proceed keeps
        ' its previous value.
        If ListBox_Tabellen.SelectedIndex >= 0 Then
            _proceed = True
            Me.Close()
        End If
    End Sub

    Private Sub CommandButton_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click
        _proceed = False
        Me.Close()
    End Sub

    Private Sub GW_SaveCMS_TabSelect_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        RefreshTables()
    End Sub

    Public Sub RefreshTables()
        Dim i As Integer = 0

        ' Clearing first prevents duplicate entries, since this runs on every activation.
        Call Me.ListBox_Tabellen.Items.Clear()

        ' Items are added in catalog order, so a list index equals the matching index into
        ' TableCatalog.Tables.
        For i = 0 To TableWizard.TableCatalog.Tables.Length - 1
            Call Me.ListBox_Tabellen.Items.Add(TableWizard.TableCatalog.Tables(i).TableName)
        Next

        Me.Text = TableWizard.ExportSettings.dbName
    End Sub

    Private Sub ListBox_Tabellen_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox_Tabellen.KeyDown
        Call Me.ProcessKeyDown(e)
    End Sub

    Private Sub ListBox_Tabellen_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_Tabellen.DoubleClick
        Call Me.CommandButton_Weiter_Click(Me.CommandButton_Weiter, e)
    End Sub

    Public Sub ProcessKeyDown(ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.PageUp Then
            Me.CommandButton_Cancel_Click(Me.CommandButton_Cancel, e)
        ElseIf e.KeyCode = Keys.PageDown Then
            ' PageDown with no selected item does nothing.
            If Me.ListBox_Tabellen.SelectedItems.Count > 0 Then
                Call Me.CommandButton_Weiter_Click(Me.CommandButton_Weiter, e)
            End If
        End If
    End Sub

    Public Sub SelectTable(ByVal index As Integer)
        ' A negative index does nothing; otherwise closing still depends on the list box's own
        ' selection, not on index.
        If index >= 0 Then
            Call Me.CommandButton_Weiter_Click(Me.CommandButton_Weiter, New EventArgs)
        End If
    End Sub

    Private Sub CommandButton_Help_Click(sender As Object, e As EventArgs) Handles CommandButton_Help.Click
        ' Help Button pressed: No help available yet
    End Sub

End Class
End Namespace
