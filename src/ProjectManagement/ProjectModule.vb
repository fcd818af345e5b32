' Keeps module-level project state: a list of project names and an array of name-and-path
' references. Alongside it are procedures that take WinForms list views, combo boxes, text boxes
' and a Word Interop document. Only three functions have bodies. ProjectExists returns True for
' every name, while GetProjectId and FindProjectDetails return Nothing. The other procedures have
' empty bodies, so the controls and ByRef arguments passed to them come back unchanged.
Imports System.Windows.Forms

Namespace ProjectManagement
Module ProjectModule

#Region "Project Definitions"

    ''' <summary>
    ''' Created when the module loads, so callers can add names without a null check; being a module
    ''' field, one list is shared by every caller.
    ''' </summary>
    Public ProjectNames As List(Of String) =
            New List(Of String)

    ''' <summary>
    ''' Deklariert eine dynamische Liste von Projekten.
    ''' </summary>
    ''' <remarks></remarks>
    Public ProjectRefs As ProjectRef()

    ''' <summary>
    ''' All four strings are ByRef, but the empty body leaves each caller variable holding what it
    ''' passed.
    ''' </summary>
    Public Sub CopyProjectData(ByRef sourcePath As String, ByRef targetPath As String, ByRef sourceId As String, ByRef targetId As String)
    End Sub

    Public Sub DeleteProject(ByRef Dateipfad As String, ByRef DocumentID As String)
    End Sub

    Public Sub RenameProject(ByRef oldName As String, ByRef newName As String)
    End Sub

    ''' <summary>
    ''' Existenz defaults to an empty string when omitted; LoadProjectList and SyncProjectList
    ''' follow the same pattern, and SyncProjectList also takes a designer form before the optional
    ''' argument.
    ''' </summary>
    Public Sub FillProjectList(ByRef ListViewDDefinition As ListView, ByRef ListViewPfad As ListView, Optional ByVal Existenz As String = "")
    End Sub

    Public Sub LoadProjectList(ByRef ListViewDDefinition As ListView, ByRef ListViewPfad As ListView, Optional ByVal Existenz As String = "")
    End Sub

    Public Sub SyncProjectList(ByRef ListViewDDefinition As ListView, ByRef ListViewPfad As ListView, ByRef designer As App.Forms2.DesignerForm, Optional ByVal Existenz As String = "")
    End Sub

    Public Sub BindProjectRefs(ByRef listView As ListView, ByRef refs As ProjectRef())
    End Sub

    Public Sub ExportProjectDocument(ByRef document As Microsoft.Office.Interop.Word.Document, ByRef refs As ProjectRef(), ByRef details As ProjectDetails, ByRef text1 As String, ByRef text2 As String)
    End Sub

    ''' <summary>
    ''' Returns True for any name, including Nothing or an empty string, so any existence check
    ''' built on it passes.
    ''' </summary>
    Public Function ProjectExists(ByRef name As String) As Boolean
        Return True
    End Function

    Public Sub PopulateComboBox(ByVal comboBox As ComboBox)
    End Sub

    Public Sub FillProjectFields(ByRef TextboxSourceLanguage As TextBox,
                                 ByRef TextBoxTranslatedLanguage As TextBox,
                                 ByRef TextboxTitle As TextBox,
                                 ByRef TextboxTranslator As TextBox,
                                 ByRef ComboBoxLanguage As ComboBox,
                                 ByRef FSSE As ProjectDetails
                                 )
    End Sub

    Public Sub ReadProjectFields(ByRef TextboxSourceLanguage As TextBox,
                                 ByRef TextBoxTranslatedLanguage As TextBox,
                                 ByRef TextboxTitle As TextBox,
                                 ByRef TextboxTranslator As TextBox,
                                 ByRef ComboBoxLanguage As ComboBox,
                                 ByRef FSSE As ProjectDetails
                                 )
    End Sub

    ''' <summary>
    ''' Returns a null String for any details value, so callers must test with Is Nothing or
    ''' String.IsNullOrEmpty before using the result.
    ''' </summary>
    Public Function GetProjectId(ByRef details As ProjectDetails) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Because ProjectDetails is a structure, Return Nothing yields a default value with every
    ''' field Nothing rather than a null reference, so callers cannot test the result with Is
    ''' Nothing.
    ''' </summary>
    Public Function FindProjectDetails(ByRef name As String) As ProjectDetails
        Return Nothing
    End Function

    ''' <summary>
    ''' Pairs a name with a path; ProjectRefs, BindProjectRefs and ExportProjectDocument all work
    ''' with arrays of it.
    ''' </summary>
    Friend Structure ProjectRef
        Public Name As String
        Public Path As String
    End Structure

    ''' <summary>
    ''' Definition eines Projektes
    ''' </summary>
    ''' <remarks></remarks>
    Friend Structure ProjectDetails
        Public Id As String
        Public Title As String
        Public Description As String
        Public Owner As String
        Public Location As String
        Public Status As String
        ''' <summary>
        ''' In a default value Tags is Nothing, so code must check it before reading its Length or
        ''' looping over it.
        ''' </summary>
        Public Tags As String()
    End Structure

#End Region
End Module
End Namespace
