Namespace TermOptions
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Me.Frame_Optionen = New System.Windows.Forms.GroupBox()
        Me.OptionButton_NurHundertprozentige = New System.Windows.Forms.RadioButton()
        Me.OptionButton_MinMatchValue = New System.Windows.Forms.RadioButton()
        Me.Label_Hinweis = New System.Windows.Forms.Label()
        Me.CheckBox_AuchTerminologieDatenbanken = New System.Windows.Forms.CheckBox()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CheckBox_TerminologiepaareAnzeigen = New System.Windows.Forms.CheckBox()
        Me.CheckBox_InsertTermsInCopy = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AusgangsbegriffeErhaltenKopie = New System.Windows.Forms.CheckBox()
        Me.CommandButton_DocOptions = New System.Windows.Forms.Button()
        Me.CheckBox_CopySourceForNonHits = New System.Windows.Forms.CheckBox()
        Me.Frame_Optionen.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Location = New System.Drawing.Point(312, 12)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_OK.TabIndex = 0
        Me.CommandButton_OK.Text = "OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(312, 41)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_Cancel.TabIndex = 1
        Me.CommandButton_Cancel.Text = "Abbrechen"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'Frame_Optionen
        '
        Me.Frame_Optionen.Controls.Add(Me.OptionButton_NurHundertprozentige)
        Me.Frame_Optionen.Controls.Add(Me.OptionButton_MinMatchValue)
        Me.Frame_Optionen.Location = New System.Drawing.Point(12, 12)
        Me.Frame_Optionen.Name = "Frame_Optionen"
        Me.Frame_Optionen.Size = New System.Drawing.Size(290, 72)
        Me.Frame_Optionen.TabIndex = 9
        Me.Frame_Optionen.TabStop = False
        Me.Frame_Optionen.Text = "Treffer"
        '
        'OptionButton_NurHundertprozentige
        '
        Me.OptionButton_NurHundertprozentige.Location = New System.Drawing.Point(10, 20)
        Me.OptionButton_NurHundertprozentige.Name = "OptionButton_NurHundertprozentige"
        Me.OptionButton_NurHundertprozentige.Size = New System.Drawing.Size(270, 20)
        Me.OptionButton_NurHundertprozentige.TabIndex = 0
        Me.OptionButton_NurHundertprozentige.Text = "Nur hundertprozentige Treffer"
        Me.OptionButton_NurHundertprozentige.UseVisualStyleBackColor = True
        '
        'OptionButton_MinMatchValue
        '
        Me.OptionButton_MinMatchValue.Location = New System.Drawing.Point(10, 44)
        Me.OptionButton_MinMatchValue.Name = "OptionButton_MinMatchValue"
        Me.OptionButton_MinMatchValue.Size = New System.Drawing.Size(270, 20)
        Me.OptionButton_MinMatchValue.TabIndex = 1
        Me.OptionButton_MinMatchValue.Text = "Auch Treffer ab dem Mindestwert"
        Me.OptionButton_MinMatchValue.UseVisualStyleBackColor = True
        '
        'CheckBox_TerminologiepaareAnzeigen
        '
        Me.CheckBox_TerminologiepaareAnzeigen.Location = New System.Drawing.Point(12, 92)
        Me.CheckBox_TerminologiepaareAnzeigen.Name = "CheckBox_TerminologiepaareAnzeigen"
        Me.CheckBox_TerminologiepaareAnzeigen.Size = New System.Drawing.Size(290, 20)
        Me.CheckBox_TerminologiepaareAnzeigen.TabIndex = 2
        Me.CheckBox_TerminologiepaareAnzeigen.Text = "Terminologiepaare anzeigen"
        Me.CheckBox_TerminologiepaareAnzeigen.UseVisualStyleBackColor = True
        '
        'CheckBox_AuchTerminologieDatenbanken
        '
        Me.CheckBox_AuchTerminologieDatenbanken.Location = New System.Drawing.Point(12, 116)
        Me.CheckBox_AuchTerminologieDatenbanken.Name = "CheckBox_AuchTerminologieDatenbanken"
        Me.CheckBox_AuchTerminologieDatenbanken.Size = New System.Drawing.Size(290, 20)
        Me.CheckBox_AuchTerminologieDatenbanken.TabIndex = 3
        Me.CheckBox_AuchTerminologieDatenbanken.Text = "Auch in Terminologie-Datenbanken suchen"
        Me.CheckBox_AuchTerminologieDatenbanken.UseVisualStyleBackColor = True
        '
        'CheckBox_CopySourceForNonHits
        '
        Me.CheckBox_CopySourceForNonHits.Location = New System.Drawing.Point(12, 140)
        Me.CheckBox_CopySourceForNonHits.Name = "CheckBox_CopySourceForNonHits"
        Me.CheckBox_CopySourceForNonHits.Size = New System.Drawing.Size(290, 20)
        Me.CheckBox_CopySourceForNonHits.TabIndex = 4
        Me.CheckBox_CopySourceForNonHits.Text = "Ausgangstext ohne Treffer kopieren"
        Me.CheckBox_CopySourceForNonHits.UseVisualStyleBackColor = True
        '
        'CheckBox_InsertTermsInCopy
        '
        Me.CheckBox_InsertTermsInCopy.Location = New System.Drawing.Point(12, 164)
        Me.CheckBox_InsertTermsInCopy.Name = "CheckBox_InsertTermsInCopy"
        Me.CheckBox_InsertTermsInCopy.Size = New System.Drawing.Size(290, 20)
        Me.CheckBox_InsertTermsInCopy.TabIndex = 5
        Me.CheckBox_InsertTermsInCopy.Text = "Begriffe in die Kopie einfügen"
        Me.CheckBox_InsertTermsInCopy.UseVisualStyleBackColor = True
        '
        'CheckBox_AusgangsbegriffeErhaltenKopie
        '
        Me.CheckBox_AusgangsbegriffeErhaltenKopie.Location = New System.Drawing.Point(12, 188)
        Me.CheckBox_AusgangsbegriffeErhaltenKopie.Name = "CheckBox_AusgangsbegriffeErhaltenKopie"
        Me.CheckBox_AusgangsbegriffeErhaltenKopie.Size = New System.Drawing.Size(290, 20)
        Me.CheckBox_AusgangsbegriffeErhaltenKopie.TabIndex = 6
        Me.CheckBox_AusgangsbegriffeErhaltenKopie.Text = "Ausgangsbegriffe in der Kopie erhalten"
        Me.CheckBox_AusgangsbegriffeErhaltenKopie.UseVisualStyleBackColor = True
        '
        'CommandButton_DocOptions
        '
        Me.CommandButton_DocOptions.Location = New System.Drawing.Point(312, 156)
        Me.CommandButton_DocOptions.Name = "CommandButton_DocOptions"
        Me.CommandButton_DocOptions.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_DocOptions.TabIndex = 7
        Me.CommandButton_DocOptions.Text = "Dokument..."
        Me.CommandButton_DocOptions.UseVisualStyleBackColor = True
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(312, 185)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_Help.TabIndex = 8
        Me.CommandButton_Help.Text = "Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'Label_Hinweis
        '
        Me.Label_Hinweis.Location = New System.Drawing.Point(12, 216)
        Me.Label_Hinweis.Name = "Label_Hinweis"
        Me.Label_Hinweis.Size = New System.Drawing.Size(390, 20)
        Me.Label_Hinweis.TabIndex = 10
        Me.Label_Hinweis.Text = "Jede Änderung gilt sofort."
        '
        'OptionsForm
        '
        Me.AcceptButton = Me.CommandButton_OK
        Me.CancelButton = Me.CommandButton_Cancel
        Me.ClientSize = New System.Drawing.Size(414, 244)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CheckBox_TerminologiepaareAnzeigen)
        Me.Controls.Add(Me.CheckBox_AuchTerminologieDatenbanken)
        Me.Controls.Add(Me.CheckBox_CopySourceForNonHits)
        Me.Controls.Add(Me.CheckBox_InsertTermsInCopy)
        Me.Controls.Add(Me.CheckBox_AusgangsbegriffeErhaltenKopie)
        Me.Controls.Add(Me.CommandButton_DocOptions)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.Frame_Optionen)
        Me.Controls.Add(Me.Label_Hinweis)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OptionsForm"
        Me.ShowInTaskbar = False
        Me.Text = "Suchoptionen"
        Me.Frame_Optionen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents Frame_Optionen As System.Windows.Forms.GroupBox
    Public WithEvents OptionButton_NurHundertprozentige As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_MinMatchValue As System.Windows.Forms.RadioButton
    Public WithEvents Label_Hinweis As System.Windows.Forms.Label
    Public WithEvents CheckBox_AuchTerminologieDatenbanken As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CheckBox_TerminologiepaareAnzeigen As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_InsertTermsInCopy As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_AusgangsbegriffeErhaltenKopie As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_DocOptions As System.Windows.Forms.Button
    Public WithEvents CheckBox_CopySourceForNonHits As System.Windows.Forms.CheckBox
End Class
End Namespace
