' A dialog where the user picks a database kind with option buttons; the choice is written into
' public fields that the caller reads after the form closes. OK runs SelectType and closes, Cancel
' runs CancelDialog and closes, and Help shows help. Paint turns on KeyPreview so that KeyDown can
' map Alt+J or Return, Escape and F1 onto those buttons, and ProcessKeyDown turns arrow keys on
' the two buttons into Tab moves. LoadSettings removes the sizing border and SaveSettings puts it
' back, changing the client size by the fixed frame metrics.
Namespace App.DatabaseSetup
Friend Class DatabaseTypeDialog
    Inherits System.Windows.Forms.Form
    Private isRepainting As Boolean
    Public Flags As App.FlagSet.ProjectFlags
    ''' <summary>
    ''' Holds settings that SelectType reads from section "GlobalOptions", key "DatabaseType".
    ''' </summary>
    Private exportOptions As New ReportSettings.ExportOptions2
    ''' <summary>
    ''' Set to True only inside SelectType and never cleared in this class, so it keeps its value
    ''' across repeated OK clicks.
    ''' </summary>
    Public DatabaseTypeChanged As Boolean
    Public UseAccess As String
    Public UseSqlServer As String
    Public DatabaseKind As String
    Public InverseFeaturesEnabled As String
    Public DoNotShowAgain As Boolean
    Public SelectedTypeIndex As Byte
    Public Confirmed As Boolean
    Friend Shared CurrentInstance As DatabaseTypeDialog

    Private Sub CommandButton_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_OK.Click
        '－－－－－－－－－－－－－－－－－－－－
        'OKボタン
        '－－－－－－－－－－－－－－－－－－－－
        SelectType(SelectedTypeIndex)

        Me.Close()
    End Sub

    Private Sub CommandButton_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click
        '－－－－－－－－－－－－－－－－－－－－
        'キャンセルボタン
        '－－－－－－－－－－－－－－－－－－－－
        CancelDialog()

        Me.Close()
    End Sub

    Private Sub CommandButton_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click
        '－－－－－－－－－－－－－－－－－－－－
        'ヘルプボタン
        '－－－－－－－－－－－－－－－－－－－－
        ShowDatabaseTypeHelp()

    End Sub

    Public Sub LoadSettings()
        '－－－－－－－－－－－－－－－－－－－－
        'フォームをサイズ変更不可にする
        '－－－－－－－－－－－－－－－－－－－－
        Dim frameWidth As Integer
        Dim frameHeight As Integer

        If Me.ControlBox = True Then

            'サイズ変更を不可に
            SetWindowLong(Me.Handle, -16, GetWindowLong(Me.Handle, -16) And Not WS_SIZEBOX)
            'タイトルバーの上にもつアイコン等を無効に
            frameWidth = GetSystemMetrics(SM_CXFIXEDFRAME)
            frameHeight = GetSystemMetrics(SM_CYFIXEDFRAME)
            ' Shrinks each axis by twice the fixed frame size; with a 3-pixel frame, a 400x300
            ' client area becomes 394x294.
            Me.ClientSize = New System.Drawing.Size(Me.ClientRectangle.Width - frameWidth * 2, Me.ClientRectangle.Height - frameHeight * 2)
        End If

    End Sub

    Public Sub SaveSettings()
        '－－－－－－－－－－－－－－－－－－－－
        'フォームをサイズ変更不可にした状態から
        'サイズ変更可能にする
        '－－－－－－－－－－－－－－－－－－－－
        Dim frameWidth As Integer
        Dim frameHeight As Integer

        If Me.ControlBox = True Then

            'サイズ変更不可になっていればサイズ変更可にする
            If (GetWindowLong(Me.Handle, -16) And WS_SIZEBOX) = 0 Then
                SetWindowLong(Me.Handle, -16, GetWindowLong(Me.Handle, -16) Or WS_SIZEBOX)
                frameWidth = GetSystemMetrics(SM_CXFIXEDFRAME)
                frameHeight = GetSystemMetrics(SM_CYFIXEDFRAME)
                ' Reverses the shrink in LoadSettings; with the same metrics, 394x294 returns to
                ' 400x300.
                Me.ClientSize = New System.Drawing.Size(Me.ClientRectangle.Width + frameWidth * 2, Me.ClientRectangle.Height + frameHeight * 2)
            End If

        End If

    End Sub

    Private Sub DatabaseTypeDialog_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        '－－－－－－－－－－－－－－－－－－－－
        'キーボード操作（画面共通のキー操作以外）
        '－－－－－－－－－－－－－－－－－－－－
        If ((e.KeyCode = System.Windows.Forms.Keys.J AndAlso e.Modifiers = System.Windows.Forms.Keys.Alt) OrElse (e.KeyCode = System.Windows.Forms.Keys.Return)) AndAlso CommandButton_OK.Enabled = True Then
            'Alt + J , Return（エンター）キーで［OK］ボタン
            CommandButton_OK.Focus()
            ' Calling the handler directly runs the same path as a click: SelectType, then Close.
            CommandButton_OK_Click(CommandButton_OK, New System.EventArgs())

        ElseIf (e.KeyCode = System.Windows.Forms.Keys.Escape) AndAlso CommandButton_Cancel.Enabled = True Then
            'Escapeキーで［キャンセル］ボタン
            CommandButton_Cancel.Focus()
            CommandButton_Cancel_Click(CommandButton_Cancel, New System.EventArgs())


        ElseIf (e.KeyCode = System.Windows.Forms.Keys.F1) AndAlso CommandButton_Help.Enabled = True Then
            'F1キーでヘルプ
            CommandButton_Help.Focus()
            CommandButton_Help_Click(CommandButton_Help, New System.EventArgs())

        End If
    End Sub


    Private Sub DatabaseTypeDialog_Paint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Paint
        '－－－－－－－－－－－－－－－－－－－－
        'キー設定
        '－－－－－－－－－－－－－－－－－－－－
        '現在再描画中か
        If isRepainting = True Then
            Exit Sub
        End If

        ' With KeyPreview on, the form's KeyDown receives keys before the focused control does,
        ' which the shortcuts in DatabaseTypeDialog_KeyDown need.
        Me.KeyPreview = True

    End Sub

    Public Sub ProcessKeyDown(ByVal eventArgs As System.Windows.Forms.KeyEventArgs)
        '－－－－－－－－－－－－－－－－－－－－
        '特殊なキーの操作を別のキーに置き換える
        '－－－－－－－－－－－－－－－－－－－－
        If Me.ActiveControl Is CommandButton_OK OrElse Me.ActiveControl Is CommandButton_Cancel Then
            'アクティブなコントロールがボタンなら
            If eventArgs.KeyCode = Windows.Forms.Keys.Left OrElse eventArgs.KeyCode = Windows.Forms.Keys.Up Then

                'LEFTキー/UPキーは SHIFT+TAB として
                eventArgs.Handled = True
                ' Handled stops the default arrow handling, and SendWait waits until the Shift+Tab
                ' has been processed before returning.
                System.Windows.Forms.SendKeys.SendWait("+{TAB}")

            ElseIf eventArgs.KeyCode = Windows.Forms.Keys.Right OrElse eventArgs.KeyCode = Windows.Forms.Keys.Down Then

                'RIGHTキー/DOWNキーは TAB として
                eventArgs.Handled = True
                System.Windows.Forms.SendKeys.SendWait("{TAB}")
            End If
        End If

    End Sub

    Public Sub SelectType(ByVal index As Integer)
        '－－－－－－－－－－－－－－－－－－－－
        'オプション設定の書き込み
        'INIファイル
        '－－－－－－－－－－－－－－－－－－－－
        '使用するデータベースタイプ
        If (CInt(Val(exportOptions("GlobalOptions", "DatabaseType", ""))) And &H1) = &H1 Then

            If Flags Is Nothing AndAlso (OptionButton_Access.Checked = True OrElse OptionButton_MSSQLServer.Checked = True OrElse OptionButton_MySQL.Checked = True OrElse OptionButton_MySQLODBC.Checked = True) Then

                DatabaseTypeChanged = True
            End If
        End If

        ' Access and SQL Server are reported only through these two fields, each set from its own
        ' option button.
        UseAccess = ChoiceCode(OptionButton_Access.Checked)
        UseSqlServer = ChoiceCode(OptionButton_MSSQLServer.Checked)

        ' The first checked button in this order sets the code: 2 for MySQL, 3 for MySQL ODBC, 5
        ' for PostgreSQL ODBC, 6 for SQLite. Any other choice leaves it empty.
        If OptionButton_MySQL.Checked = True Then
            DatabaseKind = "2"
        ElseIf OptionButton_MySQLODBC.Checked = True Then
            DatabaseKind = "3"
        ElseIf OptionButton_PostGreSQLODBC.Checked = True Then
            DatabaseKind = "5"
        ElseIf OptionButton_SQLite.Checked = True Then
            DatabaseKind = "6"
        Else
            DatabaseKind = ""
        End If

        InverseFeaturesEnabled = ChoiceCode(CheckBox_EnableInverseFeatures.CheckState)
        ' CheckState converts to Boolean as nonzero: Unchecked gives False, while Checked or
        ' Indeterminate gives True.
        DoNotShowAgain = CheckBox_DoNotShowAgain.CheckState
    End Sub

#Region "（キー設定 / ショートカットキー）"
    Private Sub DatabaseTypeDialog_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        '－－－－－－－－－－－－－－－－－－－－
        '入力欄でのEnter,Escキー使用不可
        '－－－－－－－－－－－－－－－－－－－－
        Try
            ' Masking with Keys.KeyCode strips the modifier bits, so Return matches even with
            ' Shift held. Only focus moves here; the button is not clicked.
            If (PressedKey() And System.Windows.Forms.Keys.KeyCode) = System.Windows.Forms.Keys.Return AndAlso CommandButton_OK.Enabled = True Then
                '［OK］ボタン（ReturnKey）
                CommandButton_OK.Focus()
                Return
            End If

            ' Any exception raised while reading the pressed key is caught and discarded, so
            ' getting focus never fails because of this check.
            If (PressedKey() And System.Windows.Forms.Keys.KeyCode) = System.Windows.Forms.Keys.Escape AndAlso CommandButton_Cancel.Enabled = True Then
                '［キャンセル］ボタン（Escapeキー）
                CommandButton_Cancel.Focus()
                Return
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region 'ショートカットキー

End Class
End Namespace
