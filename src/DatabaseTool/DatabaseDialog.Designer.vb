Namespace DatabaseTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatabaseDialog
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
        Me.Label_Dateiname = New System.Windows.Forms.Label()
        Me.TextBox_Dateiname = New System.Windows.Forms.TextBox()
        Me.CommandButton_SelectDatabase = New System.Windows.Forms.Button()
        Me.CommandButton_Neu = New System.Windows.Forms.Button()
        Me.CommandButton_Importieren = New System.Windows.Forms.Button()
        Me.CommandButton_Exportieren = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.TextBox_DateinameKurz = New System.Windows.Forms.TextBox()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CommandButton_View = New System.Windows.Forms.Button()
        Me.CommandButton_CreateStatistics = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label_Dateiname
        '
        Me.Label_Dateiname.AutoSize = True
        Me.Label_Dateiname.Location = New System.Drawing.Point(12, 15)
        Me.Label_Dateiname.Name = "Label_Dateiname"
        Me.Label_Dateiname.Size = New System.Drawing.Size(126, 18)
        Me.Label_Dateiname.TabIndex = 55
        Me.Label_Dateiname.Text = "Dateispeicherort:"
        '
        'TextBox_Dateiname
        '
        Me.TextBox_Dateiname.Enabled = False
        Me.TextBox_Dateiname.Location = New System.Drawing.Point(149, 11)
        Me.TextBox_Dateiname.Name = "TextBox_Dateiname"
        Me.TextBox_Dateiname.Size = New System.Drawing.Size(321, 25)
        Me.TextBox_Dateiname.TabIndex = 53
        '
        'CommandButton_SelectDatabase
        '
        Me.CommandButton_SelectDatabase.Location = New System.Drawing.Point(476, 9)
        Me.CommandButton_SelectDatabase.Name = "CommandButton_SelectDatabase"
        Me.CommandButton_SelectDatabase.Size = New System.Drawing.Size(30, 28)
        Me.CommandButton_SelectDatabase.TabIndex = 52
        Me.CommandButton_SelectDatabase.Text = "..."
        Me.CommandButton_SelectDatabase.UseVisualStyleBackColor = True
        '
        'CommandButton_Neu
        '
        Me.CommandButton_Neu.Location = New System.Drawing.Point(150, 123)
        Me.CommandButton_Neu.Name = "CommandButton_Neu"
        Me.CommandButton_Neu.Size = New System.Drawing.Size(134, 26)
        Me.CommandButton_Neu.TabIndex = 62
        Me.CommandButton_Neu.Text = "Neue Datenbank"
        Me.CommandButton_Neu.UseVisualStyleBackColor = True
        '
        'CommandButton_Importieren
        '
        Me.CommandButton_Importieren.Location = New System.Drawing.Point(150, 155)
        Me.CommandButton_Importieren.Name = "CommandButton_Importieren"
        Me.CommandButton_Importieren.Size = New System.Drawing.Size(134, 26)
        Me.CommandButton_Importieren.TabIndex = 61
        Me.CommandButton_Importieren.Text = "Importieren"
        Me.CommandButton_Importieren.UseVisualStyleBackColor = True
        '
        'CommandButton_Exportieren
        '
        Me.CommandButton_Exportieren.Location = New System.Drawing.Point(300, 155)
        Me.CommandButton_Exportieren.Name = "CommandButton_Exportieren"
        Me.CommandButton_Exportieren.Size = New System.Drawing.Size(134, 26)
        Me.CommandButton_Exportieren.TabIndex = 63
        Me.CommandButton_Exportieren.Text = "Exportleiste"
        Me.CommandButton_Exportieren.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(301, 222)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(134, 26)
        Me.CommandButton_Cancel.TabIndex = 64
        Me.CommandButton_Cancel.Text = "Abbrechen"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'TextBox_DateinameKurz
        '
        Me.TextBox_DateinameKurz.Enabled = False
        Me.TextBox_DateinameKurz.Location = New System.Drawing.Point(150, 41)
        Me.TextBox_DateinameKurz.Name = "TextBox_DateinameKurz"
        Me.TextBox_DateinameKurz.Size = New System.Drawing.Size(321, 25)
        Me.TextBox_DateinameKurz.TabIndex = 65
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(17, 222)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(134, 26)
        Me.CommandButton_Help.TabIndex = 66
        Me.CommandButton_Help.Text = "Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'CommandButton_View
        '
        Me.CommandButton_View.Location = New System.Drawing.Point(150, 92)
        Me.CommandButton_View.Name = "CommandButton_View"
        Me.CommandButton_View.Size = New System.Drawing.Size(285, 26)
        Me.CommandButton_View.TabIndex = 67
        Me.CommandButton_View.Text = "Daten anzeigen"
        Me.CommandButton_View.UseVisualStyleBackColor = True
        '
        'CommandButton_CreateStatistics
        '
        Me.CommandButton_CreateStatistics.Location = New System.Drawing.Point(150, 186)
        Me.CommandButton_CreateStatistics.Name = "CommandButton_CreateStatistics"
        Me.CommandButton_CreateStatistics.Size = New System.Drawing.Size(285, 26)
        Me.CommandButton_CreateStatistics.TabIndex = 68
        Me.CommandButton_CreateStatistics.Text = "Statistik erstellen"
        Me.CommandButton_CreateStatistics.UseVisualStyleBackColor = True
        '
        'DatabaseDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 258)
        Me.Controls.Add(Me.CommandButton_CreateStatistics)
        Me.Controls.Add(Me.CommandButton_View)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.TextBox_DateinameKurz)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_Exportieren)
        Me.Controls.Add(Me.CommandButton_Importieren)
        Me.Controls.Add(Me.CommandButton_Neu)
        Me.Controls.Add(Me.CommandButton_SelectDatabase)
        Me.Controls.Add(Me.TextBox_Dateiname)
        Me.Controls.Add(Me.Label_Dateiname)
        Me.Font = New System.Drawing.Font("Garamond", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "DatabaseDialog"
        Me.Text = "Daten in Tabellenblatt eingeben"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label_Dateiname As System.Windows.Forms.Label
    Public WithEvents TextBox_Dateiname As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_SelectDatabase As System.Windows.Forms.Button
    Public WithEvents CommandButton_Neu As System.Windows.Forms.Button
    Public WithEvents CommandButton_Importieren As System.Windows.Forms.Button
    Public WithEvents CommandButton_Exportieren As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents TextBox_DateinameKurz As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_View As System.Windows.Forms.Button
    Public WithEvents CommandButton_CreateStatistics As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
