Namespace lv
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressForm
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    Private components As System.ComponentModel.IContainer
    Public _hintToolTip As ToolTip
    Public WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Public WithEvents Label_Messages As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me._hintToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label_Messages = New System.Windows.Forms.Label()
        Me.Label_CancelText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ProgressBar
        '
        Me.ProgressBar.Name = "ProgressBar"
        '
        'Label_Messages
        '
        Me.Label_Messages.Name = "Label_Messages"
        '
        'Label_CancelText
        '
        Me.Label_CancelText.Name = "Label_CancelText"
        '
        'ProgressForm
        '
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.Label_Messages)
        Me.Controls.Add(Me.Label_CancelText)
        Me.Name = "ProgressForm"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label_CancelText As System.Windows.Forms.Label

End Class
End Namespace
