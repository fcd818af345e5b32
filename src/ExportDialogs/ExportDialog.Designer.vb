Namespace ExportDialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportDialog
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Public HintToolTip As System.Windows.Forms.ToolTip
    Public WithEvents ComboBox_Typ As System.Windows.Forms.ComboBox
    Public WithEvents CommandButton_ExportvorgangStarten As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents Label_Typ As System.Windows.Forms.Label
    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_Options As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Fields As System.Windows.Forms.TabPage
    Public WithEvents Frame_Optionen As System.Windows.Forms.GroupBox
    Public WithEvents TextBox_FieldSeparator As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ContentDelimiter As System.Windows.Forms.TextBox
    Public WithEvents CheckBox_FirstLineWithFieldNames As System.Windows.Forms.CheckBox
    Public WithEvents ComboBox_VordefinierteFormate As System.Windows.Forms.ComboBox
    Public WithEvents CheckBox_LfdNummerHinzufügen As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_LfdNrAlsPrimärschlüssel As System.Windows.Forms.CheckBox
    Public WithEvents TextBox_ContentDelimiterRepl As System.Windows.Forms.TextBox
    Public WithEvents TextBox_FieldSeparatorRepl As System.Windows.Forms.TextBox
    Public WithEvents CheckBox_Unicode As System.Windows.Forms.CheckBox
    Public WithEvents Frame_DataType As System.Windows.Forms.GroupBox
    Public WithEvents OptionButton_Users As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_DBProfiles As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_Clients As System.Windows.Forms.RadioButton
    Public WithEvents CheckBox_IncludePasswords As System.Windows.Forms.CheckBox
    Public WithEvents Label_VordefinierteFormate As System.Windows.Forms.Label
    Public WithEvents Label_ContentDelimiter As System.Windows.Forms.Label
    Public WithEvents Label_FieldSeparator As System.Windows.Forms.Label
    Public WithEvents Label_ContentDelimiterRepl As System.Windows.Forms.Label
    Public WithEvents Label_FieldSeparatorRepl As System.Windows.Forms.Label
    Public WithEvents CommandButton_OptionenLaden As System.Windows.Forms.Button
    Public WithEvents CommandButton_OptionenSichern As System.Windows.Forms.Button
    Public WithEvents ListView_Liste As System.Windows.Forms.ListView
    Public WithEvents ListView_ListeExport As System.Windows.Forms.ListView
    Public WithEvents CommandButton_Hinzufügen As System.Windows.Forms.Button
    Public WithEvents CommandButton_AlleHinzufügen As System.Windows.Forms.Button
    Public WithEvents CommandButton_Entfernen As System.Windows.Forms.Button
    Public WithEvents CommandButton_AlleEntfernen As System.Windows.Forms.Button
    Public WithEvents Label_VerfügbareFelder As System.Windows.Forms.Label
    Public WithEvents Label_ExportierteFelder As System.Windows.Forms.Label
End Class
End Namespace
