' Collects a date and time through six text boxes (year, month, day, hour, minute, second), which
' Load prefills with the current time. OK runs ValidateInput, which checks each non-blank field's
' range and then the day against the month's length. On success, ErgebnisÜbernehmen converts the
' fields into the public HasDate, HasTime, IsEmpty and SelectedDate, and the form closes with OK.
' Clear blanks every field and also closes with OK, while Cancel closes without touching the
' public results, so callers read them only after an OK result.
Namespace DateTimeInput
Partial Friend Class DateTimeInputForm
	Inherits Form

    Private Shared currentInstance As DateTimeInputForm
    ''' <summary>
    ''' Set only while Load is filling the fields.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Blocks a nested ValidateInput call while one is running; both exit paths reset it.
    ''' </summary>
    Private isValidating As Boolean
    Public HasDate As Boolean

    Public HasTime As Boolean
    Public ShowSeconds As Boolean
    ''' <summary>
    ''' Holds Nothing when no date part was given, so a time-only entry such as 14:30 becomes 1
    ''' January 0001 at 14:30.
    ''' </summary>
    Public SelectedDate As Date
    Public IsEmpty As Boolean
    Public Title As String
    Public Prompt As String

    Private Sub CommandButton_OK_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles CommandButton_OK.Click
        ' The form closes only inside ValidateInput, and only when every field passes.
        ValidateInput()
    End Sub

    Private Sub TextBox_Day_Enter( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles TextBox_Day.Enter
        ' Selecting the whole text lets typing replace the old value rather than append to it; the
        ' other Enter handlers do the same for their boxes.
        TextBox_Day.SelectionStart = 0
        TextBox_Day.SelectionLength = Len(TextBox_Day.Text)
    End Sub

    Private Sub TextBox_Hour_Enter( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles TextBox_Hour.Enter
        TextBox_Hour.SelectionStart = 0
        TextBox_Hour.SelectionLength = Len(TextBox_Hour.Text)
    End Sub

    Private Sub TextBox_Minute_Enter( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles TextBox_Minute.Enter
        TextBox_Minute.SelectionStart = 0
        TextBox_Minute.SelectionLength = Len(TextBox_Minute.Text)
    End Sub

    Private Sub TextBox_Month_Enter( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles TextBox_Month.Enter
        TextBox_Month.SelectionStart = 0
        TextBox_Month.SelectionLength = Len(TextBox_Month.Text)
    End Sub

    Private Sub TextBox_Second_Enter( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles TextBox_Second.Enter
        TextBox_Second.SelectionStart = 0
        TextBox_Second.SelectionLength = Len(TextBox_Second.Text)
    End Sub

    Private Sub TextBox_Year_Enter( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles TextBox_Year.Enter
        TextBox_Year.SelectionStart = 0
        TextBox_Year.SelectionLength = Len(TextBox_Year.Text)
    End Sub

    Private Sub CommandButton_Cancel_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click
        ' Public results from an earlier OK stay as they were, so callers must check DialogResult
        ' before reading them.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub CommandButton_Clear_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles CommandButton_Clear.Click
        TextBox_Year.Text = ""
        TextBox_Month.Text = ""
        TextBox_Day.Text = ""
        TextBox_Hour.Text = ""
        TextBox_Minute.Text = ""
        TextBox_Second.Text = ""
        ' With every field blank, this sets IsEmpty True and SelectedDate Nothing, so the caller
        ' receives an empty value as a real choice.
        ErgebnisÜbernehmen()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Numbers become text without leading zeros, for example minute 5 shows as "5".
    ''' </summary>
    Public Sub FillWithCurrentTime()
        ' With KeyPreview on, the form's KeyDown sees keys such as F1 before the focused text box
        ' does.
        EnableKeyPreview()
        Dim currentDate = System.DateTime.Now()
        If currentDate.Year <> 1600 Then
            TextBox_Year.Text = currentDate.Year
            TextBox_Month.Text = currentDate.Month
            TextBox_Day.Text = currentDate.Day
            TextBox_Hour.Text = currentDate.Hour
            TextBox_Minute.Text = currentDate.Minute
            TextBox_Second.Text = currentDate.Second
        End If
    End Sub
	Public Sub EnableKeyPreview()
		Me.KeyPreview = True
	End Sub
	Public Sub ValidateInput()
		If (Not isValidating) Then
			isValidating = True
            Dim valid = True
            ' Blank fields skip their check, so any part may be left empty.
            If Trim(TextBox_Day.Text) <> "" Then
                ' Val reads the leading number and gives 0 for non-numeric text: "12abc" is 12,
                ' and "abc" is 0, which fails here; the time fields reject non-numeric text.
                Dim dayValue As Double = Val(TextBox_Day.Text)
                If valid And dayValue < 1 Or dayValue > 31 Then valid = False
            End If
            If Trim(TextBox_Month.Text) <> "" Then
                Dim monthValue As Double = Val(TextBox_Month.Text)
                If valid And monthValue < 1 Or monthValue > 12 Then valid = False
            End If
            Dim yearValue As Double = Val(TextBox_Year.Text)
            If Trim(TextBox_Year.Text) <> "" Then
                ' Years outside 1000 to 9999 fail: "99" and "-1500" both fail.
                If valid And yearValue < 1000 Or yearValue > 9999 Then valid = False
            End If
            Dim hourValue As Double = Val(TextBox_Hour.Text)
            If Trim(TextBox_Hour.Text) <> "" Then
                If Not IsNumeric(TextBox_Hour.Text) Or valid And hourValue < 0 Or hourValue > 23 Then valid = False
            End If
            Dim minuteValue As Double = Val(TextBox_Minute.Text)
            If Trim(TextBox_Minute.Text) <> "" Then
                If Not IsNumeric(TextBox_Minute.Text) Or valid And minuteValue < 0 Or minuteValue > 59 Then valid = False
            End If
            Dim secondValue As Double = Val(TextBox_Second.Text)
            If Trim(TextBox_Second.Text) <> "" Then
                If Not IsNumeric(TextBox_Second.Text) Or valid And secondValue < 0 Or secondValue > 59 Then valid = False
            End If
            ' This check runs only once the earlier checks pass and both day and month are given:
            ' day 31 with month 4 fails because April has 30 days, and 29 with month 2 and year
            ' 2023 fails.
            If valid And Trim(TextBox_Day.Text) <> "" And Trim(TextBox_Month.Text) <> "" Then
                ' Without a year, a leap year is assumed so 29 February is allowed.
                Dim yearForDays As Integer = 2000
                ' Int drops any fraction before CInt, so a year of "2024.9" counts as 2024.
                If Trim(TextBox_Year.Text) <> "" Then yearForDays = CInt(Int(yearValue))
                If Val(TextBox_Day.Text) > Date.DaysInMonth(yearForDays, CInt(Int(Val(TextBox_Month.Text)))) Then valid = False
            End If
            If Not valid Then
                ' The OK button sets no DialogResult (Mono closes a modal form as soon as one is
                ' set), so with None here the dialog stays open for correction.
                Me.DialogResult = System.Windows.Forms.DialogResult.None
                ' The flag is reset before returning so the next OK click validates again.
                isValidating = False
                Return
            End If
            ' Results are stored before Close so they are ready when ShowDialog returns.
            ErgebnisÜbernehmen()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
			isValidating = False
		End If
	End Sub
	Private Sub DateTimeInputForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		' Guards against Load running again while FillWithCurrentTime is filling the fields.
		If (isLoading) Then
			Exit Sub
		End If
		
		isLoading = True
		
		' Because Load prefills the fields, blank fields come only from the user clearing them.
		FillWithCurrentTime()
		isLoading = False
	End Sub
	Private Sub DateTimeInputForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		ProcessKey(e)
	End Sub
	Private Sub DateTimeInputForm_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize
		
	End Sub
	Public Sub ProcessKey(ByVal e As System.Windows.Forms.KeyEventArgs)
		' Marking F1 handled keeps the focused text box from processing it.
		If e.KeyCode = System.Windows.Forms.Keys.F1 Then
			Normalize(0)
			e.Handled = True
		End If
	End Sub
	Public Sub Normalize(ByRef value As Integer)
	End Sub

	' Hands the fields to the caller: a blank date or time part leaves HasDate/HasTime False.
	Private Sub ErgebnisÜbernehmen()
		' HasDate needs all three date parts; HasTime needs only hour and minute, so a blank
		' second counts as 0: 14, 30 and blank give 14:30:00.
		HasDate = Trim(TextBox_Year.Text) <> "" And Trim(TextBox_Month.Text) <> "" And Trim(TextBox_Day.Text) <> ""
		HasTime = Trim(TextBox_Hour.Text) <> "" And Trim(TextBox_Minute.Text) <> ""
		IsEmpty = Not HasDate And Not HasTime
		SelectedDate = Nothing
		' Validation has already bounded these values, so DateSerial receives a real calendar day.
		If HasDate Then SelectedDate = DateSerial(Val(TextBox_Year.Text), Val(TextBox_Month.Text), Val(TextBox_Day.Text))
		If HasTime Then SelectedDate = SelectedDate.Add(New TimeSpan(Val(TextBox_Hour.Text), Val(TextBox_Minute.Text), Val(TextBox_Second.Text)))
	End Sub

End Class
End Namespace
