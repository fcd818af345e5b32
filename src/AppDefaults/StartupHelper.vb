Namespace AppDefaults
''' <summary>
''' Help and notices of the program's screens.
''' </summary>
Friend Module StartupHelper

    ' Shows a topic of the program's help
    Public Sub HilfeAnzeigen(ByVal Thema As Object)
        Call HelpViewer.Anzeigen(My.Application.Info.AssemblyName & ".chm", Thema)
    End Sub

    ' Shows a notice
    Public Sub HinweisAnzeigen(ByVal Hinweis As String)
        Call MsgBox(Hinweis, MsgBoxStyle.Information)
    End Sub

    Public Sub greq()
    End Sub

End Module
End Namespace
