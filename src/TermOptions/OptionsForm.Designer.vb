Namespace TermOptions
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

    End Sub
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents Frame_Optionen As System.Windows.Forms.GroupBox
    Public WithEvents OptionButton_NurHundertprozentige As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_MinMatchValue As System.Windows.Forms.RadioButton
    Public WithEvents Label_Hinweis As System.Windows.Forms.Label
    Public WithEvents CheckBox_AuchTerminologieDatenbanken As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CheckBox_TerminologiepaareAnzeigen As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_InsertTermsInCopy As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_AusgangsbegriffeErhaltenKopie As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_DocOptions As System.Windows.Forms.Button
    Public WithEvents CheckBox_CopySourceForNonHits As System.Windows.Forms.CheckBox
End Class
End Namespace
