' Lets the user pick an entry from a list filled by CtlAutoDial.CtlAutoDial.FktGetEntries and dial
' it through FktCreateLink, or cancel through SubHangUp. RefreshRasEntries must run before the
' list has anything to dial. Double-click, Return and the Dial button all lead to
' CommandButton_Dial_Click. Escape, the Cancel button and closing the form all lead to
' CommandButton_Cancel_Click, which clears mblnInUse and hides the form. F1 shows a fixed help
' message.
Imports System.Windows.Forms
Namespace RasDialer
Friend Class RasDialerForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Cleared whenever the form hides, whether after a cancel or after a successful dial.
    ''' </summary>
    Private mblnInUse As Boolean
    Friend Shared _defaultInstance As RasDialerForm
#Region " Form-Methoden "
    ''' <summary>
    ''' Closing the form runs the whole cancel path, so SubHangUp is called on every close and not
    ''' only when the Cancel button is clicked.
    ''' </summary>
    Private Sub FrmAutoDial_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Call CommandButton_Cancel_Click(CommandButton_Cancel, New System.EventArgs())
    End Sub
#End Region
#Region " Button-Methoden "
    Private Sub CommandButton_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click
        mblnInUse = False
        Call CtlAutoDial.CtlAutoDial.SubHangUp()
        Call Hide()
    End Sub
    ''' <summary>
    ''' Only the first selected item is passed to FktCreateLink. An empty result is treated as
    ''' success and hides the form. Any other text is shown to the user and the form stays open, so
    ''' another entry can be tried. With nothing selected, the click does nothing.
    ''' </summary>
    Private Sub CommandButton_Dial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Dial.Click
        Dim strMsg As String
        If ListBox_AvailableRAS.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        strMsg = CtlAutoDial.CtlAutoDial.FktCreateLink(ListBox_AvailableRAS.SelectedItems.Item(0))
        If strMsg = "" Then
            mblnInUse = False
            Call Hide()
        Else
            Call MsgBox(strMsg, MsgBoxStyle.Question, "Auto Dial")
        End If
    End Sub
    Private Sub CommandButton_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click
        Call MsgBox("Das Rechenzentrum (RZ) ist in den Wintermonaten von 8.00 bis 21.00 Uhr Donestag und Freitag auch von 21.00 bis ca. 23.00 Uhr für Anrufer` bereit." & vbLf & "Notruf Wochenende und Feiertage: +49 160 5550 1234" & vbLf & "Rufen Sie uns Montag bis Freitag in der angegeben Zeit und Wochenende und Feiertage unter der Notrufnummer 0160/5550 1234 an." & vbLf & "Telefonnummer des Rechenzentrums: +49 30 5550 6789" & vbLf & "Sollten Sie wegen Problem mit dem E-PostBuch oder der GembeidechseX registriert angerufen haben dann wählen sie bitte nach unserer Bandansage nach ca. 30 Sekunden die 4.")
    End Sub
#End Region
#Region " Listbox-Methoden "
    Private Sub ListBox_AvailableRAS_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_AvailableRAS.DoubleClick
        ' Open selected Entry.
        Call CommandButton_Dial_Click(CommandButton_Dial, New System.EventArgs())
    End Sub
    Private Sub ListBox_AvailableRAS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox_AvailableRAS.KeyDown
        Call ProcessKeyPress(e)
    End Sub
    Private Sub ListBox_AvailableRAS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_AvailableRAS.SelectedIndexChanged
    End Sub
#End Region
#Region " Eigene Helferprozeduren "
    ''' <summary>
    ''' Public so the same shortcuts can be routed in from other controls. Keys other than Escape,
    ''' F1 and Return are ignored.
    ''' </summary>
    Public Sub ProcessKeyPress(ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Escape
                Call CommandButton_Cancel_Click(CommandButton_Cancel, New System.EventArgs())
            Case Keys.F1
                Call CommandButton_Help_Click(CommandButton_Help, New System.EventArgs())
            Case Keys.Return
                Call CommandButton_Dial_Click(CommandButton_Dial, New System.EventArgs())
            Case Else
        End Select

    End Sub
    ''' <summary>
    ''' Clearing first keeps entries from appearing twice when the list is refreshed more than once.
    ''' </summary>
    Public Sub RefreshRasEntries()
        ListBox_AvailableRAS.Items.Clear()
        ListBox_AvailableRAS.Items.AddRange(CtlAutoDial.CtlAutoDial.FktGetEntries())
    End Sub
    Public Sub SelectRasIndex(ByVal intIndex As Integer)
    End Sub
#End Region
End Class
End Namespace
