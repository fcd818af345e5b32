Namespace Licensing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LicenseForm
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form-Designer generierter Code"

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.components = New System.ComponentModel.Container()
        Me.TextBox_Seriennummer1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Seriennummer2 = New System.Windows.Forms.TextBox()
        Me.Label_Bindestrich1 = New System.Windows.Forms.Label()
        Me.TextBox_Seriennummer3 = New System.Windows.Forms.TextBox()
        Me.Label_Bindestrich3 = New System.Windows.Forms.Label()
        Me.TextBox_Seriennummer4 = New System.Windows.Forms.TextBox()
        Me.Label_Bindestrich2 = New System.Windows.Forms.Label()
        Me.Label_Aufforderung = New System.Windows.Forms.Label()
        Me.CommandButton_OK = New System.Windows.Forms.Button()
        Me.CommandButton_Cancel = New System.Windows.Forms.Button()
        Me.Label_Lizenznummer = New System.Windows.Forms.Label()
        Me.TextBox_Name = New System.Windows.Forms.TextBox()
        Me.Label_Name = New System.Windows.Forms.Label()
        Me.CommandButton_Help = New System.Windows.Forms.Button()
        Me.Label_DateMonths = New System.Windows.Forms.Label()
        Me.TextBox_Date = New System.Windows.Forms.TextBox()
        Me.TextBox_Months = New System.Windows.Forms.TextBox()
        Me.Label_Slash = New System.Windows.Forms.Label()
        Me.Frame_TemporaryLicense = New System.Windows.Forms.GroupBox()
        Me.Frame_Key = New System.Windows.Forms.GroupBox()
        Me.Frame_ServerData = New System.Windows.Forms.GroupBox()
        Me.Label_Server = New System.Windows.Forms.Label()
        Me.TextBox_Server = New System.Windows.Forms.TextBox()
        Me.Label_Port = New System.Windows.Forms.Label()
        Me.TextBox_Port = New System.Windows.Forms.TextBox()
        Me.Label_ServerClient = New System.Windows.Forms.Label()
        Me.TextBox_ServerClient = New System.Windows.Forms.TextBox()
        Me.TextBox_Password = New System.Windows.Forms.TextBox()
        Me.Label_Password = New System.Windows.Forms.Label()
        Me.TextBox_UserID = New System.Windows.Forms.TextBox()
        Me.Label_UserID = New System.Windows.Forms.Label()
        Me.OptionButton_Key = New System.Windows.Forms.RadioButton()
        Me.OptionButton_Server = New System.Windows.Forms.RadioButton()
        Me.Frame_KeyType = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        '
        'TextBox_Seriennummer1
        '
        Me.TextBox_Seriennummer1.AutoSize = False
        Me.TextBox_Seriennummer1.MaxLength = 6
        Me.TextBox_Seriennummer1.Name = "TextBox_Seriennummer1"
        Me.TextBox_Seriennummer1.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_Seriennummer1.TabIndex = 1
        '
        'TextBox_Seriennummer2
        '
        Me.TextBox_Seriennummer2.AutoSize = False
        Me.TextBox_Seriennummer2.MaxLength = 6
        Me.TextBox_Seriennummer2.Name = "TextBox_Seriennummer2"
        Me.TextBox_Seriennummer2.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_Seriennummer2.TabIndex = 2
        '
        'Label_Bindestrich1
        '
        Me.Label_Bindestrich1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Bindestrich1.Name = "Label_Bindestrich1"
        Me.Label_Bindestrich1.Size = New System.Drawing.Size(20, 20)
        Me.Label_Bindestrich1.TabIndex = 8
        Me.Label_Bindestrich1.Text = "-"
        Me.Label_Bindestrich1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Seriennummer3
        '
        Me.TextBox_Seriennummer3.AutoSize = False
        Me.TextBox_Seriennummer3.MaxLength = 6
        Me.TextBox_Seriennummer3.Name = "TextBox_Seriennummer3"
        Me.TextBox_Seriennummer3.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_Seriennummer3.TabIndex = 3
        '
        'Label_Bindestrich3
        '
        Me.Label_Bindestrich3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Bindestrich3.Name = "Label_Bindestrich3"
        Me.Label_Bindestrich3.Size = New System.Drawing.Size(20, 20)
        Me.Label_Bindestrich3.TabIndex = 11
        Me.Label_Bindestrich3.Text = "-"
        Me.Label_Bindestrich3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Seriennummer4
        '
        Me.TextBox_Seriennummer4.AutoSize = False
        Me.TextBox_Seriennummer4.MaxLength = 6
        Me.TextBox_Seriennummer4.Name = "TextBox_Seriennummer4"
        Me.TextBox_Seriennummer4.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_Seriennummer4.TabIndex = 4
        '
        'Label_Bindestrich2
        '
        Me.Label_Bindestrich2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Bindestrich2.Name = "Label_Bindestrich2"
        Me.Label_Bindestrich2.Size = New System.Drawing.Size(20, 20)
        Me.Label_Bindestrich2.TabIndex = 14
        Me.Label_Bindestrich2.Text = "-"
        Me.Label_Bindestrich2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Aufforderung
        '
        Me.Label_Aufforderung.Name = "Label_Aufforderung"
        Me.Label_Aufforderung.Size = New System.Drawing.Size(310, 30)
        Me.Label_Aufforderung.TabIndex = 15
        Me.Label_Aufforderung.Text = "Please enter your license data if you have. If not, press one of the test buttons" & _
    "."
        Me.Label_Aufforderung.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CommandButton_OK
        '
        Me.CommandButton_OK.Name = "CommandButton_OK"
        Me.CommandButton_OK.Size = New System.Drawing.Size(80, 25)
        Me.CommandButton_OK.TabIndex = 0
        Me.CommandButton_OK.Text = "OK"
        '
        'CommandButton_Cancel
        '
        Me.CommandButton_Cancel.Name = "CommandButton_Cancel"
        Me.CommandButton_Cancel.Size = New System.Drawing.Size(80, 25)
        Me.CommandButton_Cancel.TabIndex = 1
        Me.CommandButton_Cancel.Text = "Cancel"
        '
        'Label_Lizenznummer
        '
        Me.Label_Lizenznummer.Name = "Label_Lizenznummer"
        Me.Label_Lizenznummer.Size = New System.Drawing.Size(131, 15)
        Me.Label_Lizenznummer.TabIndex = 6
        Me.Label_Lizenznummer.Text = "Key (number):"
        Me.Label_Lizenznummer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Name
        '
        Me.TextBox_Name.Name = "TextBox_Name"
        Me.TextBox_Name.Size = New System.Drawing.Size(240, 20)
        Me.TextBox_Name.TabIndex = 0
        '
        'Label_Name
        '
        Me.Label_Name.Name = "Label_Name"
        Me.Label_Name.Size = New System.Drawing.Size(61, 21)
        Me.Label_Name.TabIndex = 23
        Me.Label_Name.Text = "Name:"
        Me.Label_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CommandButton_Help
        '
        Me.CommandButton_Help.Name = "CommandButton_Help"
        Me.CommandButton_Help.Size = New System.Drawing.Size(80, 25)
        Me.CommandButton_Help.TabIndex = 2
        Me.CommandButton_Help.Text = "Help"
        '
        'Label_DateMonths
        '
        Me.Label_DateMonths.Name = "Label_DateMonths"
        Me.Label_DateMonths.Size = New System.Drawing.Size(320, 15)
        Me.Label_DateMonths.TabIndex = 24
        Me.Label_DateMonths.Text = "Valid until:          mm/dd/yyyy          (mm):"
        Me.Label_DateMonths.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Date
        '
        Me.TextBox_Date.AutoSize = False
        Me.TextBox_Date.MaxLength = 2
        Me.TextBox_Date.Name = "TextBox_Date"
        Me.TextBox_Date.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Date.TabIndex = 1
        '
        'TextBox_Months
        '
        Me.TextBox_Months.AutoSize = False
        Me.TextBox_Months.MaxLength = 3
        Me.TextBox_Months.Name = "TextBox_Months"
        Me.TextBox_Months.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Months.TabIndex = 2
        '
        'Label_Slash
        '
        Me.Label_Slash.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Slash.Name = "Label_Slash"
        Me.Label_Slash.Size = New System.Drawing.Size(30, 20)
        Me.Label_Slash.TabIndex = 26
        Me.Label_Slash.Text = "/"
        Me.Label_Slash.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frame_TemporaryLicense
        '
        Me.Frame_TemporaryLicense.Name = "Frame_TemporaryLicense"
        Me.Frame_TemporaryLicense.Size = New System.Drawing.Size(311, 80)
        Me.Frame_TemporaryLicense.TabIndex = 32
        Me.Frame_TemporaryLicense.TabStop = False
        Me.Frame_TemporaryLicense.Text = "Temporary License Data"
        '
        'Frame_Key
        '
        Me.Frame_Key.Name = "Frame_Key"
        Me.Frame_Key.Size = New System.Drawing.Size(311, 80)
        Me.Frame_Key.TabIndex = 35
        Me.Frame_Key.TabStop = False
        '
        'Frame_ServerData
        '
        Me.Frame_ServerData.Name = "Frame_ServerData"
        Me.Frame_ServerData.Size = New System.Drawing.Size(311, 120)
        Me.Frame_ServerData.TabIndex = 37
        Me.Frame_ServerData.TabStop = False
        '
        'Label_Server
        '
        Me.Label_Server.Name = "Label_Server"
        Me.Label_Server.Size = New System.Drawing.Size(30, 20)
        Me.Label_Server.TabIndex = 39
        Me.Label_Server.Text = "Server:"
        Me.Label_Server.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Server
        '
        Me.TextBox_Server.Name = "TextBox_Server"
        Me.TextBox_Server.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Server.TabIndex = 0
        '
        'Label_Port
        '
        Me.Label_Port.Name = "Label_Port"
        Me.Label_Port.Size = New System.Drawing.Size(21, 20)
        Me.Label_Port.TabIndex = 41
        Me.Label_Port.Text = "Port:"
        Me.Label_Port.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Port
        '
        Me.TextBox_Port.Name = "TextBox_Port"
        Me.TextBox_Port.Size = New System.Drawing.Size(44, 20)
        Me.TextBox_Port.TabIndex = 1
        '
        'Label_ServerClient
        '
        Me.Label_ServerClient.Name = "Label_ServerClient"
        Me.Label_ServerClient.Size = New System.Drawing.Size(30, 20)
        Me.Label_ServerClient.TabIndex = 43
        Me.Label_ServerClient.Text = "Client:"
        Me.Label_ServerClient.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_ServerClient
        '
        Me.TextBox_ServerClient.Name = "TextBox_ServerClient"
        Me.TextBox_ServerClient.Size = New System.Drawing.Size(23, 20)
        Me.TextBox_ServerClient.TabIndex = 2
        '
        'TextBox_Password
        '
        Me.TextBox_Password.Name = "TextBox_Password"
        Me.TextBox_Password.Size = New System.Drawing.Size(120, 20)
        Me.TextBox_Password.TabIndex = 4
        '
        'Label_Password
        '
        Me.Label_Password.Name = "Label_Password"
        Me.Label_Password.Size = New System.Drawing.Size(71, 20)
        Me.Label_Password.TabIndex = 45
        Me.Label_Password.Text = "Password:"
        Me.Label_Password.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_UserID
        '
        Me.TextBox_UserID.Name = "TextBox_UserID"
        Me.TextBox_UserID.Size = New System.Drawing.Size(71, 20)
        Me.TextBox_UserID.TabIndex = 3
        '
        'Label_UserID
        '
        Me.Label_UserID.Name = "Label_UserID"
        Me.Label_UserID.Size = New System.Drawing.Size(51, 20)
        Me.Label_UserID.TabIndex = 47
        Me.Label_UserID.Text = "User ID:"
        Me.Label_UserID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptionButton_Key
        '
        Me.OptionButton_Key.Name = "OptionButton_Key"
        Me.OptionButton_Key.Size = New System.Drawing.Size(91, 21)
        Me.OptionButton_Key.TabIndex = 0
        Me.OptionButton_Key.Text = "Key (number)"
        '
        'OptionButton_Server
        '
        Me.OptionButton_Server.Name = "OptionButton_Server"
        Me.OptionButton_Server.Size = New System.Drawing.Size(50, 21)
        Me.OptionButton_Server.TabIndex = 1
        Me.OptionButton_Server.Text = "Server"
        '
        'Frame_KeyType
        '
        Me.Frame_KeyType.Name = "Frame_KeyType"
        Me.Frame_KeyType.Size = New System.Drawing.Size(311, 40)
        Me.Frame_KeyType.TabIndex = 48
        Me.Frame_KeyType.TabStop = False
        Me.Frame_KeyType.Text = "Key type"
        '
        'LicenseForm
        '
        Me.ClientSize = New System.Drawing.Size(308, 260)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LicenseForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Connect to Key"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TextBox_Seriennummer1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Seriennummer2 As System.Windows.Forms.TextBox
    Public WithEvents Label_Bindestrich1 As System.Windows.Forms.Label
    Public WithEvents TextBox_Seriennummer3 As System.Windows.Forms.TextBox
    Public WithEvents Label_Bindestrich3 As System.Windows.Forms.Label
    Public WithEvents TextBox_Seriennummer4 As System.Windows.Forms.TextBox
    Public WithEvents Label_Bindestrich2 As System.Windows.Forms.Label
    Public WithEvents Label_Aufforderung As System.Windows.Forms.Label
    Public WithEvents CommandButton_OK As System.Windows.Forms.Button
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents Label_Lizenznummer As System.Windows.Forms.Label
    Public WithEvents TextBox_Name As System.Windows.Forms.TextBox
    Public WithEvents Label_Name As System.Windows.Forms.Label
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents Label_DateMonths As System.Windows.Forms.Label
    Public WithEvents TextBox_Date As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Months As System.Windows.Forms.TextBox
    Public WithEvents Label_Slash As System.Windows.Forms.Label
    Public WithEvents Frame_TemporaryLicense As System.Windows.Forms.GroupBox
    Public WithEvents Frame_Key As System.Windows.Forms.GroupBox
    Public WithEvents Frame_ServerData As System.Windows.Forms.GroupBox
    Public WithEvents Label_Server As System.Windows.Forms.Label
    Public WithEvents TextBox_Server As System.Windows.Forms.TextBox
    Public WithEvents Label_Port As System.Windows.Forms.Label
    Public WithEvents TextBox_Port As System.Windows.Forms.TextBox
    Public WithEvents Label_ServerClient As System.Windows.Forms.Label
    Public WithEvents TextBox_ServerClient As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Password As System.Windows.Forms.TextBox
    Public WithEvents Label_Password As System.Windows.Forms.Label
    Public WithEvents TextBox_UserID As System.Windows.Forms.TextBox
    Public WithEvents Label_UserID As System.Windows.Forms.Label
    Public WithEvents OptionButton_Key As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_Server As System.Windows.Forms.RadioButton
    Public WithEvents Frame_KeyType As System.Windows.Forms.GroupBox
#End Region
End Class
End Namespace
