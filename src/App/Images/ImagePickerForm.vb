Namespace App.Images

    ''' An image request: the image chosen in the image selection, with its title, remark, bytes,
    ''' OLE placeholder and format (Bild), and the placeholder text that stands for it (Platzhalter).
    Friend Class ImagePickerForm
        Public Bild As Bildanfrage = New Bildanfrage
        Public Platzhalter As String

        Friend Class Bildanfrage
            Public anmerkung As String
            Public titel As String
            Public ole As String
            Public req_format As String
            Public ibild_request As Bilddaten = New Bilddaten
        End Class

        Friend Class Bilddaten
            Public bild As Byte()
        End Class
    End Class

End Namespace
