' Declares a Windows form that holds a lookup flag, a mode, word and translation text, list
' position and count fields, and one shared instance slot. Only the Activated, Shown and
' FormClosing handlers are wired with Handles, and every method body is empty, so nothing here
' reads or writes those fields.
Namespace VocabularyTrainer
Friend Class VocabularyForm
  Inherits Form

#Region "member var"
Private LookupWasActive As Boolean
''' <summary>
''' Being a Byte, Mode can only hold values from 0 to 255.
''' </summary>
Public Mode As Byte
Public CurrentSession As App.Collections.StringList

Public IsCorrect As Boolean
Public ShowTranslation As Boolean
Public CurrentIndex As Integer
Public TotalCount As Integer

Private user_WordSearch As String
Private slg_Word As String
Private slg_Translation As String
Private lng_CursorLookupDocument As Integer
Private lng_StoryTypeLookupDocument As Integer
Private int_wordlength As Integer
Private lvi_What As ListViewItem
''' <summary>
''' Shared, so this single slot is common to every VocabularyForm rather than kept per form.
''' </summary>
Private Shared instance As VocabularyForm
#End Region

Private Sub AutoClick(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated
End Sub

''' <summary>
''' No Handles clause, so this runs only if attached with AddHandler.
''' </summary>
Private Sub CommandButton_OK_Click(ByVal sender As Object, ByVal e As EventArgs)
End Sub

Public Sub ClearFields()
End Sub

Private Sub CommandButton_GeheZu_Click(ByVal sender As Object, ByVal e As EventArgs)
End Sub

Private Sub CommandButton_ZeigeInfo_Click(ByVal sender As Object, ByVal e As EventArgs)
End Sub

Private Sub CommandButton_Help_Click(ByVal sender As Object, ByVal e As EventArgs)
End Sub

Public Sub CheckAnswer()
End Sub

Private Sub ListView_Liste_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
End Sub

Private Sub ListView_Liste_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
End Sub

Private Sub ListView_Liste_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
End Sub

Public Sub ProcessKey(ByVal e As KeyEventArgs)
End Sub

Public Sub SelectEntry(ByVal GoOn As Integer)
End Sub

''' <summary>
''' Empty body, so closing is never cancelled here.
''' </summary>
Private Sub VocabularyForm_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
End Sub

Private Sub VocabularyForm_Shown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Shown
End Sub
End Class
End Namespace
