' Holds one snapshot's metadata as independent public fields that nothing relates to one another.
' Unset Date fields equal Date.MinValue, Integer fields 0 and strings Nothing.
Namespace App.Snapshots
Friend Class SnapshotRecord
		
		Public Version As Integer
		
		Public Title As String
  
		Public Width As Integer
		
		Public Height As Integer

		Public Depth As Integer

		Public CreatedAt As Date
		
		Public Author As String

		Public UpdatedAt As Date
		
		Public Notes As String
		
		Public ExpiresAt As Date
		
		Public Priority As Integer

		Public Category As String
		
		Public Owner As String
		
		Public Region As String
		
		Public Revision As Integer
		
		Public Comment As String

		Public Source As String
		
		Public Target As String
		
		Public Status As String
		
		Public Label As String

		Public Tag As String
		
		Public Summary As String
 
		''' <summary>
		''' Returns Nothing, not a copy, so the caller must test the result before reading any field
		''' from it.
		''' </summary>
		Public Function Clone() As SnapshotRecord
			Return Nothing
		End Function
End Class
End Namespace
