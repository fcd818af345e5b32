Namespace AppDefaults
''' <summary>
''' Help and notices of the program's screens.
''' </summary>
Friend Module StartupHelper

    ' Shows a topic of the program's help
    Public Sub pntk(ByVal Thema As Object)
        Call HelpViewer.Anzeigen(My.Application.Info.AssemblyName & ".chm", Thema)
    End Sub

    ' Shows a notice
    Public Sub ears(ByVal Hinweis As String)
        Call MsgBox(Hinweis, MsgBoxStyle.Information)
    End Sub

    ' Lets the screens redraw while a long run goes on (progress window)
    Public Sub greq()
        Call Application.DoEvents()
    End Sub

End Module
End Namespace
