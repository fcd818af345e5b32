Namespace App.ExportOptions
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportOptionsForm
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
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.CheckBox_DeleteNonTranslatedSentences = New System.Windows.Forms.CheckBox()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CheckBox_EncodeXMLChars = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SegmentWholeDoc = New System.Windows.Forms.CheckBox()
        Me.CheckBox_CreateTRADOSdoc = New System.Windows.Forms.CheckBox()
        Me.CheckBox_UpdateTM = New System.Windows.Forms.CheckBox()
        Me.Frame_EncodingOptions = New System.Windows.Forms.GroupBox()
        Me.OptionButton_MACASCII = New System.Windows.Forms.RadioButton()
        Me.OptionButton_WinANSI = New System.Windows.Forms.RadioButton()
        Me.CheckBox_ExecuteChecks = New System.Windows.Forms.CheckBox()
        Me.Frame_EncodingOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(352, 248)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(88, 24)
        Me.CommandButton_Cancel.TabIndex = 11
        Me.CommandButton_Cancel.Text = "&Cancel"
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Location = New System.Drawing.Point(256, 248)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(88, 24)
        Me.CommandButton_OK.TabIndex = 10
        Me.CommandButton_OK.Text = "O&K"
        '
        'CheckBox_DeleteNonTranslatedSentences
        '
        Me.CheckBox_DeleteNonTranslatedSentences.Location = New System.Drawing.Point(24, 192)
        Me.CheckBox_DeleteNonTranslatedSentences.Name = "CheckBox_DeleteNonTranslatedSentences"
        Me.CheckBox_DeleteNonTranslatedSentences.Size = New System.Drawing.Size(416, 16)
        Me.CheckBox_DeleteNonTranslatedSentences.TabIndex = 8
        Me.CheckBox_DeleteNonTranslatedSentences.Text = "Delete sentences if no translation for some segments can be found"
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Location = New System.Drawing.Point(160, 248)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(88, 24)
        Me.CommandButton_Help.TabIndex = 9
        Me.CommandButton_Help.Text = "&Help"
        '
        'CheckBox_EncodeXMLChars
        '
        Me.CheckBox_EncodeXMLChars.Location = New System.Drawing.Point(24, 48)
        Me.CheckBox_EncodeXMLChars.Name = "CheckBox_EncodeXMLChars"
        Me.CheckBox_EncodeXMLChars.Size = New System.Drawing.Size(336, 16)
        Me.CheckBox_EncodeXMLChars.TabIndex = 2
        Me.CheckBox_EncodeXMLChars.Text = "&Deactivate usage of XML entity codes"
        '
        'CheckBox_SegmentWholeDoc
        '
        Me.CheckBox_SegmentWholeDoc.Location = New System.Drawing.Point(24, 168)
        Me.CheckBox_SegmentWholeDoc.Name = "CheckBox_SegmentWholeDoc"
        Me.CheckBox_SegmentWholeDoc.Size = New System.Drawing.Size(392, 16)
        Me.CheckBox_SegmentWholeDoc.TabIndex = 7
        Me.CheckBox_SegmentWholeDoc.Text = "Perform the search for segments in a whole document (time-consuming)"
        '
        'CheckBox_CreateTRADOSdoc
        '
        Me.CheckBox_CreateTRADOSdoc.Location = New System.Drawing.Point(24, 216)
        Me.CheckBox_CreateTRADOSdoc.Name = "CheckBox_CreateTRADOSdoc"
        Me.CheckBox_CreateTRADOSdoc.Size = New System.Drawing.Size(200, 16)
        Me.CheckBox_CreateTRADOSdoc.TabIndex = 5
        Me.CheckBox_CreateTRADOSdoc.Text = "Create &TRADOS document"
        '
        'CheckBox_UpdateTM
        '
        Me.CheckBox_UpdateTM.Location = New System.Drawing.Point(24, 72)
        Me.CheckBox_UpdateTM.Name = "CheckBox_UpdateTM"
        Me.CheckBox_UpdateTM.Size = New System.Drawing.Size(280, 16)
        Me.CheckBox_UpdateTM.TabIndex = 3
        Me.CheckBox_UpdateTM.Text = "Add segments from document to the &translation memory"
        '
        'Frame_EncodingOptions
        '
        Me.Frame_EncodingOptions.Controls.Add(Me.OptionButton_MACASCII)
        Me.Frame_EncodingOptions.Controls.Add(Me.OptionButton_WinANSI)
        Me.Frame_EncodingOptions.Location = New System.Drawing.Point(16, 8)
        Me.Frame_EncodingOptions.Name = "Frame_EncodingOptions"
        Me.Frame_EncodingOptions.Size = New System.Drawing.Size(424, 32)
        Me.Frame_EncodingOptions.TabIndex = 0
        Me.Frame_EncodingOptions.TabStop = False
        Me.Frame_EncodingOptions.Text = "Default &Encoding for text files"
        '
        'OptionButton_MACASCII
        '
        Me.OptionButton_MACASCII.Location = New System.Drawing.Point(304, 12)
        Me.OptionButton_MACASCII.Name = "OptionButton_MACASCII"
        Me.OptionButton_MACASCII.Size = New System.Drawing.Size(112, 16)
        Me.OptionButton_MACASCII.TabIndex = 1
        Me.OptionButton_MACASCII.TabStop = True
        Me.OptionButton_MACASCII.Text = "&MAC ASCII"
        '
        'OptionButton_WinANSI
        '
        Me.OptionButton_WinANSI.Location = New System.Drawing.Point(64, 12)
        Me.OptionButton_WinANSI.Name = "OptionButton_WinANSI"
        Me.OptionButton_WinANSI.Size = New System.Drawing.Size(88, 16)
        Me.OptionButton_WinANSI.TabIndex = 0
        Me.OptionButton_WinANSI.TabStop = True
        Me.OptionButton_WinANSI.Text = "&Win ANSI"
        '
        'CheckBox_ExecuteChecks
        '
        Me.CheckBox_ExecuteChecks.Location = New System.Drawing.Point(16, 96)
        Me.CheckBox_ExecuteChecks.Name = "CheckBox_ExecuteChecks"
        Me.CheckBox_ExecuteChecks.Size = New System.Drawing.Size(432, 56)
        Me.CheckBox_ExecuteChecks.TabIndex = 6
        Me.CheckBox_ExecuteChecks.Text = "&Execute checks for missing or repetitive segments in the document"
        '
        'ExportOptionsForm
        '
        Me.AcceptButton = Me.CommandButton_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CommandButton_Cancel
        Me.ClientSize = New System.Drawing.Size(450, 283)
        Me.Controls.Add(Me.CheckBox_ExecuteChecks)
        Me.Controls.Add(Me.CheckBox_DeleteNonTranslatedSentences)
        Me.Controls.Add(Me.CheckBox_EncodeXMLChars)
        Me.Controls.Add(Me.Frame_EncodingOptions)
        Me.Controls.Add(Me.CheckBox_SegmentWholeDoc)
        Me.Controls.Add(Me.CheckBox_CreateTRADOSdoc)
        Me.Controls.Add(Me.CheckBox_UpdateTM)
        Me.Controls.Add(Me.CommandButton_Cancel)
        Me.Controls.Add(Me.CommandButton_OK)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExportOptionsForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options"
        Me.TopMost = True
        Me.Frame_EncodingOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CheckBox_DeleteNonTranslatedSentences As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CheckBox_EncodeXMLChars As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_SegmentWholeDoc As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_CreateTRADOSdoc As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_UpdateTM As System.Windows.Forms.CheckBox
    Public WithEvents Frame_EncodingOptions As System.Windows.Forms.GroupBox
    Public WithEvents OptionButton_MACASCII As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_WinANSI As System.Windows.Forms.RadioButton
    Public WithEvents CheckBox_ExecuteChecks As System.Windows.Forms.CheckBox
End Class
End Namespace
