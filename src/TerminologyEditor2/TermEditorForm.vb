Namespace TerminologyEditor2

    ''' The image store of the terminology: the image files of the folder Bildordner.
    Friend Class TermEditorForm
        ' The folder chosen for the image store ("" means the one under the app data folder).
        Public Shared GewaehlterBildordner As String = ""
        ' The image store's folder in use, ending in a backslash.
        Public Shared Bildordner As String

        Private _tabelle As DataTable
        Private _schluessel as ZalriDex.Bildschluessel

        Public Sub New(ByVal Tabelle As DataTable, ByVal Schluessel As ZalriDex.Bildschluessel)
            _tabelle = Tabelle
            _schluessel = Schluessel
        End Sub

        ' The stored images of the store, one record per image file, ordered by file name.
        Public Shared Function Bildspeicher() As DbTools.DatabaseHelper.PageRecord()
            Dim Dateien As New List(Of String)
            If IO.Directory.Exists(Bildordner) Then Dateien.AddRange(IO.Directory.GetFiles(Bildordner))
            Dateien.Sort(StringComparer.OrdinalIgnoreCase)
            Dim Liste As New List(Of DbTools.DatabaseHelper.PageRecord)
            For Each Datei As String In Dateien
                If ZalriDex.nr.Bilderkennung.BildtypErmitteln(Datei) Is Nothing Then Continue For
                Dim Eintrag As New DbTools.DatabaseHelper.PageRecord
                Eintrag.Title = IO.Path.GetFileNameWithoutExtension(Datei)
                Eintrag.Path = Datei
                Eintrag.Summary = ""
                Eintrag.Source = ""
                Eintrag.Thumbnail = IO.File.ReadAllBytes(Datei)
                Liste.Add(Eintrag)
            Next
            Return Liste.ToArray()
        End Function

        ' The image requests of the table's rows whose title is the key's title.
        Public Function AbGespeicherteDaten(ByVal NurErste As Boolean) As List(Of App.Images.ImagePickerForm)
            Dim Ergebnis As New List(Of App.Images.ImagePickerForm)
            For Each Zeile As DataRow In _tabelle.Rows
                If CStr(Zeile.Item("Titel")) = _schluessel.Titel Then
                    Dim Anfrage As New App.Images.ImagePickerForm
                    Dim Datei As String = CStr(Zeile.Item("Pfad"))
                    Anfrage.Bild.titel = CStr(Zeile.Item("Titel"))
                    Anfrage.Bild.anmerkung = CStr(Zeile.Item("Anmerkung"))
                    Anfrage.Bild.ibild_request.bild = IO.File.ReadAllBytes(Datei)
                    Anfrage.Bild.req_format = ZalriDex.nr.Bilderkennung.BildtypErmitteln(Datei).ExtensionWithOutPoint()
                    Anfrage.Platzhalter = "{OM:[Image:" & Anfrage.Bild.titel & ":" & Datei & ".Ole]OM}"
                    Ergebnis.Add(Anfrage)
                    If NurErste Then Exit For
                End If
            Next
            Return Ergebnis
        End Function
    End Class

End Namespace
