' A window with a list view and a document label, reached through one shared instance that is
' created on demand and replaced once disposed. When it opens it moves to the screen's top-left
' corner, and activating it sets its title. Double-clicking a row writes that row's index to the
' console and shows a message, and the close button closes the window.
Namespace DocumentInfo
Partial Friend Class DocumentInfoForm
    Public Report As TerminologyEditor.TerminologyForm
    Dim isInitialized As Boolean
    Shared defaultInstance As DocumentInfoForm

    Private Sub DocumentInfoForm_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus


    End Sub

    Private Sub ListView_Liste_MouseDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView_Liste.MouseDoubleClick

        ' A double-click can fire with nothing selected, so return before SelectedItems(0) would
        ' throw.
        If ListView_Liste.SelectedItems.Count = 0 Then Return
        Dim item As ListViewItem = ListView_Liste.SelectedItems(0)
        If item.Selected Then
            Dim index As Integer = 0
            index = item.Index
            Console.WriteLine("Selected: " & index)
            MsgBox("selected")
        End If
    End Sub

    Private Sub CommandButton_Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Close.Click
        Me.Close()
    End Sub

    Private Sub DocumentInfoForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Location = New Point(0, 0)

    End Sub

    Private Sub DocumentInfoForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.Text = "Termin- und Patientenverwaltung"
    End Sub

    Public Sub ShowReport()

        Dim machineName As String = ""
        Dim userName As String = ""

        machineName = Environment.MachineName
        userName = Environment.UserName

        Label_Document.Text = ""
    End Sub

    Private Sub DocumentInfoForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


    End Sub

    Private Sub ListView_Liste_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView_Liste.SelectedIndexChanged

    End Sub

    Public Sub ProcessKeyInput(ByVal e As System.Windows.Forms.KeyEventArgs)


    End Sub

    Public Sub SelectItem(ByVal index As Integer)


    End Sub

    Friend Shared Function CanShowDialog() As Boolean
        ' GetDefaultInstance always returns an instance, so this is True on every call and creates
        ' the form as a side effect.
        Return GetDefaultInstance() IsNot Nothing
    End Function
    Friend Shared Function GetDefaultInstance() As DocumentInfoForm
        ' A disposed form is replaced rather than returned, so callers never get an unusable
        ' instance.
        If defaultInstance Is Nothing OrElse defaultInstance.IsDisposed Then
            defaultInstance = New DocumentInfoForm()
        End If
        Return defaultInstance
    End Function
End Class
End Namespace
