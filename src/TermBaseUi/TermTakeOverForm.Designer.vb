Namespace TermBaseUi
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TermTakeOverForm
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
        Me.ListView_Liste = New System.Windows.Forms.ListView()
        Me.CommandButton_TakeOverTranslation = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.Label_Terminologie = New System.Windows.Forms.Label()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CommandButton_TakeOverTerm = New System.Windows.Forms.Button()
        Me.Label_Translation = New System.Windows.Forms.Label()
        Me.RichTextBox_Terminology = New System.Windows.Forms.RichTextBox()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()

        Me.SuspendLayout()
        '
        'ListView_Liste
        '
        Me.ListView_Liste.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView_Liste.FullRowSelect = True
        Me.ListView_Liste.GridLines = True
        Me.ListView_Liste.Location = New System.Drawing.Point(154, 39)
        Me.ListView_Liste.Name = "ListView_Liste"
        Me.ListView_Liste.Size = New System.Drawing.Size(485, 277)
        Me.ListView_Liste.UseCompatibleStateImageBehavior = False
        Me.ListView_Liste.View = System.Windows.Forms.View.Details
        '
        'CommandButton_TakeOverTranslation
        '
        Me.CommandButton_TakeOverTranslation.Enabled = False
        Me.CommandButton_TakeOverTranslation.Location = New System.Drawing.Point(338, 354)
        Me.CommandButton_TakeOverTranslation.Name = "CommandButton_TakeOverTranslation"
        Me.CommandButton_TakeOverTranslation.Size = New System.Drawing.Size(165, 23)
        Me.CommandButton_TakeOverTranslation.Text = "Übersetzung übernehmen"
        Me.CommandButton_TakeOverTranslation.DialogResult = System.Windows.Forms.DialogResult.OK
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(548, 354)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(91, 23)
        Me.CommandButton_Cancel.Text = "Abbrechen"
        Me.CommandButton_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'Label_Terminologie
        '
        Me.Label_Terminologie.AutoSize = True
        Me.Label_Terminologie.Location = New System.Drawing.Point(9, 517)
        Me.Label_Terminologie.Name = "Label_Terminologie"
        Me.Label_Terminologie.Size = New System.Drawing.Size(70, 13)
        Me.Label_Terminologie.Text = "Terminology"
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(11, 355)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(91, 23)
        Me.CommandButton_Help.Text = "Hilfe"
        '
        'CommandButton_TakeOverTerm
        '
        Me.CommandButton_TakeOverTerm.Enabled = False
        Me.CommandButton_TakeOverTerm.Location = New System.Drawing.Point(338, 317)
        Me.CommandButton_TakeOverTerm.Name = "CommandButton_TakeOverTerm"
        Me.CommandButton_TakeOverTerm.Size = New System.Drawing.Size(165, 23)
        Me.CommandButton_TakeOverTerm.Text = "Begriff übernehmen"
        Me.CommandButton_TakeOverTerm.DialogResult = System.Windows.Forms.DialogResult.Yes
        '
        'Label_Translation
        '
        Me.Label_Translation.AutoSize = True
        Me.Label_Translation.Location = New System.Drawing.Point(9, 39)
        Me.Label_Translation.Name = "Label_Translation"
        Me.Label_Translation.Size = New System.Drawing.Size(62, 13)
        Me.Label_Translation.Text = "Translation"
        '
        'RichTextBox_Terminology
        '
        Me.RichTextBox_Terminology.Location = New System.Drawing.Point(152, 518)
        Me.RichTextBox_Terminology.Name = "RichTextBox_Terminology"
        Me.RichTextBox_Terminology.Size = New System.Drawing.Size(487, 121)
        Me.RichTextBox_Terminology.Text = ""
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Synonym"
        Me.ColumnHeader1.Width = 328
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Further characteristics"
        Me.ColumnHeader2.Width = 155

        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(649, 388)
        Me.Controls.Add(Me.RichTextBox_Terminology)
        Me.Controls.Add(Me.CommandButton_TakeOverTerm)
        Me.Controls.Add(Me.Label_Translation)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_TakeOverTranslation)
        Me.Controls.Add(Me.Label_Terminologie)
        Me.Controls.Add(Me.ListView_Liste)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TermTakeOverForm"
        Me.Text = "Terminologie übernehmen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ListView_Liste As System.Windows.Forms.ListView
    Public WithEvents CommandButton_TakeOverTranslation As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents Label_Terminologie As System.Windows.Forms.Label
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_TakeOverTerm As System.Windows.Forms.Button
    Public WithEvents Label_Translation As System.Windows.Forms.Label
    Friend WithEvents RichTextBox_Terminology As System.Windows.Forms.RichTextBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader

End Class
End Namespace
