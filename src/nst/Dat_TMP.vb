Namespace nst
''' <summary>
''' Speichermodus (temporär oder dauerhaft), in der Registry unter My.Settings.defaultProgID.
''' </summary>
Friend Module Dat_TMP

    ' Speichert die Wahl: True = temporär, False = dauerhaft
    Public Sub TemporaerSetzen(ByVal Temporaer As Boolean)
        SaveSetting(My.Settings.defaultProgID, "Optionen", "TemporaerSpeichern", CStr(Temporaer))
    End Sub

    ' Liefert die gespeicherte Wahl (ohne Eintrag: dauerhaft)
    Public Function IstTemporaer() As Boolean
        Return CBool(GetSetting(My.Settings.defaultProgID, "Optionen", "TemporaerSpeichern", CStr(False)))
    End Function

End Module
End Namespace
