Namespace ao
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.OptionButton_Selected = New System.Windows.Forms.RadioButton()
        Me.CheckBox_ZeitUndZugriffe = New System.Windows.Forms.CheckBox()
        Me.CheckBox_TranslatorInfos = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Verlauf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ZeitDokumentAktiv = New System.Windows.Forms.CheckBox()
        Me.OptionButton_Alles = New System.Windows.Forms.RadioButton()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Enabled = False
        Me.CommandButton_OK.Location = New System.Drawing.Point(383, 217)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(97, 21)
        Me.CommandButton_OK.TabIndex = 7
        Me.CommandButton_OK.Text = "OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(489, 217)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(97, 21)
        Me.CommandButton_Cancel.TabIndex = 8
        Me.CommandButton_Cancel.Text = "Abbrechen"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'OptionButton_Selected
        '
        Me.OptionButton_Selected.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OptionButton_Selected.Location = New System.Drawing.Point(219, 107)
        Me.OptionButton_Selected.Name = "OptionButton_Selected"
        Me.OptionButton_Selected.Size = New System.Drawing.Size(75, 19)
        Me.OptionButton_Selected.TabIndex = 5
        Me.OptionButton_Selected.TabStop = True
        Me.OptionButton_Selected.Text = "Ausgewählt "
        Me.OptionButton_Selected.UseVisualStyleBackColor = True
        '
        'CheckBox_ZeitUndZugriffe
        '
        Me.CheckBox_ZeitUndZugriffe.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_ZeitUndZugriffe.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox_ZeitUndZugriffe.Location = New System.Drawing.Point(11, 12)
        Me.CheckBox_ZeitUndZugriffe.Name = "CheckBox_ZeitUndZugriffe"
        Me.CheckBox_ZeitUndZugriffe.Size = New System.Drawing.Size(145, 52)
        Me.CheckBox_ZeitUndZugriffe.TabIndex = 0
        Me.CheckBox_ZeitUndZugriffe.Text = "Zeiten und Zugriffe"
        Me.CheckBox_ZeitUndZugriffe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox_ZeitUndZugriffe.UseVisualStyleBackColor = True
        '
        'CheckBox_TranslatorInfos
        '
        Me.CheckBox_TranslatorInfos.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_TranslatorInfos.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox_TranslatorInfos.Location = New System.Drawing.Point(11, 70)
        Me.CheckBox_TranslatorInfos.Name = "CheckBox_TranslatorInfos"
        Me.CheckBox_TranslatorInfos.Size = New System.Drawing.Size(145, 52)
        Me.CheckBox_TranslatorInfos.TabIndex = 2
        Me.CheckBox_TranslatorInfos.Text = "ResWordFolder"
        Me.CheckBox_TranslatorInfos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox_TranslatorInfos.UseVisualStyleBackColor = True
        '
        'CheckBox_Verlauf
        '
        Me.CheckBox_Verlauf.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_Verlauf.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox_Verlauf.Location = New System.Drawing.Point(286, 12)
        Me.CheckBox_Verlauf.Name = "CheckBox_Verlauf"
        Me.CheckBox_Verlauf.Size = New System.Drawing.Size(300, 52)
        Me.CheckBox_Verlauf.TabIndex = 1
        Me.CheckBox_Verlauf.Text = "Recherche- und Übersetzungs-Verlauf"
        Me.CheckBox_Verlauf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox_Verlauf.UseVisualStyleBackColor = True
        '
        'CheckBox_ZeitDokumentAktiv
        '
        Me.CheckBox_ZeitDokumentAktiv.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_ZeitDokumentAktiv.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox_ZeitDokumentAktiv.Checked = True
        Me.CheckBox_ZeitDokumentAktiv.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.CheckBox_ZeitDokumentAktiv.Enabled = False
        Me.CheckBox_ZeitDokumentAktiv.Location = New System.Drawing.Point(11, 101)
        Me.CheckBox_ZeitDokumentAktiv.Name = "CheckBox_ZeitDokumentAktiv"
        Me.CheckBox_ZeitDokumentAktiv.Size = New System.Drawing.Size(145, 52)
        Me.CheckBox_ZeitDokumentAktiv.TabIndex = 3
        Me.CheckBox_ZeitDokumentAktiv.Text = "Zeit Dokument aktiv"
        Me.CheckBox_ZeitDokumentAktiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox_ZeitDokumentAktiv.UseVisualStyleBackColor = True
        '
        'OptionButton_Alles
        '
        Me.OptionButton_Alles.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OptionButton_Alles.Location = New System.Drawing.Point(297, 107)
        Me.OptionButton_Alles.Name = "OptionButton_Alles"
        Me.OptionButton_Alles.Size = New System.Drawing.Size(55, 19)
        Me.OptionButton_Alles.TabIndex = 6
        Me.OptionButton_Alles.TabStop = True
        Me.OptionButton_Alles.Text = "Alles"
        Me.OptionButton_Alles.UseVisualStyleBackColor = True
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(20, 217)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(97, 21)
        Me.CommandButton_Help.TabIndex = 9
        Me.CommandButton_Help.Text = "Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        Me.CommandButton_Help.Visible = False
        '
        'MetaTexControl
        '
        Me.AcceptButton = Me.CommandButton_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.CommandButton_Cancel
        Me.ClientSize = New System.Drawing.Size(603, 264)
        Me.ControlBox = False
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.OptionButton_Alles)
        Me.Controls.Add(Me.CheckBox_ZeitDokumentAktiv)
        Me.Controls.Add(Me.CheckBox_Verlauf)
        Me.Controls.Add(Me.CheckBox_TranslatorInfos)
        Me.Controls.Add(Me.CheckBox_ZeitUndZugriffe)
        Me.Controls.Add(Me.OptionButton_Selected)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Name = "MetaTexControl"
        Me.Text = "WordPreferences"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents OptionButton_Selected As System.Windows.Forms.RadioButton
    Public WithEvents CheckBox_ZeitUndZugriffe As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_TranslatorInfos As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_Verlauf As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_ZeitDokumentAktiv As System.Windows.Forms.CheckBox
    Public WithEvents OptionButton_Alles As System.Windows.Forms.RadioButton
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
End Class
End Namespace
