Namespace App.GoogleApi
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GoogleApiKeyForm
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
        Me.Frame_GoogleAPIOptions = New System.Windows.Forms.GroupBox()
        Me.TextBox_APIKey = New System.Windows.Forms.TextBox()
        Me.Label_APIKey = New System.Windows.Forms.Label()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CommandButton_GetKey = New System.Windows.Forms.Button()
        Me.Frame_GoogleAPIOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame_GoogleAPIOptions
        '
        Me.Frame_GoogleAPIOptions.Controls.Add(Me.TextBox_APIKey)
        Me.Frame_GoogleAPIOptions.Controls.Add(Me.Label_APIKey)
        Me.Frame_GoogleAPIOptions.Location = New System.Drawing.Point(8, 8)
        Me.Frame_GoogleAPIOptions.Name = "Frame_GoogleAPIOptions"
        Me.Frame_GoogleAPIOptions.Size = New System.Drawing.Size(328, 56)
        Me.Frame_GoogleAPIOptions.TabIndex = 30
        Me.Frame_GoogleAPIOptions.TabStop = False
        Me.Frame_GoogleAPIOptions.Text = "Google Translate API"
        '
        'TextBox_APIKey
        '
        Me.TextBox_APIKey.Location = New System.Drawing.Point(96, 24)
        Me.TextBox_APIKey.MaxLength = 39
        Me.TextBox_APIKey.Name = "TextBox_APIKey"
        Me.TextBox_APIKey.Size = New System.Drawing.Size(224, 20)
        Me.TextBox_APIKey.TabIndex = 1
        '
        'Label_APIKey
        '
        Me.Label_APIKey.Location = New System.Drawing.Point(16, 24)
        Me.Label_APIKey.Name = "Label_APIKey"
        Me.Label_APIKey.Size = New System.Drawing.Size(72, 16)
        Me.Label_APIKey.TabIndex = 0
        Me.Label_APIKey.Text = "API Key"
        Me.Label_APIKey.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(248, 88)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(88, 24)
        Me.CommandButton_Cancel.TabIndex = 32
        Me.CommandButton_Cancel.Text = "&Cancel"
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Location = New System.Drawing.Point(152, 88)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(88, 24)
        Me.CommandButton_OK.TabIndex = 31
        Me.CommandButton_OK.Text = "O&K"
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(8, 88)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(88, 24)
        Me.CommandButton_Help.TabIndex = 34
        Me.CommandButton_Help.Text = "&Help"
        '
        'CommandButton_GetKey
        '
        Me.CommandButton_GetKey.Location = New System.Drawing.Point(344, 24)
        Me.CommandButton_GetKey.Name = "CommandButton_GetKey"
        Me.CommandButton_GetKey.Size = New System.Drawing.Size(88, 24)
        Me.CommandButton_GetKey.TabIndex = 33
        Me.CommandButton_GetKey.Text = "&Get key"
        '
        'GoogleApiKeyForm
        '
        Me.AcceptButton = Me.CommandButton_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CommandButton_Cancel
        Me.ClientSize = New System.Drawing.Size(449, 122)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_GetKey)
        Me.Controls.Add(Me.Frame_GoogleAPIOptions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GoogleApiKeyForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Google API Options"
        Me.TopMost = True
        Me.Frame_GoogleAPIOptions.ResumeLayout(False)
        Me.Frame_GoogleAPIOptions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Frame_GoogleAPIOptions As System.Windows.Forms.GroupBox
    Public WithEvents TextBox_APIKey As System.Windows.Forms.TextBox
    Public WithEvents Label_APIKey As System.Windows.Forms.Label
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_GetKey As System.Windows.Forms.Button
End Class
End Namespace
