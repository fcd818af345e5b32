Namespace App.Images

    ''' An image request: the image chosen in the image selection, with its title, remark, bytes,
    ''' OLE placeholder and format (nrp), and the placeholder text that stands for it (nrl).
    Friend Class ImagePickerForm
        Public nrp As Bildanfrage = New Bildanfrage
        Public nrl As String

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
