' Gathers procedures that take document paths, Word Interop documents and tasks, bookmark and
' field names, and formatting flags, plus a structure describing a text search. Every function
' returns Nothing or 0. Every procedure has an empty body, so ByRef arguments come back as passed.
Namespace WordAutomation
Module WordModule

    ''' <summary>
    ''' Importiert ein Projekt aus einem XML-Speicher
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ImportPDF()
    End Sub

    ''' <summary>
    ''' The $ type character makes ImportPDF a String parameter; inside this body that name means
    ''' the parameter, not the ImportPDF procedure.
    ''' </summary>
    Public Sub OpenDocument(ByVal ImportPDF$, ByVal userIsAPI As Boolean, ByVal CollectionIndex As Integer)
    End Sub

    ''' <summary>
    ''' Takes the same parameters as OpenDocument but adds PDFEigenschaftsDialog before
    ''' CollectionIndex, so positional calls must supply it in that slot.
    ''' </summary>
    Public Sub OpenDocumentWithOptions(ByVal ImportPDF$, ByVal userIsAPI As Boolean, ByVal PDFEigenschaftsDialog As Boolean, ByVal CollectionIndex As Integer)
    End Sub

    Public Sub CloseDocument(ByVal Importpfad$)
    End Sub

    Public Function GetActiveDocumentPath() As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing, so callers must test the Task with Is Nothing before reading its members.
    ''' </summary>
    Public Function GetCurrentTask() As Microsoft.Office.Interop.Word.Task
        Return Nothing
    End Function

    Public Sub SaveDocument(ByVal path As String)
    End Sub

    Public Sub PrintDocument(ByVal path As String)
    End Sub

    Public Function GetSelection() As Object
        Return Nothing
    End Function

    ''' <summary>
    ''' Both arguments are ByRef but come back unchanged, and the Object result is Nothing.
    ''' </summary>
    Public Function ReadFieldValue(ByRef fieldName As String, ByRef fieldValue As String) As Object
        Return Nothing
    End Function

    ''' <summary>
    ''' Fois and mode default to 0 when omitted; the result is Nothing for any input, which VB's
    ''' &amp; operator treats as an empty string.
    ''' </summary>
    Public Function TranslateSentence(ByVal t As String, ByVal Tch As String, ByVal TRin1 As String, Optional ByVal Fois As Integer = 0, Optional ByVal mode As Integer = 0) As String
        Return Nothing
    End Function

    Public Sub SetTrackChanges(ByVal path As String, ByVal enabled As Boolean)
    End Sub

    ''' <summary>
    ''' The five Booleans and the Integer are ByRef, yet keep whatever values the caller set
    ''' beforehand.
    ''' </summary>
    Public Sub ReadDocumentSettings(ByVal path As String, ByRef option1 As Boolean, ByRef value As Integer, ByRef option2 As Boolean, ByRef option3 As Boolean, ByRef option4 As Boolean, ByRef option5 As Boolean)
    End Sub

    Public Sub ApplyFormatting(ByVal option1 As Boolean, ByVal option2 As Boolean, ByVal option3 As Boolean, ByVal option4 As Boolean, ByRef value1 As Object, ByRef value2 As Object, ByRef value3 As Object)
    End Sub

    ''' <summary>
    ''' success is ByRef but is never set here, so a caller that starts it at False still sees False
    ''' afterwards.
    ''' </summary>
    Public Sub ExportReport(ByVal reportPath As String, ByRef count As Integer, ByRef document As Microsoft.Office.Interop.Word.Document, ByRef value1 As Object, ByRef value2 As Object, ByRef value3 As Object, ByRef text1 As String, ByRef text2 As String, ByRef success As Boolean)
    End Sub

    ''' <summary>
    ''' Returns Nothing and leaves resolvedPath untouched, so neither the return value nor the ByRef
    ''' output carries a path.
    ''' </summary>
    Public Function ResolveFilePath(ByVal path As String, ByRef resolvedPath As String) As String
        Return Nothing
    End Function

    Public Sub SetVisibility(ByVal name As String, ByVal visible As Boolean)
    End Sub

    Public Sub ClearBookmarks(ByVal name As String)
    End Sub

    Public Function GetBookmarkText(ByVal name As String) As String
        Return Nothing
    End Function

    Public Function GetTemplatePath(ByVal name As String) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' When the Optional ByRef count is omitted, VB passes a hidden temporary holding 0; the
    ''' function returns 0 for any text and start.
    ''' </summary>
    Public Function CountMatches(ByVal text As String, ByVal start As Integer, Optional ByRef count As Integer = 0) As Integer
        Return 0
    End Function

    Public Sub RefreshFields()
    End Sub

    Public Sub InsertText(ByVal text As String)
    End Sub

    ''' <summary>
    ''' In a new value the Integer positions and Occurrence are 0, the Booleans are False, and
    ''' Replacement, typed Object so it can hold any value, is Nothing.
    ''' </summary>
    Friend Structure SearchOptions
        Public SearchText As String
        Public StartPosition As Integer
        Public EndPosition As Integer
        Public Occurrence As Integer
        Public Replacement As Object
        Public MatchCase As Boolean
        Public WrapAround As Boolean
        Public ForwardSearch As Boolean
    End Structure

End Module
End Namespace
