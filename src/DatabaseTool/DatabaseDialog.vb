' A dialog whose buttons clear the last statistics aggregate where needed and hand each action to
' DBTools, RecordTools or OpenFile. Escape sets the SearchTools abort flag and then runs the
' Cancel handler. HandleShortcut makes Enter open the data view, but only once per load of the
' form, which is tracked by _returnHandled.
Namespace DatabaseTool
Friend Class DatabaseDialog

    ''' <summary>
    ''' False after Load and True after the first Enter in HandleShortcut, so a repeated Enter does
    ''' nothing until the form loads again.
    ''' </summary>
    Private _returnHandled As Boolean

    Public _database As TerminologyEditor.TerminologyForm, _mode As Byte, _confirmed As Boolean

    Private Shared _instance As DatabaseDialog

    Private Sub Form_DateiSpeicherort_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        _returnHandled = False

    End Sub

    Private Sub CommandButton_Neu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_Neu.Click

        ' The aggregate is cleared before a new database is created, just as the select handler
        ' clears it before choosing one.
        DatabaseTool.PubVars.Zustand.LetzteStatistik.ClearAggregate()

        Call DatabaseTool.DBTools.NeueDatenbank()

    End Sub

    Private Sub CommandButton_SelectDatabase_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_SelectDatabase.Click

        DatabaseTool.PubVars.Zustand.LetzteStatistik.ClearAggregate()

        Call DatabaseTool.DBTools.DatenbankAuswaehlen()

    End Sub

    Private Sub CommandButton_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub CommandButton_Importieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Importieren.Click

        ' The Boolean sets the direction: False here for import, True in the export handler.
        Call DatabaseTool.RecordTools.ImportierenOderExportieren(False)

    End Sub

    Private Sub CommandButton_Exportieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Exportieren.Click

        Call DatabaseTool.RecordTools.ImportierenOderExportieren(True)

    End Sub

    Private Sub CommandButton_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click

        Call DatabaseTool.OpenFile(PubVars.Zustand.Programmordner & "\Hilfedateien\Dateien.html", True)

        ' After the help file opens, the dialog is brought back to the front and given focus.
        Me.BringToFront()
        Me.Focus()

    End Sub

    Private Sub CommandButton_View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_View.Click

        Call DatabaseTool.DBTools.DatenAnzeigen()

    End Sub

    Private Sub Form_DateiSpeicherort_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                ' The key is marked handled, the abort flag is set, and then the same handler as
                ' the Cancel button runs.
                e.Handled = True
                DatabaseTool.SearchTools.AbbruchAngefordert = True
                CommandButton_Cancel_Click(CommandButton_Cancel, New System.EventArgs())
            Case Else

        End Select

    End Sub

    Private Sub CommandButton_CreateStatistics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_CreateStatistics.Click

        Call DatabaseTool.DBTools.StatistikErstellen()

    End Sub

    ''' <summary>
    ''' Only Enter is acted on; every other key value falls to the empty Case Else.
    ''' </summary>
    Public Sub HandleShortcut(ByVal e As System.Windows.Forms.KeyEventArgs)

        Select Case e.KeyValue
            Case Keys.Enter
                If _returnHandled = False Then
                    e.Handled = True
                    ' The sender passed is the select button, but CommandButton_View_Click never
                    ' reads its sender.
                    CommandButton_View_Click(CommandButton_SelectDatabase, New System.EventArgs())
                    _returnHandled = True
                End If
            Case Else

        End Select

    End Sub

End Class
End Namespace
