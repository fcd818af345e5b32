Namespace cdrc
''' <summary>
''' Weiter nach dem Speichermodus-Dialog (cj.StorageModeDialog): mit der Wahl (OK) oder ohne (Abbrechen).
''' </summary>
Friend Module Kor_Filter_Abschnitt

    ' OK: mit dem gespeicherten Speichermodus weiter, der Dialog schließt
    Public Sub Bestaetigen()
        cj.StorageModeDialog._defaultInstance.DialogResult = DialogResult.OK
    End Sub

    ' Abbrechen: der Dialog schließt
    Public Sub Abbrechen()
        cj.StorageModeDialog._defaultInstance.DialogResult = DialogResult.Cancel
    End Sub

End Module
End Namespace
