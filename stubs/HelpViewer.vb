' Stand-in for the Windows help viewer (HTML Help / WinHelp), which this machine lacks. Every help
' call of the add-in goes through it: it shows the requested file and topic in a message window.

Public Module HelpViewer

    Public Sub Anzeigen(ByVal Datei As String, ByVal Thema As Object)
        MessageBox.Show("Hilfe: " & Datei & vbCrLf & "Thema: " & CStr(Thema), "Hilfe")
    End Sub

End Module
