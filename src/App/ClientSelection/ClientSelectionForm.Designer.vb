Namespace App.ClientSelection
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientSelectionForm
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.SuspendLayout()
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Name = "CommandButton_Help"
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Name = "CommandButton_OK"
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        '
        'CommandButton_DeleteClient
        '
        Me.CommandButton_DeleteClient.Name = "CommandButton_DeleteClient"
        '
        'CommandButton_EditClient
        '
        Me.CommandButton_EditClient.Name = "CommandButton_EditClient"
        '
        'CommandButton_AddClient
        '
        Me.CommandButton_AddClient.Name = "CommandButton_AddClient"
        '
        'ComboBox_Clients
        '
        Me.ComboBox_Clients.Name = "ComboBox_Clients"
        '
        'Label_DefaultClient
        '
        Me.Label_DefaultClient.Name = "Label_DefaultClient"
        '
        'ListView_Clients
        '
        Me.ListView_Clients.Name = "ListView_Clients"
        '
        'ClientSelectionForm
        '
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_DeleteClient)
        Me.Controls.Add(Me.CommandButton_EditClient)
        Me.Controls.Add(Me.CommandButton_AddClient)
        Me.Controls.Add(Me.ComboBox_Clients)
        Me.Controls.Add(Me.Label_DefaultClient)
        Me.Controls.Add(Me.ListView_Clients)
        Me.Name = "ClientSelectionForm"
        Me.ResumeLayout(False)
    End Sub

    Public WithEvents ListView_Clients As System.Windows.Forms.ListView

End Class
End Namespace
