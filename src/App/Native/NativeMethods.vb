' Declares Windows API entry points from user32 and kernel32; only GetActiveWindow is public, so
' the three kernel32 imports are callable only within this module.
Namespace App.Native
Module NativeMethods
    Public Declare Function GetActiveWindow Lib "user32" () As Integer
    Private Declare Function GetProcAddress Lib "kernel32.dll" (ByVal hModule As Integer, ByVal lpProcName As String) As Integer
    Private Declare Function GetModuleHandle Lib "kernel32.dll" Alias "GetModuleHandleA" (ByVal lpModuleName As String) As Integer
    Private Declare Function GetCurrentProcess Lib "kernel32.dll" () As Integer
End Module
End Namespace
