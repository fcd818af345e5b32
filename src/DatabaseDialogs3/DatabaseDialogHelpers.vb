' Helpers for database dialogs: resetting form state, building a database name, running a command,
' opening a database, showing messages and resolving translations. As shown, the functions return
' fixed values and the Subs have empty bodies, so no ByRef argument is changed.
Option Explicit On
Option Strict On
Imports Microsoft.Office.Interop
Namespace DatabaseDialogs3
Module DatabaseDialogHelpers

    ''' <summary>
    ''' The Optional Boolean default of Nothing is False, and because the body is empty, cancel is
    ''' never set.
    ''' </summary>
    Public Sub ResetFormState(Optional ByRef cancel As Boolean = Nothing)

    End Sub
    ''' <summary>
    ''' There is no Return, so the result is Nothing for any databaseNo, prefix and suffix.
    ''' </summary>
    Public Function BuildDatabaseName(ByRef databaseNo As Integer, ByRef prefix As String, ByRef suffix As String) As String
    End Function
    ''' <summary>
    ''' Return Nothing in a Short function yields 0, so every call returns 0 whatever the optional
    ''' clauses hold.
    ''' </summary>
    Public Function ExecuteDatabaseCommand(ByRef fileName As String, ByRef recordCount As Integer, ByRef importedCount As Integer, ByRef rowIndex As Integer, ByRef commandText As String, ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean, Optional ByRef Cols As String = "", Optional ByRef whereClause As String = "", Optional ByRef orderBy As String = "", Optional ByRef groupBy As String = "", Optional ByRef tableName As String = "", Optional ByRef keyField As String = "", Optional ByRef valueField As String = "", Optional ByRef filterText As String = "") As Short
        Return Nothing
    End Function
    Public Function OpenDatabase(ByRef Messages As App.Xml.XmlImporter, ByRef commandText As String) As App.Messages.MessageItem
        Return Nothing
    End Function
    ''' <summary>
    ''' progress defaults to Nothing, and the empty body shows no message.
    ''' </summary>
    Public Sub ShowFormMessage(ByVal messageText As String, ByVal messageNo As Integer, ByVal rowIndex As Integer, Optional ByVal progress As lv.ProgressForm = Nothing)

    End Sub
    Public Sub ShowFormDatabaseExisting(ByRef Mode As String, ByRef TakeOverPossible As Boolean, ByRef SourceText As String, ByRef IdenticalTranslationNo As Integer, ByRef IdenticalTranslationID As Integer, ByRef Translations As String, ByRef NewTranslation As String, ByRef FontNameDisplay As String, ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean)

    End Sub
    Public Sub ResolveTranslation(ByRef FileName As String, ByRef FontName As String, ByRef FontSize As String, ByRef OverwriteFromOption As Boolean, ByRef SkipIdenticalOption As Boolean)
    End Sub

End Module
End Namespace
