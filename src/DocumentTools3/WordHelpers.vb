' Shared helper routines for the DocumentTools3 namespace, using Word interop ranges. As written,
' each Sub returns at once without side effects and each Function returns True whatever its input.
' So there is no shared state or required call order, and callers branching on these results
' always take the True path.
Imports Word = Microsoft.Office.Interop.Word
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.IO

Namespace DocumentTools3

Module WordHelpers

#Region " Services "

    Public Sub OpenDialog()
    End Sub

    Public Sub LogMessage(ByVal title As String, ByVal message As String)
    End Sub
#End Region

#Region " File -"

    Public Function CanImport() As Boolean
        CanImport = True
    End Function

    Public Function HasSelection() As Boolean
        HasSelection = True
    End Function

    Public Sub ResetSelection()
    End Sub


    ''' <summary>
    ''' TRADOS_Dokument importieren
    ''' </summary>
    Public Sub TradosDokumentImportieren()
    End Sub

#End Region

#Region " Translation units "

    Public Sub MarkAsDone()
    End Sub

    Public Sub UndoImport()
    End Sub

    Public Sub SetProgress(ByVal value As Integer)
    End Sub

    Public Sub ShowStatus(ByVal index As Integer, ByVal text As String)
    End Sub

#End Region

#Region " MT "

    Public Function IsInTable(ByVal range As Word.Range) As Boolean
        ' True is returned for any range, including Nothing, because the argument is never read.
        IsInTable = True
    End Function

    Public Sub ReplaceText(ByVal oldText As String, ByVal newText As String)
    End Sub

#End Region

#Region " Segment filtering "
    Public Sub SelectRange(ByVal range As Word.Range)
    End Sub
#End Region

#Region "Selection rectangle"

    Public Sub ClearLog()
    End Sub

#End Region

End Module
End Namespace
