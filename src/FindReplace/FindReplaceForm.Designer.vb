Namespace FindReplace
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FindReplaceForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FindReplaceForm))
        Me.components = New System.ComponentModel.Container()
        Me.Frame_Filter = New System.Windows.Forms.GroupBox()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.Frame_DetailsReplace = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Action = New System.Windows.Forms.ComboBox()
        Me.Frame_Restrictions = New System.Windows.Forms.GroupBox()
        Me.OptionButton_NoFilter = New System.Windows.Forms.RadioButton()
        Me.OptionButton_ApplyFilter = New System.Windows.Forms.RadioButton()
        Me.TextBox_SearchText1 = New System.Windows.Forms.TextBox()
        Me.TextBox_ReplaceText1 = New System.Windows.Forms.TextBox()
        Me.Label_Field1 = New System.Windows.Forms.Label()
        Me.Label_By1 = New System.Windows.Forms.Label()
        Me.Label_Field3 = New System.Windows.Forms.Label()
        Me.TextBox_SearchText2 = New System.Windows.Forms.TextBox()
        Me.TextBox_ReplaceText2 = New System.Windows.Forms.TextBox()
        Me.Frame_DetailsSetData = New System.Windows.Forms.GroupBox()
        Me.Label_Value2 = New System.Windows.Forms.Label()
        Me.TextBox_Value23 = New System.Windows.Forms.TextBox()
        Me.TextBox_Value22 = New System.Windows.Forms.TextBox()
        Me.TextBox_ValueExtra21 = New System.Windows.Forms.TextBox()
        Me.TextBox_Value21 = New System.Windows.Forms.TextBox()
        Me.TextBox_ValueExtra22 = New System.Windows.Forms.TextBox()
        Me.TextBox_ValueExtra23 = New System.Windows.Forms.TextBox()
        Me.ComboBox_Value21 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Value22 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Value23 = New System.Windows.Forms.ComboBox()
        Me.CommandButton_DateTime21 = New System.Windows.Forms.Button()
        Me.CommandButton_DateTime22 = New System.Windows.Forms.Button()
        Me.CommandButton_DateTime23 = New System.Windows.Forms.Button()
        Me.ComboBox_Field22 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Field23 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Field21 = New System.Windows.Forms.ComboBox()
        Me.Label_Field2 = New System.Windows.Forms.Label()
        Me.CheckBox_CaseSensitive1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_CaseSensitive2 = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Field24 = New System.Windows.Forms.ComboBox()
        Me.TextBox_Value24 = New System.Windows.Forms.TextBox()
        Me.TextBox_ValueExtra24 = New System.Windows.Forms.TextBox()
        Me.ComboBox_Value24 = New System.Windows.Forms.ComboBox()
        Me.CommandButton_DateTime24 = New System.Windows.Forms.Button()
        Me.ComboBox_Field25 = New System.Windows.Forms.ComboBox()
        Me.TextBox_Value25 = New System.Windows.Forms.TextBox()
        Me.TextBox_ValueExtra25 = New System.Windows.Forms.TextBox()
        Me.ComboBox_Value25 = New System.Windows.Forms.ComboBox()
        Me.CommandButton_DateTime25 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox_Field31 = New System.Windows.Forms.ComboBox()
        Me.Label_Replace1 = New System.Windows.Forms.Label()
        Me.ComboBox_Field32 = New System.Windows.Forms.ComboBox()
        Me.Label_By2 = New System.Windows.Forms.Label()
        Me.Label_Replace2 = New System.Windows.Forms.Label()
        Me.ComboBox_Operator1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Function1 = New System.Windows.Forms.ComboBox()
        Me.TextBox_Value1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Value2 = New System.Windows.Forms.TextBox()
        Me.ComboBox_Function2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Field2 = New System.Windows.Forms.ComboBox()
        Me.TextBox_Value3 = New System.Windows.Forms.TextBox()
        Me.ComboBox_Function3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Field3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Operator2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Field1 = New System.Windows.Forms.ComboBox()
        Me.TextBox_Value4 = New System.Windows.Forms.TextBox()
        Me.ComboBox_Function4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Field4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Operator3 = New System.Windows.Forms.ComboBox()
        Me.TextBox_Value5 = New System.Windows.Forms.TextBox()
        Me.ComboBox_Function5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Field5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Operator4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Value1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Value2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Value3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Value4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Value5 = New System.Windows.Forms.ComboBox()
        Me.Label_Field = New System.Windows.Forms.Label()
        Me.Label_Function = New System.Windows.Forms.Label()
        Me.Label_Value = New System.Windows.Forms.Label()
        Me.CommandButton_Clear = New System.Windows.Forms.Button()
        Me.TextBox_ValueExtra5 = New System.Windows.Forms.TextBox()
        Me.TextBox_ValueExtra4 = New System.Windows.Forms.TextBox()
        Me.TextBox_ValueExtra3 = New System.Windows.Forms.TextBox()
        Me.TextBox_ValueExtra2 = New System.Windows.Forms.TextBox()
        Me.TextBox_ValueExtra1 = New System.Windows.Forms.TextBox()
        Me.CommandButton_DateTime1 = New System.Windows.Forms.Button()
        Me.CommandButton_DateTime2 = New System.Windows.Forms.Button()
        Me.CommandButton_DateTime3 = New System.Windows.Forms.Button()
        Me.CommandButton_DateTime4 = New System.Windows.Forms.Button()
        Me.CommandButton_DateTime5 = New System.Windows.Forms.Button()
        Me.Frame_Filter.SuspendLayout()
        Me.Frame_DetailsReplace.SuspendLayout()
        Me.Frame_Restrictions.SuspendLayout()
        Me.Frame_DetailsSetData.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame_Filter
        '
        Me.Frame_Filter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Frame_Filter.Controls.Add(Me.CommandButton_Help)
        Me.Frame_Filter.Controls.Add(Me.CommandButton_OK)
        Me.Frame_Filter.Controls.Add(Me.CommandButton_Cancel)
        Me.Frame_Filter.Controls.Add(Me.Frame_DetailsReplace)
        Me.Frame_Filter.Controls.Add(Me.Frame_Restrictions)
        Me.Frame_Filter.Controls.Add(Me.Frame_DetailsSetData)
        Me.Frame_Filter.Location = New System.Drawing.Point(7, 6)
        Me.Frame_Filter.Name = "Frame_Filter"
        Me.Frame_Filter.Size = New System.Drawing.Size(1375, 287)
        Me.Frame_Filter.TabIndex = 59
        Me.Frame_Filter.TabStop = False
        Me.Frame_Filter.Text = "Filtereinstellungen und Aktion"
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CommandButton_Help.Location = New System.Drawing.Point(518, 411)
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(62, 38)
        Me.CommandButton_Help.TabIndex = 14
        Me.CommandButton_Help.Text = "Hilfe"
        Me.CommandButton_Help.UseVisualStyleBackColor = True
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CommandButton_OK.Location = New System.Drawing.Point(401, 411)
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(44, 38)
        Me.CommandButton_OK.TabIndex = 13
        Me.CommandButton_OK.Text = "OK"
        Me.CommandButton_OK.UseVisualStyleBackColor = True
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CommandButton_Cancel.Location = New System.Drawing.Point(450, 411)
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(62, 38)
        Me.CommandButton_Cancel.TabIndex = 12
        Me.CommandButton_Cancel.Text = "Abbruch"
        Me.CommandButton_Cancel.UseVisualStyleBackColor = True
        '
        'Frame_DetailsReplace
        '
        Me.Frame_DetailsReplace.Controls.Add(Me.ComboBox_Action)
        Me.Frame_DetailsReplace.Location = New System.Drawing.Point(175, 19)
        Me.Frame_DetailsReplace.Name = "Frame_DetailsReplace"
        Me.Frame_DetailsReplace.Size = New System.Drawing.Size(1190, 79)
        Me.Frame_DetailsReplace.TabIndex = 11
        Me.Frame_DetailsReplace.TabStop = False
        Me.Frame_DetailsReplace.Text = "Durchführen:"
        '
        'ComboBox_Action
        '
        Me.ComboBox_Action.DropDownHeight = 200
        Me.ComboBox_Action.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Action.DropDownWidth = 1160
        Me.ComboBox_Action.IntegralHeight = False
        Me.ComboBox_Action.Items.AddRange(New Object() {"0 Wert durch Wert ersetzen", "1 Kopierte Daten zeilenweise einfügen", "2 Kopierte Daten spaltenweise einfügen", "3 Zellen des Funds ersetzen", "4 Ersetzen Primärquellangaben", "5 Ersetzen Standort", "6 Ersetzen Einzelbestand", "7 Ersetzen Untergeordnete Hierarchiestufe"})
        Me.ComboBox_Action.Location = New System.Drawing.Point(8, 15)
        Me.ComboBox_Action.Name = "ComboBox_Action"
        Me.ComboBox_Action.Size = New System.Drawing.Size(1176, 21)
        Me.ComboBox_Action.TabIndex = 1
        '
        'Frame_Restrictions
        '
        Me.Frame_Restrictions.Controls.Add(Me.OptionButton_NoFilter)
        Me.Frame_Restrictions.Controls.Add(Me.OptionButton_ApplyFilter)
        Me.Frame_Restrictions.Controls.Add(Me.TextBox_SearchText1)
        Me.Frame_Restrictions.Controls.Add(Me.TextBox_ReplaceText1)
        Me.Frame_Restrictions.Controls.Add(Me.Label_Field1)
        Me.Frame_Restrictions.Controls.Add(Me.Label_By1)
        Me.Frame_Restrictions.Controls.Add(Me.Label_Field3)
        Me.Frame_Restrictions.Controls.Add(Me.TextBox_SearchText2)
        Me.Frame_Restrictions.Controls.Add(Me.TextBox_ReplaceText2)
        Me.Frame_Restrictions.Location = New System.Drawing.Point(6, 19)
        Me.Frame_Restrictions.Name = "Frame_Restrictions"
        Me.Frame_Restrictions.Size = New System.Drawing.Size(163, 262)
        Me.Frame_Restrictions.TabIndex = 10
        Me.Frame_Restrictions.TabStop = False
        Me.Frame_Restrictions.Text = "Filter:"
        '
        'OptionButton_NoFilter
        '
        Me.OptionButton_NoFilter.Location = New System.Drawing.Point(78, 237)
        Me.OptionButton_NoFilter.Name = "OptionButton_NoFilter"
        Me.OptionButton_NoFilter.Size = New System.Drawing.Size(79, 16)
        Me.OptionButton_NoFilter.TabIndex = 45
        Me.OptionButton_NoFilter.Text = "kein Filter"
        '
        'OptionButton_ApplyFilter
        '
        Me.OptionButton_ApplyFilter.Checked = True
        Me.OptionButton_ApplyFilter.Location = New System.Drawing.Point(8, 237)
        Me.OptionButton_ApplyFilter.Name = "OptionButton_ApplyFilter"
        Me.OptionButton_ApplyFilter.Size = New System.Drawing.Size(70, 16)
        Me.OptionButton_ApplyFilter.TabIndex = 29
        Me.OptionButton_ApplyFilter.TabStop = True
        Me.OptionButton_ApplyFilter.Text = "Filter anwenden"
        '
        'TextBox_SearchText1
        '
        Me.TextBox_SearchText1.Location = New System.Drawing.Point(19, 33)
        Me.TextBox_SearchText1.Name = "TextBox_SearchText1"
        Me.TextBox_SearchText1.Size = New System.Drawing.Size(128, 20)
        Me.TextBox_SearchText1.TabIndex = 34
        '
        'TextBox_ReplaceText1
        '
        Me.TextBox_ReplaceText1.Location = New System.Drawing.Point(19, 82)
        Me.TextBox_ReplaceText1.Name = "TextBox_ReplaceText1"
        Me.TextBox_ReplaceText1.Size = New System.Drawing.Size(128, 20)
        Me.TextBox_ReplaceText1.TabIndex = 35
        '
        'Label_Field1
        '
        Me.Label_Field1.AutoEllipsis = True
        Me.Label_Field1.AutoSize = True
        Me.Label_Field1.Location = New System.Drawing.Point(8, 17)
        Me.Label_Field1.Name = "Label_Field1"
        Me.Label_Field1.Size = New System.Drawing.Size(74, 13)
        Me.Label_Field1.TabIndex = 38
        Me.Label_Field1.Text = "Sucheingabe 1"
        '
        'Label_By1
        '
        Me.Label_By1.AutoSize = True
        Me.Label_By1.Location = New System.Drawing.Point(10, 65)
        Me.Label_By1.Name = "Label_By1"
        Me.Label_By1.Size = New System.Drawing.Size(57, 13)
        Me.Label_By1.TabIndex = 39
        Me.Label_By1.Text = "ersetzen mit"
        '
        'Label_Field3
        '
        Me.Label_Field3.AutoEllipsis = True
        Me.Label_Field3.AutoSize = True
        Me.Label_Field3.Location = New System.Drawing.Point(8, 113)
        Me.Label_Field3.Name = "Label_Field3"
        Me.Label_Field3.Size = New System.Drawing.Size(91, 13)
        Me.Label_Field3.TabIndex = 40
        Me.Label_Field3.Text = "Eingabe für Filter 1"
        '
        'TextBox_SearchText2
        '
        Me.TextBox_SearchText2.Location = New System.Drawing.Point(19, 131)
        Me.TextBox_SearchText2.Name = "TextBox_SearchText2"
        Me.TextBox_SearchText2.Size = New System.Drawing.Size(128, 20)
        Me.TextBox_SearchText2.TabIndex = 36
        '
        'TextBox_ReplaceText2
        '
        Me.TextBox_ReplaceText2.Location = New System.Drawing.Point(19, 180)
        Me.TextBox_ReplaceText2.Name = "TextBox_ReplaceText2"
        Me.TextBox_ReplaceText2.Size = New System.Drawing.Size(128, 20)
        Me.TextBox_ReplaceText2.TabIndex = 37
        '
        'Frame_DetailsSetData
        '
        Me.Frame_DetailsSetData.Controls.Add(Me.Label_Value2)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_Value23)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_Value22)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_ValueExtra21)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_Value21)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_ValueExtra22)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_ValueExtra23)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Value21)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Value22)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Value23)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_DateTime21)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_DateTime22)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_DateTime23)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field22)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field23)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field21)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label_Field2)
        Me.Frame_DetailsSetData.Controls.Add(Me.CheckBox_CaseSensitive1)
        Me.Frame_DetailsSetData.Controls.Add(Me.CheckBox_CaseSensitive2)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field24)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_Value24)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_ValueExtra24)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Value24)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_DateTime24)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field25)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_Value25)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_ValueExtra25)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Value25)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_DateTime25)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label1)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label2)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label3)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label4)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label5)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field31)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label_Replace1)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field32)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label_By2)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label_Replace2)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Operator1)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Function1)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_Value1)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_Value2)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Function2)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field2)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_Value3)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Function3)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field3)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Operator2)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field1)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_Value4)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Function4)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field4)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Operator3)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_Value5)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Function5)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Field5)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Operator4)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Value1)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Value2)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Value3)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Value4)
        Me.Frame_DetailsSetData.Controls.Add(Me.ComboBox_Value5)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label_Field)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label_Function)
        Me.Frame_DetailsSetData.Controls.Add(Me.Label_Value)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_Clear)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_ValueExtra5)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_ValueExtra4)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_ValueExtra3)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_ValueExtra2)
        Me.Frame_DetailsSetData.Controls.Add(Me.TextBox_ValueExtra1)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_DateTime1)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_DateTime2)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_DateTime3)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_DateTime4)
        Me.Frame_DetailsSetData.Controls.Add(Me.CommandButton_DateTime5)
        Me.Frame_DetailsSetData.Location = New System.Drawing.Point(175, 104)
        Me.Frame_DetailsSetData.Name = "Frame_DetailsSetData"
        Me.Frame_DetailsSetData.Size = New System.Drawing.Size(1190, 177)
        Me.Frame_DetailsSetData.TabIndex = 0
        Me.Frame_DetailsSetData.TabStop = False
        Me.Frame_DetailsSetData.Text = "Setze folgende Werte"
        '
        'Label_Value2
        '
        Me.Label_Value2.AutoEllipsis = True
        Me.Label_Value2.AutoSize = True
        Me.Label_Value2.Location = New System.Drawing.Point(150, 19)
        Me.Label_Value2.Name = "Label_Value2"
        Me.Label_Value2.Size = New System.Drawing.Size(70, 13)
        Me.Label_Value2.TabIndex = 1
        Me.Label_Value2.Text = "zusammensetz."
        '
        'TextBox_Value23
        '
        Me.TextBox_Value23.Location = New System.Drawing.Point(153, 128)
        Me.TextBox_Value23.Name = "TextBox_Value23"
        Me.TextBox_Value23.Size = New System.Drawing.Size(65, 20)
        Me.TextBox_Value23.TabIndex = 44
        '
        'TextBox_Value22
        '
        Me.TextBox_Value22.Location = New System.Drawing.Point(153, 84)
        Me.TextBox_Value22.Name = "TextBox_Value22"
        Me.TextBox_Value22.Size = New System.Drawing.Size(65, 20)
        Me.TextBox_Value22.TabIndex = 43
        '
        'TextBox_ValueExtra21
        '
        Me.TextBox_ValueExtra21.Location = New System.Drawing.Point(222, 41)
        Me.TextBox_ValueExtra21.Name = "TextBox_ValueExtra21"
        Me.TextBox_ValueExtra21.Size = New System.Drawing.Size(244, 20)
        Me.TextBox_ValueExtra21.TabIndex = 7
        '
        'TextBox_Value21
        '
        Me.TextBox_Value21.Location = New System.Drawing.Point(153, 41)
        Me.TextBox_Value21.Name = "TextBox_Value21"
        Me.TextBox_Value21.Size = New System.Drawing.Size(65, 20)
        Me.TextBox_Value21.TabIndex = 42
        '
        'TextBox_ValueExtra22
        '
        Me.TextBox_ValueExtra22.Location = New System.Drawing.Point(222, 85)
        Me.TextBox_ValueExtra22.Name = "TextBox_ValueExtra22"
        Me.TextBox_ValueExtra22.Size = New System.Drawing.Size(244, 20)
        Me.TextBox_ValueExtra22.TabIndex = 8
        '
        'TextBox_ValueExtra23
        '
        Me.TextBox_ValueExtra23.Location = New System.Drawing.Point(222, 128)
        Me.TextBox_ValueExtra23.Name = "TextBox_ValueExtra23"
        Me.TextBox_ValueExtra23.Size = New System.Drawing.Size(244, 20)
        Me.TextBox_ValueExtra23.TabIndex = 9
        '
        'ComboBox_Value21
        '
        Me.ComboBox_Value21.DropDownHeight = 200
        Me.ComboBox_Value21.DropDownWidth = 360
        Me.ComboBox_Value21.FormattingEnabled = True
        Me.ComboBox_Value21.IntegralHeight = False
        Me.ComboBox_Value21.Location = New System.Drawing.Point(469, 41)
        Me.ComboBox_Value21.Name = "ComboBox_Value21"
        Me.ComboBox_Value21.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox_Value21.TabIndex = 6
        '
        'ComboBox_Value22
        '
        Me.ComboBox_Value22.DropDownHeight = 200
        Me.ComboBox_Value22.DropDownWidth = 150
        Me.ComboBox_Value22.FormattingEnabled = True
        Me.ComboBox_Value22.IntegralHeight = False
        Me.ComboBox_Value22.Location = New System.Drawing.Point(469, 85)
        Me.ComboBox_Value22.Name = "ComboBox_Value22"
        Me.ComboBox_Value22.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox_Value22.TabIndex = 15
        '
        'ComboBox_Value23
        '
        Me.ComboBox_Value23.DropDownHeight = 200
        Me.ComboBox_Value23.DropDownWidth = 150
        Me.ComboBox_Value23.FormattingEnabled = True
        Me.ComboBox_Value23.IntegralHeight = False
        Me.ComboBox_Value23.Location = New System.Drawing.Point(469, 128)
        Me.ComboBox_Value23.Name = "ComboBox_Value23"
        Me.ComboBox_Value23.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox_Value23.TabIndex = 24
        '
        'CommandButton_DateTime21
        '
        Me.CommandButton_DateTime21.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommandButton_DateTime21.Location = New System.Drawing.Point(646, 41)
        Me.CommandButton_DateTime21.Name = "CommandButton_DateTime21"
        Me.CommandButton_DateTime21.Size = New System.Drawing.Size(40, 20)
        Me.CommandButton_DateTime21.TabIndex = 16
        Me.CommandButton_DateTime21.Text = "Funktion"
        Me.CommandButton_DateTime21.UseVisualStyleBackColor = True
        '
        'CommandButton_DateTime22
        '
        Me.CommandButton_DateTime22.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommandButton_DateTime22.Location = New System.Drawing.Point(646, 85)
        Me.CommandButton_DateTime22.Name = "CommandButton_DateTime22"
        Me.CommandButton_DateTime22.Size = New System.Drawing.Size(40, 20)
        Me.CommandButton_DateTime22.TabIndex = 25
        Me.CommandButton_DateTime22.Text = "Funktion"
        Me.CommandButton_DateTime22.UseVisualStyleBackColor = True
        '
        'CommandButton_DateTime23
        '
        Me.CommandButton_DateTime23.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommandButton_DateTime23.Location = New System.Drawing.Point(646, 128)
        Me.CommandButton_DateTime23.Name = "CommandButton_DateTime23"
        Me.CommandButton_DateTime23.Size = New System.Drawing.Size(40, 20)
        Me.CommandButton_DateTime23.TabIndex = 34
        Me.CommandButton_DateTime23.Text = "Funktion"
        Me.CommandButton_DateTime23.UseVisualStyleBackColor = True
        '
        'ComboBox_Field22
        '
        Me.ComboBox_Field22.DropDownHeight = 200
        Me.ComboBox_Field22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Field22.DropDownWidth = 350
        Me.ComboBox_Field22.IntegralHeight = False
        Me.ComboBox_Field22.Location = New System.Drawing.Point(3, 85)
        Me.ComboBox_Field22.Name = "ComboBox_Field22"
        Me.ComboBox_Field22.Size = New System.Drawing.Size(145, 21)
        Me.ComboBox_Field22.TabIndex = 41
        '
        'ComboBox_Field23
        '
        Me.ComboBox_Field23.DropDownHeight = 200
        Me.ComboBox_Field23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Field23.DropDownWidth = 350
        Me.ComboBox_Field23.IntegralHeight = False
        Me.ComboBox_Field23.Location = New System.Drawing.Point(3, 128)
        Me.ComboBox_Field23.Name = "ComboBox_Field23"
        Me.ComboBox_Field23.Size = New System.Drawing.Size(145, 21)
        Me.ComboBox_Field23.TabIndex = 49
        '
        'ComboBox_Field21
        '
        Me.ComboBox_Field21.DropDownHeight = 200
        Me.ComboBox_Field21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Field21.DropDownWidth = 350
        Me.ComboBox_Field21.IntegralHeight = False
        Me.ComboBox_Field21.Location = New System.Drawing.Point(3, 41)
        Me.ComboBox_Field21.Name = "ComboBox_Field21"
        Me.ComboBox_Field21.Size = New System.Drawing.Size(145, 21)
        Me.ComboBox_Field21.TabIndex = 33
        '
        'Label_Field2
        '
        Me.Label_Field2.AutoEllipsis = True
        Me.Label_Field2.AutoSize = True
        Me.Label_Field2.Location = New System.Drawing.Point(14, 19)
        Me.Label_Field2.Name = "Label_Field2"
        Me.Label_Field2.Size = New System.Drawing.Size(32, 13)
        Me.Label_Field2.TabIndex = 11
        Me.Label_Field2.Text = "Feld"
        '
        'CheckBox_CaseSensitive1
        '
        Me.CheckBox_CaseSensitive1.Location = New System.Drawing.Point(469, 18)
        Me.CheckBox_CaseSensitive1.Name = "CheckBox_CaseSensitive1"
        Me.CheckBox_CaseSensitive1.Size = New System.Drawing.Size(177, 20)
        Me.CheckBox_CaseSensitive1.TabIndex = 31
        Me.CheckBox_CaseSensitive1.Text = "bei gleichem Ausgangsfeld"
        '
        'CheckBox_CaseSensitive2
        '
        Me.CheckBox_CaseSensitive2.Location = New System.Drawing.Point(469, 63)
        Me.CheckBox_CaseSensitive2.Name = "CheckBox_CaseSensitive2"
        Me.CheckBox_CaseSensitive2.Size = New System.Drawing.Size(177, 20)
        Me.CheckBox_CaseSensitive2.TabIndex = 48
        Me.CheckBox_CaseSensitive2.Text = "bei gleichem Ausgangsfeld"
        '
        'ComboBox_Field24
        '
        Me.ComboBox_Field24.DropDownHeight = 200
        Me.ComboBox_Field24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Field24.DropDownWidth = 350
        Me.ComboBox_Field24.IntegralHeight = False
        Me.ComboBox_Field24.Location = New System.Drawing.Point(3, 348)
        Me.ComboBox_Field24.Name = "ComboBox_Field24"
        Me.ComboBox_Field24.Size = New System.Drawing.Size(145, 21)
        Me.ComboBox_Field24.TabIndex = 65
        '
        'TextBox_Value24
        '
        Me.TextBox_Value24.Location = New System.Drawing.Point(153, 348)
        Me.TextBox_Value24.Name = "TextBox_Value24"
        Me.TextBox_Value24.Size = New System.Drawing.Size(65, 20)
        Me.TextBox_Value24.TabIndex = 67
        '
        'TextBox_ValueExtra24
        '
        Me.TextBox_ValueExtra24.Location = New System.Drawing.Point(222, 348)
        Me.TextBox_ValueExtra24.Name = "TextBox_ValueExtra24"
        Me.TextBox_ValueExtra24.Size = New System.Drawing.Size(244, 20)
        Me.TextBox_ValueExtra24.TabIndex = 61
        '
        'ComboBox_Value24
        '
        Me.ComboBox_Value24.DropDownHeight = 200
        Me.ComboBox_Value24.DropDownWidth = 150
        Me.ComboBox_Value24.FormattingEnabled = True
        Me.ComboBox_Value24.IntegralHeight = False
        Me.ComboBox_Value24.Location = New System.Drawing.Point(469, 348)
        Me.ComboBox_Value24.Name = "ComboBox_Value24"
        Me.ComboBox_Value24.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox_Value24.TabIndex = 60
        '
        'CommandButton_DateTime24
        '
        Me.CommandButton_DateTime24.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommandButton_DateTime24.Location = New System.Drawing.Point(646, 348)
        Me.CommandButton_DateTime24.Name = "CommandButton_DateTime24"
        Me.CommandButton_DateTime24.Size = New System.Drawing.Size(40, 20)
        Me.CommandButton_DateTime24.TabIndex = 62
        Me.CommandButton_DateTime24.Text = "Funktion"
        Me.CommandButton_DateTime24.UseVisualStyleBackColor = True
        '
        'ComboBox_Field25
        '
        Me.ComboBox_Field25.DropDownHeight = 200
        Me.ComboBox_Field25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Field25.DropDownWidth = 350
        Me.ComboBox_Field25.IntegralHeight = False
        Me.ComboBox_Field25.Location = New System.Drawing.Point(3, 391)
        Me.ComboBox_Field25.Name = "ComboBox_Field25"
        Me.ComboBox_Field25.Size = New System.Drawing.Size(145, 21)
        Me.ComboBox_Field25.TabIndex = 71
        '
        'TextBox_Value25
        '
        Me.TextBox_Value25.Location = New System.Drawing.Point(153, 391)
        Me.TextBox_Value25.Name = "TextBox_Value25"
        Me.TextBox_Value25.Size = New System.Drawing.Size(65, 20)
        Me.TextBox_Value25.TabIndex = 73
        '
        'TextBox_ValueExtra25
        '
        Me.TextBox_ValueExtra25.Location = New System.Drawing.Point(222, 391)
        Me.TextBox_ValueExtra25.Name = "TextBox_ValueExtra25"
        Me.TextBox_ValueExtra25.Size = New System.Drawing.Size(244, 20)
        Me.TextBox_ValueExtra25.TabIndex = 66
        '
        'ComboBox_Value25
        '
        Me.ComboBox_Value25.DropDownHeight = 200
        Me.ComboBox_Value25.DropDownWidth = 150
        Me.ComboBox_Value25.FormattingEnabled = True
        Me.ComboBox_Value25.IntegralHeight = False
        Me.ComboBox_Value25.Location = New System.Drawing.Point(469, 391)
        Me.ComboBox_Value25.Name = "ComboBox_Value25"
        Me.ComboBox_Value25.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox_Value25.TabIndex = 72
        '
        'CommandButton_DateTime25
        '
        Me.CommandButton_DateTime25.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommandButton_DateTime25.Location = New System.Drawing.Point(646, 391)
        Me.CommandButton_DateTime25.Name = "CommandButton_DateTime25"
        Me.CommandButton_DateTime25.Size = New System.Drawing.Size(40, 20)
        Me.CommandButton_DateTime25.TabIndex = 68
        Me.CommandButton_DateTime25.Text = "Funktion"
        Me.CommandButton_DateTime25.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(596, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "oder :"
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(596, 154)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "oder :"
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(596, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Funkt."
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(468, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Wert"
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(222, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 78
        Me.Label5.Text = "oder Eigeneingabe"
        '
        'ComboBox_Field31
        '
        Me.ComboBox_Field31.DropDownHeight = 200
        Me.ComboBox_Field31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Field31.DropDownWidth = 350
        Me.ComboBox_Field31.IntegralHeight = False
        Me.ComboBox_Field31.Location = New System.Drawing.Point(3, 250)
        Me.ComboBox_Field31.Name = "ComboBox_Field31"
        Me.ComboBox_Field31.Size = New System.Drawing.Size(145, 21)
        Me.ComboBox_Field31.TabIndex = 41
        '
        'Label_Replace1
        '
        Me.Label_Replace1.AutoEllipsis = True
        Me.Label_Replace1.AutoSize = True
        Me.Label_Replace1.Location = New System.Drawing.Point(14, 226)
        Me.Label_Replace1.Name = "Label_Replace1"
        Me.Label_Replace1.Size = New System.Drawing.Size(128, 13)
        Me.Label_Replace1.TabIndex = 46
        Me.Label_Replace1.Text = "bei Erfüllung der Bedingung:"
        '
        'ComboBox_Field32
        '
        Me.ComboBox_Field32.DropDownHeight = 200
        Me.ComboBox_Field32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Field32.DropDownWidth = 350
        Me.ComboBox_Field32.IntegralHeight = False
        Me.ComboBox_Field32.Location = New System.Drawing.Point(147, 247)
        Me.ComboBox_Field32.Name = "ComboBox_Field32"
        Me.ComboBox_Field32.Size = New System.Drawing.Size(205, 21)
        Me.ComboBox_Field32.TabIndex = 45
        '
        'Label_By2
        '
        Me.Label_By2.AutoSize = True
        Me.Label_By2.Location = New System.Drawing.Point(80, 256)
        Me.Label_By2.Name = "Label_By2"
        Me.Label_By2.Size = New System.Drawing.Size(57, 13)
        Me.Label_By2.TabIndex = 44
        Me.Label_By2.Text = "ersetzen mit"
        '
        'Label_Replace2
        '
        Me.Label_Replace2.AutoEllipsis = True
        Me.Label_Replace2.AutoSize = True
        Me.Label_Replace2.Location = New System.Drawing.Point(18, 240)
        Me.Label_Replace2.Name = "Label_Replace2"
        Me.Label_Replace2.Size = New System.Drawing.Size(83, 13)
        Me.Label_Replace2.TabIndex = 48
        Me.Label_Replace2.Text = "Zielhierarchiestufe"
        '
        'ComboBox_Operator1
        '
        Me.ComboBox_Operator1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Operator1.DropDownWidth = 50
        Me.ComboBox_Operator1.Items.AddRange(New Object() {"oder", "und"})
        Me.ComboBox_Operator1.Location = New System.Drawing.Point(47, 501)
        Me.ComboBox_Operator1.Name = "ComboBox_Operator1"
        Me.ComboBox_Operator1.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox_Operator1.TabIndex = 4
        '
        'ComboBox_Function1
        '
        Me.ComboBox_Function1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Function1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Function1.DropDownHeight = 200
        Me.ComboBox_Function1.DropDownWidth = 150
        Me.ComboBox_Function1.IntegralHeight = False
        Me.ComboBox_Function1.Location = New System.Drawing.Point(378, 502)
        Me.ComboBox_Function1.Name = "ComboBox_Function1"
        Me.ComboBox_Function1.Size = New System.Drawing.Size(58, 21)
        Me.ComboBox_Function1.TabIndex = 7
        '
        'TextBox_Value1
        '
        Me.TextBox_Value1.Location = New System.Drawing.Point(322, 502)
        Me.TextBox_Value1.Name = "TextBox_Value1"
        Me.TextBox_Value1.Size = New System.Drawing.Size(56, 20)
        Me.TextBox_Value1.TabIndex = 6
        '
        'TextBox_Value2
        '
        Me.TextBox_Value2.Location = New System.Drawing.Point(535, 502)
        Me.TextBox_Value2.Name = "TextBox_Value2"
        Me.TextBox_Value2.Size = New System.Drawing.Size(56, 20)
        Me.TextBox_Value2.TabIndex = 11
        '
        'ComboBox_Function2
        '
        Me.ComboBox_Function2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Function2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Function2.DropDownHeight = 200
        Me.ComboBox_Function2.DropDownWidth = 150
        Me.ComboBox_Function2.IntegralHeight = False
        Me.ComboBox_Function2.Location = New System.Drawing.Point(592, 502)
        Me.ComboBox_Function2.Name = "ComboBox_Function2"
        Me.ComboBox_Function2.Size = New System.Drawing.Size(58, 21)
        Me.ComboBox_Function2.TabIndex = 12
        '
        'ComboBox_Field2
        '
        Me.ComboBox_Field2.DropDownHeight = 200
        Me.ComboBox_Field2.DropDownWidth = 200
        Me.ComboBox_Field2.IntegralHeight = False
        Me.ComboBox_Field2.Location = New System.Drawing.Point(479, 502)
        Me.ComboBox_Field2.Name = "ComboBox_Field2"
        Me.ComboBox_Field2.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox_Field2.TabIndex = 10
        '
        'TextBox_Value3
        '
        Me.TextBox_Value3.Location = New System.Drawing.Point(653, 502)
        Me.TextBox_Value3.Name = "TextBox_Value3"
        Me.TextBox_Value3.Size = New System.Drawing.Size(56, 20)
        Me.TextBox_Value3.TabIndex = 16
        '
        'ComboBox_Function3
        '
        Me.ComboBox_Function3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Function3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Function3.DropDownHeight = 200
        Me.ComboBox_Function3.DropDownWidth = 150
        Me.ComboBox_Function3.IntegralHeight = False
        Me.ComboBox_Function3.Location = New System.Drawing.Point(709, 502)
        Me.ComboBox_Function3.Name = "ComboBox_Function3"
        Me.ComboBox_Function3.Size = New System.Drawing.Size(58, 21)
        Me.ComboBox_Function3.TabIndex = 17
        '
        'ComboBox_Field3
        '
        Me.ComboBox_Field3.DropDownHeight = 200
        Me.ComboBox_Field3.DropDownWidth = 200
        Me.ComboBox_Field3.IntegralHeight = False
        Me.ComboBox_Field3.Location = New System.Drawing.Point(596, 502)
        Me.ComboBox_Field3.Name = "ComboBox_Field3"
        Me.ComboBox_Field3.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox_Field3.TabIndex = 15
        '
        'ComboBox_Operator2
        '
        Me.ComboBox_Operator2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Operator2.DropDownWidth = 50
        Me.ComboBox_Operator2.Items.AddRange(New Object() {"oder", "und"})
        Me.ComboBox_Operator2.Location = New System.Drawing.Point(104, 501)
        Me.ComboBox_Operator2.Name = "ComboBox_Operator2"
        Me.ComboBox_Operator2.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox_Operator2.TabIndex = 5
        '
        'ComboBox_Field1
        '
        Me.ComboBox_Field1.DropDownHeight = 200
        Me.ComboBox_Field1.DropDownWidth = 200
        Me.ComboBox_Field1.IntegralHeight = False
        Me.ComboBox_Field1.Location = New System.Drawing.Point(265, 502)
        Me.ComboBox_Field1.Name = "ComboBox_Field1"
        Me.ComboBox_Field1.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox_Field1.TabIndex = 5
        '
        'TextBox_Value4
        '
        Me.TextBox_Value4.Location = New System.Drawing.Point(771, 502)
        Me.TextBox_Value4.Name = "TextBox_Value4"
        Me.TextBox_Value4.Size = New System.Drawing.Size(56, 20)
        Me.TextBox_Value4.TabIndex = 21
        '
        'ComboBox_Function4
        '
        Me.ComboBox_Function4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Function4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Function4.DropDownHeight = 200
        Me.ComboBox_Function4.DropDownWidth = 150
        Me.ComboBox_Function4.IntegralHeight = False
        Me.ComboBox_Function4.Location = New System.Drawing.Point(827, 502)
        Me.ComboBox_Function4.Name = "ComboBox_Function4"
        Me.ComboBox_Function4.Size = New System.Drawing.Size(58, 21)
        Me.ComboBox_Function4.TabIndex = 22
        '
        'ComboBox_Field4
        '
        Me.ComboBox_Field4.DropDownHeight = 200
        Me.ComboBox_Field4.DropDownWidth = 200
        Me.ComboBox_Field4.IntegralHeight = False
        Me.ComboBox_Field4.Location = New System.Drawing.Point(714, 502)
        Me.ComboBox_Field4.Name = "ComboBox_Field4"
        Me.ComboBox_Field4.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox_Field4.TabIndex = 20
        '
        'ComboBox_Operator3
        '
        Me.ComboBox_Operator3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Operator3.DropDownWidth = 50
        Me.ComboBox_Operator3.Items.AddRange(New Object() {"oder", "und"})
        Me.ComboBox_Operator3.Location = New System.Drawing.Point(161, 501)
        Me.ComboBox_Operator3.Name = "ComboBox_Operator3"
        Me.ComboBox_Operator3.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox_Operator3.TabIndex = 6
        '
        'TextBox_Value5
        '
        Me.TextBox_Value5.Location = New System.Drawing.Point(889, 502)
        Me.TextBox_Value5.Name = "TextBox_Value5"
        Me.TextBox_Value5.Size = New System.Drawing.Size(56, 20)
        Me.TextBox_Value5.TabIndex = 26
        '
        'ComboBox_Function5
        '
        Me.ComboBox_Function5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Function5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Function5.DropDownHeight = 200
        Me.ComboBox_Function5.DropDownWidth = 150
        Me.ComboBox_Function5.IntegralHeight = False
        Me.ComboBox_Function5.Location = New System.Drawing.Point(945, 502)
        Me.ComboBox_Function5.Name = "ComboBox_Function5"
        Me.ComboBox_Function5.Size = New System.Drawing.Size(58, 21)
        Me.ComboBox_Function5.TabIndex = 27
        '
        'ComboBox_Field5
        '
        Me.ComboBox_Field5.DropDownHeight = 200
        Me.ComboBox_Field5.DropDownWidth = 200
        Me.ComboBox_Field5.IntegralHeight = False
        Me.ComboBox_Field5.Location = New System.Drawing.Point(832, 502)
        Me.ComboBox_Field5.Name = "ComboBox_Field5"
        Me.ComboBox_Field5.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox_Field5.TabIndex = 25
        '
        'ComboBox_Operator4
        '
        Me.ComboBox_Operator4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Operator4.DropDownWidth = 50
        Me.ComboBox_Operator4.Items.AddRange(New Object() {"oder", "und"})
        Me.ComboBox_Operator4.Location = New System.Drawing.Point(219, 501)
        Me.ComboBox_Operator4.Name = "ComboBox_Operator4"
        Me.ComboBox_Operator4.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox_Operator4.TabIndex = 7
        '
        'ComboBox_Value1
        '
        Me.ComboBox_Value1.DropDownHeight = 200
        Me.ComboBox_Value1.DropDownWidth = 150
        Me.ComboBox_Value1.IntegralHeight = False
        Me.ComboBox_Value1.Location = New System.Drawing.Point(438, 502)
        Me.ComboBox_Value1.Name = "ComboBox_Value1"
        Me.ComboBox_Value1.Size = New System.Drawing.Size(38, 21)
        Me.ComboBox_Value1.TabIndex = 8
        '
        'ComboBox_Value2
        '
        Me.ComboBox_Value2.DropDownHeight = 200
        Me.ComboBox_Value2.DropDownWidth = 150
        Me.ComboBox_Value2.IntegralHeight = False
        Me.ComboBox_Value2.Location = New System.Drawing.Point(651, 502)
        Me.ComboBox_Value2.Name = "ComboBox_Value2"
        Me.ComboBox_Value2.Size = New System.Drawing.Size(0, 21)
        Me.ComboBox_Value2.TabIndex = 14
        '
        'ComboBox_Value3
        '
        Me.ComboBox_Value3.DropDownHeight = 200
        Me.ComboBox_Value3.DropDownWidth = 150
        Me.ComboBox_Value3.IntegralHeight = False
        Me.ComboBox_Value3.Location = New System.Drawing.Point(767, 502)
        Me.ComboBox_Value3.Name = "ComboBox_Value3"
        Me.ComboBox_Value3.Size = New System.Drawing.Size(0, 21)
        Me.ComboBox_Value3.TabIndex = 19
        '
        'ComboBox_Value4
        '
        Me.ComboBox_Value4.DropDownHeight = 200
        Me.ComboBox_Value4.DropDownWidth = 150
        Me.ComboBox_Value4.IntegralHeight = False
        Me.ComboBox_Value4.Location = New System.Drawing.Point(883, 502)
        Me.ComboBox_Value4.Name = "ComboBox_Value4"
        Me.ComboBox_Value4.Size = New System.Drawing.Size(0, 21)
        Me.ComboBox_Value4.TabIndex = 24
        '
        'ComboBox_Value5
        '
        Me.ComboBox_Value5.DropDownHeight = 200
        Me.ComboBox_Value5.DropDownWidth = 150
        Me.ComboBox_Value5.IntegralHeight = False
        Me.ComboBox_Value5.Location = New System.Drawing.Point(999, 502)
        Me.ComboBox_Value5.Name = "ComboBox_Value5"
        Me.ComboBox_Value5.Size = New System.Drawing.Size(0, 21)
        Me.ComboBox_Value5.TabIndex = 29
        '
        'Label_Field
        '
        Me.Label_Field.AutoSize = True
        Me.Label_Field.Location = New System.Drawing.Point(286, 486)
        Me.Label_Field.Name = "Label_Field"
        Me.Label_Field.Size = New System.Drawing.Size(32, 13)
        Me.Label_Field.TabIndex = 0
        Me.Label_Field.Text = "Feld"
        '
        'Label_Function
        '
        Me.Label_Function.AutoSize = True
        Me.Label_Function.Location = New System.Drawing.Point(388, 486)
        Me.Label_Function.Name = "Label_Function"
        Me.Label_Function.Size = New System.Drawing.Size(36, 13)
        Me.Label_Function.TabIndex = 1
        Me.Label_Function.Text = "Funkt."
        '
        'Label_Value
        '
        Me.Label_Value.AutoSize = True
        Me.Label_Value.Location = New System.Drawing.Point(443, 486)
        Me.Label_Value.Name = "Label_Value"
        Me.Label_Value.Size = New System.Drawing.Size(31, 13)
        Me.Label_Value.TabIndex = 2
        Me.Label_Value.Text = "Wert"
        '
        'CommandButton_Clear
        '
        Me.CommandButton_Clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CommandButton_Clear.Location = New System.Drawing.Point(708, 498)
        Me.CommandButton_Clear.Name = "CommandButton_Clear"
        Me.CommandButton_Clear.Size = New System.Drawing.Size(29, 25)
        Me.CommandButton_Clear.TabIndex = 50
        Me.CommandButton_Clear.Text = "X"
        '
        'TextBox_ValueExtra5
        '
        Me.TextBox_ValueExtra5.Location = New System.Drawing.Point(222, 391)
        Me.TextBox_ValueExtra5.Name = "TextBox_ValueExtra5"
        Me.TextBox_ValueExtra5.Size = New System.Drawing.Size(244, 20)
        Me.TextBox_ValueExtra5.TabIndex = 66
        '
        'TextBox_ValueExtra4
        '
        Me.TextBox_ValueExtra4.Location = New System.Drawing.Point(222, 348)
        Me.TextBox_ValueExtra4.Name = "TextBox_ValueExtra4"
        Me.TextBox_ValueExtra4.Size = New System.Drawing.Size(244, 20)
        Me.TextBox_ValueExtra4.TabIndex = 61
        '
        'TextBox_ValueExtra3
        '
        Me.TextBox_ValueExtra3.Location = New System.Drawing.Point(222, 305)
        Me.TextBox_ValueExtra3.Name = "TextBox_ValueExtra3"
        Me.TextBox_ValueExtra3.Size = New System.Drawing.Size(244, 20)
        Me.TextBox_ValueExtra3.TabIndex = 55
        '
        'TextBox_ValueExtra2
        '
        Me.TextBox_ValueExtra2.Location = New System.Drawing.Point(222, 262)
        Me.TextBox_ValueExtra2.Name = "TextBox_ValueExtra2"
        Me.TextBox_ValueExtra2.Size = New System.Drawing.Size(244, 20)
        Me.TextBox_ValueExtra2.TabIndex = 49
        '
        'TextBox_ValueExtra1
        '
        Me.TextBox_ValueExtra1.Location = New System.Drawing.Point(222, 219)
        Me.TextBox_ValueExtra1.Name = "TextBox_ValueExtra1"
        Me.TextBox_ValueExtra1.Size = New System.Drawing.Size(244, 20)
        Me.TextBox_ValueExtra1.TabIndex = 43
        '
        'CommandButton_DateTime1
        '
        Me.CommandButton_DateTime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommandButton_DateTime1.Location = New System.Drawing.Point(646, 218)
        Me.CommandButton_DateTime1.Name = "CommandButton_DateTime1"
        Me.CommandButton_DateTime1.Size = New System.Drawing.Size(40, 20)
        Me.CommandButton_DateTime1.TabIndex = 18
        Me.CommandButton_DateTime1.Text = "Funktion"
        Me.CommandButton_DateTime1.UseVisualStyleBackColor = True
        '
        'CommandButton_DateTime2
        '
        Me.CommandButton_DateTime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommandButton_DateTime2.Location = New System.Drawing.Point(646, 262)
        Me.CommandButton_DateTime2.Name = "CommandButton_DateTime2"
        Me.CommandButton_DateTime2.Size = New System.Drawing.Size(40, 20)
        Me.CommandButton_DateTime2.TabIndex = 41
        Me.CommandButton_DateTime2.Text = "Funktion"
        Me.CommandButton_DateTime2.UseVisualStyleBackColor = True
        '
        'CommandButton_DateTime3
        '
        Me.CommandButton_DateTime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommandButton_DateTime3.Location = New System.Drawing.Point(646, 305)
        Me.CommandButton_DateTime3.Name = "CommandButton_DateTime3"
        Me.CommandButton_DateTime3.Size = New System.Drawing.Size(40, 20)
        Me.CommandButton_DateTime3.TabIndex = 52
        Me.CommandButton_DateTime3.Text = "Funktion"
        Me.CommandButton_DateTime3.UseVisualStyleBackColor = True
        '
        'CommandButton_DateTime4
        '
        Me.CommandButton_DateTime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommandButton_DateTime4.Location = New System.Drawing.Point(646, 348)
        Me.CommandButton_DateTime4.Name = "CommandButton_DateTime4"
        Me.CommandButton_DateTime4.Size = New System.Drawing.Size(40, 20)
        Me.CommandButton_DateTime4.TabIndex = 58
        Me.CommandButton_DateTime4.Text = "Funktion"
        Me.CommandButton_DateTime4.UseVisualStyleBackColor = True
        '
        'CommandButton_DateTime5
        '
        Me.CommandButton_DateTime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CommandButton_DateTime5.Location = New System.Drawing.Point(646, 391)
        Me.CommandButton_DateTime5.Name = "CommandButton_DateTime5"
        Me.CommandButton_DateTime5.Size = New System.Drawing.Size(40, 20)
        Me.CommandButton_DateTime5.TabIndex = 62
        Me.CommandButton_DateTime5.Text = "Funktion"
        Me.CommandButton_DateTime5.UseVisualStyleBackColor = True
        '
        'FindReplaceForm
        '
        Me.ClientSize = New System.Drawing.Size(1381, 552)
        Me.Controls.Add(Me.ComboBox_Function2)
        Me.Controls.Add(Me.Label_Value)
        Me.Controls.Add(Me.Label_Function)
        Me.Controls.Add(Me.Label_Field)
        Me.Controls.Add(Me.ComboBox_Value1)
        Me.Controls.Add(Me.ComboBox_Operator1)
        Me.Controls.Add(Me.TextBox_Value1)
        Me.Controls.Add(Me.ComboBox_Function1)
        Me.Controls.Add(Me.ComboBox_Field1)
        Me.Controls.Add(Me.ComboBox_Value2)
        Me.Controls.Add(Me.ComboBox_Operator2)
        Me.Controls.Add(Me.TextBox_Value2)
        Me.Controls.Add(Me.ComboBox_Field2)
        Me.Controls.Add(Me.ComboBox_Value3)
        Me.Controls.Add(Me.ComboBox_Operator3)
        Me.Controls.Add(Me.TextBox_Value3)
        Me.Controls.Add(Me.ComboBox_Function3)
        Me.Controls.Add(Me.ComboBox_Field3)
        Me.Controls.Add(Me.ComboBox_Value4)
        Me.Controls.Add(Me.ComboBox_Operator4)
        Me.Controls.Add(Me.TextBox_Value4)
        Me.Controls.Add(Me.ComboBox_Function4)
        Me.Controls.Add(Me.ComboBox_Field4)
        Me.Controls.Add(Me.ComboBox_Value5)
        Me.Controls.Add(Me.TextBox_Value5)
        Me.Controls.Add(Me.ComboBox_Function5)
        Me.Controls.Add(Me.ComboBox_Field5)
        Me.Controls.Add(Me.Frame_Filter)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FindReplaceForm"
        Me.Text = "ZalriDex für Word"
        Me.Frame_Filter.ResumeLayout(False)
        Me.Frame_DetailsReplace.ResumeLayout(False)
        Me.Frame_Restrictions.ResumeLayout(False)
        Me.Frame_Restrictions.PerformLayout()
        Me.Frame_DetailsSetData.ResumeLayout(False)
        Me.Frame_DetailsSetData.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Frame_Filter As System.Windows.Forms.GroupBox
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents Frame_DetailsReplace As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox_Action As System.Windows.Forms.ComboBox
    Public WithEvents Frame_Restrictions As System.Windows.Forms.GroupBox
    Public WithEvents OptionButton_NoFilter As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_ApplyFilter As System.Windows.Forms.RadioButton
    Public WithEvents TextBox_SearchText1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ReplaceText1 As System.Windows.Forms.TextBox
    Public WithEvents Label_Field1 As System.Windows.Forms.Label
    Public WithEvents Label_By1 As System.Windows.Forms.Label
    Public WithEvents Label_Field3 As System.Windows.Forms.Label
    Public WithEvents TextBox_SearchText2 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ReplaceText2 As System.Windows.Forms.TextBox
    Public WithEvents Frame_DetailsSetData As System.Windows.Forms.GroupBox
    Public WithEvents Label_Value2 As System.Windows.Forms.Label
    Public WithEvents TextBox_Value23 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Value22 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ValueExtra21 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Value21 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ValueExtra22 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ValueExtra23 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox_Value21 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Value22 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Value23 As System.Windows.Forms.ComboBox
    Public WithEvents CommandButton_DateTime21 As System.Windows.Forms.Button
    Public WithEvents CommandButton_DateTime22 As System.Windows.Forms.Button
    Public WithEvents CommandButton_DateTime23 As System.Windows.Forms.Button
    Public WithEvents ComboBox_Field22 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Field23 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Field21 As System.Windows.Forms.ComboBox
    Public WithEvents Label_Field2 As System.Windows.Forms.Label
    Public WithEvents CheckBox_CaseSensitive1 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_CaseSensitive2 As System.Windows.Forms.CheckBox
    Public WithEvents ComboBox_Field24 As System.Windows.Forms.ComboBox
    Public WithEvents TextBox_Value24 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ValueExtra24 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox_Value24 As System.Windows.Forms.ComboBox
    Public WithEvents CommandButton_DateTime24 As System.Windows.Forms.Button
    Public WithEvents ComboBox_Field25 As System.Windows.Forms.ComboBox
    Public WithEvents TextBox_Value25 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ValueExtra25 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox_Value25 As System.Windows.Forms.ComboBox
    Public WithEvents CommandButton_DateTime25 As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents ComboBox_Field31 As System.Windows.Forms.ComboBox
    Public WithEvents Label_Replace1 As System.Windows.Forms.Label
    Public WithEvents ComboBox_Field32 As System.Windows.Forms.ComboBox
    Public WithEvents Label_By2 As System.Windows.Forms.Label
    Public WithEvents Label_Replace2 As System.Windows.Forms.Label
    Public WithEvents ComboBox_Operator1 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Function1 As System.Windows.Forms.ComboBox
    Public WithEvents TextBox_Value1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Value2 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox_Function2 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Field2 As System.Windows.Forms.ComboBox
    Public WithEvents TextBox_Value3 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox_Function3 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Field3 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Operator2 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Field1 As System.Windows.Forms.ComboBox
    Public WithEvents TextBox_Value4 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox_Function4 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Field4 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Operator3 As System.Windows.Forms.ComboBox
    Public WithEvents TextBox_Value5 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox_Function5 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Field5 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Operator4 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Value1 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Value2 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Value3 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Value4 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Value5 As System.Windows.Forms.ComboBox
    Public WithEvents Label_Field As System.Windows.Forms.Label
    Public WithEvents Label_Function As System.Windows.Forms.Label
    Public WithEvents Label_Value As System.Windows.Forms.Label
    Public WithEvents CommandButton_Clear As System.Windows.Forms.Button
    Public WithEvents TextBox_ValueExtra5 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ValueExtra4 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ValueExtra3 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ValueExtra2 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ValueExtra1 As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_DateTime1 As System.Windows.Forms.Button
    Public WithEvents CommandButton_DateTime2 As System.Windows.Forms.Button
    Public WithEvents CommandButton_DateTime3 As System.Windows.Forms.Button
    Public WithEvents CommandButton_DateTime4 As System.Windows.Forms.Button
    Public WithEvents CommandButton_DateTime5 As System.Windows.Forms.Button
End Class
End Namespace
