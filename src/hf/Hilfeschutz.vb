Namespace hf
''' <summary>
''' Guard before a help call: help is shown only for a button that can be used.
''' </summary>
Module Hilfeschutz
    Public Function KnopfBenutzbar(ByVal Knopf As Control) As Boolean
        Return Knopf IsNot Nothing AndAlso Knopf.Enabled AndAlso Knopf.Visible
    End Function
End Module
End Namespace
