' Declares a lookup with HashRegistry's members except NameAt and Add, but it keeps its two tables
' in typed dictionaries: one from an Integer to an Integer index, and one from a name to an
' Integer index.
Namespace App.Indexing
Friend Class KeyIndexMap

#Region "Attributes"

	Dim _indexById As Dictionary(Of Integer, Integer)

	Dim _indexByName As Dictionary(Of String, Integer)

#End Region

#Region "Methods"

	Public Sub Rebuild()

	End Sub

	Public Sub Reset()

	End Sub

	Public Sub GetRange(ByRef index As Integer, ByRef value As Integer)

	End Sub

	Public Function NextIndex(ByRef index As Integer) As Integer

	End Function

	''' <summary>
	''' Indexing is overloaded: an Integer argument and a String argument select different default
	''' getters.
	''' </summary>
	Default Public ReadOnly Property GetIndexID(ByVal index As Integer) As Integer
		Get

		End Get
	End Property

	Public Sub LookupRange(ByRef name As String, ByRef index As Integer)

	End Sub

	Public Function FindIndexByName(ByRef name As String) As Integer

	End Function

	Default Public ReadOnly Property GetIndexID(ByVal name As String) As Integer
		Get

		End Get
	End Property

	Public Function Clone() As KeyIndexMap

	End Function

#End Region

End Class
End Namespace
