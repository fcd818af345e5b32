Namespace ImageSelection
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageSelectionForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImageSelectionForm))
        Me.ListView_AvailableImages = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label_AvailableImages = New System.Windows.Forms.Label()
        Me.CommandButton_Select = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.TextBox_GeladenesBild = New System.Windows.Forms.TextBox()
        Me.CommandButton_BildLaden = New System.Windows.Forms.Button()
        Me.CommandButton_Titel = New System.Windows.Forms.Button()
        Me.TextBox_GeladenesBildKurz = New System.Windows.Forms.TextBox()
        Me.TextBox_Titel = New System.Windows.Forms.TextBox()
        Me.CommandButton_SelectAndClose = New System.Windows.Forms.Button()
        Me.TextBox_Anmerkungen = New System.Windows.Forms.TextBox()
        Me.Label_Anmerkungen = New System.Windows.Forms.Label()
        Me.CommandButton_DeleteImage = New System.Windows.Forms.Button()
        Me.OptionButton_Available = New System.Windows.Forms.RadioButton()
        Me.OptionButton_Datei = New System.Windows.Forms.RadioButton()
        Me.Frame_Optionen = New System.Windows.Forms.GroupBox()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame_Optionen.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListView_AvailableImages
        '
        Me.ListView_AvailableImages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListView_AvailableImages.FullRowSelect = True
        Me.ListView_AvailableImages.GridLines = True
        Me.ListView_AvailableImages.HideSelection = False
        Me.ListView_AvailableImages.Location = New System.Drawing.Point(9, 56)
        Me.ListView_AvailableImages.Name = "ListView_AvailableImages"
        Me.ListView_AvailableImages.Size = New System.Drawing.Size(229, 184)
        Me.ListView_AvailableImages.TabIndex = 0
        Me.ListView_AvailableImages.UseCompatibleStateImageBehavior = False
        Me.ListView_AvailableImages.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Bildtitel"
        Me.ColumnHeader1.Width = 72
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Anmerkung"
        Me.ColumnHeader2.Width = 71
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Hinzugefügt von"
        Me.ColumnHeader3.Width = 71
        '
        'Label_AvailableImages
        '
        Me.Label_AvailableImages.AutoSize = True
        Me.Label_AvailableImages.Location = New System.Drawing.Point(9, 39)
        Me.Label_AvailableImages.Name = "Label_AvailableImages"
        Me.Label_AvailableImages.Size = New System.Drawing.Size(189, 13)
        Me.Label_AvailableImages.TabIndex = 1
        Me.Label_AvailableImages.Text = "Bilder, die aus der Datenbank geladen"
        '
        'CommandButton_Select
        '
        Me.CommandButton_Select.Location = New System.Drawing.Point(95, 249)
        Me.CommandButton_Select.Name = "CommandButton_Select"
        Me.CommandButton_Select.Size = New System.Drawing.Size(91, 24)
        Me.CommandButton_Select.TabIndex = 2
        Me.CommandButton_Select.Text = "&Auswählen"
        Me.CommandButton_Select.UseCompatibleTextRendering = True
        Me.CommandButton_Select.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(339, 336)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(78, 24)
        Me.CommandButton_Cancel.TabIndex = 3
        Me.CommandButton_Cancel.Text = "Abbrechen"
        Me.CommandButton_Cancel.UseCompatibleTextRendering = True
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'Image1
        '
        Me.Image1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image1.Location = New System.Drawing.Point(244, 36)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(320, 240)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Image1.TabIndex = 4
        Me.Image1.TabStop = False
        '
        'TextBox_GeladenesBild
        '
        Me.TextBox_GeladenesBild.Location = New System.Drawing.Point(244, 283)
        Me.TextBox_GeladenesBild.Name = "TextBox_GeladenesBild"
        Me.TextBox_GeladenesBild.ShortcutsEnabled = False
        Me.TextBox_GeladenesBild.Size = New System.Drawing.Size(320, 20)
        Me.TextBox_GeladenesBild.TabIndex = 1
        '
        'CommandButton_BildLaden
        '
        Me.CommandButton_BildLaden.Location = New System.Drawing.Point(336, 305)
        Me.CommandButton_BildLaden.Name = "CommandButton_BildLaden"
        Me.CommandButton_BildLaden.Size = New System.Drawing.Size(81, 23)
        Me.CommandButton_BildLaden.TabIndex = 5
        Me.CommandButton_BildLaden.Text = "&Bild laden..."
        Me.CommandButton_BildLaden.UseVisualStyleBackColor = True
        '
        'CommandButton_Titel
        '
        Me.CommandButton_Titel.Location = New System.Drawing.Point(244, 307)
        Me.CommandButton_Titel.Name = "CommandButton_Titel"
        Me.CommandButton_Titel.Size = New System.Drawing.Size(68, 22)
        Me.CommandButton_Titel.TabIndex = 7
        Me.CommandButton_Titel.Text = "Titel:"
        Me.CommandButton_Titel.UseVisualStyleBackColor = True
        '
        'TextBox_GeladenesBildKurz
        '
        Me.TextBox_GeladenesBildKurz.Location = New System.Drawing.Point(318, 309)
        Me.TextBox_GeladenesBildKurz.Name = "TextBox_GeladenesBildKurz"
        Me.TextBox_GeladenesBildKurz.ReadOnly = True
        Me.TextBox_GeladenesBildKurz.ShortcutsEnabled = False
        Me.TextBox_GeladenesBildKurz.Size = New System.Drawing.Size(12, 20)
        Me.TextBox_GeladenesBildKurz.TabIndex = 8
        Me.TextBox_GeladenesBildKurz.Visible = False
        '
        'TextBox_Titel
        '
        Me.TextBox_Titel.Location = New System.Drawing.Point(244, 328)
        Me.TextBox_Titel.Name = "TextBox_Titel"
        Me.TextBox_Titel.Size = New System.Drawing.Size(320, 20)
        Me.TextBox_Titel.TabIndex = 2
        '
        'CommandButton_SelectAndClose
        '
        Me.CommandButton_SelectAndClose.Location = New System.Drawing.Point(423, 305)
        Me.CommandButton_SelectAndClose.Name = "CommandButton_SelectAndClose"
        Me.CommandButton_SelectAndClose.Size = New System.Drawing.Size(141, 45)
        Me.CommandButton_SelectAndClose.TabIndex = 9
        Me.CommandButton_SelectAndClose.Text = "Ausgewähltes Bild einfügen"
        Me.CommandButton_SelectAndClose.UseVisualStyleBackColor = True
        '
        'TextBox_Anmerkungen
        '
        Me.TextBox_Anmerkungen.Location = New System.Drawing.Point(9, 295)
        Me.TextBox_Anmerkungen.Name = "TextBox_Anmerkungen"
        Me.TextBox_Anmerkungen.Size = New System.Drawing.Size(229, 20)
        Me.TextBox_Anmerkungen.TabIndex = 10
        '
        'Label_Anmerkungen
        '
        Me.Label_Anmerkungen.AutoSize = True
        Me.Label_Anmerkungen.Location = New System.Drawing.Point(9, 279)
        Me.Label_Anmerkungen.Name = "Label_Anmerkungen"
        Me.Label_Anmerkungen.Size = New System.Drawing.Size(84, 13)
        Me.Label_Anmerkungen.TabIndex = 11
        Me.Label_Anmerkungen.Text = "Anmerkungen:"
        '
        'CommandButton_DeleteImage
        '
        Me.CommandButton_DeleteImage.Location = New System.Drawing.Point(190, 335)
        Me.CommandButton_DeleteImage.Name = "CommandButton_DeleteImage"
        Me.CommandButton_DeleteImage.Size = New System.Drawing.Size(48, 21)
        Me.CommandButton_DeleteImage.TabIndex = 4
        Me.CommandButton_DeleteImage.Text = "Löschen"
        Me.CommandButton_DeleteImage.UseCompatibleTextRendering = True
        Me.CommandButton_DeleteImage.UseVisualStyleBackColor = True
        '
        'OptionButton_Available
        '
        Me.OptionButton_Available.AutoSize = True
        Me.OptionButton_Available.Location = New System.Drawing.Point(100, 10)
        Me.OptionButton_Available.Name = "OptionButton_Available"
        Me.OptionButton_Available.Size = New System.Drawing.Size(86, 17)
        Me.OptionButton_Available.TabIndex = 1
        Me.OptionButton_Available.Text = "vorhandenes"
        Me.OptionButton_Available.UseMnemonic = False
        Me.OptionButton_Available.UseVisualStyleBackColor = True
        '
        'OptionButton_Datei
        '
        Me.OptionButton_Datei.AutoSize = True
        Me.OptionButton_Datei.Checked = True
        Me.OptionButton_Datei.Location = New System.Drawing.Point(9, 10)
        Me.OptionButton_Datei.Name = "OptionButton_Datei"
        Me.OptionButton_Datei.Size = New System.Drawing.Size(69, 17)
        Me.OptionButton_Datei.TabIndex = 0
        Me.OptionButton_Datei.TabStop = True
        Me.OptionButton_Datei.Text = "aus Datei"
        Me.OptionButton_Datei.UseMnemonic = False
        Me.OptionButton_Datei.UseVisualStyleBackColor = True
        '
        'Frame_Optionen
        '
        Me.Frame_Optionen.Controls.Add(Me.OptionButton_Available)
        Me.Frame_Optionen.Controls.Add(Me.OptionButton_Datei)
        Me.Frame_Optionen.Location = New System.Drawing.Point(245, 3)
        Me.Frame_Optionen.Name = "Frame_Optionen"
        Me.Frame_Optionen.Size = New System.Drawing.Size(319, 32)
        Me.Frame_Optionen.TabIndex = 11
        Me.Frame_Optionen.TabStop = False
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(9, 336)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(79, 24)
        Me.CommandButton_Help.TabIndex = 12
        Me.CommandButton_Help.Text = "Hilfe"
        Me.CommandButton_Help.UseCompatibleTextRendering = True
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'FrmBildAuswahl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 368)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.Label_Anmerkungen)
        Me.Controls.Add(Me.CommandButton_SelectAndClose)
        Me.Controls.Add(Me.CommandButton_Titel)
        Me.Controls.Add(Me.CommandButton_BildLaden)
        Me.Controls.Add(Me.TextBox_Anmerkungen)
        Me.Controls.Add(Me.TextBox_Titel)
        Me.Controls.Add(Me.TextBox_GeladenesBildKurz)
        Me.Controls.Add(Me.TextBox_GeladenesBild)
        Me.Controls.Add(Me.CommandButton_DeleteImage)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_Select)
        Me.Controls.Add(Me.Label_AvailableImages)
        Me.Controls.Add(Me.ListView_AvailableImages)
        Me.Controls.Add(Me.Frame_Optionen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmBildAuswahl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bild auswählen"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame_Optionen.ResumeLayout(False)
        Me.Frame_Optionen.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ListView_AvailableImages As System.Windows.Forms.ListView
    Public WithEvents Label_AvailableImages As System.Windows.Forms.Label
    Public WithEvents CommandButton_Select As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents TextBox_GeladenesBild As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_BildLaden As System.Windows.Forms.Button
    Public WithEvents CommandButton_Titel As System.Windows.Forms.Button
    Public WithEvents TextBox_GeladenesBildKurz As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Titel As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_SelectAndClose As System.Windows.Forms.Button
    Public WithEvents TextBox_Anmerkungen As System.Windows.Forms.TextBox
    Public WithEvents Label_Anmerkungen As System.Windows.Forms.Label
    Public WithEvents CommandButton_DeleteImage As System.Windows.Forms.Button
    Public WithEvents OptionButton_Available As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_Datei As System.Windows.Forms.RadioButton
    Public WithEvents Frame_Optionen As System.Windows.Forms.GroupBox
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
End Class
End Namespace
