Namespace CsvImport2
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CsvImportForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public HelpToolTip As ToolTip
    Public WithEvents ListView_Felder As ListView
    Public WithEvents ListBox_ErsteWerte As ListBox
    Public WithEvents TextBox_FieldSeparator As TextBox
    Public WithEvents TextBox_ContentDelimiter As TextBox
    Public WithEvents CheckBox_FirstLineWithFieldNames As CheckBox
    Public WithEvents CommandButton_Weiter As Button
    Public WithEvents CommandButton_Cancel As Button
    Public WithEvents ComboBox_VordefinierteFormate As ComboBox
    Public WithEvents CommandButton_Help As Button
    Public WithEvents TextBox_ContentDelimiterRepl As TextBox
    Public WithEvents TextBox_FieldSeparatorRepl As TextBox
    Public WithEvents Label_ContentDelimiter As Label
    Public WithEvents Label_FieldSeparator As Label
    Public WithEvents Label_Felder As Label
    Public WithEvents Label_ErsteWerte As Label
    Public WithEvents Label_VordefinierteFormate As Label
    Public WithEvents Label_ContentDelimiterRepl As Label
    Public WithEvents Label_FieldSeparatorRepl As Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.HelpToolTip = New ToolTip(Me.components)
        Me.ListView_Felder = New ListView()
        Me.ListBox_ErsteWerte = New ListBox()
        Me.TextBox_FieldSeparator = New TextBox()
        Me.TextBox_ContentDelimiter = New TextBox()
        Me.CheckBox_FirstLineWithFieldNames = New CheckBox()
        Me.CommandButton_Weiter = New Button()
        Me.CommandButton_Cancel = New Button()
        Me.ComboBox_VordefinierteFormate = New ComboBox()
        Me.CommandButton_Help = New Button()
        Me.TextBox_ContentDelimiterRepl = New TextBox()
        Me.TextBox_FieldSeparatorRepl = New TextBox()
        Me.Label_ContentDelimiter = New Label()
        Me.Label_FieldSeparator = New Label()
        Me.Label_Felder = New Label()
        Me.Label_ErsteWerte = New Label()
        Me.Label_VordefinierteFormate = New Label()
        Me.Label_ContentDelimiterRepl = New Label()
        Me.Label_FieldSeparatorRepl = New Label()
        Me.SuspendLayout()
        Me.Controls.Add(Me.ListView_Felder)
        Me.Controls.Add(Me.ListBox_ErsteWerte)
        Me.Controls.Add(Me.TextBox_FieldSeparator)
        Me.Controls.Add(Me.TextBox_ContentDelimiter)
        Me.Controls.Add(Me.CheckBox_FirstLineWithFieldNames)
        Me.Controls.Add(Me.CommandButton_Weiter)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.ComboBox_VordefinierteFormate)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.TextBox_ContentDelimiterRepl)
        Me.Controls.Add(Me.TextBox_FieldSeparatorRepl)
        Me.Controls.Add(Me.Label_ContentDelimiter)
        Me.Controls.Add(Me.Label_FieldSeparator)
        Me.Controls.Add(Me.Label_Felder)
        Me.Controls.Add(Me.Label_ErsteWerte)
        Me.Controls.Add(Me.Label_VordefinierteFormate)
        Me.Controls.Add(Me.Label_ContentDelimiterRepl)
        Me.Controls.Add(Me.Label_FieldSeparatorRepl)
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
