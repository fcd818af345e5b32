' Edits the stored database connection settings: LoadSettings copies values from the application's
' item store into the controls, and SaveSettings writes the two encoding choices back. On load,
' the four encoding items are saved into fields and then blanked in the store. OK rewrites them
' through SaveSettings, and Cancel puts the saved copies back. Any edit to a connection field goes
' through RefreshControls into the List... handler, which queries the server and rebuilds
' ConnectionDb; selecting a listed profile then binds that database and records its index as
' ServerDataLast. IsInitialising stays True while LoadSettings fills controls, so their change
' events neither requery nor flag the ribbon.
Namespace DatabaseSettings
Partial Friend Class SettingsForm

    ''' <summary>
    ''' Reset to True by LoadSettings and Cancel, and set to False only by OK.
    ''' </summary>
    Public EncryptPassword As Boolean = True
    Public ServerName As String
    ''' <summary>
    ''' Holds the profile list from the last query, or Nothing. The list box's selection handler
    ''' refuses any selection while this is Nothing.
    ''' </summary>
    Private ConnectionDb As ProfileCollections.DbProfileList

    Public ProfileIndex As Integer
    Public UseSinglePort As Boolean = False

    Public MaxTimeSingle As Integer
    Public MaxTimeComplex As Integer

    Public EncodingMethod As Integer

    ''' <summary>
    ''' True only inside LoadSettings. RefreshControls and TextBox_TextChanged return early while it
    ''' is set.
    ''' </summary>
    Private IsInitialising As Boolean

    ''' <summary>
    ''' Set by LoadSettings after it blanks the encoding items, so Cancel knows the Saved* fields
    ''' hold values that must be written back.
    ''' </summary>
    Private EncodingSettingsCleared As Boolean
    Private SavedStringEncoding As Object
    Private SavedStringEncodingPos As Object
    Private SavedPasswordEncoding As Object
    Private SavedPasswordEncodingPos As Object

'==========

    Public Sub New()
        Me.InitializeComponent()
    End Sub

'==========

    Private Sub CommandButton_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_OK.Click

        Me.SaveSettings()
        ' SaveSettings has just rewritten the encoding items, so a later Cancel must not overwrite
        ' them with the older saved copies.
        Me.EncodingSettingsCleared = False
        Me.EncryptPassword = False
        Me.Hide()
    End Sub

'==========

    Private Sub CommandButton_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_Cancel.Click
        ' The saved copies are restored only if LoadSettings blanked the store since the last OK
        ' or Cancel.
        If Me.EncodingSettingsCleared Then
            Globals.ThisAddIn.Application.Item("StringEncoding") = Me.SavedStringEncoding
            Globals.ThisAddIn.Application.Item("StringEncodingPos") = Me.SavedStringEncodingPos
            Globals.ThisAddIn.Application.Item("PasswordEncoding") = Me.SavedPasswordEncoding
            Globals.ThisAddIn.Application.Item("PasswordEncodingPos") = Me.SavedPasswordEncodingPos
            Me.EncodingSettingsCleared = False
        End If
        Me.EncryptPassword = True
        Me.Hide()
    End Sub

'==========

    Private Sub CommandButton_GetDBprofiles_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_GetDBprofiles.Click

        Dim myServer As String
        Dim myPort As Integer
        Dim myUserId As String
        Dim myPassword As String
        Dim myStringEncoding As String
        Dim myPasswordEncoding As String
        Dim myServerClientProgID As String
        Dim myControl As ControlOptions = Globals.ThisAddIn.Application.Item("ControlObject")

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        System.Windows.Forms.Application.DoEvents()

        myServer = Me.TextBox_Server.Text
        ' A port that is empty or not numeric is sent to the server as 0.
        If Not Integer.TryParse(Me.TextBox_Port.Text, myPort) Then myPort = 0

        myUserId = Me.TextBox_UserID.Text
        myPassword = Me.TextBox_Password.Text

        myStringEncoding = Me.ComboBox_EncodingMethod.Text
        myPasswordEncoding = Me.ComboBox_PasswordEncoding.Text

        myServerClientProgID = Me.TextBox_ServerClient.Text

        Try
            'add a global parameter according to the settings in the connection dialog
            myControl.SetProgAdvValues(Me.CheckBox_SinglePortAccess.Checked, myPort, (myStringEncoding = "UNICODE"), myPasswordEncoding, True, False, myServerClientProgID)

            ' A fresh DbProfileList replaces any earlier one on every call, and the profiles list
            ' box is passed in as sItemToListAutoQuerier.
            Me.ConnectionDb = New ProfileCollections.DbProfileList(Globals.ThisAddIn, Globals.ThisAddIn.Application, sItemToListAutoQuerier:=Me.ListBox_DBprofiles)
            With Me.ConnectionDb
                .GetAll(myServer, myPort, myUserId, myPassword, "postgres")
                If Not .IsSuccessful Then
                    .OutputMessage(sMessText:=.GetLastError)
                ' The connection values are written to the store only when GetAll succeeded and
                ' Initialize returns True, so a failed query leaves the previous server data in
                ' place.
                ElseIf .Initialize Then
                    Globals.ThisAddIn.Application.Item("ServerData") = myServer
                    Globals.ThisAddIn.Application.Item("PortData") = myPort
                    Globals.ThisAddIn.Application.Item("UserID") = myUserId
                    Globals.ThisAddIn.Application.Item("Password") = myPassword
                End If
            End With
        Catch ex As Exception
            ' Any failure ends here, so the cursor reset below still runs. A click on List... shows
            ' it; the query that RefreshControls runs on each edit stays quiet.
            If eventSender Is Me.CommandButton_GetDBprofiles Then MsgBoxAdv(ex.Message)
            System.Windows.Forms.Application.DoEvents()
        End Try

        ' Reached on both success and failure, because the Catch swallows every exception.
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

'==========

    Private Sub CommandButton_EditUserData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_EditUserData.Click
        Me.ProfileIndex = Me.ListBox_DBprofiles.SelectedIndex

        Dim myServerDataLast As Integer
        Dim myListBoxItem As ListBoxItem
        Dim myString As String

        ' ServerDataLast is the list index of the profile last bound by the selection handler,
        ' with -1 for none.
        myServerDataLast = CInt(Globals.ThisAddIn.Application.Item("ServerDataLast"))

        ' Deleting the profile that was last opened needs an extra confirmation, and on OK
        ' ServerDataLast is reset to -1 and the entry is taken out of the list box.
        If myServerDataLast.Equals(Me.ListBox_DBprofiles.SelectedIndex) Then
            myString = MsgBoxAdv(eMessageText:=rsrResourceManager.GetString("cdMsg_Delete_Previously"),
                                  eStyle:=MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel,
                                  sTitle:=Globals.ThisAddIn.GetResourceManager.GetString("cdMsg_Delete_Previously_Title"),
                                  eHelpIndex:=rdbC1_V3Help.HelpIndex_MsgBox_DeletePreviouslyOpenRepository)
            ' MsgBoxAdv returns text, so it is compared with the Cancel result converted by CStr.
            If myString = CStr(MsgBoxResult.Cancel) Then Exit Sub

            Globals.ThisAddIn.Application.Item("ServerDataLast") = -1
            myListBoxItem = CType(Me.ListBox_DBprofiles.SelectedItem, ListBoxItem)
            Me.ListBox_DBprofiles.Items.Remove(myListBoxItem)
        End If

        ' The placeholders %1 to %5 are replaced with the localized button captions, so the
        ' message names the buttons exactly as the user sees them.
        myString = rsrResourceManager.GetString("cdMsg_Delete_Also_History").
                            Replace("%1", rsrResourceManager.GetString("cmBtn_Delete")).
                            Replace("%2", rsrResourceManager.GetString("cmBtn_OK")).
                            Replace("%3", rsrResourceManager.GetString("cdCmd_GetDBProfiles")).
                            Replace("%4", rsrResourceManager.GetString("cmBtn_Yes")).
                            Replace("%5", rsrResourceManager.GetString("cmBtn_No"))
        myString = MsgBoxAdv(
                                eMessageText:=myString,
                                eStyle:=MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel,
                                sTitle:=Globals.ThisAddIn.GetResourceManager.GetString("cdMsg_Delete_Also_History_Title"),
                                eHelpIndex:=rdbC1_V3Help.HelpIndex_MsgBox_DeleteAlsoHistory
                                                )
        If myString = CStr(MsgBoxResult.Cancel) Then Exit Sub

    End Sub

'==========

    Private Sub ComboBox_PasswordEncoding_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBox_PasswordEncoding.SelectedIndexChanged
        ' Only the second entry of the password encoding list masks the typed password; every
        ' other entry shows it in clear text.
        If Me.ComboBox_PasswordEncoding.SelectedIndex = 1 Then
            Me.TextBox_Password.UseSystemPasswordChar = True
        Else
            Me.TextBox_Password.UseSystemPasswordChar = False
        End If
    End Sub

'==========

    Private Sub ConnectionData_Changed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox_Port.TextChanged, TextBox_Server.TextChanged, TextBox_UserID.TextChanged, TextBox_Password.TextChanged, ComboBox_EncodingMethod.SelectedIndexChanged, TextBox_ServerClient.TextChanged
        ' Every keystroke in these fields requeries the server. The text boxes also raise
        ' TextBox_TextChanged, so both handlers run.
        Me.RefreshControls()
    End Sub

'==========

    Private Sub SettingsForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.LoadSettings()
    End Sub

'===========

    Private Sub CommandButton_Help_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandButton_Help.Click
        rdbAddIn_Help(rdbC1_V3Help.HelpIndex_WindowConnectionStringToADatabase)
    End Sub

'==========

    Public Sub LoadSettings()

        Dim StringList As String
        Dim StringPosition As Integer
        Dim StringItem As String
        Dim StringTransfer As String

        Dim i As Integer

        ' Dropping the old profile list means no list selection can bind a database until a new
        ' query runs.
        Me.ConnectionDb = Nothing

        Me.EncryptPassword = True

        Me.IsInitialising = True

        'set combo lists
        If Globals.ODBCmode = False Then
            With Me.ComboBox_EncodingMethod
                .Items.Clear()
                ' Making the drop-down as tall as the list shows every entry without scrolling.
                .MaxDropDownItems = sOData.DbOperSettings.EO.Length   'sets the length of the drop down list
                For i = 0 To sOData.DbOperSettings.EO.Length - 1
                    .Items.Add(sOData.DbOperSettings.EO.Text(i))
                Next i
                ' Setting SelectedIndex on an empty combo would throw, hence the count check.
                If .Items.Count > 0 Then .SelectedIndex = 0 'only when the combobox is not empty
            End With
            With Me.ComboBox_PasswordEncoding
                .Items.Clear()
                .MaxDropDownItems = sOData.DbOperSettings.PWO.Length   'sets the length of the drop down list
                For i = 0 To sOData.DbOperSettings.PWO.Length - 1
                    .Items.Add(sOData.DbOperSettings.PWO.Text(i))
                Next i
                If .Items.Count > 0 Then .SelectedIndex = 0 'only when the combobox is not empty
            End With

        End If


        'set values
        Me.CheckBox_ShowConnDialog.Checked = CBool(Globals.ThisAddIn.Application.Item("ShowConnDialog"))

        Me.TextBox_MaxTimeSingle.Text = CStr(Globals.ThisAddIn.Application.Item("MaxTimeSingle"))
        Me.TextBox_MaxTimeComplex.Text = CStr(Globals.ThisAddIn.Application.Item("MaxTimeComplex"))

        'set the last settings
        If Globals.ODBCmode = False Then

            With Me.ComboBox_EncodingMethod
                .Text = CStr(Globals.ThisAddIn.Application.Item("StringEncoding"))
                ' The stored position is applied after the text, so for a drop-down list the index
                ' decides what is shown.
                .SelectedIndex = Globals.ThisAddIn.Application.Item("StringEncodingPos")
            End With

            With Me.ComboBox_PasswordEncoding
                .Text = CStr(Globals.ThisAddIn.Application.Item("PasswordEncoding"))
                .SelectedIndex = Globals.ThisAddIn.Application.Item("PasswordEncodingPos")
            End With

                ' The values are copied before they are blanked below, because Cancel writes these
                ' copies back.
                Me.SavedStringEncoding = Globals.ThisAddIn.Application.Item("StringEncoding")
                Me.SavedStringEncodingPos = Globals.ThisAddIn.Application.Item("StringEncodingPos")
                Me.SavedPasswordEncoding = Globals.ThisAddIn.Application.Item("PasswordEncoding")
                Me.SavedPasswordEncodingPos = Globals.ThisAddIn.Application.Item("PasswordEncodingPos")
                Me.EncodingSettingsCleared = True
                'delete settings
                Globals.ThisAddIn.Application.Item("StringEncoding") = ""
                ' The stored values are cleared once read. SaveSettings, reached through OK,
                ' writes them again, and Cancel restores the values read here.
                Globals.ThisAddIn.Application.Item("StringEncodingPos") = 0
                Globals.ThisAddIn.Application.Item("PasswordEncoding") = ""
                Globals.ThisAddIn.Application.Item("PasswordEncodingPos") = 0
        End If

        'debug the last settings
        If DEBUGGING_ENABLED Then
            ' Runs after the blanking when ODBCmode is off, so it shows the cleared values, not
            ' the loaded ones.
            MsgBoxAdv("StringEncodingPos " & CStr(Globals.ThisAddIn.Application.Item("StringEncodingPos")) & " StringEncoding " & CStr(Globals.ThisAddIn.Application.Item("StringEncoding")))
        End If

        Me.ListBox_DBprofiles.Items.Clear()

        StringList = CStr(Globals.ThisAddIn.Application.Item("ServerDataList"))

        ' Appending a separator means the last entry is terminated too. An empty store becomes a
        ' single separator, and the loop then adds nothing.
        StringList = StringList & ChrW(29)

        StringPosition = 1

#Disable Warning BC42016 ' Conversion von 'Integer' in"String" implizit
        ' Trace for entries A and B, with | standing for ChrW(29): the list becomes "A|B|". From
        ' position 1 the item is "A", the next start is 3, then "B", then position 5, where no
        ' separator is left and the loop ends.
        Do Until InStr(StringPosition + 1, StringList, ChrW(29)) = 0
#Enable Warning BC42016 ' Conversion von 'Integer' in"String" implizit
            StringItem = Mid(StringList, StringPosition, InStr(StringPosition, StringList, ChrW(29)) - StringPosition)
            ' Each entry keeps its trailing separator, which the selection handler strips off
            ' before binding the database.
            StringTransfer = StringItem + ChrW(29)
            StringPosition = InStr(StringPosition + 1, StringList, ChrW(29))
            StringPosition = StringPosition + 1
            Me.ListBox_DBprofiles.Items.Add(New ListBoxItem(StringTransfer, StringTransfer))
        Loop

        'select the last item in the list box
        ProfileIndex = Globals.ThisAddIn.Application.Item("ServerDataLast")
        ' A negative ServerDataLast means no profile was last bound, so the list stays unselected
        ' and the server fields are not filled from the store.
        If ProfileIndex > -1 Then
            With Me.ListBox_DBprofiles
                .SelectedIndex = ProfileIndex
                ' These text box changes fire while IsInitialising is still True, so they do not
                ' start a query.
                Me.TextBox_Server.Text = CStr(Globals.ThisAddIn.Application.Item("ServerData"))
                Me.TextBox_Port.Text = CStr(Globals.ThisAddIn.Application.Item("PortData"))
                Me.TextBox_UserID.Text = CStr(Globals.ThisAddIn.Application.Item("UserID"))
                Me.TextBox_Password.Text = CStr(Globals.ThisAddIn.Application.Item("Password"))
            End With
        End If

        ' Fills the frame below the label with a 5 pixel margin. For example, with frame height
        ' 200 and frame top 10, and label top 30 and label height 15, the result is 200 - (20 + 15
        ' + 5) = 160.
        Me.ListBox_DBprofiles.Height = Me.Frame_ServerData.Height - _
                                        ((Me.Label_DBprofile.Top - Me.Frame_ServerData.Top) + _
                                        Me.Label_DBprofile.Height + 5)

        Me.EncodingMethod = sOData.DbOperId.DbConnection

        Me.IsInitialising = False
    End Sub

'===========

    Public Sub SaveSettings()

        ' Position maps the selected combo item to its place in the EO list: 0 is stored as ASCII,
        ' 1 as UNICODE, and any other value as INTERNAL. The raw position is stored unchanged next
        ' to the text.
        Dim SelectedPosition As Integer = sOData.DbOperSettings.EO.Position(Me.ComboBox_EncodingMethod.SelectedItem)
        Select Case SelectedPosition
            Case 0
                Globals.ThisAddIn.Application.Item("StringEncoding") = "ASCII"
            Case 1
                Globals.ThisAddIn.Application.Item("StringEncoding") = "UNICODE"
            Case Else
                Globals.ThisAddIn.Application.Item("StringEncoding") = "INTERNAL"
        End Select
        Globals.ThisAddIn.Application.Item("StringEncodingPos") = SelectedPosition

        ' Same scheme for the password list: 0 is TEXT, 1 is ASTERISK, and any other value is
        ' ENCODED.
        SelectedPosition = sOData.DbOperSettings.PWO.Position(Me.ComboBox_PasswordEncoding.SelectedItem)
        Select Case SelectedPosition
            Case 0
                Globals.ThisAddIn.Application.Item("PasswordEncoding") = "TEXT"
            Case 1
                Globals.ThisAddIn.Application.Item("PasswordEncoding") = "ASTERISK"
            Case Else
                Globals.ThisAddIn.Application.Item("PasswordEncoding") = "ENCODED"
        End Select
        Globals.ThisAddIn.Application.Item("PasswordEncodingPos") = SelectedPosition

    End Sub

    Public Sub RefreshControls()

        ' Without this guard, LoadSettings would start a server query for each control it fills.
        If Me.IsInitialising Then Return

        ' Clearing the list and the old connection first means a stale profile cannot be selected
        ' and bound while the new query runs.
        Me.ConnectionDb = Nothing

        Me.ListBox_DBprofiles.Items.Clear()
        ' Repaints the emptied list at once, before the possibly slow query blocks the UI thread.
        Me.ListBox_DBprofiles.Update()
        Me.CommandButton_GetDBprofiles_Click(Me, System.EventArgs.Empty)
    End Sub

'===========

    Private Sub TextBox_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TextBox_Server.KeyDown, TextBox_Port.KeyDown, TextBox_UserID.KeyDown, TextBox_Password.KeyDown, TextBox_ServerClient.KeyDown, TextBox_MaxTimeSingle.KeyDown, TextBox_MaxTimeComplex.KeyDown
        ProcessKeyDown(eventArgs)
    End Sub

    Private Sub TextBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox_Server.TextChanged, TextBox_Port.TextChanged, TextBox_UserID.TextChanged, TextBox_Password.TextChanged, TextBox_ServerClient.TextChanged, TextBox_MaxTimeSingle.TextChanged, TextBox_MaxTimeComplex.TextChanged
        ' Marks the ribbon as having unsaved settings for user edits only, not for values filled
        ' in by LoadSettings.
        If Not Me.IsInitialising Then Globals.Ribbons.QuerierRibbon.MenuSettingsMadeChanged(True)
    End Sub

    Public Sub ProcessKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)

        ' Enter and any key value above 31 pass through. Other low values are marked handled, for
        ' example Backspace (8), Tab (9) or Escape (27).
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            e.Handled = False
        ElseIf e.KeyValue > 31 And e.KeyValue <> AscW(vbCrLf.Chars(1)) And e.KeyValue <> AscW(vbCrLf.Chars(0)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

'===========

    Private Sub ListBox_DBprofiles_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListBox_DBprofiles.SelectedIndexChanged

        ' Binding a database needs the profile list from a completed query; without one, any
        ' selection is cleared straight away.
        If Not Me.ConnectionDb Is Nothing AndAlso Me.ListBox_DBprofiles.SelectedIndex > -1 Then
            With Me.ConnectionDb
                ' Left with Len - 1 drops the trailing separator each entry carries from
                ' LoadSettings. For example, "A" followed by ChrW(29) becomes "A".
                If .SetDataBase(Microsoft.VisualBasic.Left(Me.ListBox_DBprofiles.SelectedItem.text, Len(Me.ListBox_DBprofiles.SelectedItem.text) - 1), "postgres") Then
                    ' Only a successful bind updates ServerDataLast, which LoadSettings and the
                    ' delete check both read.
                    Globals.ThisAddIn.Application.Item("ServerDataLast") = Me.ListBox_DBprofiles.SelectedIndex
                Else
                    ' Clearing the selection raises this handler again with index -1, and that
                    ' pass only repaints.
                    Me.ListBox_DBprofiles.SelectedIndex = -1
                End If
            End With
        ElseIf Me.ConnectionDb Is Nothing AndAlso Me.ListBox_DBprofiles.SelectedIndex > -1 Then
            Me.ListBox_DBprofiles.SelectedIndex = -1
        End If
        Me.Refresh()
    End Sub

End Class
End Namespace
