Namespace cj
''' <summary>
''' Tastenbelegung des Speichermodus-Dialogs.
''' </summary>
Friend Module Zuweisen

    ' Enter = OK, Esc = Abbrechen, F1 = Hilfe
    Public Sub TasteVerarbeiten(ByVal e As KeyEventArgs)
        Dim Dialog As StorageModeDialog = StorageModeDialog._defaultInstance
        Select Case e.KeyCode
            Case Keys.Enter
                ' PerformClick runs the button's own Click handler, so each key acts as a click on
                ' OK, Cancel or Help.
                Dialog.CommandButton_OK.PerformClick()
            Case Keys.Escape
                Dialog.CommandButton_Cancel.PerformClick()
            Case Keys.F1
                Dialog.CommandButton_Help.PerformClick()
            Case Else
                ' Other keys leave before e.Handled is set, so they reach the control as usual.
                Exit Sub
        End Select
        ' Only Enter, Esc and F1 get here and are marked handled.
        e.Handled = True
    End Sub

End Module
End Namespace
