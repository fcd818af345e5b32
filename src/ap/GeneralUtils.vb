Namespace ap
''' <summary>
''' Empty module in namespace ap, declaring no members or behavior.
''' </summary>
Module GeneralUtils

End Module
End Namespace
