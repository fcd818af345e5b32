Namespace Dialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpgradeNoticeForm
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
        Me.components = New System.ComponentModel.Container()
        Me.Label_Header = New System.Windows.Forms.Label()
        Me.CommandButton_Upgrade = New System.Windows.Forms.Button()
        Me.CheckBox_DoNotShow = New System.Windows.Forms.CheckBox()
        Me.CommandButton_Close = New System.Windows.Forms.Button()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.TextBox_Info = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label_Header
        '
        Me.Label_Header.AutoSize = True
        Me.Label_Header.CausesValidation = False
        Me.Label_Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Header.Location = New System.Drawing.Point(10, 9)
        Me.Label_Header.Name = "Label_Header"
        Me.Label_Header.Size = New System.Drawing.Size(0, 18)
        Me.Label_Header.TabIndex = 34
        '
        'CommandButton_Upgrade
        '
        Me.CommandButton_Upgrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_Upgrade.Location = New System.Drawing.Point(523, 5)
        Me.CommandButton_Upgrade.Name = "CommandButton_Upgrade"
        Me.CommandButton_Upgrade.Size = New System.Drawing.Size(123, 25)
        Me.CommandButton_Upgrade.TabIndex = 35
        Me.CommandButton_Upgrade.Text = "Aktualisieren"
        Me.CommandButton_Upgrade.UseVisualStyleBackColor = True
        '
        'CheckBox_DoNotShow
        '
        Me.CheckBox_DoNotShow.CausesValidation = False
        Me.CheckBox_DoNotShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_DoNotShow.Location = New System.Drawing.Point(8, 33)
        Me.CheckBox_DoNotShow.Name = "CheckBox_DoNotShow"
        Me.CheckBox_DoNotShow.Size = New System.Drawing.Size(399, 19)
        Me.CheckBox_DoNotShow.TabIndex = 36
        Me.CheckBox_DoNotShow.Text = "Diesen Hinweis nicht wieder einblenden"
        Me.CheckBox_DoNotShow.UseVisualStyleBackColor = True
        '
        'CommandButton_Close
        '
        Me.CommandButton_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_Close.Location = New System.Drawing.Point(523, 180)
        Me.CommandButton_Close.Name = "CommandButton_Close"
        Me.CommandButton_Close.Size = New System.Drawing.Size(123, 25)
        Me.CommandButton_Close.TabIndex = 37
        Me.CommandButton_Close.Text = "Schließen"
        Me.CommandButton_Close.UseVisualStyleBackColor = True
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton_Help.Location = New System.Drawing.Point(523, 29)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(123, 25)
        Me.CommandButton_Help.TabIndex = 38
        Me.CommandButton_Help.Text = "Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'TextBox_Info
        '
        Me.TextBox_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Info.Location = New System.Drawing.Point(8, 55)
        Me.TextBox_Info.Multiline = True
        Me.TextBox_Info.Name = "TextBox_Info"
        Me.TextBox_Info.ReadOnly = True
        Me.TextBox_Info.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_Info.Size = New System.Drawing.Size(638, 119)
        Me.TextBox_Info.TabIndex = 39
        '
        'UpgradeNoticeForm
        '
        Me.CancelButton = Me.CommandButton_Close
        Me.ClientSize = New System.Drawing.Size(656, 211)
        Me.Controls.Add(Me.TextBox_Info)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_Close)
        Me.Controls.Add(Me.CheckBox_DoNotShow)
        Me.Controls.Add(Me.CommandButton_Upgrade)
        Me.Controls.Add(Me.Label_Header)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "UpgradeNoticeForm"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents Label_Header As System.Windows.Forms.Label
    Public WithEvents CommandButton_Upgrade As System.Windows.Forms.Button
    Public WithEvents CheckBox_DoNotShow As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_Close As System.Windows.Forms.Button
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents TextBox_Info As System.Windows.Forms.TextBox
End Class
End Namespace
