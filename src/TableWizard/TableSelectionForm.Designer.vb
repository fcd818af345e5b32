Namespace TableWizard
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class TableSelectionForm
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
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_Weiter = New System.Windows.Forms.Button()
        Me.ListBox_Tabellen = New System.Windows.Forms.ListBox()
        Me.Label_Tabellen = New System.Windows.Forms.Label()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(11, 49)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(87, 23)
        Me.CommandButton_Cancel.TabIndex = 2
        Me.CommandButton_Cancel.Text = "&Abbrechen"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'CommandButton_Weiter
        '
        Me.CommandButton_Weiter.Location = New System.Drawing.Point(11, 19)
        Me.CommandButton_Weiter.Name = "CommandButton_Weiter"
        Me.CommandButton_Weiter.Size = New System.Drawing.Size(87, 23)
        Me.CommandButton_Weiter.TabIndex = 1
        Me.CommandButton_Weiter.Text = "&Weiter"
        Me.CommandButton_Weiter.UseVisualStyleBackColor = True
        '
        'ListBox_Tabellen
        '
        Me.ListBox_Tabellen.FormattingEnabled = True
        Me.ListBox_Tabellen.Location = New System.Drawing.Point(108, 18)
        Me.ListBox_Tabellen.Name = "ListBox_Tabellen"
        Me.ListBox_Tabellen.Size = New System.Drawing.Size(332, 290)
        Me.ListBox_Tabellen.TabIndex = 0
        '
        'Label_Tabellen
        '
        Me.Label_Tabellen.AutoSize = True
        Me.Label_Tabellen.Location = New System.Drawing.Point(18, 2)
        Me.Label_Tabellen.Name = "Label_Tabellen"
        Me.Label_Tabellen.Size = New System.Drawing.Size(98, 13)
        Me.Label_Tabellen.TabIndex = 3
        Me.Label_Tabellen.Text = "verfügbare Tabellen"
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(11, 78)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(87, 23)
        Me.CommandButton_Help.TabIndex = 4
        Me.CommandButton_Help.Text = "&Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'gw_sqlExport_TabSelect
        '
        Me.ClientSize = New System.Drawing.Size(451, 318)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.Label_Tabellen)
        Me.Controls.Add(Me.ListBox_Tabellen)
        Me.Controls.Add(Me.CommandButton_Weiter)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Name = "gw_sqlExport_TabSelect"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_Weiter As System.Windows.Forms.Button
    Public WithEvents ListBox_Tabellen As System.Windows.Forms.ListBox
    Public WithEvents Label_Tabellen As System.Windows.Forms.Label
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
End Class
End Namespace
