' Stand-in for the Windows dial-up control (RAS, rasapi32) the add-in dials with, which this
' machine lacks. Its phonebook is a text file as Windows keeps it (rasphone.pbk: one "[Entry]"
' line per dial-up entry) under the user's application data folder; a dialled entry counts as
' connected until it is hung up.

Namespace CtlAutoDial

    Public Module CtlAutoDial

        ' The phonebook file; a test may point it elsewhere
        Public Telefonbuch As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Microsoft", "Network", "Connections", "Pbk", "rasphone.pbk")

        ' The connected entry; Nothing while hung up
        Public Verbunden As String

        ' The phonebook's entries
        Public Function FktGetEntries() As String()
            If Not IO.File.Exists(Telefonbuch) Then Return New String() {}
            Return (From Zeile In IO.File.ReadAllLines(Telefonbuch)
                    Where Zeile.Trim().StartsWith("[") AndAlso Zeile.Trim().EndsWith("]")
                    Select Zeile.Trim().Trim("["c, "]"c)).ToArray()
        End Function

        ' Dials an entry: "" when connected, otherwise the error text
        Public Function FktCreateLink(ByVal Eintrag As String) As String
            If Verbunden IsNot Nothing Then Return "Die Leitung ist belegt: die Verbindung """ & Verbunden & """ besteht noch."
            If Not FktGetEntries().Contains(Eintrag) Then Return "Der Eintrag """ & Eintrag & """ steht nicht im Telefonbuch."
            Verbunden = Eintrag
            Return ""
        End Function

        Public Sub SubHangUp()
            Verbunden = Nothing
        End Sub

    End Module

End Namespace
