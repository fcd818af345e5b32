Namespace Dialogs
''' <summary>
''' Font handling of the dialogs.
''' </summary>
Friend Module mdCtrl

    ' Stammschrift der Dialoge
    Private Const StammSchrift As String = "Microsoft Sans Serif"

    ' Setzt die Stammschrift (in der Größe der bisherigen Schrift) für das Formular und, wenn
    ' gewünscht, für alle seine Steuerelemente.
    Public Sub SetFontStamm(ByVal Ctrl As Control, ByVal Fett As Boolean, ByVal Kursiv As Boolean, ByVal MitUnterelementen As Boolean)
        Dim Stil As FontStyle = FontStyle.Regular
        If Fett Then Stil = Stil Or FontStyle.Bold
        If Kursiv Then Stil = Stil Or FontStyle.Italic
        Ctrl.Font = New Font(StammSchrift, Ctrl.Font.Size, Stil)
        If MitUnterelementen Then
            For Each Element As Control In Ctrl.Controls
                Call SetFontStamm(Element, Element.Font.Bold, Element.Font.Italic, True)
            Next
        End If
    End Sub

End Module
End Namespace
