Namespace App.Editor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProfileEditorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CommandButton_Close = New System.Windows.Forms.Button()
        Me.ListBox_Available = New System.Windows.Forms.ListBox()
        Me.Label_Available = New System.Windows.Forms.Label()
        Me.CommandButton_Edit = New System.Windows.Forms.Button()
        Me.CommandButton_SaveAs = New System.Windows.Forms.Button()
        Me.CommandButton_Create = New System.Windows.Forms.Button()
        Me.CommandButton_Delete = New System.Windows.Forms.Button()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_Available
        '
        Me.Label_Available.AutoSize = True
        Me.Label_Available.Location = New System.Drawing.Point(12, 9)
        Me.Label_Available.Name = "Label_Available"
        Me.Label_Available.Size = New System.Drawing.Size(53, 13)
        Me.Label_Available.TabIndex = 0
        Me.Label_Available.Text = "Available:"
        '
        'ListBox_Available
        '
        Me.ListBox_Available.FormattingEnabled = True
        Me.ListBox_Available.Location = New System.Drawing.Point(12, 25)
        Me.ListBox_Available.Name = "ListBox_Available"
        Me.ListBox_Available.Size = New System.Drawing.Size(240, 225)
        Me.ListBox_Available.TabIndex = 1
        '
        'CommandButton_Create
        '
        Me.CommandButton_Create.Location = New System.Drawing.Point(264, 25)
        Me.CommandButton_Create.Name = "CommandButton_Create"
        Me.CommandButton_Create.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_Create.TabIndex = 2
        Me.CommandButton_Create.Text = "&Create"
        Me.CommandButton_Create.UseVisualStyleBackColor = True
        '
        'CommandButton_Edit
        '
        Me.CommandButton_Edit.Location = New System.Drawing.Point(264, 54)
        Me.CommandButton_Edit.Name = "CommandButton_Edit"
        Me.CommandButton_Edit.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_Edit.TabIndex = 3
        Me.CommandButton_Edit.Text = "&Edit"
        Me.CommandButton_Edit.UseVisualStyleBackColor = True
        '
        'CommandButton_SaveAs
        '
        Me.CommandButton_SaveAs.Location = New System.Drawing.Point(264, 83)
        Me.CommandButton_SaveAs.Name = "CommandButton_SaveAs"
        Me.CommandButton_SaveAs.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_SaveAs.TabIndex = 4
        Me.CommandButton_SaveAs.Text = "Save &As"
        Me.CommandButton_SaveAs.UseVisualStyleBackColor = True
        '
        'CommandButton_Delete
        '
        Me.CommandButton_Delete.Location = New System.Drawing.Point(264, 112)
        Me.CommandButton_Delete.Name = "CommandButton_Delete"
        Me.CommandButton_Delete.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_Delete.TabIndex = 5
        Me.CommandButton_Delete.Text = "&Delete"
        Me.CommandButton_Delete.UseVisualStyleBackColor = True
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(264, 198)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_Help.TabIndex = 6
        Me.CommandButton_Help.Text = "&Help"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'CommandButton_Close
        '
        Me.CommandButton_Close.Location = New System.Drawing.Point(264, 227)
        Me.CommandButton_Close.Name = "CommandButton_Close"
        Me.CommandButton_Close.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_Close.TabIndex = 7
        Me.CommandButton_Close.Text = "Close"
        Me.CommandButton_Close.UseVisualStyleBackColor = True
        '
        'ProfileEditorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(366, 262)
        Me.Controls.Add(Me.CommandButton_Close)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_Delete)
        Me.Controls.Add(Me.CommandButton_SaveAs)
        Me.Controls.Add(Me.CommandButton_Edit)
        Me.Controls.Add(Me.CommandButton_Create)
        Me.Controls.Add(Me.ListBox_Available)
        Me.Controls.Add(Me.Label_Available)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProfileEditorForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Humans"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents CommandButton_Close As System.Windows.Forms.Button
    Friend WithEvents ListBox_Available As System.Windows.Forms.ListBox
    Friend WithEvents Label_Available As System.Windows.Forms.Label
    Friend WithEvents CommandButton_Edit As System.Windows.Forms.Button
    Friend WithEvents CommandButton_SaveAs As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Create As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Delete As System.Windows.Forms.Button
    Friend WithEvents CommandButton_Help As System.Windows.Forms.Button
End Class
End Namespace
