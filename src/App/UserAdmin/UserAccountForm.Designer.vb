Namespace App.UserAdmin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserAccountForm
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

    'Hinweis: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

    End Sub
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents Label_UserID As System.Windows.Forms.Label
    Public WithEvents TextBox_UserID As System.Windows.Forms.TextBox
    Public WithEvents Label_Surname As System.Windows.Forms.Label
    Public WithEvents TextBox_Surname As System.Windows.Forms.TextBox
    Public WithEvents Label_Forename As System.Windows.Forms.Label
    Public WithEvents TextBox_Forename As System.Windows.Forms.TextBox
    Public WithEvents Label_Street1 As System.Windows.Forms.Label
    Public WithEvents TextBox_Street1 As System.Windows.Forms.TextBox
    Public WithEvents Label_Town As System.Windows.Forms.Label
    Public WithEvents TextBox_Town As System.Windows.Forms.TextBox
    Public WithEvents Label_Postcode As System.Windows.Forms.Label
    Public WithEvents TextBox_Postcode As System.Windows.Forms.TextBox
    Public WithEvents Label_DBProfiles As System.Windows.Forms.Label
    Public WithEvents Label_UserRights As System.Windows.Forms.Label
    Public WithEvents Label_Password As System.Windows.Forms.Label
    Public WithEvents TextBox_Password As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Functions As System.Windows.Forms.TextBox
    Public WithEvents Label_Functions As System.Windows.Forms.Label
    Public WithEvents Label_Position As System.Windows.Forms.Label
    Public WithEvents TextBox_Position As System.Windows.Forms.TextBox
    Public WithEvents Label_Subjects As System.Windows.Forms.Label
    Public WithEvents TextBox_Subjects As System.Windows.Forms.TextBox
    Public WithEvents Label_Street2 As System.Windows.Forms.Label
    Public WithEvents TextBox_Street2 As System.Windows.Forms.TextBox
    Public WithEvents ListView_UserRights As System.Windows.Forms.ListView
    Public WithEvents ListView_DatabaseProfiles As System.Windows.Forms.ListView
    Public WithEvents Label_Country As System.Windows.Forms.Label
    Public WithEvents TextBox_Country As System.Windows.Forms.TextBox
    Public WithEvents Label_State As System.Windows.Forms.Label
    Public WithEvents TextBox_State As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_ChangePassword As System.Windows.Forms.Button
    Public WithEvents TextBox_ValidityEnd As System.Windows.Forms.TextBox
    Public WithEvents Label_To As System.Windows.Forms.Label
    Public WithEvents TextBox_ValidityStart As System.Windows.Forms.TextBox
    Public WithEvents Label_Validity As System.Windows.Forms.Label
    Public WithEvents Label_Email As System.Windows.Forms.Label
    Public WithEvents TextBox_Email As System.Windows.Forms.TextBox
    Public WithEvents Label_Organization As System.Windows.Forms.Label
    Public WithEvents TextBox_Organization As System.Windows.Forms.TextBox
    Public WithEvents Label_Telephone1 As System.Windows.Forms.Label
    Public WithEvents TextBox_Telephone1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Telephone2 As System.Windows.Forms.TextBox
    Public WithEvents Label_Telephone2 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
End Class
End Namespace
