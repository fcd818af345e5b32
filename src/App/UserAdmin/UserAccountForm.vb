' Provides one shared user-account form that callers reach through GetInstance, which creates it
' on first use by way of IsAdministrator. The form carries public profile fields and a _rights
' record that persist between showings, because the OK, Cancel, Change Password and Escape paths
' only hide the form. ReloadProfiles blanks every account text box.
Namespace App.UserAdmin
Friend Partial Class UserAccountForm
    Public _profile As App.Forms4.DesignerForm
    Public _isNew, _isReadOnly As Boolean
    Public _profileListBox As ListBox
    Public _rights As App.Users.UserRecord
    Public _profileUserId, _profileName, _profileFunctions, _profilePosition, _profileSubjects As String
    Public _selectedIndex As Integer
    Private _isLoaded As Boolean
    ''' <summary>
    ''' This is the only shared state, so every caller of GetInstance gets the same form and sees
    ''' the field values left by earlier callers.
    ''' </summary>
    Private Shared _instance As UserAccountForm
    ''' <summary>
    ''' Creates the single shared form on first use and reuses it afterwards. It returns True
    ''' only when the user in _rights is an administrator.
    ''' </summary>
    Friend Shared Function IsAdministrator() As Boolean
        If _instance Is Nothing Then
            _instance = New UserAccountForm
            ' This flag is reset only when the form is created, not when it is reused.
            _instance._isLoaded = False
        End If
        ' Because AndAlso short-circuits, a Nothing _rights returns False without reading IsAdmin.
        Return _instance._rights IsNot Nothing AndAlso _instance._rights.IsAdmin
    End Function
    Friend Shared Function GetInstance() As UserAccountForm
        ' This is called only to make sure the instance exists, and its result is discarded, so
        ' GetInstance never returns Nothing.
        IsAdministrator()
        GetInstance = _instance
    End Function

    Private Sub CommandButton_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_OK.Click
        ' Hiding rather than closing keeps the shared instance intact so it can be shown again.
        Me.Hide()
    End Sub

    Private Sub CommandButton_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click
        Me.Hide()
    End Sub

    Private Sub CommandButton_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click
    End Sub
    Public Sub ReloadProfiles()
        ' Only the text boxes are cleared, so the _profile strings and _rights keep their values.
        TextBox_UserID.Text = ""
        TextBox_Position.Text = ""
        TextBox_Surname.Text = ""
        TextBox_Forename.Text = ""
        TextBox_Email.Text = ""
        TextBox_Organization.Text = ""
        TextBox_Country.Text = ""
        TextBox_State.Text = ""
        TextBox_Town.Text = ""
        TextBox_Postcode.Text = ""
        TextBox_Street1.Text = ""
        TextBox_Street2.Text = ""
        TextBox_Telephone1.Text = ""
        TextBox_Telephone2.Text = ""
        TextBox_Subjects.Text = ""
        TextBox_Functions.Text = ""
        TextBox_Password.Text = ""
        TextBox_ValidityStart.Text = ""
        TextBox_ValidityEnd.Text = ""
    End Sub
    Private Sub CommandButton_ChangePassword_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_ChangePassword.Click
        ' CanSave returns True, so every click hides the form.
        If CanSave() = True Then
            Me.Hide()
        End If
    End Sub
    Public Function CanSave() As Boolean
        Return True
    End Function
    Public Sub ApplyProfile(ByVal rights As App.RightLists.UserRightCollection)
    End Sub

    Private Sub UserAccountForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Escape hides the form the same way Cancel does.
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.Hide()
        End If
    End Sub
    Private Sub UserAccountForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub HandleKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Public Sub SelectProfile(ByVal index As Integer)
    End Sub

End Class
End Namespace
