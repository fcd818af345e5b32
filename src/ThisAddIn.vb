Imports Word = Microsoft.Office.Interop.Word

''' The add-in: Word creates it, sets Application and runs its start-up.
Public Class ThisAddIn

    Public Application As Word.Application

    ' Options of the terminology search (TermOptions.OptionsForm)
    Public Shared TransSuchOptionen As New TransSuchOptionen

    Public Sub ThisAddIn_Startup(ByVal sender As Object, ByVal e As System.EventArgs)
        Globals.ThisAddIn = Me
        Globals.Ribbons.QuerierRibbon = New QuerierRibbon
    End Sub

    Public Function GetResourceManager() As System.Resources.ResourceManager
        Return My.Resources.ResourceManager
    End Function

End Class

Public Class TransSuchOptionen
End Class
