' Holds the state of a settings form as fields only: a loaded-document flag, project and
' document-option references, selected list indices, translator details, a new-file format code,
' open and save paths, default directories and one shared instance.
Namespace TranslationTools2
Friend Class TranslationSettingsForm
    Public _isDocumentLoaded As Boolean

    Public _translationProject As be.FormFiller
    Public _translatorOptions As bg.DocumentOptions

    Private _isLoading As Boolean

    Private selectedIndexAusgangssprache As Integer
    Private selectedIndexZielsprache As Integer


    Private selectedTranslatorID As String

    Private selectedTranslatorName As String
    Private selectedTranslatorAdresse As String
    Private selectedTranslatorFirma As String

    Private suppressEvents As Boolean

    ''' <summary>
    ''' Being a Byte, this format code can only hold values from 0 to 255.
    ''' </summary>
    Private selectedNewFileFormat As Byte

    Private selectedOpenFilename As String
    Private selectedSaveDirectory As String

    Public _defaultOutputDirectory As String
    Public _defaultTerminologyDirectory As String

    ''' <summary>
    ''' Being Shared, this one reference is kept for the whole class rather than per form, and
    ''' Friend limits access to this assembly.
    ''' </summary>
    Friend Shared _defaultInstance As TranslationSettingsForm
End Class
End Namespace
