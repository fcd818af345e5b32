''' <summary>
''' Ids of the program's tables and help topics.
''' </summary>
Friend Module Kennungen
    ' The client table
    Public Const Mandantentabelle As String = "Clients"
    ' Help topic of the default client selection
    Public Const HilfeStandardmandant As String = "Default client"
End Module

''' <summary>
''' The step the program is at (set before each step, so a fault can be placed).
''' </summary>
Friend Module Programmstand
    Public Schritt As String
End Module

''' <summary>
''' Reports to the user.
''' </summary>
Friend Module Benutzermeldungen
    Friend Class Fehlermeldung
        ' Reports a fault the user must act on
        Public Shared Sub Anzeigen(ByVal Meldung As String)
            Call MsgBox(Meldung, MsgBoxStyle.Exclamation)
        End Sub
    End Class
End Module
