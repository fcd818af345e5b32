' Maps consecutive positions to ids and names to positions with two Hashtables, and NameAt
' recovers a name by scanning for its position. The range and index lookups fall back to a
' neighbouring position when there is no exact match. Build or Reset must run first, since neither
' table exists until one of them does.
Namespace App.Registry
Friend Class HashRegistry

#Region "Attributes"

	Dim _indexById As Hashtable

	Dim _indexByName As Hashtable

#End Region

#Region "Methods"

	Public Sub Build()

		_indexById = New Hashtable

		_indexByName = New Hashtable

	End Sub

	Public Sub Reset()
		Try
			_indexById = New Hashtable
			_indexByName = New Hashtable
		Catch ex As Exception
			Throw
		End Try

	End Sub

	Public Sub GetRange(ByRef index As Integer, ByRef value As Integer)
		Dim previousKey As Integer
		Try
			' The keys are taken in ascending order, so the key found is the smallest one above
			' index. If the smallest key is already above index, previousKey is still 0.
			For Each key In _indexById.Keys.Cast(Of Object)().OrderBy(Function(k) CInt(k))
				Dim currentKey = CInt(key)
				If currentKey > index Then
					value = NameAt(previousKey)
					If previousKey >= 0 AndAlso previousKey < _indexByName.Count Then
						' The name at position previousKey maps back to previousKey, so index ends
						' as previousKey. With keys 0 to 3, an index of 1 stops at key 2 and stays
						' 1, while an index of 5 runs through the loop and becomes 3.
						index = CInt(_indexByName(NameAt(previousKey)))
					Else
						index = 1
					End If
					Exit Sub
				End If
				previousKey = currentKey
			Next
			value = NameAt(previousKey)
			If previousKey >= 0 AndAlso previousKey < _indexByName.Count Then
				index = CInt(_indexByName(NameAt(previousKey)))
			Else
				index = 1
			End If
		Catch ex As Exception
			Throw
		End Try
	End Sub

	Public Function NextIndex(ByRef index As Integer) As Integer

	End Function

	Default Public ReadOnly Property GetIndexID(ByVal index As Integer) As Integer
		Get
			Dim previousKey As Integer
			Try
				If _indexById.ContainsKey(index) = True Then
					Return _indexById(index)
				End If
				' With no exact key, the result is the id at the last position not above index.
				' With ids 10, 20 and 30 at positions 0 to 2, an index of 5 gives 30, an index of
				' -1 gives 10, and an empty registry gives 0.
				For Each key In _indexById.Keys.Cast(Of Object)().OrderBy(Function(k) CInt(k))
					Dim currentKey = CInt(key)
					If currentKey > index Then
						If currentKey < previousKey Then
							previousKey = currentKey
							Return _indexById(currentKey)
						End If
						Exit For
					End If
					previousKey = currentKey
				Next
				Return _indexById(previousKey)
			Catch ex As Exception
				Throw
			End Try
		End Get
	End Property

	Public Sub LookupRange(ByRef name As String, ByRef index As Integer)
		Try
			Dim nameIndex = CInt(_indexByName(name))
			' Steps down to the position just before the name's and returns that entry. A name at
			' position 0, or an unknown name, wraps to the last entry: with A, B and C, "B" gives
			' A at 0 and "A" gives C at 2.
			For Each key In _indexById.Keys.Cast(Of Object)().OrderByDescending(Function(k) CInt(k))
				Dim currentKey = CType(key, Integer)
				If currentKey < nameIndex Then
					name = NameAt(currentKey)
					index = currentKey
					Exit Sub
				End If
			Next
			index = _indexByName.Count - 1
			name = NameAt(index)
		Catch ex As Exception
			Throw
		End Try
	End Sub

	Public Function FindIndexByName(ByRef name As String) As Integer

	End Function

	Default Public ReadOnly Property GetIndexID(ByVal name As String) As Integer
		Get
			Dim previousKey As Integer
			Try
				If _indexByName.ContainsKey(name) = True Then
					' A known name returns its position, not an id. An unknown name gives the id
					' at position 0, because the walk stops at the first key above 0 while
					' previousKey is still 0.
					Return _indexByName(name)
				End If
				For Each key In _indexById.Keys
					Dim currentKey = CInt(key)
					If currentKey > 0 Then
						If currentKey < previousKey Then
							previousKey = currentKey
							Return _indexById(currentKey)
						End If
						Exit For
					End If
					previousKey = currentKey
				Next
				Return _indexById(previousKey)
			Catch ex As Exception
				Throw
			End Try
		End Get
	End Property

	Public Function Clone() As HashRegistry
		Dim copy As New HashRegistry

		Try
			' Both tables are copied into new Hashtables, so Add or Reset on the copy leaves this
			' registry unchanged.
			copy._indexById = New Hashtable(_indexById)
			copy._indexByName = New Hashtable(_indexByName)
			Return copy
		Catch ex As Exception
			Throw
		End Try
	End Function

	''' <summary>
	''' The name at a position; Nothing when no name has it.
	''' </summary>
	Public Function NameAt(ByVal index As Integer) As String
		For Each entry As DictionaryEntry In _indexByName
			If CInt(entry.Value) = index Then Return CStr(entry.Key)
		Next
		Return Nothing
	End Function

	''' <summary>
	''' Adds an entry at the next position: its id and its name.
	''' </summary>
	Public Sub Add(ByVal id As Integer, ByVal name As String)
		' Positions run 0, 1, 2 in the order entries are added. A name added twice moves to its
		' newest position, so NameAt then finds nothing at the older one.
		Dim index As Integer = _indexById.Count
		_indexById(index) = id
		_indexByName(name) = index
	End Sub

#End Region

End Class
End Namespace
