Namespace DocumentStatistics
Friend Class EditStatisticsForm
    Public Model As TerminologyEditor.TerminologyForm
    Private stateFlag As Boolean
    Public ReportTitle As String
    Public ShowDetails As Boolean

    Dim stateText As String
    Shared defaultInstance As EditStatisticsForm

    Private Sub CommandButton_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click
        ' Leaves without showing help when hf.KnopfBenutzbar reports the help button as not
        ' usable.
        If Not hf.KnopfBenutzbar(Me.CommandButton_Help) Then
            Return
        End If
        gc.ThemaAnzeigen(46000)
    End Sub

    Private Sub CommandButton_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_OK.Click

        CloseWindow()

    End Sub
    Private Sub Label_LetzterBearbeiter_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_LetzterBearbeiter.DoubleClick
        ' Places the label 2 pixels right of the text box's right edge on its own row, e.g. a box
        ' at Left 10 with Width 100 puts the label at Left 112.
        Label_LetzterBearbeiter.Location = New Point(TextBox_LetzterBearbeiter.Left + TextBox_LetzterBearbeiter.Width + 2, Label_LetzterBearbeiter.Top)
        Label_LetzterBearbeiter.Visible = True

        hk.NachVorne(Me.Label_LetzterBearbeiter)
    End Sub

    Private Sub EditStatisticsForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Any error raised while handling the key is swallowed, and the handler label simply ends
        ' the sub.
        On Error GoTo ExitHandler

        ProcessKeyPress(e)
ExitHandler:
    End Sub

    Private Sub EditStatisticsForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' The window closes whenever it loses activation, so switching to another window dismisses
        ' it.
        CloseWindow()

    End Sub

    ' Closes the statistics window
    Private Sub CloseWindow()
        Me.Close()
    End Sub

    Public Sub ProcessKeyPress(ByVal e As System.Windows.Forms.KeyEventArgs)
        On Error GoTo ExitHandler

        ' Only Ctrl+A is acted on; every other key passes through unchanged.
        If e.Control AndAlso e.KeyCode = Keys.A Then
            hk.AllesAuswählen(Me.ActiveControl)
        End If
ExitHandler:
    End Sub

    Public Sub SelectHistoryEntry(ByVal index As Integer)
        On Error GoTo ExitHandler

        ' The index is passed on unchanged, and any error from the call is ignored.
        hg.AuswahlMerken("00B7", index)
ExitHandler:
    End Sub
    Private Sub EditStatisticsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Focusing this box on activation makes it the ActiveControl that Ctrl+A selects in.
        TextBox_WordCountSource.Focus()
    End Sub

    Private Structure EditCounters
        Public WordCount As Integer
        Public ChangeCount As Integer
        Public AccessCount As Integer
        Public ChangeAccessCount As Integer
        Public Seconds As Integer
    End Structure
End Class
End Namespace
