' Code-behind for a dialog in which a database is picked from a list view, with a checkbox, a
' Select button and a Help button around it. Keystrokes that reach the form's KeyDown go to
' HandleKey, which moves focus among those four controls. Inside the list, HandleKey steps the
' selection with SelectIndex instead of moving focus. A Select click clears IsCancelled and
' disposes the form. The public _selectedDb fields are exposed for a caller to read from the form
' instance.
Namespace DatabaseSelection
Friend Class DatabaseSelectionForm

    Dim IsCancelled As Boolean
    Dim ActiveDBCode As Boolean
    ''' <summary>
    ''' Declared as Byte, so the stored index can only range from 0 to 255.
    ''' </summary>
    Public _selectedDbIndex As Byte
    Public _selectedDbName As String
    Public _selectedDbPath As String
    Public _selectedDbInfo As be.FormFiller
    Public _selectedDbDescription As String

    Private Sub CommandButton_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.Dispose()

    End Sub

    Private Sub CommandButton_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click

        LinkHelpAnzeige()

    End Sub

    Private Sub LinkHelpAnzeige()

    End Sub

    Private Sub CheckBox_NurAktDB_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CommandButton_Select_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Select.Click

        ' IsCancelled is set to False before the form is torn down, marking this exit as going
        ' through Select.
        IsCancelled = False
        Me.Dispose()

    End Sub

#Region "Tastatursteuerung"

    ''' <summary>
    ''' Tab cycles forward Select, list, checkbox, Help, and any other control (Help included) goes
    ''' back to Select. Shift+Tab runs Select, checkbox, list, Help, and again anything else goes to
    ''' Select. With Help focused, the arrow keys do nothing.
    ''' </summary>
    Public Sub HandleKey(ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Tab Then
            Dim shift As Boolean = e.Shift
            If shift Then
                If Me.ActiveControl Is CommandButton_Select Then
                    CheckBox_UseMainDBOnly.Focus()
                ElseIf Me.ActiveControl Is CheckBox_UseMainDBOnly Then
                    ListView_DBs.Focus()
                ElseIf Me.ActiveControl Is ListView_DBs Then
                    CommandButton_Help.Focus()
                Else
                    CommandButton_Select.Focus()
                End If
            Else
                If Me.ActiveControl Is CommandButton_Select Then
                    ListView_DBs.Focus()
                ElseIf Me.ActiveControl Is ListView_DBs Then
                    CheckBox_UseMainDBOnly.Focus()
                ElseIf Me.ActiveControl Is CheckBox_UseMainDBOnly Then
                    CommandButton_Help.Focus()
                Else
                    CommandButton_Select.Focus()
                End If
            End If
        Else
            Dim keyCode As System.Windows.Forms.Keys = e.KeyCode
            If Me.ActiveControl Is CommandButton_Select Then
                Select Case keyCode
                    Case Keys.Up
                        ListView_DBs.Focus()
                    Case Keys.Down
                        ListView_DBs.Focus()
                    Case Keys.Left
                        ListView_DBs.Focus()
                    Case Keys.Right
                        CommandButton_Help.Focus()
                End Select
            ElseIf Me.ActiveControl Is ListView_DBs Then
                ' In the list, Up and Down keep focus and move the selection one step through
                ' SelectIndex. Left and Right leave the list for Select and the checkbox.
                Select Case keyCode
                    Case Keys.Up
                        SelectIndex(-1)
                    Case Keys.Down
                        SelectIndex(+1)
                    Case Keys.Left
                        CommandButton_Select.Focus()
                    Case Keys.Right
                        CheckBox_UseMainDBOnly.Focus()
                End Select
            ElseIf Me.ActiveControl Is CheckBox_UseMainDBOnly Then
                Select Case keyCode
                    Case Keys.Up
                        CommandButton_Select.Focus()
                    Case Keys.Down
                        CommandButton_Select.Focus()
                    Case Keys.Left
                        ListView_DBs.Focus()
                    Case Keys.Right
                        CommandButton_Help.Focus()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Because HandleKey is public, the same navigation can also be driven by calling it directly.
    ''' </summary>
    Private Sub DatabaseSelectionForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Me.HandleKey(e)

    End Sub

    ''' <summary>
    ''' Schritt is the signed step: HandleKey passes -1 for Up and +1 for Down.
    ''' </summary>
    Private Sub SelectIndex(ByVal Schritt As Integer)

    End Sub
#End Region

End Class
End Namespace
