' Collects a source-text file and a translation file, checks both, and then hands control back to
' the Settings form. Each Select button opens the shared bn.Dateiauswahl dialog with its own
' title. When that dialog returns OK, the button copies the chosen path and the bare file name
' into text boxes. OK picks a column separator from the dialog's last filter choice and checks
' that each file's first line lists culture names. Only if both files pass does it mark Settings
' as OK and show it, while Cancel marks both Settings and bn.Projektdialog as cancelled.
Namespace TranslationApp
Friend Class TranslationForm

    Public Settings As TranslationProjects.ProjectForm
    Dim stateFlag As Boolean

#Region "Controls"
    Private Sub TextBox_Ausgangstext_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
       Handles TextBox_Ausgangstext.Enter
    End Sub

    ''' <summary>
    ''' If the dialog is cancelled, both text boxes keep their previous values.
    ''' </summary>
    Private Sub CommandButton_SelectFileSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CommandButton_SelectFileSource.Click

        If AusgangstextOeffnen() = True Then
            ' OK later validates this full path, while the Kurz box only shows the file name.
            TextBox_Ausgangstext.Text = bn.Dateiauswahl.FileName
            TextBox_AusgangstextKurz.Text = bn.Dateiauswahl.SafeFileName
        End If
    End Sub


    Private Sub TextBox_Translation_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles TextBox_Translation.Enter
    End Sub

    Private Sub CommandButton_SelectFileTranslation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CommandButton_SelectFileTranslation.Click
        If ÜbersetzungOeffnen() = True Then
            TextBox_Translation.Text = bn.Dateiauswahl.FileName
            TextBox_TranslationKurz.Text = bn.Dateiauswahl.SafeFileName
        End If
    End Sub

    Private Sub CommandButton_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CommandButton_Cancel.Click

        ' Both dialog results are set to Cancel before the form closes, so callers of either see
        ' the cancellation.
        bn.Projektdialog.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Settings.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub CommandButton_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CommandButton_OK.Click

        Dim separator As String
        ' FilterIndex still holds the choice from the last file picked, so that single choice sets
        ' the separator for both files. A value of 1 gives a comma, 2 gives a tab (byte 9), and
        ' anything else falls back to a comma.
        Select Case bn.Dateiauswahl.FilterIndex
            Case 1
                separator = ","
            Case 2
                separator = vbTab
            Case Else
                separator = ","
        End Select

        ' The translation file is checked first, and a failure exits at once, so at most one
        ' message appears and Settings is not shown.
        If Me.ValidateLanguage(TextBox_Translation.Text, CByte(Asc(separator))) = False Then
            Exit Sub
        End If

        If Me.ValidateLanguage(TextBox_Ausgangstext.Text, CByte(Asc(separator))) = False Then
            Exit Sub
        End If


        Me.Settings.DialogResult = Windows.Forms.DialogResult.OK
        Me.Settings.Show()
        Me.Close()
    End Sub

    Private Sub CommandButton_OK_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CommandButton_OK.Enter
        ' The button is highlighted while it has focus, and the Leave handler restores the normal
        ' colours.
        CommandButton_OK.BackColor = System.Drawing.Color.Blue
        CommandButton_OK.ForeColor = System.Drawing.Color.White
    End Sub

    Private Sub CommandButton_OK_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CommandButton_OK.Leave
        CommandButton_OK.BackColor = System.Drawing.Color.White
        CommandButton_OK.ForeColor = System.Drawing.Color.Black
    End Sub


    Private Sub CommandButton_OK_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles CommandButton_OK.KeyDown
        Me.HandleShortcut(e)
    End Sub

    Private Sub CommandButton_OK_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub HandleShortcut(ByVal e As KeyEventArgs)
        ' Pressing Enter on OK calls the click handler directly, passing Nothing for arguments it
        ' never reads, and Handled marks the key as consumed.
        If e.KeyCode = Keys.Enter Then
            Me.CommandButton_OK_Click(Nothing, Nothing)
            e.Handled = True
        End If
    End Sub

    Private Function AusgangstextOeffnen() As Boolean
        bn.Dateiauswahl.Title = "Ausgangstext öffnen"
        Return bn.Dateiauswahl.ShowDialog() = Windows.Forms.DialogResult.OK
    End Function

    Private Function ÜbersetzungOeffnen() As Boolean
        bn.Dateiauswahl.Title = "Übersetzung öffnen"
        Return bn.Dateiauswahl.ShowDialog() = Windows.Forms.DialogResult.OK
    End Function

    ' The file's first line names its language columns (e.g. de-DE and en-US), at least two
    Public Function ValidateLanguage(ByVal Datei As String, ByVal Trennzeichen As Byte) As Boolean
        If Not IO.File.Exists(Datei) Then
            MsgBox("Die Datei """ & Datei & """ wurde nicht gefunden.", MsgBoxStyle.Exclamation, Me.Text)
            Return False
        End If

        ' Appending "" turns the Nothing returned for an empty file into "", which splits into one
        ' empty column and so fails the count check. For example, "de-DE,en-US" split on a comma
        ' gives two known cultures and passes, while "de-DE" alone fails.
        Dim Spalten() As String = (IO.File.ReadLines(Datei).FirstOrDefault() & "").Split(Chr(Trennzeichen))
        Dim Gueltig As Boolean = Spalten.Length >= 2
        For Each Spalte As String In Spalten
            Try
                Call Globalization.CultureInfo.GetCultureInfo(Spalte.Trim())
            Catch ex As Globalization.CultureNotFoundException
                Gueltig = False
            End Try
            ' GetCultureInfo accepts an empty name as the invariant culture without throwing, so
            ' blank columns, such as the middle one in "de-DE,,en-US", must be rejected here.
            If Spalte.Trim() = "" Then Gueltig = False
        Next
        If Not Gueltig Then
            MsgBox("Die Datei """ & Datei & """ hat in der ersten Zeile keine Sprachspalten (z. B. de-DE" & Chr(Trennzeichen) & "en-US).", MsgBoxStyle.Exclamation, Me.Text)
        End If
        Return Gueltig
    End Function

    Public Sub ShowPage(ByVal auswahl As Integer)
        Select Case auswahl
            ' Only a selection of 1 is handled, and any other value leaves both pages unchanged.
            Case 1
                Page_Page1.Visible = True
                Page_Page2.Visible = False
        End Select
    End Sub

#End Region
End Class
End Namespace
