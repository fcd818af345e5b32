Namespace TranslationDialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TranslationEditorForm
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
        Me.Label_Info = New System.Windows.Forms.Label()
        Me.ListBox_ExistingTranslations = New System.Windows.Forms.ListBox()
        Me.CommandButton_Add = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.Label_ExistingTranslations = New System.Windows.Forms.Label()
        Me.TextBox_Ausgangstext = New System.Windows.Forms.TextBox()
        Me.Label_Ausgangstext = New System.Windows.Forms.Label()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CommandButton_Overwrite = New System.Windows.Forms.Button()
        Me.Label_Translation = New System.Windows.Forms.Label()
        Me.TextBox_Translation = New System.Windows.Forms.TextBox()
        Me.Label_NewTranslation = New System.Windows.Forms.Label()
        Me.TextBox_NewTranslation = New System.Windows.Forms.TextBox()
        Me.CommandButton_TakeOver = New System.Windows.Forms.Button()
        Me.CheckBox_ShowTranslatorInfo = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label_Info
        '
        Me.Label_Info.AutoSize = True
        Me.Label_Info.Location = New System.Drawing.Point(12, 18)
        Me.Label_Info.Name = "Label_Info"
        Me.Label_Info.Size = New System.Drawing.Size(359, 13)
        Me.Label_Info.TabIndex = 5
        Me.Label_Info.Text = "Für einen Ausgangstext existiert bereits eine Translation. Es sind folgende Währu" & _
    "ngsangaben möglich:"
        '
        'ListBox_ExistingTranslations
        '
        Me.ListBox_ExistingTranslations.FormattingEnabled = True
        Me.ListBox_ExistingTranslations.Location = New System.Drawing.Point(15, 34)
        Me.ListBox_ExistingTranslations.Name = "ListBox_ExistingTranslations"
        Me.ListBox_ExistingTranslations.Size = New System.Drawing.Size(647, 225)
        Me.ListBox_ExistingTranslations.TabIndex = 11
        '
        'CommandButton_Add
        '
        Me.CommandButton_Add.Location = New System.Drawing.Point(512, 343)
        Me.CommandButton_Add.Name = "CommandButton_Add"
        Me.CommandButton_Add.Size = New System.Drawing.Size(150, 23)
        Me.CommandButton_Add.TabIndex = 12
        Me.CommandButton_Add.Text = "Als andere Übersetzung"
        Me.CommandButton_Add.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(491, 229)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(171, 30)
        Me.CommandButton_Cancel.TabIndex = 0
        Me.CommandButton_Cancel.Text = "Abbrechen"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'Label_ExistingTranslations
        '
        Me.Label_ExistingTranslations.AutoSize = True
        Me.Label_ExistingTranslations.Location = New System.Drawing.Point(12, 266)
        Me.Label_ExistingTranslations.Name = "Label_ExistingTranslations"
        Me.Label_ExistingTranslations.Size = New System.Drawing.Size(158, 13)
        Me.Label_ExistingTranslations.TabIndex = 13
        Me.Label_ExistingTranslations.Text = "Weitere bereits vorhandene Where:"
        '
        'TextBox_Ausgangstext
        '
        Me.TextBox_Ausgangstext.Location = New System.Drawing.Point(15, 295)
        Me.TextBox_Ausgangstext.Name = "TextBox_Ausgangstext"
        Me.TextBox_Ausgangstext.Size = New System.Drawing.Size(648, 20)
        Me.TextBox_Ausgangstext.TabIndex = 14
        '
        'Label_Ausgangstext
        '
        Me.Label_Ausgangstext.AutoSize = True
        Me.Label_Ausgangstext.Location = New System.Drawing.Point(12, 279)
        Me.Label_Ausgangstext.Name = "Label_Ausgangstext"
        Me.Label_Ausgangstext.Size = New System.Drawing.Size(62, 13)
        Me.Label_Ausgangstext.TabIndex = 15
        Me.Label_Ausgangstext.Text = "Ausgangstext"
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(12, 343)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(89, 23)
        Me.CommandButton_Help.TabIndex = 16
        Me.CommandButton_Help.Text = "Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'CommandButton_Overwrite
        '
        Me.CommandButton_Overwrite.Location = New System.Drawing.Point(111, 343)
        Me.CommandButton_Overwrite.Name = "CommandButton_Overwrite"
        Me.CommandButton_Overwrite.Size = New System.Drawing.Size(165, 23)
        Me.CommandButton_Overwrite.TabIndex = 17
        Me.CommandButton_Overwrite.Text = "Bisherige Übersetzung überschr." & _
    "."
        Me.CommandButton_Overwrite.UseVisualStyleBackColor = True
        '
        'Label_Translation
        '
        Me.Label_Translation.AutoSize = True
        Me.Label_Translation.Location = New System.Drawing.Point(12, 323)
        Me.Label_Translation.Name = "Label_Translation"
        Me.Label_Translation.Size = New System.Drawing.Size(98, 13)
        Me.Label_Translation.TabIndex = 18
        Me.Label_Translation.Text = "Bisherige Translation"
        '
        'TextBox_Translation
        '
        Me.TextBox_Translation.Location = New System.Drawing.Point(15, 372)
        Me.TextBox_Translation.Name = "TextBox_Translation"
        Me.TextBox_Translation.Size = New System.Drawing.Size(648, 20)
        Me.TextBox_Translation.TabIndex = 19
        '
        'Label_NewTranslation
        '
        Me.Label_NewTranslation.AutoSize = True
        Me.Label_NewTranslation.Location = New System.Drawing.Point(12, 405)
        Me.Label_NewTranslation.Name = "Label_NewTranslation"
        Me.Label_NewTranslation.Size = New System.Drawing.Size(99, 13)
        Me.Label_NewTranslation.TabIndex = 20
        Me.Label_NewTranslation.Text = "Neue Übersetzung(en)"
        '
        'TextBox_NewTranslation
        '
        Me.TextBox_NewTranslation.Location = New System.Drawing.Point(15, 421)
        Me.TextBox_NewTranslation.Name = "TextBox_NewTranslation"
        Me.TextBox_NewTranslation.Size = New System.Drawing.Size(648, 20)
        Me.TextBox_NewTranslation.TabIndex = 21
        '
        'CommandButton_TakeOver
        '
        Me.CommandButton_TakeOver.Location = New System.Drawing.Point(509, 457)
        Me.CommandButton_TakeOver.Name = "CommandButton_TakeOver"
        Me.CommandButton_TakeOver.Size = New System.Drawing.Size(154, 23)
        Me.CommandButton_TakeOver.TabIndex = 22
        Me.CommandButton_TakeOver.Text = "Neue Übersetzung(en) übernehmen"
        Me.CommandButton_TakeOver.UseVisualStyleBackColor = True
        '
        'CheckBox_ShowTranslatorInfo
        '
        Me.CheckBox_ShowTranslatorInfo.AutoSize = True
        Me.CheckBox_ShowTranslatorInfo.Location = New System.Drawing.Point(15, 464)
        Me.CheckBox_ShowTranslatorInfo.Name = "CheckBox_ShowTranslatorInfo"
        Me.CheckBox_ShowTranslatorInfo.Size = New System.Drawing.Size(278, 17)
        Me.CheckBox_ShowTranslatorInfo.TabIndex = 23
        Me.CheckBox_ShowTranslatorInfo.Text = "Incl. Übersetzer und aktuelles Übersetzungsdatum "
        Me.CheckBox_ShowTranslatorInfo.UseVisualStyleBackColor = True
        '
        'ShowExitingTranslations
        '
        Me.AcceptButton = Me.CommandButton_Add
        Me.CancelButton = Me.CommandButton_Cancel
        Me.ClientSize = New System.Drawing.Size(684, 497)
        Me.Controls.Add(Me.CheckBox_ShowTranslatorInfo)
        Me.Controls.Add(Me.CommandButton_TakeOver)
        Me.Controls.Add(Me.TextBox_NewTranslation)
        Me.Controls.Add(Me.Label_NewTranslation)
        Me.Controls.Add(Me.TextBox_Translation)
        Me.Controls.Add(Me.Label_Translation)
        Me.Controls.Add(Me.CommandButton_Overwrite)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.Label_Ausgangstext)
        Me.Controls.Add(Me.TextBox_Ausgangstext)
        Me.Controls.Add(Me.Label_ExistingTranslations)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_Add)
        Me.Controls.Add(Me.ListBox_ExistingTranslations)
        Me.Controls.Add(Me.Label_Info)
        Me.Name = "ShowExitingTranslations"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vorhandene Übersetzungen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label_Info As System.Windows.Forms.Label
    Public WithEvents ListBox_ExistingTranslations As System.Windows.Forms.ListBox
    Public WithEvents CommandButton_Add As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents Label_ExistingTranslations As System.Windows.Forms.Label
    Public WithEvents TextBox_Ausgangstext As System.Windows.Forms.TextBox
    Public WithEvents Label_Ausgangstext As System.Windows.Forms.Label
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_Overwrite As System.Windows.Forms.Button
    Public WithEvents Label_Translation As System.Windows.Forms.Label
    Public WithEvents TextBox_Translation As System.Windows.Forms.TextBox
    Public WithEvents Label_NewTranslation As System.Windows.Forms.Label
    Public WithEvents TextBox_NewTranslation As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_TakeOver As System.Windows.Forms.Button
    Public WithEvents CheckBox_ShowTranslatorInfo As System.Windows.Forms.CheckBox
End Class
End Namespace
