Namespace ConnectionDialogs
Friend Class ConnectionTypeForm

    Public DoNotShowAgain As Boolean
    Private isUpdating As Boolean

    ''' <summary>
    ''' Runs only while the form is visible, so ApplySelection can preset a button before the form
    ''' is shown without triggering this handler.
    ''' </summary>
    Private Sub OptionButton_MetaTexisServer_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionButton_MetaTexisServer.CheckedChanged
        If Me.Visible Then

            ' CheckedChanged also fires on the button that loses the check, so only the newly
            ' checked button acts.
            If eventSender.Checked Then

                ConnectionTypeStore.ChooseServer()

                ' DoNotShowAgain is True only for this block and is False again once the block
                ' ends.
                DoNotShowAgain = True
                CheckBox_DoNotShowAgain.Checked = False 'otherwise the next time the cfg = 1 and the start page is not shown

                If Not isUpdating Then ConnectionTypeStore.SaveConnectionType()
                DoNotShowAgain = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the MetaTexis handler; only the first ConnectionTypeStore call differs.
    ''' </summary>
    Private Sub OptionButton_Local_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionButton_Local.CheckedChanged
        If Me.Visible Then

            If eventSender.Checked Then

                ConnectionTypeStore.ChooseLocal()

                DoNotShowAgain = True
                CheckBox_DoNotShowAgain.Checked = False 'otherwise the next time the cfg = 1 and the start page is not shown, because cfg is read before the config file has been written

                If Not isUpdating Then ConnectionTypeStore.SaveConnectionType()
                DoNotShowAgain = False
            End If
        End If
    End Sub

    Private Sub OptionButton_Logoport_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionButton_Logoport.CheckedChanged
        If Me.Visible Then

            If eventSender.Checked Then

                ConnectionTypeStore.ChooseLogoport()

                DoNotShowAgain = True
                CheckBox_DoNotShowAgain.Checked = False 'otherwise the next time the cfg = 1 and the start page is not shown, because cfg is read before the config file has been written

                If Not isUpdating Then ConnectionTypeStore.SaveConnectionType()
                DoNotShowAgain = False
            End If
        End If
    End Sub

    Private Sub OptionButton_MySQL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionButton_MySQL.CheckedChanged
        If Me.Visible Then

            If eventSender.Checked Then

                ConnectionTypeStore.ChooseMySQL()

                DoNotShowAgain = True
                CheckBox_DoNotShowAgain.Checked = False 'otherwise the next time the cfg = 1 and the start page is not shown

                If Not isUpdating Then ConnectionTypeStore.SaveConnectionType()
                DoNotShowAgain = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the stored type code from SavedConnectionType and sets the options to match: code 7
    ''' changes nothing, and any code not listed disables every option.
    ''' </summary>
    Public Sub ApplySelection()

        Select Case ConnectionTypeStore.SavedConnectionType()
            Case 1
                OptionButton_Local.Checked = True
            Case 2 'MS Access
                ' The TradosWorkbench button is invisible, so disabling it has no visible effect.
                OptionButton_TradosWorkbench.Enabled = False
            Case 3 'MsTerm
                OptionButton_TradosWorkbench.Enabled = False
            Case 4 'Trados Workbench TermBase
                OptionButton_TradosWorkbench.Checked = True
            Case 5
                OptionButton_Local.Enabled = False
                OptionButton_Logoport.Checked = True
            Case 6 'MySQL = 6
                OptionButton_MySQL.Checked = True
            Case 7 'MetaTexis Server = 7
            Case Else
                OptionButton_MetaTexisServer.Enabled = False
                OptionButton_Logoport.Enabled = False
                OptionButton_MySQL.Enabled = False
                OptionButton_Local.Enabled = False
                OptionButton_TradosWorkbench.Enabled = False
        End Select
    End Sub
    Private Sub ConnectionTypeForm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs)
        ProcessKeyDown(eventArgs)
    End Sub
    Public Sub ProcessKeyDown(ByVal eventArgs As System.Windows.Forms.KeyEventArgs)
        Dim keyCode As Integer = eventArgs.KeyCode
        ReadSelection(keyCode)

        If keyCode = Keys.Escape Then 'Cancel All with the ESC key
            Me.Close()
        End If
    End Sub

    Public Sub ReadSelection(ByRef keyCode As Integer)
        Select Case keyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

End Class
End Namespace
