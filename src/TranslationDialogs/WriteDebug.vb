Namespace TranslationDialogs
''' <summary>
''' Schreibt Beginn und Ende des aufrufenden Ablaufs in die Debug-Ausgabe (Using ... End Using).
''' </summary>
Friend Class WriteDebug
    Implements IDisposable

    Private ReadOnly Ablauf As String

    Public Sub New()
        Ablauf = New StackFrame(1).GetMethod().Name
        Debug.WriteLine("Beginn " & Ablauf)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Debug.WriteLine("Ende " & Ablauf)
    End Sub
End Class
End Namespace
