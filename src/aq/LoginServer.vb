' Declares entry points in Logoport.dll for server login and logout, match queries, source setting
' and storing, bound by decorated C++ names with Ansi string marshalling. Only ServerLogin is
' Public.
Namespace aq
Module LoginServer

    ''' <summary>
    ''' The native functions return an int; declaring Boolean maps any nonzero result to True.
    ''' </summary>
    Private Declare Ansi Function AlreadyLoggedIn Lib "Logoport.dll" Alias "?alreadyloggedin@@YGHXZ" () As Boolean
    Public Declare Ansi Function ServerLogin Lib "Logoport.dll" Alias "?serverlogin@@YGHXZ" () As Boolean
    ''' <summary>
    ''' Each String is passed as an Ansi char pointer, one for each of the four pointer parameters.
    ''' </summary>
    Private Declare Ansi Function SilentServerLogin Lib "Logoport.dll" Alias "?silentserverlogin@@YGHPBD000@Z" (ByVal value1 As String, ByVal value2 As String, ByVal value3 As String, ByVal value4 As String) As Boolean
    Private Declare Ansi Function ServerLogout Lib "Logoport.dll" Alias "?serverlogout@@YGHXZ" () As Boolean
    Private Declare Ansi Function FastServerLogout Lib "Logoport.dll" Alias "?fastserverlogout@@YGHXZ" () As Boolean
    Private Declare Ansi Function QueryMatch Lib "Logoport.dll" Alias "?querymatch@@YGHHH@Z" (ByVal value1 As Integer, ByVal value2 As Integer) As Integer
    Private Declare Ansi Function SetSource Lib "Logoport.dll" Alias "?setsource@@YGHXZ" () As Boolean
    Private Declare Ansi Function ForceStore Lib "Logoport.dll" Alias "?forcestore@@YGHXZ" () As Boolean
    Private Declare Ansi Function SetMatch Lib "Logoport.dll" Alias "?setmatch@@YGHHH@Z" (ByVal value1 As Integer, ByVal value2 As Integer) As Boolean

End Module
End Namespace
