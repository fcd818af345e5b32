' Dialog for two linked optimisation switches, where the aggressive switch is only usable while
' internal optimisation is on. The switches can be reset to the defaults of a new
' bg.DocumentOptions, or loaded from and saved to a text file of Key=Value lines chosen through
' file dialogs. OK and Cancel hide the form and report the outcome through AggressiveOptimize.
' InternalOptimize gates the Alt key shortcuts and SetSelectedIndex; while it is off, an index is
' parked in pendingIndex and replayed on the next visibility change.
Namespace Configuration
Friend Class OptionsDialog
    Public SettingsName As String
    Public Profile As bg.DocumentOptions

    ''' <summary>
    ''' Set to True by OK and False by Cancel, so the caller reads it after the dialog hides.
    ''' </summary>
    Public AggressiveOptimize As Boolean

    Public InternalOptimize As Boolean
    Public SaveAsDefault As Boolean

    ''' <summary>
    ''' Stops a second file dialog opening; cleared on cancel and by ResetToDefaults.
    ''' </summary>
    Private isFileDialogBusy As Boolean
    ''' <summary>
    ''' While set, the internal checkbox handler returns at once, so its own change to the
    ''' aggressive box is not handled again.
    ''' </summary>
    Private isUpdating As Boolean
    Private settingsFileName As String
    ''' <summary>
    ''' Zero means no index is waiting.
    ''' </summary>
    Private pendingIndex As Integer

    Private Sub CheckBox_InterneOptimieren_Click(sender As Object, e As System.EventArgs) Handles CheckBox_InterneOptimieren.Click
        Dim optimize As Boolean

        If Me.isUpdating = True Then
            Return
        End If
        optimize = Me.CheckBox_InterneOptimieren.Checked = True
        ' Aggressive optimisation depends on internal optimisation, so turning internal off
        ' disables and unticks it.
        Me.CheckBox_InterneAggressivOptimieren.Enabled = optimize
        If optimize = False Then
            Me.isUpdating = True
            Me.CheckBox_InterneAggressivOptimieren.Checked = False
            Me.isUpdating = False
        End If
    End Sub

    Private Sub CheckBox_InterneAggressivOptimieren_Click(sender As Object, e As System.EventArgs) Handles CheckBox_InterneAggressivOptimieren.Click
    End Sub

    Private Sub CommandButton_OK_Click(sender As Object, e As System.EventArgs) Handles CommandButton_OK.Click
        Me.AggressiveOptimize = True
        Me.Hide()
    End Sub

    Private Sub CommandButton_Cancel_Click(sender As Object, e As System.EventArgs) Handles CommandButton_Cancel.Click
        Me.Hide()
        Me.AggressiveOptimize = False
    End Sub

    Private Sub CommandButton_Default_Click(sender As Object, e As System.EventArgs) Handles CommandButton_Default.Click
        Me.ResetToDefaults()
    End Sub

    ''' <summary>
    ''' Records the name and writes the two settings into that file, one Key=Value line each.
    ''' </summary>
    Public Sub SaveSettings(ID As String)
        Me.settingsFileName = ID
        IO.File.WriteAllLines(ID, New String() {"OptimizeInternal=" & CStr(Me.CheckBox_InterneOptimieren.Checked), _
                                                "OptimizeAggressively=" & CStr(Me.CheckBox_InterneAggressivOptimieren.Checked)})
    End Sub

    Private Sub CommandButton_LoadSettings_Click(sender As Object, e As System.EventArgs) Handles CommandButton_LoadSettings.Click
        ' Shows an open dialog and then loads the file into the checkboxes. LoadSettings shows the
        ' form again, so ShowDialog runs only if the form is still hidden.
        Using openDialog As New OpenFileDialog()
        Dim extension As String

        If Me.isFileDialogBusy = True Then
            Return

        End If
        Me.isFileDialogBusy = True
        extension = bg.DocumentOptions.FileExtension()
        ' Filter entries are description|pattern pairs, so an extension x gives the pattern *.x,
        ' followed by an all-files entry.
        openDialog.Filter = "Optimierungseinstellungen (*." + extension + ")|*." + extension + "|Alle Dateien (*.*)|*.*"
        openDialog.CheckFileExists = True
        openDialog.Multiselect = False
        openDialog.Title = "Optimierungseinstellungen laden"
        If Not (openDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Me.isFileDialogBusy = False
            Return

        End If
        Me.Hide()

        Me.LoadSettings(openDialog.FileName)
        If Not Me.Visible Then
            Me.ShowDialog()
        End If
        End Using
    End Sub

    ''' <summary>
    ''' Lines with an unknown key are skipped. CBool reads the True/False text that SaveSettings
    ''' writes with CStr, so a saved file loads back unchanged.
    ''' </summary>
    Public Sub LoadSettings(fileName As String)
        Dim parts() As String
        Me.Hide()
        Me.settingsFileName = Nothing
        For Each line As String In IO.File.ReadAllLines(fileName)
            ' Only the text between the first and second "=" is used as the value.
            parts = line.Split("="c)
            Select Case parts(0)
                Case "OptimizeInternal"
                    Me.CheckBox_InterneOptimieren.Checked = CBool(parts(1))
                Case "OptimizeAggressively"
                    Me.CheckBox_InterneAggressivOptimieren.Checked = CBool(parts(1))
            End Select
        Next
        ' The enabled state is set again after loading, because the file can turn internal
        ' optimisation off.
        Me.CheckBox_InterneAggressivOptimieren.Enabled = Me.CheckBox_InterneOptimieren.Checked

        Me.Show()
    End Sub

    Public Sub ResetToDefaults()
        Dim defaults As bg.DocumentOptions

        defaults = New bg.DocumentOptions


        ' The aggressive box is enabled only when the default turns internal optimisation on.
        Me.isUpdating = False
        Me.InternalOptimize = False

        Me.CheckBox_InterneOptimieren.Checked = defaults.OptimizeInternal
        Me.CheckBox_InterneOptimieren.Enabled = True
        Me.CheckBox_InterneAggressivOptimieren.Checked = defaults.OptimizeAggressively
        Me.CheckBox_InterneAggressivOptimieren.Enabled = defaults.OptimizeInternal

        Me.isFileDialogBusy = False
        Me.SaveAsDefault = True
    End Sub

    Private Sub CommandButton_SaveSettings_Click(sender As Object, e As System.EventArgs) Handles CommandButton_SaveSettings.Click
        Using saveDialog As New SaveFileDialog()
        Dim extension As String

        If Me.isFileDialogBusy = True Then
            Return

        End If
        Me.isFileDialogBusy = True
        extension = bg.DocumentOptions.FileExtension()
        saveDialog.Filter = "Optimierungseinstellungen (*." + extension + ")|*." + extension + "|Alle Dateien (*.*)|*.*"
        saveDialog.CheckFileExists = False
        saveDialog.AddExtension = True
        saveDialog.Title = "Optimierungseinstellungen speichern"
        ' On cancel nothing is written and the form stays visible.
        If Not (saveDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Me.isFileDialogBusy = False
            Return

        End If
        Me.Hide()
        Me.SaveSettings(saveDialog.FileName)
        End Using
    End Sub

    Private Sub OptionsDialog_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If Me.InternalOptimize = False Then
            Return
        End If
        Me.HandleKeyDown(e)
    End Sub

    ''' <summary>
    ''' The parked index is passed to SetSelectedIndex once and then cleared, whatever that call did
    ''' with it.
    ''' </summary>
    Private Sub OptionsDialog_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        If Me.pendingIndex = 0 Then
            Return

        End If
        Me.SetSelectedIndex(Me.pendingIndex)
        Me.pendingIndex = 0
    End Sub

    ''' <summary>
    ''' Only Alt combinations are handled: Alt+F1 is marked handled with no other effect, and Alt+O
    ''' focuses the internal optimisation box and flips it.
    ''' </summary>
    Public Sub HandleKeyDown(e As Windows.Forms.KeyEventArgs)
        If Me.InternalOptimize = False Then
            Return
        End If
        If Not (e.Alt = True) Then
            Exit Sub
        End If
        Select Case e.KeyCode
            Case Keys.F1
                e.Handled = True

            Case Keys.O
                e.Handled = True
                Me.CheckBox_InterneOptimieren.Focus()
                Me.CheckBox_InterneOptimieren.Checked = Not Me.CheckBox_InterneOptimieren.Checked
        End Select
    End Sub

    Public Sub SetSelectedIndex(index As Integer)
        If Me.InternalOptimize = False Then
            Me.pendingIndex = index
            Return

        End If
        If Me.isFileDialogBusy = True Then
            Return
        End If
        If Not (index > 0) Then
            Exit Sub
        End If
        ' ResetToDefaults sets InternalOptimize to False, so it is set to True again afterwards.
        ' An index of zero or less changes nothing.
        Me.ResetToDefaults()
        Me.InternalOptimize = True
    End Sub
End Class
End Namespace
