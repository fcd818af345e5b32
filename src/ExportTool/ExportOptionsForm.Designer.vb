Namespace ExportTool
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
    Partial Class ExportOptionsForm
        Inherits System.Windows.Forms.Form

        'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
        <System.Diagnostics.DebuggerNonUserCode()>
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
            Me.MultiPage1 = New System.Windows.Forms.TabControl()
            Me.Page_Page2 = New System.Windows.Forms.TabPage()
            Me.Page_Page1 = New System.Windows.Forms.TabPage()
            Me.Label_AvailableFields = New System.Windows.Forms.Label()
            Me.ListView_Liste = New System.Windows.Forms.ListView()
            Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
            Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
            Me.ListView_ListeExport = New System.Windows.Forms.ListView()
            Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
            Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
            Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
            Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
            Me.CommandButton_Add = New System.Windows.Forms.Button()
            Me.CommandButton_AddAll = New System.Windows.Forms.Button()
            Me.CommandButton_Entfernen = New System.Windows.Forms.Button()
            Me.CommandButton_AlleEntfernen = New System.Windows.Forms.Button()
            Me.Label_ExportierteFelder = New System.Windows.Forms.Label()
            Me.ComboBox_Typ = New System.Windows.Forms.ComboBox()
            Me.Label_Typ = New System.Windows.Forms.Label()
            Me.CommandButton_OK = New System.Windows.Forms.Button()
            Me.CommandButton_Cancel = New System.Windows.Forms.Button()
            Me.Frame_Optionen = New System.Windows.Forms.GroupBox()
            Me.CheckBox_Languages = New System.Windows.Forms.CheckBox()
            Me.ComboBox_SourceLang = New System.Windows.Forms.ComboBox()
            Me.Label_Arrow = New System.Windows.Forms.Label()
            Me.ComboBox_TargetLang = New System.Windows.Forms.ComboBox()
            Me.ComboBox_VordefinierteFormate = New System.Windows.Forms.ComboBox()
            Me.Label_VordefinierteFormate = New System.Windows.Forms.Label()
            Me.CheckBox_InvertOpposite = New System.Windows.Forms.CheckBox()
            Me.Label_ContentDelimiter = New System.Windows.Forms.Label()
            Me.Label_FieldSeparator = New System.Windows.Forms.Label()
            Me.TextBox_FieldSeparator = New System.Windows.Forms.TextBox()
            Me.TextBox_ContentDelimiter = New System.Windows.Forms.TextBox()
            Me.CheckBox_FirstLineWithFieldNames = New System.Windows.Forms.CheckBox()
            Me.TextBox_ConditionForTakingOverDataset = New System.Windows.Forms.TextBox()
            Me.CheckBox_DatensatzBeiBedingung = New System.Windows.Forms.CheckBox()
            Me.CommandButton_OptionenSichern = New System.Windows.Forms.Button()
            Me.CommandButton_OptionenLaden = New System.Windows.Forms.Button()
            Me.CheckBox_AddAutoIncrementID = New System.Windows.Forms.CheckBox()
            Me.CheckBox_IDAsPrimaryKey = New System.Windows.Forms.CheckBox()
            Me.TextBox_DateinameKurz = New System.Windows.Forms.TextBox()
            Me.Label_AktiveDatenbank = New System.Windows.Forms.Label()
            Me.CommandButton_SelectDatabase = New System.Windows.Forms.Button()
            Me.TextBox_Dateiname = New System.Windows.Forms.TextBox()
            Me.CheckBox_IncludeRTF = New System.Windows.Forms.CheckBox()
            Me.Label_IncludeRTF = New System.Windows.Forms.Label()
            Me.TextBox_ContentDelimiterRepl = New System.Windows.Forms.TextBox()
            Me.TextBox_FieldSeparatorRepl = New System.Windows.Forms.TextBox()
            Me.Label_ContentDelimiterRepl = New System.Windows.Forms.Label()
            Me.Label_FieldSeparatorRepl = New System.Windows.Forms.Label()
            Me.CheckBox_Unicode = New System.Windows.Forms.CheckBox()
            Me.CommandButton_Help = New System.Windows.Forms.Button()
            Me.ComboBox_TMXVersion = New System.Windows.Forms.ComboBox()
            Me.Label_TMXVersion = New System.Windows.Forms.Label()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.MultiPage1.SuspendLayout()
            Me.Page_Page2.SuspendLayout()
            Me.Page_Page1.SuspendLayout()
            Me.Frame_Optionen.SuspendLayout()
            Me.SuspendLayout()
            '
            'MultiPage1
            '
            Me.MultiPage1.Controls.Add(Me.Page_Page2)
            Me.MultiPage1.Controls.Add(Me.Page_Page1)
            Me.MultiPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.MultiPage1.Location = New System.Drawing.Point(12, 11)
            Me.MultiPage1.Name = "MultiPage1"
            Me.MultiPage1.SelectedIndex = 0
            Me.MultiPage1.Size = New System.Drawing.Size(852, 562)
            Me.MultiPage1.TabIndex = 0
            '
            'Page_Page2
            '
            Me.Page_Page2.Controls.Add(Me.ComboBox_TMXVersion)
            Me.Page_Page2.Controls.Add(Me.Label_TMXVersion)
            Me.Page_Page2.Controls.Add(Me.CommandButton_Help)
            Me.Page_Page2.Controls.Add(Me.CheckBox_Unicode)
            Me.Page_Page2.Controls.Add(Me.Label_ContentDelimiterRepl)
            Me.Page_Page2.Controls.Add(Me.Label_FieldSeparatorRepl)
            Me.Page_Page2.Controls.Add(Me.TextBox_ContentDelimiterRepl)
            Me.Page_Page2.Controls.Add(Me.TextBox_FieldSeparatorRepl)
            Me.Page_Page2.Controls.Add(Me.CheckBox_IncludeRTF)
            Me.Page_Page2.Controls.Add(Me.Label_IncludeRTF)
            Me.Page_Page2.Controls.Add(Me.CheckBox_AddAutoIncrementID)
            Me.Page_Page2.Controls.Add(Me.CheckBox_IDAsPrimaryKey)
            Me.Page_Page2.Controls.Add(Me.TextBox_Dateiname)
            Me.Page_Page2.Controls.Add(Me.CommandButton_SelectDatabase)
            Me.Page_Page2.Controls.Add(Me.Label_AktiveDatenbank)
            Me.Page_Page2.Controls.Add(Me.TextBox_DateinameKurz)
            Me.Page_Page2.Controls.Add(Me.CheckBox_FirstLineWithFieldNames)
            Me.Page_Page2.Controls.Add(Me.TextBox_ContentDelimiter)
            Me.Page_Page2.Controls.Add(Me.TextBox_FieldSeparator)
            Me.Page_Page2.Controls.Add(Me.Label_FieldSeparator)
            Me.Page_Page2.Controls.Add(Me.Label_ContentDelimiter)
            Me.Page_Page2.Controls.Add(Me.CheckBox_InvertOpposite)
            Me.Page_Page2.Controls.Add(Me.Label_VordefinierteFormate)
            Me.Page_Page2.Controls.Add(Me.ComboBox_VordefinierteFormate)
            Me.Page_Page2.Controls.Add(Me.CheckBox_Languages)
            Me.Page_Page2.Controls.Add(Me.ComboBox_SourceLang)
            Me.Page_Page2.Controls.Add(Me.Label_Arrow)
            Me.Page_Page2.Controls.Add(Me.ComboBox_TargetLang)
            Me.Page_Page2.Controls.Add(Me.TextBox_ConditionForTakingOverDataset)
            Me.Page_Page2.Controls.Add(Me.CheckBox_DatensatzBeiBedingung)
            Me.Page_Page2.Controls.Add(Me.CommandButton_OptionenSichern)
            Me.Page_Page2.Controls.Add(Me.CommandButton_OptionenLaden)
            Me.Page_Page2.Controls.Add(Me.CommandButton_OK)
            Me.Page_Page2.Controls.Add(Me.CommandButton_Cancel)
            Me.Page_Page2.Location = New System.Drawing.Point(4, 25)
            Me.Page_Page2.Name = "Page_Page2"
            Me.Page_Page2.Padding = New System.Windows.Forms.Padding(3)
            Me.Page_Page2.Size = New System.Drawing.Size(844, 533)
            Me.Page_Page2.TabIndex = 1
            Me.Page_Page2.Text = "Einstellungen"
            Me.Page_Page2.UseVisualStyleBackColor = True
            '
            'Page_Page1
            '
            Me.Page_Page1.Controls.Add(Me.CommandButton_AlleEntfernen)
            Me.Page_Page1.Controls.Add(Me.CommandButton_Entfernen)
            Me.Page_Page1.Controls.Add(Me.CommandButton_AddAll)
            Me.Page_Page1.Controls.Add(Me.CommandButton_Add)
            Me.Page_Page1.Controls.Add(Me.ListView_ListeExport)
            Me.Page_Page1.Controls.Add(Me.ListView_Liste)
            Me.Page_Page1.Controls.Add(Me.Label_AvailableFields)
            Me.Page_Page1.Controls.Add(Me.ComboBox_Typ)
            Me.Page_Page1.Controls.Add(Me.Label_Typ)
            Me.Page_Page1.Controls.Add(Me.Label_ExportierteFelder)
            Me.Page_Page1.Location = New System.Drawing.Point(4, 25)
            Me.Page_Page1.Name = "Page_Page1"
            Me.Page_Page1.Padding = New System.Windows.Forms.Padding(3)
            Me.Page_Page1.Size = New System.Drawing.Size(844, 533)
            Me.Page_Page1.TabIndex = 0
            Me.Page_Page1.Text = "Datenquelle"
            Me.Page_Page1.UseVisualStyleBackColor = True
            '
            'Label_AvailableFields
            '
            Me.Label_AvailableFields.AutoSize = True
            Me.Label_AvailableFields.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_AvailableFields.Location = New System.Drawing.Point(12, 36)
            Me.Label_AvailableFields.Name = "Label_AvailableFields"
            Me.Label_AvailableFields.Size = New System.Drawing.Size(132, 16)
            Me.Label_AvailableFields.TabIndex = 14
            Me.Label_AvailableFields.Text = "Verfügbare Felder:"
            '
            'ListView_Liste
            '
            Me.ListView_Liste.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
            Me.ListView_Liste.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ListView_Liste.FullRowSelect = True
            Me.ListView_Liste.GridLines = True
            Me.ListView_Liste.Location = New System.Drawing.Point(15, 57)
            Me.ListView_Liste.Name = "ListView_Liste"
            Me.ListView_Liste.Size = New System.Drawing.Size(374, 234)
            Me.ListView_Liste.TabIndex = 13
            Me.ListView_Liste.UseCompatibleStateImageBehavior = False
            Me.ListView_Liste.View = System.Windows.Forms.View.Details
            '
            'ColumnHeader1
            '
            Me.ColumnHeader1.Text = "Feldname"
            Me.ColumnHeader1.Width = 225
            '
            'ColumnHeader2
            '
            Me.ColumnHeader2.Text = "Typ"
            Me.ColumnHeader2.Width = 130
            '
            'ListView_ListeExport
            '
            Me.ListView_ListeExport.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
            Me.ListView_ListeExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ListView_ListeExport.FullRowSelect = True
            Me.ListView_ListeExport.GridLines = True
            Me.ListView_ListeExport.Location = New System.Drawing.Point(455, 57)
            Me.ListView_ListeExport.Name = "ListView_ListeExport"
            Me.ListView_ListeExport.Size = New System.Drawing.Size(373, 234)
            Me.ListView_ListeExport.TabIndex = 18
            Me.ListView_ListeExport.UseCompatibleStateImageBehavior = False
            Me.ListView_ListeExport.View = System.Windows.Forms.View.Details
            '
            'ColumnHeader3
            '
            Me.ColumnHeader3.Text = "Feldname"
            Me.ColumnHeader3.Width = 225
            '
            'ColumnHeader4
            '
            Me.ColumnHeader4.Text = "Typ"
            Me.ColumnHeader4.Width = 130
            '
            'CommandButton_Add
            '
            Me.ToolTip1.SetToolTip(Me.CommandButton_Add, "Einfügen")
            Me.CommandButton_Add.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CommandButton_Add.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
            Me.CommandButton_Add.Location = New System.Drawing.Point(395, 57)
            Me.CommandButton_Add.Name = "CommandButton_Add"
            Me.CommandButton_Add.Size = New System.Drawing.Size(54, 40)
            Me.CommandButton_Add.TabIndex = 28
            Me.CommandButton_Add.Text = ">"
            Me.CommandButton_Add.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.CommandButton_Add.UseVisualStyleBackColor = True
            '
            'CommandButton_AddAll
            '
            Me.ToolTip1.SetToolTip(Me.CommandButton_AddAll, "Alle Einfügen")
            Me.CommandButton_AddAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CommandButton_AddAll.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
            Me.CommandButton_AddAll.Location = New System.Drawing.Point(395, 103)
            Me.CommandButton_AddAll.Name = "CommandButton_AddAll"
            Me.CommandButton_AddAll.Size = New System.Drawing.Size(54, 40)
            Me.CommandButton_AddAll.TabIndex = 29
            Me.CommandButton_AddAll.Text = ">>"
            Me.CommandButton_AddAll.UseVisualStyleBackColor = True
            '
            'CommandButton_Entfernen
            '
            Me.ToolTip1.SetToolTip(Me.CommandButton_Entfernen, "Entfernen")
            Me.CommandButton_Entfernen.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CommandButton_Entfernen.Location = New System.Drawing.Point(395, 175)
            Me.CommandButton_Entfernen.Name = "CommandButton_Entfernen"
            Me.CommandButton_Entfernen.Size = New System.Drawing.Size(54, 40)
            Me.CommandButton_Entfernen.TabIndex = 30
            Me.CommandButton_Entfernen.Text = "<"
            Me.CommandButton_Entfernen.UseVisualStyleBackColor = True
            '
            'CommandButton_AlleEntfernen
            '
            Me.ToolTip1.SetToolTip(Me.CommandButton_AlleEntfernen, "Alle entfernen")
            Me.CommandButton_AlleEntfernen.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CommandButton_AlleEntfernen.Location = New System.Drawing.Point(395, 221)
            Me.CommandButton_AlleEntfernen.Name = "CommandButton_AlleEntfernen"
            Me.CommandButton_AlleEntfernen.Size = New System.Drawing.Size(54, 40)
            Me.CommandButton_AlleEntfernen.TabIndex = 31
            Me.CommandButton_AlleEntfernen.Text = "<<"
            Me.CommandButton_AlleEntfernen.UseVisualStyleBackColor = True
            '
            'Label_ExportierteFelder
            '
            Me.Label_ExportierteFelder.AutoSize = True
            Me.Label_ExportierteFelder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_ExportierteFelder.Location = New System.Drawing.Point(452, 36)
            Me.Label_ExportierteFelder.Name = "Label_ExportierteFelder"
            Me.Label_ExportierteFelder.Size = New System.Drawing.Size(166, 16)
            Me.Label_ExportierteFelder.TabIndex = 19
            Me.Label_ExportierteFelder.Text = "Zu exportierende Felder:"
            '
            'ComboBox_Typ
            '
            Me.ComboBox_Typ.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ComboBox_Typ.FormattingEnabled = True
            Me.ComboBox_Typ.Items.AddRange(New Object() {"CSV", "TAB", "XLIFF", "TMX", "RTF", "Datenbank Excel"})
            Me.ComboBox_Typ.Location = New System.Drawing.Point(63, 315)
            Me.ComboBox_Typ.Name = "ComboBox_Typ"
            Me.ComboBox_Typ.Size = New System.Drawing.Size(270, 24)
            Me.ComboBox_Typ.TabIndex = 65
            Me.ComboBox_Typ.Text = "CSV"
            '
            'Label_Typ
            '
            Me.Label_Typ.AutoSize = True
            Me.Label_Typ.BackColor = System.Drawing.Color.Transparent
            Me.Label_Typ.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_Typ.Location = New System.Drawing.Point(18, 320)
            Me.Label_Typ.Name = "Label_Typ"
            Me.Label_Typ.Size = New System.Drawing.Size(39, 16)
            Me.Label_Typ.TabIndex = 66
            Me.Label_Typ.Text = "Typ:"
            '
            'CommandButton_OK
            '
            Me.CommandButton_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CommandButton_OK.Location = New System.Drawing.Point(703, 472)
            Me.CommandButton_OK.Name = "CommandButton_OK"
            Me.CommandButton_OK.Size = New System.Drawing.Size(129, 45)
            Me.CommandButton_OK.TabIndex = 43
            Me.CommandButton_OK.Text = "OK"
            Me.CommandButton_OK.UseVisualStyleBackColor = True
            '
            'CommandButton_Cancel
            '
            Me.CommandButton_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CommandButton_Cancel.Location = New System.Drawing.Point(569, 472)
            Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
            Me.CommandButton_Cancel.Size = New System.Drawing.Size(129, 45)
            Me.CommandButton_Cancel.TabIndex = 44
            Me.CommandButton_Cancel.Text = "Abbrechen"
            Me.CommandButton_Cancel.UseVisualStyleBackColor = True
            '
            'Frame_Optionen
            '
            Me.Frame_Optionen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Frame_Optionen.Location = New System.Drawing.Point(36, 245)
            Me.Frame_Optionen.Name = "Frame_Optionen"
            Me.Frame_Optionen.Size = New System.Drawing.Size(260, 107)
            Me.Frame_Optionen.TabIndex = 64
            Me.Frame_Optionen.TabStop = False
            Me.Frame_Optionen.Text = "Optionen"
            '
            'CheckBox_Languages
            '
            Me.CheckBox_Languages.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CheckBox_Languages.Location = New System.Drawing.Point(29, 11)
            Me.CheckBox_Languages.Name = "CheckBox_Languages"
            Me.CheckBox_Languages.Size = New System.Drawing.Size(385, 24)
            Me.CheckBox_Languages.TabIndex = 61
            Me.CheckBox_Languages.Text = "Nur Datensätze mit folgenden Sprachen exportieren:"
            Me.CheckBox_Languages.UseVisualStyleBackColor = True
            '
            'ComboBox_SourceLang
            '
            Me.ComboBox_SourceLang.Enabled = False
            Me.ComboBox_SourceLang.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ComboBox_SourceLang.ForeColor = System.Drawing.SystemColors.HotTrack
            Me.ComboBox_SourceLang.FormattingEnabled = True
            Me.ComboBox_SourceLang.Location = New System.Drawing.Point(29, 36)
            Me.ComboBox_SourceLang.Name = "ComboBox_SourceLang"
            Me.ComboBox_SourceLang.Size = New System.Drawing.Size(189, 24)
            Me.ComboBox_SourceLang.TabIndex = 37
            '
            'Label_Arrow
            '
            Me.Label_Arrow.AutoSize = True
            Me.Label_Arrow.BackColor = System.Drawing.Color.Transparent
            Me.Label_Arrow.Enabled = False
            Me.Label_Arrow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_Arrow.ForeColor = System.Drawing.SystemColors.HotTrack
            Me.Label_Arrow.Location = New System.Drawing.Point(226, 43)
            Me.Label_Arrow.Name = "Label_Arrow"
            Me.Label_Arrow.Size = New System.Drawing.Size(33, 16)
            Me.Label_Arrow.TabIndex = 38
            Me.Label_Arrow.Text = "==>"
            '
            'ComboBox_TargetLang
            '
            Me.ComboBox_TargetLang.Enabled = False
            Me.ComboBox_TargetLang.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ComboBox_TargetLang.ForeColor = System.Drawing.SystemColors.HotTrack
            Me.ComboBox_TargetLang.FormattingEnabled = True
            Me.ComboBox_TargetLang.Location = New System.Drawing.Point(265, 36)
            Me.ComboBox_TargetLang.Name = "ComboBox_TargetLang"
            Me.ComboBox_TargetLang.Size = New System.Drawing.Size(189, 24)
            Me.ComboBox_TargetLang.TabIndex = 39
            '
            'ComboBox_VordefinierteFormate
            '
            Me.ComboBox_VordefinierteFormate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ComboBox_VordefinierteFormate.FormattingEnabled = True
            Me.ComboBox_VordefinierteFormate.Items.AddRange(New Object() {"CSV (Comma Separated Values)", "TAB (Tabulator Separated Values)", "XLIFF (XML Localization Interchange File Format)", "TMX (Translation Memory Exchange)"})
            Me.ComboBox_VordefinierteFormate.Location = New System.Drawing.Point(36, 78)
            Me.ComboBox_VordefinierteFormate.Name = "ComboBox_VordefinierteFormate"
            Me.ComboBox_VordefinierteFormate.Size = New System.Drawing.Size(260, 24)
            Me.ComboBox_VordefinierteFormate.TabIndex = 59
            '
            'Label_VordefinierteFormate
            '
            Me.Label_VordefinierteFormate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_VordefinierteFormate.Location = New System.Drawing.Point(15, 108)
            Me.Label_VordefinierteFormate.Name = "Label_VordefinierteFormate"
            Me.Label_VordefinierteFormate.Size = New System.Drawing.Size(286, 26)
            Me.Label_VordefinierteFormate.TabIndex = 60
            Me.Label_VordefinierteFormate.Text = "Vordefinierte Formate:"
            Me.Label_VordefinierteFormate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'CheckBox_InvertOpposite
            '
            Me.CheckBox_InvertOpposite.Enabled = False
            Me.CheckBox_InvertOpposite.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CheckBox_InvertOpposite.ForeColor = System.Drawing.Color.Black
            Me.CheckBox_InvertOpposite.Location = New System.Drawing.Point(184, 156)
            Me.CheckBox_InvertOpposite.Name = "CheckBox_InvertOpposite"
            Me.CheckBox_InvertOpposite.Size = New System.Drawing.Size(360, 24)
            Me.CheckBox_InvertOpposite.TabIndex = 93
            Me.CheckBox_InvertOpposite.Text = "auch Gegensprache invertieren"
            Me.CheckBox_InvertOpposite.UseVisualStyleBackColor = True
            '
            'Label_ContentDelimiter
            '
            Me.Label_ContentDelimiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_ContentDelimiter.Location = New System.Drawing.Point(48, 123)
            Me.Label_ContentDelimiter.Name = "Label_ContentDelimiter"
            Me.Label_ContentDelimiter.Size = New System.Drawing.Size(193, 23)
            Me.Label_ContentDelimiter.TabIndex = 45
            Me.Label_ContentDelimiter.Text = "Textqualifizierer (z.B. ""):"
            Me.Label_ContentDelimiter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'Label_FieldSeparator
            '
            Me.Label_FieldSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_FieldSeparator.Location = New System.Drawing.Point(4, 90)
            Me.Label_FieldSeparator.Name = "Label_FieldSeparator"
            Me.Label_FieldSeparator.Size = New System.Drawing.Size(237, 23)
            Me.Label_FieldSeparator.TabIndex = 46
            Me.Label_FieldSeparator.Text = "Feldtrennzeichen (z.B. , ; TAB):"
            Me.Label_FieldSeparator.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'TextBox_FieldSeparator
            '
            Me.TextBox_FieldSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox_FieldSeparator.Location = New System.Drawing.Point(248, 90)
            Me.TextBox_FieldSeparator.Name = "TextBox_FieldSeparator"
            Me.TextBox_FieldSeparator.Size = New System.Drawing.Size(73, 23)
            Me.TextBox_FieldSeparator.TabIndex = 49
            Me.TextBox_FieldSeparator.Text = "{TAB}"
            '
            'TextBox_ContentDelimiter
            '
            Me.TextBox_ContentDelimiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox_ContentDelimiter.Location = New System.Drawing.Point(248, 123)
            Me.TextBox_ContentDelimiter.Name = "TextBox_ContentDelimiter"
            Me.TextBox_ContentDelimiter.Size = New System.Drawing.Size(73, 23)
            Me.TextBox_ContentDelimiter.TabIndex = 92
            Me.TextBox_ContentDelimiter.Text = """"
            '
            'CheckBox_FirstLineWithFieldNames
            '
            Me.CheckBox_FirstLineWithFieldNames.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CheckBox_FirstLineWithFieldNames.Location = New System.Drawing.Point(36, 225)
            Me.CheckBox_FirstLineWithFieldNames.Name = "CheckBox_FirstLineWithFieldNames"
            Me.CheckBox_FirstLineWithFieldNames.Size = New System.Drawing.Size(285, 24)
            Me.CheckBox_FirstLineWithFieldNames.TabIndex = 50
            Me.CheckBox_FirstLineWithFieldNames.Text = "Erste Datenzeile mit Feldnamen kennzeichnen"
            '
            'TextBox_ConditionForTakingOverDataset
            '
            Me.TextBox_ConditionForTakingOverDataset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox_ConditionForTakingOverDataset.Location = New System.Drawing.Point(36, 428)
            Me.TextBox_ConditionForTakingOverDataset.Name = "TextBox_ConditionForTakingOverDataset"
            Me.TextBox_ConditionForTakingOverDataset.Size = New System.Drawing.Size(596, 22)
            Me.TextBox_ConditionForTakingOverDataset.TabIndex = 56
            '
            'CheckBox_DatensatzBeiBedingung
            '
            Me.CheckBox_DatensatzBeiBedingung.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CheckBox_DatensatzBeiBedingung.Location = New System.Drawing.Point(36, 402)
            Me.CheckBox_DatensatzBeiBedingung.Name = "CheckBox_DatensatzBeiBedingung"
            Me.CheckBox_DatensatzBeiBedingung.Size = New System.Drawing.Size(606, 24)
            Me.CheckBox_DatensatzBeiBedingung.TabIndex = 91
            Me.CheckBox_DatensatzBeiBedingung.Text = "Datensatz übernehmen bei Bedingung (Skriptausdruck):"
            Me.CheckBox_DatensatzBeiBedingung.UseVisualStyleBackColor = True
            '
            'CommandButton_OptionenSichern
            '
            Me.CommandButton_OptionenSichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CommandButton_OptionenSichern.Location = New System.Drawing.Point(299, 472)
            Me.CommandButton_OptionenSichern.Name = "CommandButton_OptionenSichern"
            Me.CommandButton_OptionenSichern.Size = New System.Drawing.Size(129, 45)
            Me.CommandButton_OptionenSichern.TabIndex = 92
            Me.CommandButton_OptionenSichern.Text = "Optionen sichern"
            Me.CommandButton_OptionenSichern.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.CommandButton_OptionenSichern.UseVisualStyleBackColor = True
            '
            'CommandButton_OptionenLaden
            '
            Me.CommandButton_OptionenLaden.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CommandButton_OptionenLaden.Location = New System.Drawing.Point(434, 472)
            Me.CommandButton_OptionenLaden.Name = "CommandButton_OptionenLaden"
            Me.CommandButton_OptionenLaden.Size = New System.Drawing.Size(129, 45)
            Me.CommandButton_OptionenLaden.TabIndex = 93
            Me.CommandButton_OptionenLaden.Text = "Optionen laden"
            Me.CommandButton_OptionenLaden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.CommandButton_OptionenLaden.UseVisualStyleBackColor = True
            '
            'CheckBox_AddAutoIncrementID
            '
            Me.CheckBox_AddAutoIncrementID.Enabled = False
            Me.CheckBox_AddAutoIncrementID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CheckBox_AddAutoIncrementID.ForeColor = System.Drawing.Color.Black
            Me.CheckBox_AddAutoIncrementID.Location = New System.Drawing.Point(739, 375)
            Me.CheckBox_AddAutoIncrementID.Name = "CheckBox_AddAutoIncrementID"
            Me.CheckBox_AddAutoIncrementID.Size = New System.Drawing.Size(90, 24)
            Me.CheckBox_AddAutoIncrementID.TabIndex = 95
            Me.CheckBox_AddAutoIncrementID.Text = "ID hinzufügen"
            Me.CheckBox_AddAutoIncrementID.UseVisualStyleBackColor = True
            '
            'CheckBox_IDAsPrimaryKey
            '
            Me.CheckBox_IDAsPrimaryKey.Enabled = False
            Me.CheckBox_IDAsPrimaryKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CheckBox_IDAsPrimaryKey.ForeColor = System.Drawing.Color.Black
            Me.CheckBox_IDAsPrimaryKey.Location = New System.Drawing.Point(655, 375)
            Me.CheckBox_IDAsPrimaryKey.Name = "CheckBox_IDAsPrimaryKey"
            Me.CheckBox_IDAsPrimaryKey.Size = New System.Drawing.Size(78, 24)
            Me.CheckBox_IDAsPrimaryKey.TabIndex = 96
            Me.CheckBox_IDAsPrimaryKey.Text = "als PK"
            Me.CheckBox_IDAsPrimaryKey.UseVisualStyleBackColor = True
            '
            'TextBox_DateinameKurz
            '
            Me.TextBox_DateinameKurz.Enabled = False
            Me.TextBox_DateinameKurz.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox_DateinameKurz.Location = New System.Drawing.Point(520, 372)
            Me.TextBox_DateinameKurz.Name = "TextBox_DateinameKurz"
            Me.TextBox_DateinameKurz.ReadOnly = True
            Me.TextBox_DateinameKurz.Size = New System.Drawing.Size(125, 22)
            Me.TextBox_DateinameKurz.TabIndex = 94
            '
            'Label_AktiveDatenbank
            '
            Me.Label_AktiveDatenbank.Enabled = False
            Me.Label_AktiveDatenbank.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_AktiveDatenbank.ForeColor = System.Drawing.Color.Black
            Me.Label_AktiveDatenbank.Location = New System.Drawing.Point(66, 372)
            Me.Label_AktiveDatenbank.Name = "Label_AktiveDatenbank"
            Me.Label_AktiveDatenbank.Size = New System.Drawing.Size(450, 24)
            Me.Label_AktiveDatenbank.TabIndex = 97
            Me.Label_AktiveDatenbank.Text = "Exportdatei:"
            '
            'CommandButton_SelectDatabase
            '
            Me.CommandButton_SelectDatabase.Enabled = False
            Me.CommandButton_SelectDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CommandButton_SelectDatabase.Location = New System.Drawing.Point(29, 372)
            Me.CommandButton_SelectDatabase.Name = "CommandButton_SelectDatabase"
            Me.CommandButton_SelectDatabase.Size = New System.Drawing.Size(37, 24)
            Me.CommandButton_SelectDatabase.TabIndex = 98
            Me.CommandButton_SelectDatabase.Text = ">>"
            Me.CommandButton_SelectDatabase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.CommandButton_SelectDatabase.UseVisualStyleBackColor = True
            '
            'TextBox_Dateiname
            '
            Me.TextBox_Dateiname.Enabled = False
            Me.TextBox_Dateiname.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox_Dateiname.Location = New System.Drawing.Point(29, 399)
            Me.TextBox_Dateiname.Name = "TextBox_Dateiname"
            Me.TextBox_Dateiname.ReadOnly = True
            Me.TextBox_Dateiname.Size = New System.Drawing.Size(787, 22)
            Me.TextBox_Dateiname.TabIndex = 99
            '
            'CheckBox_IncludeRTF
            '
            Me.CheckBox_IncludeRTF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CheckBox_IncludeRTF.Location = New System.Drawing.Point(36, 198)
            Me.CheckBox_IncludeRTF.Name = "CheckBox_IncludeRTF"
            Me.CheckBox_IncludeRTF.Size = New System.Drawing.Size(285, 24)
            Me.CheckBox_IncludeRTF.TabIndex = 100
            Me.CheckBox_IncludeRTF.Text = "Formatierung als RTF übernehmen"
            '
            'Label_IncludeRTF
            '
            Me.Label_IncludeRTF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_IncludeRTF.Location = New System.Drawing.Point(4, 348)
            Me.Label_IncludeRTF.Name = "Label_IncludeRTF"
            Me.Label_IncludeRTF.Size = New System.Drawing.Size(274, 23)
            Me.Label_IncludeRTF.TabIndex = 101
            Me.Label_IncludeRTF.Text = "Textqualifizierer-Treffer ersetzen durch:"
            Me.Label_IncludeRTF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'TextBox_ContentDelimiterRepl
            '
            Me.TextBox_ContentDelimiterRepl.Enabled = False
            Me.TextBox_ContentDelimiterRepl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox_ContentDelimiterRepl.Location = New System.Drawing.Point(278, 348)
            Me.TextBox_ContentDelimiterRepl.Name = "TextBox_ContentDelimiterRepl"
            Me.TextBox_ContentDelimiterRepl.Size = New System.Drawing.Size(43, 23)
            Me.TextBox_ContentDelimiterRepl.TabIndex = 102
            Me.TextBox_ContentDelimiterRepl.Text = "'"""
            '
            'TextBox_FieldSeparatorRepl
            '
            Me.TextBox_FieldSeparatorRepl.Enabled = False
            Me.TextBox_FieldSeparatorRepl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox_FieldSeparatorRepl.Location = New System.Drawing.Point(126, 461)
            Me.TextBox_FieldSeparatorRepl.Name = "TextBox_FieldSeparatorRepl"
            Me.TextBox_FieldSeparatorRepl.Size = New System.Drawing.Size(28, 23)
            Me.TextBox_FieldSeparatorRepl.TabIndex = 104
            '
            'Label_ContentDelimiterRepl
            '
            Me.Label_ContentDelimiterRepl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_ContentDelimiterRepl.Location = New System.Drawing.Point(320, 348)
            Me.Label_ContentDelimiterRepl.Name = "Label_ContentDelimiterRepl"
            Me.Label_ContentDelimiterRepl.Size = New System.Drawing.Size(145, 23)
            Me.Label_ContentDelimiterRepl.TabIndex = 103
            Me.Label_ContentDelimiterRepl.Text = "' bzw. .'-Code umwandeln"
            Me.Label_ContentDelimiterRepl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label_FieldSeparatorRepl
            '
            Me.Label_FieldSeparatorRepl.Enabled = False
            Me.Label_FieldSeparatorRepl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_FieldSeparatorRepl.Location = New System.Drawing.Point(12, 458)
            Me.Label_FieldSeparatorRepl.Name = "Label_FieldSeparatorRepl"
            Me.Label_FieldSeparatorRepl.Size = New System.Drawing.Size(109, 23)
            Me.Label_FieldSeparatorRepl.TabIndex = 105
            Me.Label_FieldSeparatorRepl.Text = "Replace ; by:"
            Me.Label_FieldSeparatorRepl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'CheckBox_Unicode
            '
            Me.CheckBox_Unicode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CheckBox_Unicode.Location = New System.Drawing.Point(36, 171)
            Me.CheckBox_Unicode.Name = "CheckBox_Unicode"
            Me.CheckBox_Unicode.Size = New System.Drawing.Size(285, 24)
            Me.CheckBox_Unicode.TabIndex = 107
            Me.CheckBox_Unicode.Text = "Unicode-Zeichen sichern"
            '
            'CommandButton_Help
            '
            Me.CommandButton_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CommandButton_Help.Location = New System.Drawing.Point(164, 472)
            Me.CommandButton_Help.Name = "CommandButton_Help"
            Me.CommandButton_Help.Size = New System.Drawing.Size(129, 45)
            Me.CommandButton_Help.TabIndex = 108
            Me.CommandButton_Help.Text = "Hilfe"
            Me.CommandButton_Help.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.CommandButton_Help.UseVisualStyleBackColor = True
            '
            'ComboBox_TMXVersion
            '
            Me.ComboBox_TMXVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ComboBox_TMXVersion.FormattingEnabled = True
            Me.ComboBox_TMXVersion.Location = New System.Drawing.Point(248, 312)
            Me.ComboBox_TMXVersion.Name = "ComboBox_TMXVersion"
            Me.ComboBox_TMXVersion.Size = New System.Drawing.Size(73, 24)
            Me.ComboBox_TMXVersion.TabIndex = 109
            Me.ComboBox_TMXVersion.Text = "1.4b"
            '
            'Label_TMXVersion
            '
            Me.Label_TMXVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label_TMXVersion.Location = New System.Drawing.Point(58, 315)
            Me.Label_TMXVersion.Name = "Label_TMXVersion"
            Me.Label_TMXVersion.Size = New System.Drawing.Size(185, 23)
            Me.Label_TMXVersion.TabIndex = 108
            Me.Label_TMXVersion.Text = "TMX Version:"
            Me.Label_TMXVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'ExportOptionsForm
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
            Me.ClientSize = New System.Drawing.Size(876, 583)
            Me.Controls.Add(Me.MultiPage1)
            Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "ExportOptionsForm"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Datenexport-Optionen"
            Me.MultiPage1.ResumeLayout(False)
            Me.Page_Page2.ResumeLayout(False)
            Me.Page_Page2.PerformLayout()
            Me.Page_Page1.ResumeLayout(False)
            Me.Page_Page1.PerformLayout()
            Me.Frame_Optionen.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents MultiPage1 As System.Windows.Forms.TabControl
        Friend WithEvents Page_Page2 As System.Windows.Forms.TabPage
        Friend WithEvents Page_Page1 As System.Windows.Forms.TabPage
        Public WithEvents Label_AvailableFields As System.Windows.Forms.Label
        Public WithEvents ListView_Liste As System.Windows.Forms.ListView
        Public WithEvents ListView_ListeExport As System.Windows.Forms.ListView
        Public WithEvents CommandButton_Add As System.Windows.Forms.Button
        Public WithEvents CommandButton_AddAll As System.Windows.Forms.Button
        Public WithEvents CommandButton_Entfernen As System.Windows.Forms.Button
        Public WithEvents CommandButton_AlleEntfernen As System.Windows.Forms.Button
        Public WithEvents Label_ExportierteFelder As System.Windows.Forms.Label
        Public WithEvents ComboBox_Typ As System.Windows.Forms.ComboBox
        Public WithEvents Label_Typ As System.Windows.Forms.Label
        Public WithEvents CommandButton_OK As System.Windows.Forms.Button
        Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
        Public WithEvents Frame_Optionen As System.Windows.Forms.GroupBox
        Public WithEvents Label_VordefinierteFormate As System.Windows.Forms.Label
        Public WithEvents Label_ContentDelimiter As System.Windows.Forms.Label
        Public WithEvents Label_FieldSeparator As System.Windows.Forms.Label
        Public WithEvents TextBox_FieldSeparator As System.Windows.Forms.TextBox
        Public WithEvents TextBox_ContentDelimiter As System.Windows.Forms.TextBox
        Public WithEvents CheckBox_FirstLineWithFieldNames As System.Windows.Forms.CheckBox
        Public WithEvents ComboBox_VordefinierteFormate As System.Windows.Forms.ComboBox
        Public WithEvents TextBox_ConditionForTakingOverDataset As System.Windows.Forms.TextBox
        Public WithEvents CheckBox_DatensatzBeiBedingung As System.Windows.Forms.CheckBox
        Public WithEvents CommandButton_OptionenSichern As System.Windows.Forms.Button
        Public WithEvents CommandButton_OptionenLaden As System.Windows.Forms.Button
        Public WithEvents CheckBox_AddAutoIncrementID As System.Windows.Forms.CheckBox
        Public WithEvents CheckBox_IDAsPrimaryKey As System.Windows.Forms.CheckBox
        Public WithEvents TextBox_DateinameKurz As System.Windows.Forms.TextBox
        Public WithEvents Label_AktiveDatenbank As System.Windows.Forms.Label
        Public WithEvents CommandButton_SelectDatabase As System.Windows.Forms.Button
        Public WithEvents TextBox_Dateiname As System.Windows.Forms.TextBox
        Public WithEvents CheckBox_IncludeRTF As System.Windows.Forms.CheckBox
        Public WithEvents Label_IncludeRTF As System.Windows.Forms.Label
        Public WithEvents TextBox_ContentDelimiterRepl As System.Windows.Forms.TextBox
        Public WithEvents TextBox_FieldSeparatorRepl As System.Windows.Forms.TextBox
        Public WithEvents Label_ContentDelimiterRepl As System.Windows.Forms.Label
        Public WithEvents Label_FieldSeparatorRepl As System.Windows.Forms.Label
        Public WithEvents CheckBox_Unicode As System.Windows.Forms.CheckBox
        Public WithEvents CommandButton_Help As System.Windows.Forms.Button
        Public WithEvents Label_TMXVersion As System.Windows.Forms.Label
        Public WithEvents ComboBox_TMXVersion As System.Windows.Forms.ComboBox
        Public WithEvents CheckBox_InvertOpposite As System.Windows.Forms.CheckBox
        Public WithEvents ComboBox_TargetLang As System.Windows.Forms.ComboBox
        Public WithEvents Label_Arrow As System.Windows.Forms.Label
        Public WithEvents CheckBox_Languages As System.Windows.Forms.CheckBox
        Public WithEvents ComboBox_SourceLang As System.Windows.Forms.ComboBox
        Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
        Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
        Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
        Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
        Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
        Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
        Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    End Class
End Namespace
