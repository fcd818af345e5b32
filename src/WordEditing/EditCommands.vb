' Handlers for editing keys and clipboard actions inside Word, plus checks consulted before edits
' proceed. As written, each Sub returns without acting and each Function returns True, so
' DeletionCheck allows every deletion and IsReady always reports ready. ByRef arguments such as
' flag, start, count and text come back unchanged.
Imports Word = Microsoft.Office.Interop.Word
Imports System.Windows.Forms
Imports System.Security
Imports System.Security.Permissions

Namespace WordEditing

Friend Module EditCommands


#Region "Editiermodus"


#Region "Levels"
Public Sub ClearFlag(ByRef flag As Byte)
End Sub

Public Sub ResetState()

End Sub

#End Region

#Region "Delete/Back"
    Public Sub BackSpace_Control()

    End Sub

    Public Sub Delete_Control()

    End Sub

    Public Function DeletionCheck(ByRef TranslationUnitBookmark As Word.Bookmark, ByRef Mode As Integer) As Boolean

        ' Mode and the bookmark are never read, so even a Nothing bookmark passes this check.
        DeletionCheck = True

    End Function

#End Region

#Region "Return-Control"

    Public Sub Refresh()

    End Sub

    Public Sub Return_Control()

    End Sub

#End Region

#Region "Translation-Control"
    Public Function IsReady() As Boolean

        IsReady = True

    End Function
#End Region

#Region "Copy/Cut/Paste"

    Public Sub Copy_Control()

    End Sub

    Public Sub Cut_Control()

    End Sub

    Public Sub Paste_Control()

    End Sub

#End Region

#Region "Mouse Navigation"



#End Region

#Region "Clicks on current segment"
    Public Sub ReadSelection(ByRef start As Integer, ByRef count As Integer, ByRef text As String)
    End Sub


#End Region
#End Region

End Module
End Namespace
