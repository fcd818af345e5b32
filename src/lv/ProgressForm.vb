' A progress window that callers drive from outside, by setting the bar value and the message
' label through its public methods. Its public fields hold references to other windows, a set of
' text strings, two project sessions and the IsCompleted and IsAborted flags, for other code to
' read and write.
Namespace lv
Friend Class ProgressForm

    Private _cancelRequested As Boolean

    Public DesignerWindow As App.Forms4.DesignerForm
    Public FindReplaceWindow As FindReplace.FindReplaceForm
    Public QualityWindow As TranslationEditor.TranslationQualityForm
    Public ExportOptionsWindow As App.ExportOptions.ExportOptionsForm
    Public ExportToolWindow As ExportTool.ExportOptionsForm
    Public ExportDialogWindow As ExportDialogs.ExportDialog
    Public AlignmentWindow As AlignmentEditor.AlignmentForm

    Public IsCompleted, IsAborted As Boolean

    Public _titleText, _messageText, _detailText, _cancelText, _footerText, _headerText, _statusText, _errorText, _warningText, _successText, _descriptionText, _captionText, _labelText, _buttonText, _tooltipText, _
        _pathText, _userText, _serverText, _portText, _versionText, _localeText, _formatText As String
    Public SourceSession, TargetSession As Persistence.Sqlite.ProjectSession

#Region " Progress bar and status text "
    ''' <summary>
    ''' The label only shows the percentage; the bar does not move. For example, "Copying" and 42
    ''' give "Copying (42 %)".
    ''' </summary>
    Public Sub SetStatusMessage(message As String, percent As Byte)
        Me.Label_Messages.Text = message & " (" & percent & " %)"
    End Sub

    Public Sub SetProgressValue(value As Byte)
        ' Byte limits the value to 0–255. ProgressBar still throws ArgumentOutOfRangeException for
        ' values outside its Minimum–Maximum range, and greq is called only after the value has
        ' been set.
        Me.ProgressBar.Value = value
        Call AppDefaults.StartupHelper.greq()
    End Sub

    Public Sub SetMessageText(message As String)
        Me.Label_Messages.Text = message
    End Sub
#End Region

#Region " Buttons "

    ''' <summary>
    ''' Disconnects CurrentDb. It has no Handles clause, so it runs only when attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call LINQ_Disconnect(CurrentDb)
    End Sub

#End Region

#Region " Dialogue with numerous clients "
    Private Sub Form_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub Form_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' The characters are built from the Keys codes, 27 for Escape and 13 for Enter, to compare
        ' them with the typed KeyChar.
        If e.KeyChar = CChar(ChrW(System.Windows.Forms.Keys.Escape)) Then
        ElseIf e.KeyChar = CChar(ChrW(System.Windows.Forms.Keys.Enter)) Then
        End If

    End Sub

#End Region

    Public Sub ShowProgress()

    End Sub

End Class
End Namespace
