''' <summary>
''' Ids of the program's tables and help topics.
''' </summary>
Friend Module xd
    ' The client table
    Public Const wf3 As String = "Clients"
    ' Help topic of the default client selection
    Public Const c2 As String = "Default client"
End Module

''' <summary>
''' The step the program is at (set before each step, so a fault can be placed).
''' </summary>
Friend Module xn
    Public wj5 As String
End Module

''' <summary>
''' Reports to the user.
''' </summary>
Friend Module xh
    Friend Class yf0
        ' Reports a fault the user must act on
        Public Shared Sub anpd(ByVal Meldung As String)
            Call MsgBox(Meldung, MsgBoxStyle.Exclamation)
        End Sub
    End Class
End Module
