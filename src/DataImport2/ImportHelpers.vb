' Gathers import routines for database, text-file and XML-set sources in one module: a structure
' of connection and file options, two module-level fields for imported tables, and groups of
' routines that parse XML specs into records, process profiles, relations and sources, validate
' and report, and select XML nodes. As shown, every function returns a fixed value (Nothing, True,
' or 0 where Nothing is returned from an Integer function) and every Sub body is empty. As a
' result, no ByRef argument is ever changed and no call order is required. Almost all parameters
' are ByRef, while ServerMode is passed ByVal throughout.
Option Explicit On
Option Strict On
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Tools
Imports System.Xml

Namespace DataImport2
''' <summary>
''' Module members are shared and can be reached without the module name, so ImportedTables and
''' ImportedTableCount are one copy that all callers see and change.
''' </summary>
Module ImportHelpers
    ''' <summary>
    ''' Members declared with Dim in a Structure are Public. Because ImportOptions is a value type,
    ''' assignment copies all ten fields, and only a ByRef parameter lets a callee change the
    ''' caller's copy.
    ''' </summary>
    Structure ImportOptions
        Dim SourceName As String
        Dim TargetName As String
        Dim ServerName As String
        Dim DatabaseName As String
        Dim UserName As String
        Dim Password As String
        Dim FilePath As String
        Dim Delimiter As String
        Dim UseHeader As Boolean
        ''' <summary>
        ''' ImportMode is a plain Integer with no enumeration or range check here, and Delimiter is
        ''' a String, so it is not limited to one character.
        ''' </summary>
        Dim ImportMode As Integer
    End Structure

    ''' <summary>
    ''' ImportedTables starts as Nothing until some code dimensions it, and ImportedTableCount
    ''' starts at 0. Nothing in this module ties the count to the array's length, so read both
    ''' together and do not assume the count equals UBound + 1.
    ''' </summary>
    Public ImportedTables() As App.Records.RecordData
    Public ImportedTableCount As Integer

#Region "Datenbank - Import"
    ''' <summary>
    ''' The body is empty, so the form is not touched; since it is passed ByVal, the caller's
    ''' reference could not be replaced anyway.
    ''' </summary>
    Public Sub ResetServerAdmin(ByVal Form_ServerAdmin As App.Forms4.DesignerForm)
    End Sub
#End Region

#Region "ZalriDex XMLset"
    ''' <summary>
    ''' The body is empty, so options, Client, Users and Profiles come back exactly as passed and
    ''' fileName is not read.
    ''' </summary>
    Public Sub ReadImportOptions(ByRef fileName As String, ByRef options As ImportOptions, ByRef Client As ko.ClientRecord, ByRef Users As App.UserLists.UserCollection, ByRef Profiles As ProfileCollections.DbProfileList)
    End Sub
    ''' <summary>
    ''' This and the next three Parse functions share one shape: settings, a node, and ByRef success
    ''' and errorCode. Each returns Nothing and never assigns success or errorCode, so a caller
    ''' testing those sees only the values it set before the call.
    ''' </summary>
    Public Function ParseTableSpec(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef success As Boolean, ByRef errorCode As Integer) As ko.ClientRecord
        Return Nothing
    End Function
    Public Function ParseSourceSpec(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef success As Boolean, ByRef errorCode As Integer) As kn.AccountRecord
        Return Nothing
    End Function
    ''' <summary>
    ''' includeDetails is not read, so the result does not depend on it.
    ''' </summary>
    Public Function ParseViewSpec(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef success As Boolean, ByRef errorCode As Integer, ByRef includeDetails As Boolean) As App.UserLists.UserCollection
        Return Nothing
    End Function
    Public Function ParseRelationSpec(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef success As Boolean, ByRef errorCode As Integer, ByRef includeDetails As Boolean) As App.Users.UserRecord
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns Nothing for any node. There is no success flag here, so a Nothing check is the only
    ''' way to detect that there is no result.
    ''' </summary>
    Public Function ParseProcedureSpec(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode) As App.RightLists.UserRightCollection
        Return Nothing
    End Function
    ''' <summary>
    ''' success stays as the caller set it and the result is Nothing, also when OpNode is Nothing.
    ''' </summary>
    Public Function ParseProfileList(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef success As Boolean) As ProfileCollections.DbProfileList
        Return Nothing
    End Function
    Public Function ParseProfile(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef success As Boolean) As DatabaseProfiles.DbProfile
        Return Nothing
    End Function
    ''' <summary>
    ''' Both database-import Subs have empty bodies, so the ByRef form and XmlImporter are left as
    ''' passed.
    ''' </summary>
    Public Sub DBImportAccess(ByRef Form_ServerAdmin As App.Forms4.DesignerForm, ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean)
    End Sub
    Public Sub DBImportTextFile(ByRef Form_ServerAdmin As App.Forms4.DesignerForm, ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean)
    End Sub

    ''' <summary>
    ''' The body is empty: cancelled is not set and none of the counters or array arguments change,
    ''' so callers must initialise them before relying on them.
    ''' </summary>
    Public Sub LoadImportState(ByRef cancelled As Boolean, ByRef fileName As String,
        ByRef languageNo As Integer, ByRef OriginalData As App.Records.RecordData(),
        ByRef TranslationMemory() As App.Records.RecordData, ByRef recordCount As Integer,
        ByRef importedCount As Integer, ByRef skippedCount As Integer,
        ByRef errorCount As Integer, ByRef updatedCount As Integer,
        ByRef duplicateCount As Integer, ByRef emptyCount As Integer,
        ByRef sourceCount As Integer, ByRef relationCount As Integer,
        ByRef profileCount As Integer, ByRef tableCount As Integer,
        ByRef overwriteExisting As Boolean, ByRef skipDuplicates As Boolean,
        ByRef showLog As Boolean, ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean)
    End Sub
    ''' <summary>
    ''' The body is empty, so DB, Client, Users and Profiles are not written and fileName is not
    ''' used.
    ''' </summary>
    Public Sub SaveImportState(ByRef DB As ClientManagement.DatabaseManager, ByRef fileName As String,
        ByRef includeSources As Boolean, ByRef includeRelations As Boolean,
        ByRef cancelled As Boolean, ByRef overwriteExisting As Boolean,
        ByRef skipDuplicates As Boolean, ByRef showLog As Boolean,
        ByRef recordCount As Integer, ByRef importedCount As Integer,
        ByRef skippedCount As Integer, ByRef errorCount As Integer,
        ByRef Client As ko.ClientRecord, ByRef Users As App.UserLists.UserCollection, ByRef Profiles As ProfileCollections.DbProfileList,
        ByRef sourceCount As Integer, ByRef relationCount As Integer, ByRef profileCount As Integer,
        ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean)

    End Sub
    ''' <summary>
    ''' Return Nothing in a function typed Integer yields 0, so every call returns 0 regardless of
    ''' Profile or the flags.
    ''' </summary>
    Public Function ProcessProfile(ByRef DB As ClientManagement.DatabaseManager, ByRef Profile As DatabaseProfiles.DbProfile,
        ByRef overwriteExisting As Boolean, ByRef skipDuplicates As Boolean,
        ByRef includeSchema As Boolean, ByRef includeData As Boolean,
        ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean) As Integer

        Return Nothing
    End Function
    ''' <summary>
    ''' Like ProcessProfile, this returns 0. recordIndex and languageNo are ByRef but are left
    ''' unchanged.
    ''' </summary>
    Public Function ProcessRelation(ByRef DB As ClientManagement.DatabaseManager, ByRef Profile As App.Users.UserRecord,
        ByRef overwriteExisting As Boolean, ByRef skipDuplicates As Boolean,
        ByRef languageNo As Integer, ByRef recordIndex As Integer,
        ByRef updateExisting As Boolean, ByRef createMissing As Boolean,
        ByRef deleteMissing As Boolean,
        ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean) As Integer

        Return Nothing
    End Function
    Public Function ProcessSource(ByRef DB As ClientManagement.DatabaseManager, ByRef Profile As kn.AccountRecord,
        ByRef overwriteExisting As Boolean, ByRef skipDuplicates As Boolean,
        ByRef languageNo As Integer, ByRef recordIndex As Integer,
        ByRef updateExisting As Boolean, ByRef createMissing As Boolean,
        ByRef deleteMissing As Boolean,
        ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean) As Integer

        Return Nothing
    End Function
    ''' <summary>
    ''' This and the next two name functions return Nothing rather than an empty String. &amp;
    ''' concatenation treats Nothing as empty, but calling a member such as Length on the result
    ''' throws NullReferenceException.
    ''' </summary>
    Public Function GetSourceName(ByRef Profile As kn.AccountRecord) As String
        Return Nothing
    End Function
    Public Function GetRelationName(ByRef Profile As App.Users.UserRecord) As String
        Return Nothing
    End Function
    Public Function GetProfileName(ByRef Profile As DatabaseProfiles.DbProfile) As String
        Return Nothing
    End Function
    ''' <summary>
    ''' The body is empty, so the five counters keep the values they had; callers that want zero
    ''' must assign it themselves.
    ''' </summary>
    Public Sub ResetCounters(ByRef recordCount As Integer, ByRef importedCount As Integer, ByRef skippedCount As Integer, ByRef errorCount As Integer, ByRef profileCount As Integer)
    End Sub
    ''' <summary>
    ''' Returns Nothing whatever defaultValue holds, and rowIndex, fieldName and tableName are not
    ''' checked against OriginalData.
    ''' </summary>
    Public Function ReadFieldValue(ByRef rowIndex As Integer, ByRef OriginalData As App.Records.RecordData(), ByRef fieldName As String, ByRef tableName As String, ByRef defaultValue As Object) As Object
        Return Nothing
    End Function
    ''' <summary>
    ''' There is no Return statement, so the function yields the String default, Nothing.
    ''' </summary>
    Public Function NormalizeName(ByRef name As String) As String

    End Function
    ''' <summary>
    ''' The three Find functions return Nothing for every array, including an empty array or
    ''' Nothing, so callers must test the result before use.
    ''' </summary>
    Public Function FindRelation(ByRef OriginalData As App.Records.RecordData()) As App.Users.UserRecord
        Return Nothing
    End Function
    Public Function FindSource(ByRef OriginalData As App.Records.RecordData()) As kn.AccountRecord
        Return Nothing
    End Function
    Public Function FindProfile(ByRef OriginalData As App.Records.RecordData()) As DatabaseProfiles.DbProfile
        Return Nothing
    End Function
    ''' <summary>
    ''' The body is empty: no log is written, and logText, cancelled and rowIndex stay as passed.
    ''' </summary>
    Public Sub WriteImportLog(ByRef rowIndex As Integer, ByRef OriginalData As App.Records.RecordData(), ByRef cancelled As Boolean, ByRef fileName As String, ByRef appendLog As Boolean, ByRef showLog As Boolean, ByRef logText As String, ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean)

    End Sub
    ''' <summary>
    ''' Returns True while leaving isValid, errorText and all counters unchanged, so the return
    ''' value and isValid can disagree; read the one the caller actually depends on.
    ''' </summary>
    Public Function ValidateDataTable(ByRef table As System.Data.DataTable, ByRef Source As kn.AccountRecord, ByRef Profile As App.Users.UserRecord, ByRef p9RecordDB As DatabaseProfiles.DbProfile, ByRef recordCount As Integer, ByRef importedCount As Integer, ByRef skippedCount As Integer, ByRef errorCount As Integer, ByRef isValid As Boolean, ByRef errorText As String, ByRef OriginalData As App.Records.RecordData()) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Returns True for every row index, so any row passes.
    ''' </summary>
    Private Function ValidateRecord(ByRef Source As kn.AccountRecord, ByRef Profile As App.Users.UserRecord, ByRef p9RecordDB As DatabaseProfiles.DbProfile, ByRef rowIndex As Integer, ByRef OriginalData As App.Records.RecordData()) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Returns True without assigning value, so value still holds what the caller passed even
    ''' though the call reports success.
    ''' </summary>
    Public Function TryAssignValue(ByRef text As String, ByRef value As Object) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Returns True and leaves found unchanged; caseSensitive has no effect on the result.
    ''' </summary>
    Private Function CheckFieldNames(ByRef fieldName As String, ByRef tableName As String, ByRef OriginalData As App.Records.RecordData(), ByRef found As Boolean, ByRef caseSensitive As Boolean, ByVal ServerMode As Boolean) As Boolean
        Return True
    End Function
    Public Sub WriteFieldDefinitions(ByRef rowIndex As Integer, ByRef OriginalData As App.Records.RecordData(), ByRef cancelled As Boolean, ByRef fileName As String, ByRef tableName As String, ByRef fieldList As String, ByRef keyField As String, ByRef separator As String, ByRef appendLog As Boolean, ByRef showLog As Boolean, ByRef logText As String, ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean)
    End Sub
    ''' <summary>
    ''' Returns True without writing to sw. The writer belongs to the caller, and this function
    ''' neither flushes nor closes it.
    ''' </summary>
    Public Function WriteImportReport(ByRef sw As System.IO.StreamWriter, ByRef Source As kn.AccountRecord, ByRef Profile As App.Users.UserRecord, ByRef p9RecordDB As DatabaseProfiles.DbProfile, ByRef recordCount As Integer, ByRef importedCount As Integer, ByRef skippedCount As Integer, ByRef errorCount As Integer, ByRef isValid As Boolean, ByRef fileName As String, ByRef OriginalData As App.Records.RecordData(), ByRef headerText As String, ByRef sourceText As String, ByRef relationText As String, ByRef profileText As String, ByRef summaryText As String, ByRef footerText As String) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Returns Nothing. di is typed Object, so Option Strict accepts any argument for it.
    ''' </summary>
    Public Function BuildImportMessage(ByRef di As Object, ByRef title As String, ByRef details As String, ByRef logText As String, ByRef footerText As String) As String
        Return Nothing
    End Function
    ''' <summary>
    ''' The body is empty: no rows are appended and separator is not read.
    ''' </summary>
    Public Sub AppendImportRows(ByRef rowIndex As Integer, ByRef OriginalData As App.Records.RecordData(), ByRef fileName As String, ByRef appendLog As Boolean, ByRef showLog As Boolean, ByRef logText As String, ByRef separator As String, ByRef cancelled As Boolean, ByRef Messages As App.Xml.XmlImporter, ByVal ServerMode As Boolean)
    End Sub
    ''' <summary>
    ''' Returns True and changes none of the counters, cancelled or Analysis, so a caller summing
    ''' counts after several rules sees only its own starting values.
    ''' </summary>
    Public Function ApplyImportRule(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef DBProf As kn.AccountRecord, ByRef WinProfile As App.Users.UserRecord,
                           ByRef overwriteExisting As Boolean,
                           ByRef recordCount As Integer, ByRef DBProfileDB As DatabaseProfiles.DbProfile,
                           ByRef importedCount As Integer, ByRef skippedCount As Integer,
                           ByRef errorCount As Integer, ByRef updatedCount As Integer,
                           ByRef Analysis As Boolean, ByRef OriginalData As App.Records.RecordData(),
                           ByRef cancelled As Boolean) As Boolean
        Return True
    End Function

#Region "XMLset"
    ''' <summary>
    ''' SelectImportNode and SelectChildNode return Nothing for any nodeName, so chaining one into
    ''' the other passes Nothing as OpNode.
    ''' </summary>
    Public Function SelectImportNode(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef nodeName As String) As System.Xml.XmlNode
        Return Nothing
    End Function
    Public Function SelectChildNode(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef nodeName As String) As System.Xml.XmlNode
        Return Nothing
    End Function
    ''' <summary>
    ''' The Select…Node functions return Nothing for every argument combination, createNode True
    ''' included, and never set found or index. A caller must handle a Nothing node and initialise
    ''' found itself.
    ''' </summary>
    Public Function SelectTableNode(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef item As ko.ClientRecord, ByRef createNode As Boolean, ByRef found As Boolean, ByRef overwrite As Boolean, ByRef index As Integer) As System.Xml.XmlNode
        Return Nothing
    End Function
    Public Function SelectSourceNode(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef item As kn.AccountRecord, ByRef createNode As Boolean, ByRef found As Boolean, ByRef overwrite As Boolean, ByRef index As Integer) As System.Xml.XmlNode
        Return Nothing
    End Function
    Public Function SelectViewNode(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef item As App.UserLists.UserCollection, ByRef createNode As Boolean, ByRef found As Boolean, ByRef overwrite As Boolean, ByRef index As Integer, ByRef includeDetails As Boolean, ByRef includeRights As Boolean, ByRef includeProfiles As Boolean) As System.Xml.XmlNode
        Return Nothing
    End Function
    Public Function SelectRelationNode(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef item As App.Users.UserRecord, ByRef createNode As Boolean, ByRef found As Boolean, ByRef overwrite As Boolean, ByRef index As Integer, ByRef includeDetails As Boolean, ByRef includeRights As Boolean, ByRef includeProfiles As Boolean) As System.Xml.XmlNode
        Return Nothing
    End Function
    Public Function SelectProfileListNode(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef item As ProfileCollections.DbProfileList, ByRef createNode As Boolean, ByRef found As Boolean, ByRef overwrite As Boolean, ByRef includeDetails As Boolean) As System.Xml.XmlNode
        Return Nothing
    End Function
    Public Function SelectProfileNode(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef item As DatabaseProfiles.DbProfile, ByRef createNode As Boolean, ByRef found As Boolean, ByRef overwrite As Boolean, ByRef includeDetails As Boolean) As System.Xml.XmlNode
        Return Nothing
    End Function
    Public Function SelectProcedureNode(ByRef DB As App.Settings2.XmlSettings, ByRef OpNode As System.Xml.XmlNode, ByRef item As App.RightLists.UserRightCollection) As System.Xml.XmlNode
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns Nothing for any text, so concatenating its result contributes no characters.
    ''' </summary>
    Public Function QuoteIdentifier(ByRef text As String) As String
        Return Nothing
    End Function
#End Region

#End Region

End Module
End Namespace
