Namespace cj
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StorageModeDialog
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
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.OptionButton_Temporary = New System.Windows.Forms.RadioButton()
        Me.OptionButton_Dauerhaft = New System.Windows.Forms.RadioButton()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'OptionButton_Temporary
        '
        Me.OptionButton_Temporary.Location = New System.Drawing.Point(12, 12)
        Me.OptionButton_Temporary.Name = "OptionButton_Temporary"
        Me.OptionButton_Temporary.Size = New System.Drawing.Size(200, 20)
        Me.OptionButton_Temporary.TabIndex = 0
        Me.OptionButton_Temporary.Text = "&Temporär speichern"
        Me.OptionButton_Temporary.UseVisualStyleBackColor = True
        '
        'OptionButton_Dauerhaft
        '
        Me.OptionButton_Dauerhaft.Location = New System.Drawing.Point(12, 38)
        Me.OptionButton_Dauerhaft.Name = "OptionButton_Dauerhaft"
        Me.OptionButton_Dauerhaft.Size = New System.Drawing.Size(200, 20)
        Me.OptionButton_Dauerhaft.TabIndex = 1
        Me.OptionButton_Dauerhaft.Text = "&Dauerhaft speichern"
        Me.OptionButton_Dauerhaft.UseVisualStyleBackColor = True
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Location = New System.Drawing.Point(12, 72)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_OK.TabIndex = 2
        Me.CommandButton_OK.Text = "OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(93, 72)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_Cancel.TabIndex = 3
        Me.CommandButton_Cancel.Text = "Abbrechen"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(174, 72)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(75, 23)
        Me.CommandButton_Help.TabIndex = 4
        Me.CommandButton_Help.Text = "Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'StorageModeDialog
        '
        Me.ClientSize = New System.Drawing.Size(261, 107)
        Me.Controls.Add(Me.OptionButton_Temporary)
        Me.Controls.Add(Me.OptionButton_Dauerhaft)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StorageModeDialog"
        Me.ShowInTaskbar = False
        Me.Text = "Speichermodus"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Friend WithEvents CommandButton_OK As System.Windows.Forms.Button
    Friend WithEvents OptionButton_Temporary As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_Dauerhaft As System.Windows.Forms.RadioButton
    Friend WithEvents CommandButton_Help As System.Windows.Forms.Button

End Class
End Namespace
