Imports System.Drawing
Imports System.Windows.Forms

Namespace cj
Partial Class StorageModeDialog
    Inherits System.Windows.Forms.Form

    Dim Initialisierung As Boolean    'zeigt an ob aktuell initialisiert wird

    Friend Shared _defaultInstance As StorageModeDialog

#Region " Vom Windows Form-Designer generierter Code "


#End Region

#Region "Events"

    Private Sub CommandButton_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click
        ' Cancel leaves in place any value already saved by the option clicks.
        Call cdrc.Kor_Filter_Abschnitt.Abbrechen()
    End Sub

    Private Sub CommandButton_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_OK.Click
        ' The choice is written again on OK, so it is stored even if no option was clicked.
        nst.Dat_TMP.TemporaerSetzen(OptionButton_Temporary.Checked)
        Call cdrc.Kor_Filter_Abschnitt.Bestaetigen()
    End Sub

    Private Sub CommandButton_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click
        Call Hilfe.Anzeigen()
    End Sub

    Private Sub OptionButton_Dauerhaft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionButton_Dauerhaft.Click
        Call SaveSelection(sender, e)

    End Sub

    Private Sub OptionButton_Temporary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionButton_Temporary.Click
        Call SaveSelection(sender, e)

    End Sub

#End Region

#Region "Subs"
    ''' <summary>
    ''' Handles the KeyDown event of the form.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.Windows.Forms.KeyEventArgs"/> instance containing the event data.</param>
    Private Sub StorageModeDialog_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Call Zuweisen.TasteVerarbeiten(e)
    End Sub


    ''' <summary>
    ''' Applies the stored setting to the option buttons.
    ''' </summary>
    Public Sub ApplySelection()
        ' No change made before the flag is cleared again below is saved.
        Initialisierung = True

        ' Both buttons sit in the same form's Controls, so checking one unchecks the other.
        Select Case nst.Dat_TMP.IstTemporaer
            Case True
                OptionButton_Temporary.Checked = True
            Case False
                OptionButton_Dauerhaft.Checked = True
        End Select
        Initialisierung = False
    End Sub

    ''' <summary>
    ''' Passes a key press on to the shared key handling.
    ''' </summary>
    ''' <param name="e">The <see cref="System.Windows.Forms.KeyEventArgs" /> instance containing the event data.</param>
    Public Sub HandleKeyDown(ByVal e As KeyEventArgs)
        Call Zuweisen.TasteVerarbeiten(e)
    End Sub

    ''' <summary>
    ''' Sets the focus.
    ''' </summary>
    ''' <param name="requestedOption">The requested option.</param>
    Public Sub FocusOption(ByVal requestedOption As Integer)
        Try

            ' Any exception from Focus is swallowed, so callers always continue.
            OptionButton_Temporary.Focus()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Saves the setting.
    ''' </summary>
    Private Sub SaveSelection(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' While ApplySelection writes the stored value into the buttons, the click handlers return
        ' here, so that value is not written back.
        If Initialisierung = True Then : Exit Sub : End If

        Select Case OptionButton_Temporary.Checked
            Case True
                nst.Dat_TMP.TemporaerSetzen(True)
            Case False
                nst.Dat_TMP.TemporaerSetzen(False)
        End Select

    End Sub
#End Region


End Class
End Namespace
