' Stand-in for the Windows help viewer (HTML Help / WinHelp), which this machine lacks. Every help
' call of the add-in goes through it: it shows the requested file and topic in a message window
' and keeps the last request, so that a run or a test can see what was asked for.

Public Module HelpViewer

    Public Property LetzteDatei As String = ""
    Public Property LetztesThema As String = ""

    ' Set by a test so that no window is shown
    Public Property Stumm As Boolean

    Public Sub Anzeigen(ByVal Datei As String, ByVal Thema As Object)
        LetzteDatei = If(Datei, "")
        LetztesThema = If(Thema Is Nothing, "", CStr(Thema))
        If Not Stumm Then MessageBox.Show("Hilfe: " & LetzteDatei & vbCrLf & "Thema: " & LetztesThema, "Hilfe")
    End Sub

End Module
