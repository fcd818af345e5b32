' Groups shared helper routines in a Module, so every member is reached without an instance. They
' cover reading pieces of text, XML-backed settings entries, lookups, and reading or writing
' records through a search session. As shown, every Try function returns True and ParseHeader,
' ParseBody and ParseFooter return 0. Every other function returns Nothing, and every Sub has an
' empty body. No body assigns its ByRef parameters, so the caller's variables, positions, lists
' and arrays come back exactly as passed. The only state is the public DefaultText field.
Namespace App.Records3
Module DataHelpers
		
		''' <summary>
		''' Shared across the whole program and writable by any caller, so its value at a given
		''' moment depends on whoever assigned it last.
		''' </summary>
		Public DefaultText As String = ""

		''' <summary>
		''' Returns Nothing for any text. Concatenating the result with &amp; treats it as empty,
		''' but calling a String member such as Length on it throws NullReferenceException.
		''' </summary>
		Public Function ReadName(ByRef text As String) As String
			Return Nothing
		End Function


		Public Function ReadTitle(ByRef text As String) As String
			Return Nothing
		End Function
		
		''' <summary>
		''' The ByRef position comes back with the value it went in with, and the result is Nothing
		''' wherever position points.
		''' </summary>
		Public Function ReadLabel(ByRef text As String, ByRef position As Integer) As String
			Return Nothing
		End Function
		
		Public Function ReadPrefix(ByRef text As String, ByRef position As Integer) As String
			Return Nothing
		End Function

		''' <summary>
		''' Unlike the readers, FormatKey and FormatValue take their text ByVal, so they could not
		''' replace the caller's string. Both return Nothing.
		''' </summary>
		Public Function FormatKey(text As String) As String
			Return Nothing
		End Function
 
		Public Function FormatValue(text As String) As String
			Return Nothing
		End Function

		''' <summary>
		''' As with ReadLabel, position is left unchanged and the result is Nothing.
		''' </summary>
		Public Function ReadSegment(ByRef text As String, ByRef position As Integer) As String
			Return Nothing
		End Function

		Public Function ReadFragment(ByRef text As String, ByRef position As Integer) As String
			Return Nothing
		End Function

		''' <summary>
		''' Has an empty body, so calling it resets nothing, DefaultText included.
		''' </summary>
		Public Sub ResetState()
		End Sub

		''' <summary>
		''' append defaults to False when omitted. The body is empty, so neither mode writes
		''' anything.
		''' </summary>
		Public Sub SaveText(ByRef text As String, Optional ByVal append As Boolean = False)
		End Sub


		''' <summary>
		''' None of the seven ByRef arguments is reassigned, so message and number keep the caller's
		''' values. The result is Nothing.
		''' </summary>
		Public Function OpenEntry(ByRef path As String, ByRef name As String, ByRef user As String, ByRef password As String, ByRef number As Integer, ByRef flag As Boolean, ByRef message As String) As App.Settings2.XmlSettings
			Return Nothing
		End Function
		
		''' <summary>
		''' The Optional ByRef form defaults to Nothing when omitted. The function returns Nothing
		''' whatever settings are passed in.
		''' </summary>
		Public Function CreateEntry(path As String, settings As App.Settings2.XmlSettings, name As String, value As String, flag As Boolean, Optional ByRef form As DatabaseSettings.SettingsForm = Nothing) As App.Settings2.XmlSettings
			Return Nothing
		End Function

		Public Sub UpdateEntry(ByRef path As String, ByRef settings As App.Settings2.XmlSettings, ByRef session As App.Search.SearchSession, ByRef flag1 As Boolean, ByRef flag2 As Boolean)
		End Sub

		Public Sub ApplyFilters(ByRef text1 As String, ByRef text2 As String, ByRef flag1 As Boolean, ByRef flag2 As Boolean, ByRef flag3 As Boolean, ByRef number As Integer, ByRef flag4 As Boolean)
		End Sub

		''' <summary>
		''' source and target are left untouched, so target keeps exactly the items it had before
		''' the call.
		''' </summary>
		Public Sub MergeBlocks(ByRef state As App.Session.Dialer.DownloadState, ByRef source As RecordCollections.RecordList, ByRef target As RecordCollections.RecordList, ByVal flag As Boolean)
		End Sub

		''' <summary>
		''' Returns Nothing for every combination of the five texts and flag.
		''' </summary>
		Public Function BuildQuery(ByRef text1 As String, ByRef text2 As String, ByRef text3 As String, ByRef text4 As String, ByRef text5 As String, ByVal flag As Boolean) As String
			Return Nothing
		End Function

		''' <summary>
		''' LookupResults and LookupHandleFor both return Nothing, whatever the value of silent.
		''' </summary>
		Public Function LookupResults(ByRef text1 As String, ByRef text2 As String, ByRef text3 As String, ByRef text4 As String, ByRef text5 As String, ByRef number As Integer, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As ProfileCollections.DbProfileList
			Return Nothing
		End Function

		Public Function LookupHandleFor(ByRef text1 As String, ByRef text2 As String, ByRef text3 As String, ByRef text4 As String, ByRef text5 As String, ByRef number As Integer, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As App.Users.UserRecord
			Return Nothing
		End Function

		''' <summary>
		''' Returns True while leaving user as the caller passed it, so True here does not mean user
		''' was filled in.
		''' </summary>
		Public Function TryLookup(ByRef text1 As String, ByRef text2 As String, ByRef text3 As String, ByRef text4 As String, ByRef text5 As String, ByRef number As Integer, ByRef user As App.Users.UserRecord, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As Boolean
			Return True
		End Function

		''' <summary>
		''' mode is a Byte, so it only holds 0 to 255. The function returns True and leaves both
		''' lists unchanged.
		''' </summary>
		Public Function TryApplyOptions(ByRef flag1 As Boolean, ByRef flag2 As Boolean, ByRef flag3 As Boolean, ByRef flag4 As Boolean, ByRef session As App.Search.SearchSession, ByRef mode As Byte, ByRef source As jr.RecordSource, ByRef list1 As RecordCollections.RecordList, ByRef list2 As RecordCollections.RecordList, ByRef flag5 As Boolean, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As Boolean
			Return True
		End Function

		''' <summary>
		''' All parameters except settings are ByVal, and the body is empty.
		''' </summary>
		Public Sub WriteEntry(ByRef settings As App.Settings2.XmlSettings, ByVal mode As Byte, ByVal flag1 As Boolean, ByVal flag2 As Boolean, ByVal source As jr.RecordSource, ByVal number1 As Integer, ByVal number2 As Integer)
		End Sub

		Public Sub WriteBlock(ByRef settings As App.Settings2.XmlSettings, ByRef session As App.Search.SearchSession, ByRef list1 As RecordCollections.RecordList, ByRef list2 As RecordCollections.RecordList)
		End Sub

		Public Sub FlushBuffer(ByRef session As App.Search.SearchSession)
		End Sub

		''' <summary>
		''' Returns Nothing, not an altered path, and path itself is left unchanged.
		''' </summary>
		Public Function NormalizePath(ByRef path As String) As String
			Return Nothing
		End Function

		Public Sub ImportXmlNode(ByRef settings As App.Settings2.XmlSettings, ByRef node As System.Xml.XmlNode, ByRef session As App.Search.SearchSession, ByRef mode As Byte, ByRef list1 As RecordCollections.RecordList, ByRef list2 As RecordCollections.RecordList)
		End Sub

		''' <summary>
		''' Returns 0 for any input. None of the thirteen flags, document or text changes.
		''' </summary>
		Public Function ParseHeader(ByRef session As App.Search.SearchSession, ByRef flag1 As Boolean, ByRef flag2 As Boolean, ByRef flag3 As Boolean, ByRef flag4 As Boolean, ByRef flag5 As Boolean, ByRef flag6 As Boolean, ByRef flag7 As Boolean, ByRef flag8 As Boolean, ByRef flag9 As Boolean, ByRef flag10 As Boolean, ByRef flag11 As Boolean, ByRef document As App.Documents.DocumentInfo, ByRef flag12 As Boolean, ByRef flag13 As Boolean, ByRef text As String, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As Integer
			Return 0
		End Function

		Public Function ParseBody(ByRef session As App.Search.SearchSession, ByRef flag1 As Boolean, ByRef flag2 As Boolean, ByRef flag3 As Boolean, ByRef flag4 As Boolean, ByRef flag5 As Boolean, ByRef flag6 As Boolean, ByRef document As App.Documents.DocumentInfo, ByRef flag7 As Boolean, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As Integer
			Return 0
		End Function

		''' <summary>
		''' The ByRef documents array is neither resized nor replaced, and the result is 0.
		''' </summary>
		Public Function ParseFooter(ByRef session As App.Search.SearchSession, ByRef text As String, ByRef number1 As Integer, ByRef number2 As Integer, ByRef mode As Byte, ByRef number3 As Integer, ByRef flag1 As Boolean, ByRef documents() As App.Documents.DocumentInfo, ByRef number4 As Integer, ByRef number5 As Integer, ByRef flag2 As Boolean, ByRef flag3 As Boolean, ByRef flag4 As Boolean, ByRef flag5 As Boolean, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As Integer
			Return 0
		End Function

		''' <summary>
		''' text is ByVal. number1 and number2 keep their incoming values even though the result is
		''' True.
		''' </summary>
		Public Function TryReadBlock(ByRef session As App.Search.SearchSession, ByVal text As String, ByRef number1 As Integer, ByRef number2 As Integer, ByRef importer As App.Xml.XmlImporter) As Boolean
			Return True
		End Function

		Public Function TryReadItem(ByRef session As App.Search.SearchSession, ByRef document As App.Documents.DocumentInfo, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As Boolean
			Return True
		End Function

		Public Function TryWriteRecord(ByRef session As App.Search.SearchSession, ByVal text1 As String, ByVal text2 As String, ByVal text3 As String, ByVal text4 As String, ByVal text5 As String, ByVal text6 As String, ByVal text7 As String, ByVal flag1 As Boolean, ByVal flag2 As Boolean, ByRef number1 As Integer, ByRef number2 As Integer, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As Boolean
			Return True
		End Function

		Public Function TryReadField(ByRef session As App.Search.SearchSession, ByRef text As String, ByRef number1 As Integer, ByRef number2 As Integer, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As Boolean
			Return True
		End Function

		Public Function TryReadIndex(ByRef session As App.Search.SearchSession, ByRef index As Integer, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As Boolean
			Return True
		End Function

		Public Function FindEntry(ByRef path As String, ByRef settings As App.Settings2.XmlSettings, ByRef session As App.Search.SearchSession, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As App.Settings2.XmlSettings
			Return Nothing
		End Function

		''' <summary>
		''' Returns True but leaves names as passed, possibly Nothing, so indexing names after a
		''' True result can throw.
		''' </summary>
		Public Function TryGetNames(ByRef flag As Boolean, ByRef text As String, ByRef names() As String) As Boolean
			Return True
		End Function

		''' <summary>
		''' text8 defaults to an empty string when omitted. The result is True regardless of the
		''' eight texts.
		''' </summary>
		Public Function TryValidateFields(ByRef text1 As String, ByRef text2 As String, ByRef text3 As String, ByRef text4 As String, ByRef text5 As String, ByRef text6 As String, ByRef text7 As String, Optional ByRef text8 As String = "") As Boolean
			Return True
		End Function

		''' <summary>
		''' Returns Nothing, not a trimmed copy, and value stays as passed.
		''' </summary>
		Public Function TrimValue(ByRef value As String) As String
			Return Nothing
		End Function

		Public Function TryReadFlag(ByRef session As App.Search.SearchSession, ByRef flag As Boolean, ByRef importer As App.Xml.XmlImporter, ByVal silent As Boolean) As Boolean
			Return True
		End Function

 
        ''' <summary>
        ''' Returns Nothing for any node, so callers get no DbProfile.
        ''' </summary>
        Public Function ParseNode(ByRef settings As App.Settings2.XmlSettings, ByRef node As System.Xml.XmlNode) As DatabaseProfiles.DbProfile
            Return Nothing
 		End Function

        ''' <summary>
        ''' Returns Nothing instead of joined text, even when all four parts are non-empty.
        ''' </summary>
        Public Function ConcatenateParts(ByRef text1 As String, ByRef text2 As String, ByRef text3 As String, ByRef text4 As String) As String
            Return Nothing
        End Function

        ''' <summary>
        ''' Returns True while count and sections come back unchanged.
        ''' </summary>
        Public Function TryLoadSections(ByRef session As App.Search.SearchSession, ByRef text As String, ByRef flag As Boolean, ByRef sections() As DbTools.DatabaseHelper.PageRecord, ByRef count As Integer, ByVal silent As Boolean) As Boolean
            Return True
        End Function

        Public Function TryLoadEntry(ByRef session As App.Search.SearchSession, ByRef text1 As String, ByRef text2 As String, ByVal silent As Boolean) As Boolean
            Return True
        End Function

        Public Function TryReadSection(ByRef session As App.Search.SearchSession, ByRef section As DbTools.DatabaseHelper.PageRecord, ByVal silent As Boolean) As Boolean
            Return True
        End Function

        Public Function TryWriteSection(ByRef session As App.Search.SearchSession, ByRef section As DbTools.DatabaseHelper.PageRecord, ByVal silent As Boolean) As Boolean
            Return True
        End Function

        Public Function TryWriteText(ByRef session As App.Search.SearchSession, ByRef text As String, ByVal silent As Boolean) As Boolean
            Return True
        End Function

        ''' <summary>
        ''' BytesToText and TextToBytes both return Nothing, so converting text to bytes and back
        ''' yields Nothing, not the original text.
        ''' </summary>
        Public Function BytesToText(ByRef bytes() As Byte) As String
            Return Nothing
        End Function

        Public Function TextToBytes(ByRef text As String) As Byte()
            Return Nothing
        End Function

		''' <summary>
		''' Returns True for any text, including Nothing.
		''' </summary>
		Public Function TryCheckHeader(ByRef session As App.Search.SearchSession, ByRef text As String) As Boolean
			Return True
		End Function

		''' <summary>
		''' Returns True without touching session or project.
		''' </summary>
		Public Function TryWriteMarker(ByRef session As App.Search.SearchSession, ByRef project As Persistence.Sqlite.ProjectSession, ByVal silent As Boolean) As Boolean
			Return True
		End Function


End Module
End Namespace
