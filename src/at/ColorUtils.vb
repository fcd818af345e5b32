Namespace at
''' <summary>
''' Empty module in namespace at; it defines no fields, methods or types.
''' </summary>
Module ColorUtils

End Module
End Namespace
