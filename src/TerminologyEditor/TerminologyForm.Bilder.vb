Namespace TerminologyEditor
''' The terminology editor's part of the image selection: the image request of the open image
''' selection (ImageSelectionForm._instance) and the user settings.
Partial Friend Class TerminologyForm

  ' The image request of the open image selection.
  Public ReadOnly Property OffeneBildanfrage As App.Images.ImagePickerForm
    Get
      Return ImageSelection.ImageSelectionForm._instance._imageRequest
    End Get
  End Property

  ' True when the image selection is open (Verfuegbar) and its request holds an image.
  Public Function AnfrageHatBild(ByVal Verfuegbar As Boolean) As Boolean
    Return Verfuegbar AndAlso Not OffeneBildanfrage Is Nothing AndAlso Not OffeneBildanfrage.Bild Is Nothing AndAlso Not OffeneBildanfrage.Bild.ibild_request.bild Is Nothing
  End Function

  ' The user settings (Benutzereinstellungen.xml in the program's app data folder); Nothing when
  ' missing.
  Public Function Benutzereinstellungen() As XmlDocument
    Dim Datei As String = App.Search.SearchSession.Current.AppDataFolder & My.Application.Info.AssemblyName & IO.Path.DirectorySeparatorChar & "Benutzereinstellungen.xml"
    If Not IO.File.Exists(Datei) Then Return Nothing
    Dim Dokument As New XmlDocument
    Dokument.Load(Datei)
    Return Dokument
  End Function

  ' The image is taken from the existing images: the selection starts a new request.
  Public Sub NeueBildanfrage()
    ImageSelection.ImageSelectionForm._instance._imageRequest = New App.Images.ImagePickerForm
  End Sub

End Class
End Namespace
