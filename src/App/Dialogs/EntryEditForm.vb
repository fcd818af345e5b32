Namespace App.Dialogs

    ''' Edits the entries of the image store, given as the image selection's table (column Pfad).
    Friend Class EntryEditForm
        Private _tabelle As DataTable

        Public Sub New(ByVal Tabelle As DataTable)
            _tabelle = Tabelle
        End Sub

        ' Removes entry Nummer: its image file leaves the image store and its row the table.
        Public Sub den(ByVal Nummer As Integer)
            IO.File.Delete(CStr(_tabelle.Rows.Item(Nummer).Item("Pfad")))
            _tabelle.Rows.RemoveAt(Nummer)
        End Sub
    End Class

End Namespace
