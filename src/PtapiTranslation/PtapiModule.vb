' Binds native functions from ptapi.dll and user32.dll through Declare statements and keeps a
' private array of search entries. Only SetTransDir and GetFocus are public; the
' sentence-translation, abort-dialog, initialise and close entries are private to the module. The
' managed functions return constants: FillSearchEntries and TryGetRange return True, GetRangeStart
' returns 0, and ReadTranslation and GetSegment return Nothing.
Namespace PtapiTranslation
Module PtapiModule

#Region "Übersetzungsdaten"
    ''' <summary>
    ''' Starts as Nothing, so reading its length before an assignment throws.
    ''' </summary>
    Private SearchEntries As fo.TranslationService.SearchEntry()

    ''' <summary>
    ''' The Alias clause binds the VB name SetTransDir to the library export PTAPISetTransDir, and
    ''' the native Integer result is returned as is.
    ''' </summary>
    Declare Function SetTransDir Lib "ptapi.dll" Alias "PTAPISetTransDir" (ByVal iDir As Integer) As Integer
    ''' <summary>
    ''' Declared without Ansi, Unicode or Auto, so VB marshals the String arguments as ANSI; it
    ''' differs from PTAPITranslateSentence only by the leading DefWordType Integer.
    ''' </summary>
    Private Declare Function PTAPITranslateSentenceT Lib "ptapi.dll" (ByVal DefWordType As Integer,
                                                                         ByVal ori_sentence As String,
                                                                         ByVal trans_sentence As String,
                                                                         ByVal ed_sentence As String) As Integer
    Private Declare Function PTAPITranslateSentence Lib "ptapi.dll" (ByVal ori_sentence As String,
                                                                         ByVal trans_sentence As String,
                                                                         ByVal ed_sentence As String) As Integer

    Private Declare Function PTAPITransSentTMT Lib "ptapi.dll" (ByVal DefWordType As Integer,
                                                                         ByVal ori_sentence As String,
                                                                         ByVal trans_sentence As String,
                                                                         ByVal ed_sentence As String) As Integer
    Private Declare Function PTAPICreateAbortDlgT Lib "ptapi.dll" (ByVal iSrcLang As Integer, ByVal iDstLang As Integer) As Integer
    Private Declare Function PTAPIDeleteAbortDlg Lib "ptapi.dll" () As Integer
    Private Declare Function PTAPISetAbortParam Lib "ptapi.dll" (ByVal iParam As Integer, ByVal sVal As String) As Integer
    Private Declare Function PTAPIInitWord Lib "ptapi.dll" (ByVal iType As Integer, ByVal sDomainInfo As String, ByVal iLogFlag As Integer) As Integer
    Private Declare Function PTAPIClose Lib "ptapi.dll" () As Integer
    ''' <summary>
    ''' Public, so other modules can call the user32 GetFocus function directly.
    ''' </summary>
    Declare Function GetFocus Lib "user32.dll" () As Integer

    Private Function FillSearchEntries(ByRef entries As fo.TranslationService.SearchEntry()) As Boolean
        Return True
    End Function

    Public Sub ClearEntries()
    End Sub

    ''' <summary>
    ''' Returns Nothing for every sentence and leaves the ByRef start, length and found arguments as
    ''' passed.
    ''' </summary>
    Public Function ReadTranslation(ByRef sentence As String, ByRef start As Integer, ByRef length As Integer, ByRef found As Boolean) As String
        Return Nothing
    End Function

    Public Function TryGetRange(ByRef start As Integer, ByRef length As Integer) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returns 0 whatever start and length are, and changes neither.
    ''' </summary>
    Public Function GetRangeStart(ByRef start As Integer, ByRef length As Integer) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' Returns Nothing for any text and index, so callers must check before using string members on
    ''' the result.
    ''' </summary>
    Public Function GetSegment(ByRef text As String, ByRef index As Integer) As String
        Return Nothing
    End Function

#End Region

End Module
End Namespace
