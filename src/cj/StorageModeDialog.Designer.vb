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
        Me.OptionButton_Temporary.Name = "OptionButton_Temporary"
        Me.OptionButton_Temporary.TabIndex = 0
        '
        'OptionButton_Dauerhaft
        '
        Me.OptionButton_Dauerhaft.Name = "OptionButton_Dauerhaft"
        Me.OptionButton_Dauerhaft.TabIndex = 1
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.TabIndex = 2
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.TabIndex = 3
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.TabIndex = 4
        '
        'StorageModeDialog
        '
        Me.Controls.Add(Me.OptionButton_Temporary)
        Me.Controls.Add(Me.OptionButton_Dauerhaft)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Name = "StorageModeDialog"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Friend WithEvents CommandButton_OK As System.Windows.Forms.Button
    Friend WithEvents OptionButton_Temporary As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_Dauerhaft As System.Windows.Forms.RadioButton
    Friend WithEvents CommandButton_Help As System.Windows.Forms.Button

End Class
End Namespace
