Imports Word = Microsoft.Office.Interop.Word

''' The add-in: Word creates it, sets Application and runs its start-up.
Public Class ThisAddIn

    Public Application As Word.Application

    ' Options of the terminology search (TermOptions.OptionsForm)
    Public Shared TransSuchOptionen As New TransSuchOptionen

    Public Sub ThisAddIn_Startup(ByVal sender As Object, ByVal e As System.EventArgs)
        Globals.ThisAddIn = Me
        Globals.Ribbons.QuerierRibbon = New QuerierRibbon
        ' Repository settings (DatabaseSettings.SettingsForm): no repository yet, the user enters the server
        Application.Item("ControlObject") = New DatabaseSettings.ControlOptions
        Application.Item("ServerDataList") = ""
        Application.Item("ServerDataLast") = -1
        Application.Item("MaxTimeSingle") = 30
        Application.Item("MaxTimeComplex") = 120
    End Sub

    Public Function GetResourceManager() As System.Resources.ResourceManager
        Return My.Resources.ResourceManager
    End Function

End Class

Public Class TransSuchOptionen

    ' Terminologiesuche (TermOptions.OptionsForm)
    Public DBOption_PreserveSourceTerms As Boolean
    Public DBOption_DisplayResults As Boolean
    Public DBOption_AlsoSearchTermbases As Boolean
    Public DBOption_OnlyExact As Boolean
    Public DBOption_InsertTermsInCopy As Boolean
    Public DBOption_CopySourceForNonHits As Boolean
End Class
