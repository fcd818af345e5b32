Namespace App.BracketConverter
Friend Class BracketSettingsForm
    Public Settings As bg.DocumentOptions
    Public BracketsOnly As Boolean
    Public DoNotTranslateUpTo As Boolean
    Public DoNotTranslateFirstChars As Boolean
    Private m_Active As Boolean
    Private m_Updating As Boolean
    Private m_UpToText As String
    Private m_Count As Integer
    Private m_Tag As Object
    Private Shared m_Instance As BracketSettingsForm
    ''' <summary>
    ''' Adds a bracket pair or updates an existing one, keyed by the opening text in the first box.
    ''' An empty opening text just clears the closing box. An empty closing text copies the opening
    ''' text, so entering only "|" stores the pair "|" / "|".
    ''' </summary>
    Private Sub CommandButton_AddBrackets_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_AddBrackets.Click
        Dim item As ListViewItem
        Dim lastIndex As Integer
        If Me.TextBox_NeueKlammer1.Text = "" Then
            Me.TextBox_NeueKlammer2.Text = ""
        Else
            If Me.TextBox_NeueKlammer2.Text = "" Then Me.TextBox_NeueKlammer2.Text = Me.TextBox_NeueKlammer1.Text
            ' Mono's FindItemWithText throws on an empty list where .NET returns Nothing.
            If Me.ListView_Klammern.Items.Count > 0 Then item = Me.ListView_Klammern.FindItemWithText(Me.TextBox_NeueKlammer1.Text, False, 0, False)
            If item Is Nothing Then
                ' Add appends to the end, so lastIndex + 1 is the new item's index. For example,
                ' with 3 items lastIndex is 2 and the new row sits at 3, where its closing column
                ' is attached.
                lastIndex = Me.ListView_Klammern.Items.Count - 1
                Me.ListView_Klammern.Items.Add(Me.TextBox_NeueKlammer1.Text)
                Me.ListView_Klammern.Items.Item(lastIndex + 1).SubItems.Add(Me.TextBox_NeueKlammer2.Text)
                Me.ListView_Klammern.Refresh()
            Else
                ' SubItems index 1 is the closing column created when the row was added.
                item.SubItems.Item(1).Text = Me.TextBox_NeueKlammer2.Text
            End If
        End If
    End Sub
    ''' <summary>
    ''' Removes the row whose opening text exactly matches the first box; the list selection plays
    ''' no part.
    ''' </summary>
    Private Sub CommandButton_KlammernEntfernen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_KlammernEntfernen.Click
        Dim item As ListViewItem
        If Me.ListView_Klammern.Items.Count > 0 Then item = Me.ListView_Klammern.FindItemWithText(Me.TextBox_NeueKlammer1.Text, False, 0, False)
        If Not item Is Nothing Then
            Me.ListView_Klammern.Items.Remove(item)
            Me.ListView_Klammern.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Hides instead of closing so the caller can still read the public flags. Cancel leaves
    ''' DoNotTranslateUpTo False, while OK sets it True; both set BracketsOnly True.
    ''' </summary>
    Private Sub CommandButton_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_Cancel.Click
        Me.DoNotTranslateUpTo = False
        Me.BracketsOnly = True
        Me.Hide()
    End Sub
    Private Sub CommandButton_OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_OK.Click
        Me.DoNotTranslateUpTo = True
        Me.BracketsOnly = True
        Me.Hide()
    End Sub
    Public Function GetUpToText() As String
        Return Me.TextBox_UpToString.Text
    End Function
    ''' <summary>
    ''' Keeps the value that UpToText_Changed compares the box against.
    ''' </summary>
    Public Sub SetUpToText(ByVal upToText As String)
        Me.TextBox_UpToString.Text = upToText
        Me.m_UpToText = upToText
    End Sub
    Private Sub CommandButton_LoadSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_LoadSettings.Click
    End Sub
    Private Sub CommandButton_Default_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_Default.Click
    End Sub
    Private Sub CommandButton_SaveSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_SaveSettings.Click
    End Sub
    Public Sub SaveSettings(ByVal ID As String)
    End Sub
    Private Sub CommandButton_SaveAsDefault_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommandButton_SaveAsDefault.Click
    End Sub
    ''' <summary>
    ''' Stores the name as the up-to reference value without changing the text box. Focus falls back
    ''' to the bracket list when no control is active.
    ''' </summary>
    Public Sub LoadSettingsFile(ByVal settingsName As String)
        Dim focusControl As Control
        Me.m_UpToText = settingsName
        focusControl = Me.ActiveControl
        If focusControl Is Nothing Then focusControl = Me.ListView_Klammern
        focusControl.Focus()
    End Sub
    ''' <summary>
    ''' Enables the brackets-only frame only while the first-characters checkbox is ticked.
    ''' </summary>
    Private Sub UpdateFrameState(ByVal sender As Object, ByVal e As EventArgs)
        Me.Frame_BracketsOnly.Enabled = Me.CheckBox_DoNotTranslateFirstChars.Checked
    End Sub
    Public Sub SetInitialFocus()
        If Me.TextBox_NeueKlammer1.Enabled Then
            Me.TextBox_NeueKlammer1.Focus()
        Else
            Me.ListView_Klammern.Focus()
        End If
    End Sub
    Private Sub Control_Enter(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub Control_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Delete Then
            ' Swallows Delete so the key does nothing in the handled control.
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub UpToText_Changed(ByVal sender As Object, ByVal e As EventArgs)
        ' When the typed text matches the stored reference value again, focus jumps to OK.
        If Me.GetUpToText() = Me.m_UpToText Then
            Me.CommandButton_OK.Focus()
        End If
    End Sub
    Public Sub ProcessKeyPress(ByVal e As KeyEventArgs)
    End Sub
    Public Sub SelectListItem(ByVal index As Integer)
        Dim item As ListViewItem
        ' Out-of-range indexes are ignored. Other selected rows are not cleared.
        If index >= 0 AndAlso index < Me.ListView_Klammern.Items.Count Then
            item = Me.ListView_Klammern.Items.Item(index)
            item.Selected = True
            item.EnsureVisible()
        End If
    End Sub
End Class
End Namespace
