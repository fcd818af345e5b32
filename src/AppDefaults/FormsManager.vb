''' <summary>
''' The add-in's screens and the document window they are opened from.
''' </summary>
Friend Module FormsManager

    ' Brings the document window back to the front after a screen closed
    Public Sub DokumentfensterAktivieren()
        Dim Fenster As Form = Globals.Ribbons.QuerierRibbon?.FindForm()
        If Fenster IsNot Nothing Then Call Fenster.Activate()
    End Sub

    ' Shows a screen again and brings it to the front
    <Runtime.CompilerServices.Extension()>
    Public Sub WiederAnzeigen(ByVal Fenster As Form)
        Call Fenster.Show()
        Call Fenster.Activate()
    End Sub

End Module
