Namespace App.Dialogs

    ''' Edits the entries of the image store, given as the image selection's table (column Pfad).
    Friend Class EntryEditForm
        Private _tabelle As DataTable

        Public Sub New(ByVal Tabelle As DataTable)
            _tabelle = Tabelle
        End Sub

        ' The image file of the entry that EintragEntfernen took out last
        Public EntfernteDatei As String

        ' Takes entry Nummer out of the table and remembers its image file, which stays in the
        ' image store (the ribbon deletes it when the dialog ended by "Löschen").
        Public Sub EintragEntfernen(ByVal Nummer As Integer)
            EntfernteDatei = CStr(_tabelle.Rows.Item(Nummer).Item("Pfad"))
            _tabelle.Rows.RemoveAt(Nummer)
        End Sub
    End Class

End Namespace
