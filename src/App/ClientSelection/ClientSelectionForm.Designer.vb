Namespace App.ClientSelection
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientSelectionForm
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As ToolTip
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_DeleteClient As System.Windows.Forms.Button
    Public WithEvents CommandButton_EditClient As System.Windows.Forms.Button
    Public WithEvents CommandButton_AddClient As System.Windows.Forms.Button
    Public WithEvents ComboBox_Clients As System.Windows.Forms.ComboBox
    Public WithEvents Label_DefaultClient As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_DeleteClient = New System.Windows.Forms.Button()
        Me.CommandButton_EditClient = New System.Windows.Forms.Button()
        Me.CommandButton_AddClient = New System.Windows.Forms.Button()
        Me.ComboBox_Clients = New System.Windows.Forms.ComboBox()
        Me.Label_DefaultClient = New System.Windows.Forms.Label()
        Me.ListView_Clients = New System.Windows.Forms.ListView()
        Me.ColumnHeader_Client = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader_Database = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(354, 178)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_Help.TabIndex = 8
        Me.CommandButton_Help.Text = "&Help"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Enabled = False
        Me.CommandButton_OK.Location = New System.Drawing.Point(354, 120)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_OK.TabIndex = 6
        Me.CommandButton_OK.Text = "OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(354, 149)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_Cancel.TabIndex = 7
        Me.CommandButton_Cancel.Text = "Cancel"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'CommandButton_DeleteClient
        '
        Me.CommandButton_DeleteClient.Location = New System.Drawing.Point(354, 70)
        Me.CommandButton_DeleteClient.Name = "CommandButton_DeleteClient"
        Me.CommandButton_DeleteClient.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_DeleteClient.TabIndex = 5
        Me.CommandButton_DeleteClient.Text = "&Delete"
        Me.CommandButton_DeleteClient.UseVisualStyleBackColor = True
        '
        'CommandButton_EditClient
        '
        Me.CommandButton_EditClient.Location = New System.Drawing.Point(354, 41)
        Me.CommandButton_EditClient.Name = "CommandButton_EditClient"
        Me.CommandButton_EditClient.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_EditClient.TabIndex = 4
        Me.CommandButton_EditClient.Text = "&Edit..."
        Me.CommandButton_EditClient.UseVisualStyleBackColor = True
        '
        'CommandButton_AddClient
        '
        Me.CommandButton_AddClient.Location = New System.Drawing.Point(354, 12)
        Me.CommandButton_AddClient.Name = "CommandButton_AddClient"
        Me.CommandButton_AddClient.Size = New System.Drawing.Size(90, 23)
        Me.CommandButton_AddClient.TabIndex = 3
        Me.CommandButton_AddClient.Text = "&Add..."
        Me.CommandButton_AddClient.UseVisualStyleBackColor = True
        '
        'ComboBox_Clients
        '
        Me.ComboBox_Clients.FormattingEnabled = True
        Me.ComboBox_Clients.Location = New System.Drawing.Point(100, 12)
        Me.ComboBox_Clients.Name = "ComboBox_Clients"
        Me.ComboBox_Clients.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox_Clients.TabIndex = 1
        '
        'Label_DefaultClient
        '
        Me.Label_DefaultClient.AutoSize = True
        Me.Label_DefaultClient.Location = New System.Drawing.Point(12, 15)
        Me.Label_DefaultClient.Name = "Label_DefaultClient"
        Me.Label_DefaultClient.Size = New System.Drawing.Size(75, 13)
        Me.Label_DefaultClient.TabIndex = 0
        Me.Label_DefaultClient.Text = "Default client:"
        '
        'ListView_Clients
        '
        Me.ListView_Clients.CheckBoxes = True
        Me.ListView_Clients.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader_Client, Me.ColumnHeader_Database})
        Me.ListView_Clients.FullRowSelect = True
        Me.ListView_Clients.HideSelection = False
        Me.ListView_Clients.Location = New System.Drawing.Point(12, 41)
        Me.ListView_Clients.Name = "ListView_Clients"
        Me.ListView_Clients.Size = New System.Drawing.Size(328, 160)
        Me.ListView_Clients.TabIndex = 2
        Me.ListView_Clients.UseCompatibleStateImageBehavior = False
        Me.ListView_Clients.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader_Client
        '
        Me.ColumnHeader_Client.Text = "Client"
        Me.ColumnHeader_Client.Width = 120
        '
        'ColumnHeader_Database
        '
        Me.ColumnHeader_Database.Text = "Database"
        Me.ColumnHeader_Database.Width = 200
        '
        'ClientSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 213)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_DeleteClient)
        Me.Controls.Add(Me.CommandButton_EditClient)
        Me.Controls.Add(Me.CommandButton_AddClient)
        Me.Controls.Add(Me.ComboBox_Clients)
        Me.Controls.Add(Me.Label_DefaultClient)
        Me.Controls.Add(Me.ListView_Clients)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ClientSelectionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Default client"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Public WithEvents ListView_Clients As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader_Client As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader_Database As System.Windows.Forms.ColumnHeader

End Class
End Namespace
