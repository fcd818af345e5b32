Imports System.Drawing.Imaging
Namespace ZalriDex

    ''' An image as the image selection previews it: its data, its payload and its width in pixels.
    Friend Class ImageObject
        Public Width As Integer
        Public ObjektDaten As Byte()
        Public Nutzdaten As Object

        ' Takes the data of Quelle as this object's payload.
        Public Sub NutzdatenUebernehmen(ByVal Quelle As ImageObject)
            Me.Nutzdaten = Quelle.ObjektDaten
        End Sub

        ' Reads the width of the payload image.
        Public Sub BreiteLesen()
            Using Bild As Image = Image.FromStream(New IO.MemoryStream(CType(Me.Nutzdaten, Byte())))
                Me.Width = Bild.Width
            End Using
        End Sub
    End Class

    ''' A found record of the image list; Id_Nummer counts from 1.
    Friend Class ImageObjektListe
        Public Id_Nummer As Integer
    End Class

    ''' The key of a stored image: its place in the image store or its title.
    Friend Class Bildschluessel
        Public Index As Integer
        Public Titel As String

        Public Sub New(ByVal Index As Integer)
            Me.Index = Index
        End Sub

        Public Sub New(ByVal Titel As String)
            Me.Titel = Titel
        End Sub
    End Class

    Friend Module Bildfunktionen

        ' The image object of a loaded image, its data written in the format of its file.
        Public Function GetImageObjektFromReqImageClass(ByVal Bild As Image, ByVal Format As ImageFormat) As ImageObject
            Dim Objekt As New ImageObject
            Using Puffer As New IO.MemoryStream
                Bild.Save(Puffer, Format)
                Objekt.ObjektDaten = Puffer.ToArray()
            End Using
            Objekt.Nutzdaten = Objekt.ObjektDaten
            Objekt.Width = Bild.Width
            Return Objekt
        End Function

        ' The image object of an image request: its data are the request's image bytes.
        Public Function GetImageObjektFromReqImageClass(ByVal Bild As Image, ByVal Anfrage As App.Images.ImagePickerForm) As ImageObject
            Dim Objekt As New ImageObject
            Objekt.ObjektDaten = Anfrage.Bild.ibild_request.bild
            Objekt.Nutzdaten = Objekt.ObjektDaten
            Objekt.Width = Bild.Width
            Return Objekt
        End Function

        ' The image list as a table named Tabellenname(cad): Titel, Anmerkung, Extern (all images of
        ' the store lie in it), HinzugefuegtVon, Pfad.
        Public Function ImageObjektListeToDataTable(ByVal Liste As DbTools.DatabaseHelper.PageRecord()) As DataTable
            Dim Tabelle As New DataTable(xv.Tabellennamen.Instanz.Tabellenname(xv.Tabellenart.cad))
            Tabelle.Columns.Add("Titel", GetType(String))
            Tabelle.Columns.Add("Anmerkung", GetType(String))
            Tabelle.Columns.Add("Extern", GetType(Boolean))
            Tabelle.Columns.Add("HinzugefuegtVon", GetType(String))
            Tabelle.Columns.Add("Pfad", GetType(String))
            If Not Liste Is Nothing Then
                For Each Eintrag As DbTools.DatabaseHelper.PageRecord In Liste
                    Tabelle.Rows.Add(Eintrag.Title, Eintrag.Summary, False, Eintrag.Source, Eintrag.Path)
                Next
            End If
            Return Tabelle
        End Function

    End Module

End Namespace
