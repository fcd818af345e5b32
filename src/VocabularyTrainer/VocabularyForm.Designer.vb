Namespace VocabularyTrainer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VocabularyForm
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

    'Hinweis: Die folgende Prozedur ist zum Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VocabularyForm))
        Me.ListView_Liste = New System.Windows.Forms.ListView()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.Label_Translation = New System.Windows.Forms.Label()
        Me.Label_Ausgangstext = New System.Windows.Forms.Label()
        Me.TextBox_Wort1 = New System.Windows.Forms.TextBox()
        Me.Label_Wort1 = New System.Windows.Forms.Label()
        Me.CommandButton_GeheZu = New System.Windows.Forms.Button()
        Me.CommandButton_ZeigeInfo = New System.Windows.Forms.Button()
        Me.TextBox_Wort2 = New System.Windows.Forms.TextBox()
        Me.Label_Wort2 = New System.Windows.Forms.Label()
        Me.TextBox_Wort = New System.Windows.Forms.TextBox()
        Me.Label_Wort = New System.Windows.Forms.Label()
        Me.TextBox_Dokumentname = New System.Windows.Forms.TextBox()
        Me.Label_Dokumentname = New System.Windows.Forms.Label()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.RichTextBox_Source = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox_Translation = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.SuspendLayout
        '
        'ListView_Liste
        '
        Me.ListView_Liste.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        resources.ApplyResources(Me.ListView_Liste, "ListView_Liste")
        Me.ListView_Liste.Name = "ListView_Liste"
        Me.ToolTip1.SetToolTip(Me.ListView_Liste, resources.GetString("ListView_Liste.ToolTip"))
        Me.ListView_Liste.UseCompatibleStateImageBehavior = false
        Me.ListView_Liste.View = System.Windows.Forms.View.Details
        '
        'CommandButton_OK
        '
        resources.ApplyResources(Me.CommandButton_OK, "CommandButton_OK")
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.ToolTip1.SetToolTip(Me.CommandButton_OK, resources.GetString("CommandButton_OK.ToolTip"))
        Me.CommandButton_OK.UseVisualStyleBackColor = true
        '
        'Label_Translation
        '
        resources.ApplyResources(Me.Label_Translation, "Label_Translation")
        Me.Label_Translation.Name = "Label_Translation"
        Me.ToolTip1.SetToolTip(Me.Label_Translation, resources.GetString("Label_Translation.ToolTip"))
        '
        'Label_Ausgangstext
        '
        resources.ApplyResources(Me.Label_Ausgangstext, "Label_Ausgangstext")
        Me.Label_Ausgangstext.Name = "Label_Ausgangstext"
        Me.ToolTip1.SetToolTip(Me.Label_Ausgangstext, resources.GetString("Label_Ausgangstext.ToolTip"))
        '
        'TextBox_Wort1
        '
        resources.ApplyResources(Me.TextBox_Wort1, "TextBox_Wort1")
        Me.TextBox_Wort1.Name = "TextBox_Wort1"
        Me.ToolTip1.SetToolTip(Me.TextBox_Wort1, resources.GetString("TextBox_Wort1.ToolTip"))
        '
        'Label_Wort1
        '
        resources.ApplyResources(Me.Label_Wort1, "Label_Wort1")
        Me.Label_Wort1.Name = "Label_Wort1"
        Me.ToolTip1.SetToolTip(Me.Label_Wort1, resources.GetString("Label_Wort1.ToolTip"))
        '
        'CommandButton_GeheZu
        '
        resources.ApplyResources(Me.CommandButton_GeheZu, "CommandButton_GeheZu")
        Me.CommandButton_GeheZu.Name = "CommandButton_GeheZu"
        Me.ToolTip1.SetToolTip(Me.CommandButton_GeheZu, resources.GetString("CommandButton_GeheZu.ToolTip"))
        Me.CommandButton_GeheZu.UseVisualStyleBackColor = true
        '
        'CommandButton_ZeigeInfo
        '
        resources.ApplyResources(Me.CommandButton_ZeigeInfo, "CommandButton_ZeigeInfo")
        Me.CommandButton_ZeigeInfo.Name = "CommandButton_ZeigeInfo"
        Me.ToolTip1.SetToolTip(Me.CommandButton_ZeigeInfo, resources.GetString("CommandButton_ZeigeInfo.ToolTip"))
        Me.CommandButton_ZeigeInfo.UseVisualStyleBackColor = true
        '
        'TextBox_Wort2
        '
        resources.ApplyResources(Me.TextBox_Wort2, "TextBox_Wort2")
        Me.TextBox_Wort2.Name = "TextBox_Wort2"
        Me.ToolTip1.SetToolTip(Me.TextBox_Wort2, resources.GetString("TextBox_Wort2.ToolTip"))
        '
        'Label_Wort2
        '
        resources.ApplyResources(Me.Label_Wort2, "Label_Wort2")
        Me.Label_Wort2.Name = "Label_Wort2"
        Me.ToolTip1.SetToolTip(Me.Label_Wort2, resources.GetString("Label_Wort2.ToolTip"))
        '
        'TextBox_Wort
        '
        resources.ApplyResources(Me.TextBox_Wort, "TextBox_Wort")
        Me.TextBox_Wort.Name = "TextBox_Wort"
        Me.ToolTip1.SetToolTip(Me.TextBox_Wort, resources.GetString("TextBox_Wort.ToolTip"))
        '
        'Label_Wort
        '
        resources.ApplyResources(Me.Label_Wort, "Label_Wort")
        Me.Label_Wort.Name = "Label_Wort"
        Me.ToolTip1.SetToolTip(Me.Label_Wort, resources.GetString("Label_Wort.ToolTip"))
        '
        'TextBox_Dokumentname
        '
        resources.ApplyResources(Me.TextBox_Dokumentname, "TextBox_Dokumentname")
        Me.TextBox_Dokumentname.Name = "TextBox_Dokumentname"
        Me.ToolTip1.SetToolTip(Me.TextBox_Dokumentname, resources.GetString("TextBox_Dokumentname.ToolTip"))
        '
        'Label_Dokumentname
        '
        resources.ApplyResources(Me.Label_Dokumentname, "Label_Dokumentname")
        Me.Label_Dokumentname.Name = "Label_Dokumentname"
        Me.ToolTip1.SetToolTip(Me.Label_Dokumentname, resources.GetString("Label_Dokumentname.ToolTip"))
        '
        'CommandButton_Help
        '
        resources.ApplyResources(Me.CommandButton_Help, "CommandButton_Help")
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.ToolTip1.SetToolTip(Me.CommandButton_Help, resources.GetString("CommandButton_Help.ToolTip"))
        Me.CommandButton_Help.UseVisualStyleBackColor = true
        '
        'RichTextBox_Source
        '
        resources.ApplyResources(Me.RichTextBox_Source, "RichTextBox_Source")
        Me.RichTextBox_Source.Name = "RichTextBox_Source"
        Me.ToolTip1.SetToolTip(Me.RichTextBox_Source, resources.GetString("RichTextBox_Source.ToolTip"))
        '
        'RichTextBox_Translation
        '
        resources.ApplyResources(Me.RichTextBox_Translation, "RichTextBox_Translation")
        Me.RichTextBox_Translation.Name = "RichTextBox_Translation"
        Me.ToolTip1.SetToolTip(Me.RichTextBox_Translation, resources.GetString("RichTextBox_Translation.ToolTip"))
        '
        'ColumnHeader1
        '
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        '
        'ColumnHeader2
        '
        resources.ApplyResources(Me.ColumnHeader2, "ColumnHeader2")
        '
        'VocabularyForm
        '
        Me.AcceptButton = Me.CommandButton_OK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RichTextBox_Translation)
        Me.Controls.Add(Me.RichTextBox_Source)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.TextBox_Dokumentname)
        Me.Controls.Add(Me.Label_Dokumentname)
        Me.Controls.Add(Me.TextBox_Wort)
        Me.Controls.Add(Me.Label_Wort)
        Me.Controls.Add(Me.TextBox_Wort2)
        Me.Controls.Add(Me.Label_Wort2)
        Me.Controls.Add(Me.CommandButton_ZeigeInfo)
        Me.Controls.Add(Me.CommandButton_GeheZu)
        Me.Controls.Add(Me.TextBox_Wort1)
        Me.Controls.Add(Me.Label_Wort1)
        Me.Controls.Add(Me.Label_Ausgangstext)
        Me.Controls.Add(Me.Label_Translation)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.ListView_Liste)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "VocabularyForm"
        Me.ShowInTaskbar = false
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TopMost = true
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Public WithEvents ListView_Liste As System.Windows.Forms.ListView
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents Label_Translation As System.Windows.Forms.Label
    Public WithEvents Label_Ausgangstext As System.Windows.Forms.Label
    Public WithEvents TextBox_Wort1 As System.Windows.Forms.TextBox
    Public WithEvents Label_Wort1 As System.Windows.Forms.Label
    Public WithEvents CommandButton_GeheZu As System.Windows.Forms.Button
    Public WithEvents CommandButton_ZeigeInfo As System.Windows.Forms.Button
    Public WithEvents TextBox_Wort2 As System.Windows.Forms.TextBox
    Public WithEvents Label_Wort2 As System.Windows.Forms.Label
    Public WithEvents TextBox_Wort As System.Windows.Forms.TextBox
    Public WithEvents Label_Wort As System.Windows.Forms.Label
    Public WithEvents TextBox_Dokumentname As System.Windows.Forms.TextBox
    Public WithEvents Label_Dokumentname As System.Windows.Forms.Label
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Friend WithEvents RichTextBox_Source As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox_Translation As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
End Class
End Namespace
