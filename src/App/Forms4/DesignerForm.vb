' Declares the fields of a Windows Forms dialog: the designer's component container, a tooltip,
' the controls it exposes, and private flags, counters and references that hold its working state.
' The controls are declared WithEvents, so methods that name them in a Handles clause run when
' those controls raise events. The Boolean flags, integer indices and sort values all start at
' their language defaults, False and 0, for each new form object. The shared Instance field gives
' every piece of code in the assembly one common slot for a DesignerForm reference, separate from
' any single form's own fields.
Namespace App.Forms4
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class DesignerForm
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private ComponentContainer As System.ComponentModel.IContainer

    ''' <summary>
    ''' HelpToolTip is Public and not declared WithEvents, so any code holding a reference to the
    ''' form can read or replace it, and no Handles clause can bind to its events through this
    ''' field.
    ''' </summary>
    Public HelpToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Every control field from here on is Friend WithEvents: code anywhere in the same assembly
    ''' can read or reassign it. Assigning a new control detaches Handles-bound methods from the old
    ''' one and attaches them to the new one, and a field left as Nothing raises no events.
    ''' </summary>
    Friend WithEvents LocalizeButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents CheckVersionButton As System.Windows.Forms.Button
    Friend WithEvents AboutButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents LaunchMainServerButton As System.Windows.Forms.Button
    Friend WithEvents ShutDownSelServerButton As System.Windows.Forms.Button
    Friend WithEvents ShutDownAllServersButton As System.Windows.Forms.Button
    Friend WithEvents ShowServerLogButton As System.Windows.Forms.Button
    Friend WithEvents LaunchWwwServerButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Field names mix styles, such as ListView_ServersRunning beside UsersListView. Handles
    ''' clauses and other references use the exact declared name, so renaming a field means renaming
    ''' every use of it.
    ''' </summary>
    Friend WithEvents ListView_ServersRunning As System.Windows.Forms.ListView
    Friend WithEvents ClientsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MaintainClientsButton As System.Windows.Forms.Button
    Friend WithEvents ClearFilterUsersButton As System.Windows.Forms.Button
    Friend WithEvents UsersListView As System.Windows.Forms.ListView
    Friend WithEvents EditUserButton As System.Windows.Forms.Button
    Friend WithEvents DeleteUserButton As System.Windows.Forms.Button
    Friend WithEvents AddUserButton As System.Windows.Forms.Button
    Friend WithEvents FilterUsersButton As System.Windows.Forms.Button
    Friend WithEvents MoveUserButton As System.Windows.Forms.Button
    Friend WithEvents CopyUserButton As System.Windows.Forms.Button
    Friend WithEvents DbProfilesListView As System.Windows.Forms.ListView
    Friend WithEvents AddAdminButton As System.Windows.Forms.Button
    Friend WithEvents AdministratorsListView As System.Windows.Forms.ListView
    Friend WithEvents AllowRemoteAdminCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EditAdminButton As System.Windows.Forms.Button
    Friend WithEvents DeleteAdminButton As System.Windows.Forms.Button
    Friend WithEvents ActiveClientLabel As System.Windows.Forms.Label
    Friend WithEvents TimeOutTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' In Windows Forms, RadioButtons with AutoCheck on that share a parent container clear one
    ''' another when one is checked. Which of these buttons exclude each other therefore depends on
    ''' the parent each is placed in, not on its declaration here.
    ''' </summary>
    Friend WithEvents WinsockRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents InternetExplorerRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ConnectionOptionsButton As System.Windows.Forms.Button
    Friend WithEvents TimeOutLabel As System.Windows.Forms.Label
    Friend WithEvents ConnectionInterfaceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FontSizeTextBoxesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_FontSizeListBoxes As System.Windows.Forms.ComboBox
    Friend WithEvents FontSizeCommandButtonsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResizeButton As System.Windows.Forms.Button
    Friend WithEvents CommandButton_ResetSize As System.Windows.Forms.Button
    Friend WithEvents InterfaceLangComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FontSizeTextBoxesLabel As System.Windows.Forms.Label
    Friend WithEvents FontSizeListBoxesLabel As System.Windows.Forms.Label
    Friend WithEvents FontSizeCommandButtonsLabel As System.Windows.Forms.Label
    Friend WithEvents InterfaceLangLabel As System.Windows.Forms.Label
    Friend WithEvents DisplayOptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SocketTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CreateServerDbButton As System.Windows.Forms.Button
    Friend WithEvents SelectServerDbButton As System.Windows.Forms.Button
    Friend WithEvents ServerDbTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IpAddressesListBox As System.Windows.Forms.ListBox
    Friend WithEvents CommandButton_SelectLogDirPath As System.Windows.Forms.Button
    Friend WithEvents TextBox_LogDirPath As System.Windows.Forms.TextBox
    Friend WithEvents ShowDialogForServerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ImportButton As System.Windows.Forms.Button
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents SocketTypeLabel As System.Windows.Forms.Label
    Friend WithEvents ServerDbLabel As System.Windows.Forms.Label
    Friend WithEvents IpAddressesLabel As System.Windows.Forms.Label
    Friend WithEvents LogDirPathLabel As System.Windows.Forms.Label
    Friend WithEvents MiscellaneousGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_ServerPerUser As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_ServerPerDBProfile As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' TextBox.Text is always a string, so port numbers, ranges and time-outs typed into these
    ''' boxes reach code as text and must be parsed before use as numbers.
    ''' </summary>
    Friend WithEvents DbPortsFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DbPortsToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TimeOutDBServer As System.Windows.Forms.TextBox
    Friend WithEvents SpecialPortsDbServersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PortsForDbServerLabel As System.Windows.Forms.Label
    Friend WithEvents DbServerCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label_TimeOutDBServer As System.Windows.Forms.Label
    Friend WithEvents Frame_DBServer As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_MainServerPort As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_MainServerLog As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_MainServerAutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_TimeOutMainServer As System.Windows.Forms.TextBox
    Friend WithEvents MainServerLogFilesButton As System.Windows.Forms.Button
    Friend WithEvents CheckBox_ProgAutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents CommandButton_PortsUsed As System.Windows.Forms.Button
    Friend WithEvents Label_MainServerPort As System.Windows.Forms.Label
    Friend WithEvents MainServerTimeOutLabel As System.Windows.Forms.Label
    Friend WithEvents MainServerGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_WWWServerPort As System.Windows.Forms.TextBox
    Friend WithEvents WwwServerLogFilesButton As System.Windows.Forms.Button
    Friend WithEvents WwwServerLogCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WwwServerAutoStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FtpServerPortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FtpServerLogFilesButton As System.Windows.Forms.Button
    Friend WithEvents FtpServerLogCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FtpServerAutoStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FtpUserIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FtpPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WwwRootDirButton As System.Windows.Forms.Button
    Friend WithEvents WwwRootDirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WwwDefaultPageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WwwServerPortLabel As System.Windows.Forms.Label
    Friend WithEvents FtpServerPortLabel As System.Windows.Forms.Label
    Friend WithEvents FtpUserIdLabel As System.Windows.Forms.Label
    Friend WithEvents FtpPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents WwwRootDirLabel As System.Windows.Forms.Label
    Friend WithEvents WwwDefaultPageLabel As System.Windows.Forms.Label
    Friend WithEvents WwwFtpServersGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TabPage held in one of these fields is only displayed while it belongs to a TabControl's
    ''' TabPages collection. The field alone does not make the page visible.
    ''' </summary>
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents ServerMonitorTab As System.Windows.Forms.TabPage
    Friend WithEvents UsersAndProfilesTab As System.Windows.Forms.TabPage
    Friend WithEvents OptionsTab As System.Windows.Forms.TabPage
    Friend WithEvents UsersTabControl As System.Windows.Forms.TabControl
    Friend WithEvents UsersTab As System.Windows.Forms.TabPage
    Friend WithEvents DbProfilesTab As System.Windows.Forms.TabPage
    Friend WithEvents RemoteAdminTab As System.Windows.Forms.TabPage
    Friend WithEvents ClientOptionsTab As System.Windows.Forms.TabPage
    Friend WithEvents AddDbProfileButton As System.Windows.Forms.Button
    Friend WithEvents FilterDbProfilesButton As System.Windows.Forms.Button
    Friend WithEvents EditDbProfileButton As System.Windows.Forms.Button
    Friend WithEvents DeleteDbProfileButton As System.Windows.Forms.Button
    Friend WithEvents ClearFilterDbProfilesButton As System.Windows.Forms.Button
    Friend WithEvents MoveDbProfileButton As System.Windows.Forms.Button
    Friend WithEvents CopyDbProfileButton As System.Windows.Forms.Button
    Friend WithEvents AdminPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResetAdminPasswordButton As System.Windows.Forms.Button
    Friend WithEvents ClientDirPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SelectClientDirPathButton As System.Windows.Forms.Button
    Friend WithEvents MySqlDataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MySqlServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MySqlPortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MySqlUserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MySqlPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MySqlDataCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AvailMySqlDbsButton As System.Windows.Forms.Button
    Friend WithEvents MySqlServerLabel As System.Windows.Forms.Label
    Friend WithEvents MySqlUserLabel As System.Windows.Forms.Label
    Friend WithEvents MySqlPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents MySqlPortLabel As System.Windows.Forms.Label
    Friend WithEvents MsSqlServerDataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AuthenticationGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MsSqlUserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MsSqlPasswordTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The sibling rule for radio buttons noted above also decides whether these two exclude each
    ''' other.
    ''' </summary>
    Friend WithEvents IntegratedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LogonDataRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MsSqlServerDataCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MsSqlServerLabel As System.Windows.Forms.Label
    Friend WithEvents MsSqlUserIdLabel As System.Windows.Forms.Label
    Friend WithEvents Label_PasswordMSSQLServer As System.Windows.Forms.Label
    Friend WithEvents PostgreSqlDataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PostgreSqlServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostgreSqlPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostgreSqlUserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostgreSqlPortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostgreSqlDataCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AvailPostgreSqlDbsButton As System.Windows.Forms.Button
    Friend WithEvents PostgreSqlServerLabel As System.Windows.Forms.Label
    Friend WithEvents PostgreSqlUserLabel As System.Windows.Forms.Label
    Friend WithEvents PostgreSqlPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PostgreSqlPortLabel As System.Windows.Forms.Label
    Friend WithEvents AvailableDbEnginesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MsAccessCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_MySQL As System.Windows.Forms.CheckBox
    Friend WithEvents MySqlOdbcCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MsSqlServerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PostgreSqlOdbcCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TinyTmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TradosWorkbenchCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ZalriDexServerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AdminPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents ClientDirPathLabel As System.Windows.Forms.Label
    Friend WithEvents MaxActionsShownTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxActionsShownLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 while nothing is selected, so code reading this box
    ''' or ServerSocketComboBox must allow for that value.
    ''' </summary>
    Friend WithEvents ServerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_SQLite As System.Windows.Forms.CheckBox
    Friend WithEvents AvailMsSqlDbsButton As System.Windows.Forms.Button
    Friend WithEvents HighPriorityForRequestsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ServerSocketComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ServerSocketLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshServerDataButton As System.Windows.Forms.Button
    Friend WithEvents RefreshServerData2Button As System.Windows.Forms.Button
    Friend WithEvents RemoteOptionsTab As System.Windows.Forms.TabPage
    Friend WithEvents SetServerDbTypeSelectionButton As System.Windows.Forms.Button
    Friend WithEvents SetServerDbTypeCreationButton As System.Windows.Forms.Button
    Friend WithEvents CheckServerPortsButton As System.Windows.Forms.Button
    Friend WithEvents OptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ShowConnDialogCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MaxTimeSingleLabel As System.Windows.Forms.Label
    Friend WithEvents TextBox_MaxTimeSingle As System.Windows.Forms.TextBox
    Friend WithEvents Label_MaxTimeComplex As System.Windows.Forms.Label
    Friend WithEvents MaxTimeComplexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EncodingMethodLabel As System.Windows.Forms.Label
    Friend WithEvents EncodingMethodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PasswordEncodingLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordEncodingComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ServerDataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ServerLabel As System.Windows.Forms.Label
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ServerClient As System.Windows.Forms.TextBox
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents AdminPassword2Label As System.Windows.Forms.Label
    Friend WithEvents AdminPassword2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserDataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents UserIdLabel As System.Windows.Forms.Label
    Friend WithEvents UserIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DbProfileLabel As System.Windows.Forms.Label
    Friend WithEvents GetDbProfilesButton As System.Windows.Forms.Button
    Friend WithEvents EditUserDataButton As System.Windows.Forms.Button
    Friend WithEvents DbProfilesListBox As System.Windows.Forms.ListBox
    Friend WithEvents ConnectionInterface2GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TimeOut2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Winsock2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents InternetExplorer2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ConnectionOptions2Button As System.Windows.Forms.Button
    Friend WithEvents TimeOut2Label As System.Windows.Forms.Label
    Friend WithEvents DisplayOptions2GroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Nothing in these declarations ties ComboBoxOne, ComboBoxTwo, ComboBoxThree, ButtonThree,
    ''' ButtonFour, Label2, LabelThree or Label4 to any other control. They are known only by these
    ''' names.
    ''' </summary>
    Friend WithEvents ComboBoxOne As System.Windows.Forms.ComboBox
    Friend WithEvents LocalizeSecondButton As System.Windows.Forms.Button
    Friend WithEvents ComboBoxTwo As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxThree As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonThree As System.Windows.Forms.Button
    Friend WithEvents ComboBox_InterfaceLang2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelThree As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InterfaceLang2Label As System.Windows.Forms.Label
    Friend WithEvents ButtonFour As System.Windows.Forms.Button
    Friend WithEvents RequestProcessingComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RequestProcessingLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox_GetDBInferfaceFromPool As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This is the last control field. The fields after it hold the form's own working state rather
    ''' than controls.
    ''' </summary>
    Friend WithEvents CheckBox_UseZLibNet As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, so this field and the other Dim fields below
    ''' are visible only inside DesignerForm. The port is stored as a String and starts as Nothing,
    ''' so comparisons are textual unless it is converted.
    ''' </summary>
    Dim sSelectedServerPort As String

    ''' <summary>
    ''' The four Boolean flags are per-form instance fields, each starting False. A second
    ''' DesignerForm object gets its own copies and does not share them with the first.
    ''' </summary>
    Dim IsLoadingSettings As Boolean
    Dim IsRefreshingLists As Boolean
    Dim IsSettingsDirty As Boolean
    Dim IsClosingForm As Boolean

    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until assigned or ReDim'd. Indexing
    ''' it or reading its Length before then throws a NullReferenceException.
    ''' </summary>
    Dim ControlPlacements() As App.Layout.FormLayout.FormPlacement
    ''' <summary>
    ''' mint_ClientType is Public and starts at 0. Any code with a reference to the form can set it
    ''' directly, without going through a control or method of the form.
    ''' </summary>
    Public mint_ClientType As Integer
    ''' <summary>
    ''' These index fields are Public Integers that start at 0. If used as positions in a zero-based
    ''' .NET collection, that default equals the first position, so the value alone does not show
    ''' whether it was ever set.
    ''' </summary>
    Public ClientIndex As Integer
    Public UserIndex As Integer
    Public AdminIndex As Integer
    Public DbProfileIndex As Integer

    ''' <summary>
    ''' The field is Private and Nothing until assigned. Any member access through it before
    ''' assignment throws a NullReferenceException.
    ''' </summary>
    Private ActiveServerConfig As kt.ReceiveBuffer
    ''' <summary>
    ''' The field is typed Logging.LogFile, whatever its name suggests. Like the field above it, it
    ''' is Nothing until assigned.
    ''' </summary>
    Private ActiveClientConfig As Logging.LogFile
    ''' <summary>
    ''' SortColumn and SortOrder are plain Integers starting at 0. Nothing in their declarations
    ''' limits them to valid column numbers or to particular order values.
    ''' </summary>
    Dim SortColumn As Integer
    Dim SortOrder As Integer
    ''' <summary>
    ''' ListTopIndex starts at 0 and is Private. It keeps its value only for the lifetime of this
    ''' form object.
    ''' </summary>
    Dim ListTopIndex As Integer
    ''' <summary>
    ''' RefreshInterval starts at 0. If it is handed to a System.Windows.Forms.Timer as its
    ''' Interval, zero is rejected with an ArgumentOutOfRangeException, so it needs a positive value
    ''' first.
    ''' </summary>
    Dim RefreshInterval As Integer

#Region "Windows Form-Designer"

    ''' <summary>
    ''' Instance is Shared, so there is one slot for all DesignerForm objects. It is Nothing until
    ''' assigned, and assigning a new form replaces the previous reference. A form closed or
    ''' disposed while stored here stays referenced until the field is cleared or overwritten.
    ''' </summary>
    Friend Shared Instance As DesignerForm

#End Region

End Class
End Namespace
