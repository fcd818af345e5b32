''' My.Computer.FileSystem.OpenFile, which the image selection reads an image file with.
Friend Module FileSystemErweiterung

    <System.Runtime.CompilerServices.Extension()>
    Public Function OpenFile(ByVal Dateisystem As Microsoft.VisualBasic.MyServices.FileSystemProxy, ByVal Datei As String, ByVal Modus As IO.FileMode) As IO.Stream
        Return New IO.FileStream(Datei, Modus)
    End Function

End Module
