' Declares a module of shared text, encoding, number, combo box, configuration and lookup helpers
' that callers in the App namespaces use without a module prefix. In the bodies shown, each
' function returns a fixed value whatever its arguments are. The string, byte array and object
' functions return Nothing, ParseInt and CompareText return 0, and IsValidText and TryReadChunk
' return True. The Subs have empty bodies, and no member calls another, so BeginBatch, EndBatch
' and Flush need no call order.
Imports System.Windows.Forms

Namespace App.Native2
Module NativeHelpers

    ''' <summary>
    ''' Mode is one public Byte shared across the process. No member here reads or assigns it, so it
    ''' stays 0 unless other code sets it.
    ''' </summary>
    Public Mode As Byte

    ''' <summary>
    ''' GetACP is the Windows kernel32 call that returns the system's active ANSI code page
    ''' identifier. It takes no arguments and returns an Integer.
    ''' </summary>
    Public Declare Function GetACP Lib "kernel32" () As Integer

    Private Structure NameCount
        Dim Name As String
        Dim Count As Integer
    End Structure

    Public Sub BeginBatch()

    End Sub
    Public Sub EndBatch()

    End Sub

    Public Sub Flush()

    End Sub

    ''' <summary>
    ''' ByRef lets a callee replace the caller's variable, but this body leaves text unchanged and
    ''' returns Nothing.
    ''' </summary>
    Public Function NormalizeText(ByRef text As String) As String
        Return Nothing
    End Function

    Public Function CombinePath(ByVal first As String, ByVal second As String) As String
        Return Nothing
    End Function
    ''' <summary>
    ''' When flag is omitted it defaults to False, and the result is Nothing for either value.
    ''' </summary>
    Public Function JoinWithSeparator(ByVal first As String, ByVal second As String, Optional ByVal flag As Boolean = False) As String
        Return Nothing
    End Function

    Public Function EncodeText(ByRef text As String) As Byte()
        Return Nothing
    End Function
    Public Function DecodeBytes(ByRef data As Byte()) As String
        Return Nothing
    End Function

    Public Function EncodeAscii(ByRef text As String) As Byte()
        Return Nothing
    End Function
    Public Function DecodeAscii(ByRef data As Byte()) As String
        Return Nothing
    End Function

    Public Function EncodeUnicode(ByRef text As String) As Byte()
        Return Nothing
    End Function
    Public Function DecodeUnicode(ByRef data As Byte()) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns 0 for any text, including Nothing or an empty string.
    ''' </summary>
    Public Function ParseInt(ByRef text As String) As Integer
        Return 0
    End Function
    Public Function FormatInt(ByRef value As Integer) As String
        Return Nothing
    End Function
    ''' <summary>
    ''' The box is passed ByRef, yet the empty body neither adds items nor replaces the caller's
    ''' reference.
    ''' </summary>
    Public Sub FillComboBox(ByRef box As ComboBox)

    End Sub
    Public Sub ClearComboBox(ByRef box As ComboBox)

    End Sub
    Public Function FormatPadded(ByRef value As Integer) As String
        Return Nothing
    End Function
    Public Function TrimValue(ByRef text As String) As String
        Return Nothing
    End Function
    Public Function ToUpperText(ByVal text As String) As String
        Return Nothing
    End Function
    Public Function ToLowerText(ByVal text As String) As String
        Return Nothing
    End Function
    Public Function QuoteText(ByVal text As String) As String
        Return Nothing
    End Function
    Public Function UnquoteText(ByVal text As String) As String
        Return Nothing
    End Function
    Public Function EscapeText(ByVal text As String) As String
        Return Nothing
    End Function
    Public Function UnescapeText(ByVal text As String) As String
        Return Nothing
    End Function

    Public Sub ResetState()

    End Sub
    ''' <summary>
    ''' An omitted value defaults to False. When a variable is passed, the empty body leaves it as
    ''' it was.
    ''' </summary>
    Public Sub SetFlag(Optional ByRef value As Boolean = False)

    End Sub

    Public Function HashText(ByVal text As String) As String
        Return Nothing
    End Function
    Public Function SignText(ByVal text As String) As String
        Return Nothing
    End Function
    Public Function ReverseText(ByVal text As String) As String
        Return Nothing
    End Function
    Public Function PadText(ByVal text As String) As String
        Return Nothing
    End Function
    Public Function WrapText(ByVal text As String) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing for any key, so a lookup result cannot be told apart from an absent key.
    ''' </summary>
    Public Function ReadConfigValue(ByRef key As String) As String
        Return Nothing
    End Function
    Public Function ReadEnvValue(ByRef key As String) As String
        Return Nothing
    End Function

    Public Sub ClearBuffers()

    End Sub

    Public Function CompareText(ByRef first As String, ByRef second As String) As Integer
        Return 0
    End Function
    Public Function IsValidText(ByVal text As String) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' When size is omitted it defaults to 1024. The data array is left untouched and the result is
    ''' True for any size, including zero or a negative number.
    ''' </summary>
    Public Function TryReadChunk(ByRef data As Byte(), Optional ByVal size As Integer = 1024) As Boolean
        Return True
    End Function
    Public Function LoadObject(ByVal name As String) As Object
        Return Nothing
    End Function

End Module
End Namespace
