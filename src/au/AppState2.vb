' Three public Boolean flags that any code in the program can read or set.
Namespace au
Module AppState2
    Public IsConnected As Boolean
    Public IsLoaded As Boolean
    Public IsDirty As Boolean
End Module
End Namespace
