' Holds one profile as plain public fields, with no checks or links between them, so any code can
' set them freely. Unset strings stay Nothing, Integer fields 0 and Boolean flags False.
Namespace App.Profiles
Friend Class ProfileRecord
		
		Public Name As String
		
		Public DisplayName As String
		
		Public Email As String
		
		Public Level As Integer
		
		Public Rank As Integer
		
		Public Score As Integer
		
		Public IsActive As Boolean
		
		Public IsLocked As Boolean
		
		Public IsVisible As Boolean
		
        Public IsDefault As Boolean

        Public IsShared As Boolean

        Public Theme As String

        Public Language As String

        Public TimeZone As String

        Public Avatar As String

        Public Bio As String

        Public Website As String

        Public Width As Integer

        Public Height As Integer

		''' <summary>
		''' Returns Nothing for every instance, so a caller gets no copy and must test the result
		''' before using it.
		''' </summary>
		Public Function Clone() As ProfileRecord
			Return Nothing
		End Function

	End Class
End Namespace
