' Shows the stored "human" entries of My.Application.Programmdatenbank in a list box and lets the
' user rename, create, save under a new name and delete them. Each action asks for a name with
' InputBox where it needs one, calls the data store, and then calls RefreshList. Rename and delete
' fill a fresh HashRegistry with the "human" register and read the id at the list box's selected
' index, so the list order and the register order must agree.
Imports App.Registry

Namespace App.Editor
Partial Friend Class ProfileEditorForm

#Region "Attributes"

	Private _currentMap As HashRegistry
	Private _editMap As HashRegistry
	Private _isLoaded As Boolean

#End Region

#Region "Simple Functions"

	Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub

	Public Sub RefreshList()

		Me.ListBox_Available.Items.Clear()
		Dim profileNames As New List(Of String)
		My.Application.Programmdatenbank.ListeFuellen("name", "human", profileNames)
		For Each profileName In profileNames
			' Each name is wrapped in ko.Class_String, because Edit and Delete ignore any
			' selection that is not of that type.
			Me.ListBox_Available.Items.Add(New ko.Class_String(profileName))
		Next

	End Sub

#End Region

#Region "Events"

	Private Sub CommandButton_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Close.Click

		' The form closes first; PersonenlisteAufrufer.WiederAnzeigen then runs only when PersonenlisteAufrufer is set.
		Me.Close()
		If My.Application.PersonenlisteAufrufer Is Nothing = False Then
			My.Application.PersonenlisteAufrufer.WiederAnzeigen()
		End If

	End Sub

	Private Sub CommandButton_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Edit.Click

		If Me.ListBox_Available.SelectedItem Is Nothing = True Then
			MessageBox.Show("humans list is empty! create a new one first.")
			Exit Sub
		End If
		If TypeOf Me.ListBox_Available.SelectedItem Is ko.Class_String = False Then
			Exit Sub
		End If
		Me._editMap = New HashRegistry
		My.Application.Programmdatenbank.RegisterFuellen("human", Me._editMap)
		' The chosen human is renamed; an empty answer keeps the name.
		Dim humanName As String = Me.ListBox_Available.SelectedItem.ToString()
		Dim newName As String = InputBox("Neuer Name:", Me.Text, humanName)
		' _editMap(SelectedIndex) uses HashRegistry's Integer default property, which gives the id
		' stored at that position: picking the third item, index 2, renames the entry whose id
		' sits at position 2. InputBox also returns an empty string on Cancel, so Cancel keeps the
		' name as well.
		If newName <> "" Then My.Application.Programmdatenbank.EintragUmbenennen(Me._editMap(Me.ListBox_Available.SelectedIndex), newName)

		If Me._editMap Is Nothing = True Then
			Me.RefreshList()
			Exit Sub
		End If

		Me.RefreshList()

	End Sub

	Private Sub CommandButton_SaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_SaveAs.Click

		If Me._editMap Is Nothing = True Then
			Me._editMap = New HashRegistry
		End If
		' Saved as a new human under the name given; an empty answer saves nothing.
		Dim newName As String = InputBox("Speichern unter:", Me.Text)
		' The entry is created from the name alone, by the same call Create makes, and the list is
		' refreshed whether or not a name was given.
		If newName <> "" Then My.Application.Programmdatenbank.EintragAnlegen("human", newName)

		Me.RefreshList()

	End Sub

	Private Sub CommandButton_Create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Create.Click

		Me._editMap = New HashRegistry
		' The new human is stored under the name given; an empty answer creates none.
		Dim newName As String = InputBox("Name der neuen Person:", Me.Text)
		If newName <> "" Then
			My.Application.Programmdatenbank.EintragAnlegen("human", newName)
			Me.RefreshList()
		End If

	End Sub

	Private Sub CommandButton_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Delete.Click

		If Me.ListBox_Available.SelectedItem Is Nothing = True Then
			MessageBox.Show("humans is empty! create a new one first.")
			Exit Sub
		End If
		If TypeOf Me.ListBox_Available.SelectedItem Is ko.Class_String = False Then
			Exit Sub
		End If
		Dim map As New HashRegistry
		If map Is Nothing = True Then
			Me.RefreshList()
			Exit Sub
		End If
		My.Application.Programmdatenbank.RegisterFuellen("human", map)
		' As in Edit, the id at the selected index is read from a register filled just before, and
		' that entry is removed.
		My.Application.Programmdatenbank.EintragLoeschen(map(Me.ListBox_Available.SelectedIndex))
		' The edit register is dropped, and SaveAs builds an empty one again if it runs next.
		Me._editMap = Nothing

		Me.RefreshList()

	End Sub

	Private Sub CommandButton_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click

	End Sub

	Public Sub ResetSelection()

	End Sub

	Private Sub ListBox_Available_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox_Available.KeyDown
		If e.KeyCode = Windows.Forms.Keys.Enter Then
			If CommandButton_Edit.Enabled = True Then
				' Enter acts like the Edit button only while that button is enabled and an item is
				' selected, so the empty-list message never appears from here.
				If Me.ListBox_Available.SelectedItem Is Nothing = False Then Me.CommandButton_Edit_Click(Me.CommandButton_Edit, New System.EventArgs)
			End If
		End If
	End Sub

	Private Sub ListBox_Available_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_Available.DoubleClick
		If CommandButton_Edit.Enabled = True Then
			If Me.ListBox_Available.SelectedItem Is Nothing = False Then Me.CommandButton_Edit_Click(Me.CommandButton_Edit, New System.EventArgs)
		End If
	End Sub

	Public Sub ProcessKeyShortcut(ByVal e As System.Windows.Forms.KeyEventArgs)
	End Sub

#End Region

#Region "Methods"

	Public Sub SelectItemAt(ByVal index As Integer)

		' Both buttons are disabled whatever the index is. This also stops Enter and double-click
		' from editing, since both check CommandButton_Edit.Enabled, and nothing in this form's
		' code enables them again.
		CommandButton_Edit.Enabled = False
		CommandButton_SaveAs.Enabled = False

	End Sub

	Private Sub Form_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs)

		FormsManager.DokumentfensterAktivieren()

	End Sub

	Public Sub New()

		' This call is required by the Windows Form Designer.
		Me.InitializeComponent()

		' Add any initialization after the InitializeComponent() call.

		AddHandler Me.Load, AddressOf Me.Form_Load
		' RefreshList takes no arguments and is attached through relaxed delegate conversion, so
		' the list reloads each time the form is shown rather than at construction.
		AddHandler Me.Shown, AddressOf Me.RefreshList
		AddHandler Me.FormClosed, AddressOf Me.Form_Closed

	End Sub

#End Region

End Class
End Namespace
