Namespace DocumentInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentInfoForm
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
        Me.ListView_Liste = New System.Windows.Forms.ListView()
        Me.Label_Bearbeiter = New System.Windows.Forms.Label()
        Me.Label_Zeit = New System.Windows.Forms.Label()
        Me.CommandButton_Close = New System.Windows.Forms.Button()
        Me.CommandButton_Info = New System.Windows.Forms.Button()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label_Document = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ListView_Liste
        '
        Me.ListView_Liste.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListView_Liste.FullRowSelect = True
        Me.ListView_Liste.Location = New System.Drawing.Point(5, 24)
        Me.ListView_Liste.Name = "ListView_Liste"
        Me.ListView_Liste.Size = New System.Drawing.Size(1081, 521)
        Me.ListView_Liste.TabIndex = 0
        Me.ListView_Liste.UseCompatibleStateImageBehavior = False
        Me.ListView_Liste.View = System.Windows.Forms.View.Details
        '
        'Label_Bearbeiter
        '
        Me.Label_Bearbeiter.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Label_Bearbeiter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Bearbeiter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Bearbeiter.Location = New System.Drawing.Point(5, 552)
        Me.Label_Bearbeiter.Name = "Label_Bearbeiter"
        Me.Label_Bearbeiter.Size = New System.Drawing.Size(280, 23)
        Me.Label_Bearbeiter.TabIndex = 12
        Me.Label_Bearbeiter.Text = "..."
        Me.Label_Bearbeiter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Zeit
        '
        Me.Label_Zeit.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Label_Zeit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Zeit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Zeit.Location = New System.Drawing.Point(6, 600)
        Me.Label_Zeit.Name = "Label_Zeit"
        Me.Label_Zeit.Size = New System.Drawing.Size(280, 23)
        Me.Label_Zeit.TabIndex = 11
        Me.Label_Zeit.Text = "..."
        Me.Label_Zeit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CommandButton_Close
        '
        Me.CommandButton_Close.Location = New System.Drawing.Point(890, 557)
        Me.CommandButton_Close.Name = "CommandButton_Close"
        Me.CommandButton_Close.Size = New System.Drawing.Size(92, 55)
        Me.CommandButton_Close.TabIndex = 32
        Me.CommandButton_Close.Text = "&Close"
        Me.CommandButton_Close.UseVisualStyleBackColor = True
        '
        'CommandButton_Info
        '
        Me.CommandButton_Info.Enabled = False
        Me.CommandButton_Info.Location = New System.Drawing.Point(890, 502)
        Me.CommandButton_Info.Name = "CommandButton_Info"
        Me.CommandButton_Info.Size = New System.Drawing.Size(92, 50)
        Me.CommandButton_Info.TabIndex = 34
        Me.CommandButton_Info.Text = "Information"
        Me.CommandButton_Info.UseVisualStyleBackColor = True
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Enabled = False
        Me.CommandButton_Help.Location = New System.Drawing.Point(985, 502)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(92, 50)
        Me.CommandButton_Help.TabIndex = 33
        Me.CommandButton_Help.Text = "&Help"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date"
        Me.ColumnHeader1.Width = 71
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Time"
        Me.ColumnHeader2.Width = 77
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Index"
        Me.ColumnHeader3.Width = 35
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Term"
        Me.ColumnHeader4.Width = 42
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "File End"
        Me.ColumnHeader5.Width = 78
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Partner"
        Me.ColumnHeader6.Width = 123
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Physian"
        Me.ColumnHeader7.Width = 118
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Gender"
        Me.ColumnHeader8.Width = 50
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Name"
        Me.ColumnHeader9.Width = 172
        '
        'Label_Document
        '
        Me.Label_Document.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Label_Document.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Document.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Document.Location = New System.Drawing.Point(6, 576)
        Me.Label_Document.Name = "Label_Document"
        Me.Label_Document.Size = New System.Drawing.Size(280, 23)
        Me.Label_Document.TabIndex = 23
        Me.Label_Document.Text = "..."
        Me.Label_Document.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_TexisObserver
        '
        Me.ClientSize = New System.Drawing.Size(1089, 652)
        Me.Controls.Add(Me.Label_Document)
        Me.Controls.Add(Me.CommandButton_Close)
        Me.Controls.Add(Me.CommandButton_Info)
        Me.Controls.Add(Me.CommandButton_Help)
        Me.Controls.Add(Me.Label_Bearbeiter)
        Me.Controls.Add(Me.Label_Zeit)
        Me.Controls.Add(Me.ListView_Liste)
        Me.Name = "Form_TexisObserver"
        Me.Text = "Appointment Monitor"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents ListView_Liste As System.Windows.Forms.ListView
    Public WithEvents Label_Bearbeiter As System.Windows.Forms.Label
    Public WithEvents Label_Zeit As System.Windows.Forms.Label
    Public WithEvents CommandButton_Close As System.Windows.Forms.Button
    Public WithEvents CommandButton_Info As System.Windows.Forms.Button
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Public WithEvents Label_Document As System.Windows.Forms.Label
End Class
End Namespace
