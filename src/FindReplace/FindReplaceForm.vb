Namespace FindReplace
Partial Friend Class FindReplaceForm
    Private isInitializing As Boolean

#Region "Globale Variablen"
    ''' <summary>
    ''' Public, so other code sets it directly; it is Nothing until a caller assigns it, and any
    ''' read must allow for that.
    ''' </summary>
    Public CurrentOptions As TerminologyEditor.TerminologyForm
    ''' <summary>
    ''' Also public and Nothing until assigned, so code that reads its search session must check for
    ''' Nothing first.
    ''' </summary>
    Public TargetRecord As App.Search.SearchSession

    ''' <summary>
    ''' As a Byte it can only hold 0 to 255 and starts at 0, so a caller cannot store a negative or
    ''' larger mode here.
    ''' </summary>
    Public FilterMode As Byte
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string, so code that reads it before any
    ''' assignment sees Nothing.
    ''' </summary>
    Public StatusText As String
    ''' <summary>
    ''' Starts False on every new instance.
    ''' </summary>
    Private isDirty As Boolean
    ''' <summary>
    ''' These arrays are Nothing until filled, so UBound or a loop over them fails before the first
    ''' load.
    ''' </summary>
    Private sourceRecords() As App.Records.RecordData
    Private targetRecords() As App.Records.RecordData
    Private filterRecords() As App.Records.RecordData
    ''' <summary>
    ''' Starts at 0. Because 0 is also a valid first index, this value alone cannot mark that no
    ''' record has been chosen yet.
    ''' </summary>
    Private currentIndex As Integer
    ''' <summary>
    ''' Starts at 0 together with currentColumn, so both point at the first cell until code moves
    ''' them.
    ''' </summary>
    Private currentRow As Integer
    Private currentColumn As Integer
    ''' <summary>
    ''' Starts at 0. A loop that runs from 0 to recordCount - 1 therefore runs no times until this
    ''' count is set.
    ''' </summary>
    Private recordCount As Integer
    ''' <summary>
    ''' This slot is shared by all instances and is Nothing until assigned, so code that reaches the
    ''' form through it cannot assume a window exists.
    ''' </summary>
    Friend Shared [Default] As FindReplaceForm
#End Region

#Region "Forms2"

    Private Sub ComboBox_Function1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Function1.TextChanged

    End Sub

    ''' <summary>
    ''' Hides every value drop-down, every "Funktion" button and Label1 to Label5, in both the
    ''' filter row and the set-data rows. Nothing here shows them again, so any code that reveals a
    ''' control for the chosen field must run after this call.
    ''' </summary>
    Public Sub ApplyFilter()
        ' These are the value drop-downs of the five filter rows. Setting Visible to False on a
        ' control that is already hidden has no effect, so calling this method again is harmless.
        Me.ComboBox_Value1.Visible = False
        Me.ComboBox_Value2.Visible = False
        Me.ComboBox_Value3.Visible = False
        Me.ComboBox_Value4.Visible = False
        Me.ComboBox_Value5.Visible = False


        ' These are the matching value drop-downs of the set-data rows 21 to 25. They are hidden
        ' in the same pass, so neither row group keeps a drop-down from an earlier field choice.
        Me.ComboBox_Value21.Visible = False
        Me.ComboBox_Value22.Visible = False
        Me.ComboBox_Value23.Visible = False
        Me.ComboBox_Value24.Visible = False
        Me.ComboBox_Value25.Visible = False


        ' These are the DateTime buttons beside the filter rows 1 to 5. Each row's button is
        ' hidden whatever field that row holds.
        Me.CommandButton_DateTime1.Visible = False
        Me.CommandButton_DateTime2.Visible = False
        Me.CommandButton_DateTime3.Visible = False
        Me.CommandButton_DateTime4.Visible = False
        Me.CommandButton_DateTime5.Visible = False


        ' This is the same step for the DateTime buttons of rows 21 to 25. Each statement only
        ' hides one control, so their order here does not matter.
        Me.CommandButton_DateTime21.Visible = False
        Me.CommandButton_DateTime22.Visible = False
        Me.CommandButton_DateTime23.Visible = False
        Me.CommandButton_DateTime24.Visible = False
        Me.CommandButton_DateTime25.Visible = False


        ' Label1 to Label5 are the "oder :", "Funkt.", "Wert" and "oder Eigeneingabe" captions
        ' above the columns just hidden, so they are hidden with them.
        Me.Label1.Visible = False
        Me.Label2.Visible = False
        Me.Label3.Visible = False
        Me.Label4.Visible = False
        Me.Label5.Visible = False
    End Sub

    Private Sub ControlEventHandler1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' ComboBox_Value2x_CheckValue handles the same five LostFocus events. Each focus loss on these
    ''' drop-downs therefore runs both handlers.
    ''' </summary>
    Private Sub ComboBox_Value2x_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Value21.LostFocus, ComboBox_Value22.LostFocus, ComboBox_Value23.LostFocus, ComboBox_Value24.LostFocus, ComboBox_Value25.LostFocus

    End Sub

    ''' <summary>
    ''' ComboBox_Field2122_LostFocus also handles LostFocus for ComboBox_Field21 and
    ''' ComboBox_Field22. Those two fields run two handlers, while fields 23 to 25 run only this
    ''' one.
    ''' </summary>
    Private Sub ComboBox_Field2x_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Field21.LostFocus, ComboBox_Field22.LostFocus, ComboBox_Field23.LostFocus, ComboBox_Field24.LostFocus, ComboBox_Field25.LostFocus

    End Sub

    Private Sub ComboBox_Field2x_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Field21.SelectedIndexChanged, ComboBox_Field22.SelectedIndexChanged, ComboBox_Field23.SelectedIndexChanged, ComboBox_Field24.SelectedIndexChanged, ComboBox_Field25.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Besides the three operator boxes, this is also wired to ComboBox_Function5. A text change in
    ''' that function box lands here and not in any handler with Function in its name.
    ''' </summary>
    Private Sub ComboBox_Operator_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Operator1.TextChanged, ComboBox_Operator2.TextChanged, ComboBox_Operator3.TextChanged, ComboBox_Function5.TextChanged

    End Sub

    ''' <summary>
    ''' ComboBox_Operator34_Enter also handles ComboBox_Operator3.Enter. Entering Operator3 runs
    ''' both handlers, while Operator1 and Operator2 run only this one.
    ''' </summary>
    Private Sub ComboBox_Operator_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Operator1.Enter, ComboBox_Operator2.Enter, ComboBox_Operator3.Enter, ComboBox_Function5.Enter

    End Sub

    ''' <summary>
    ''' The argument is never read, so every call returns True, including one with Nothing. A caller
    ''' that branches on the result always takes the valid path.
    ''' </summary>
    Public Function IsComboBoxValid(ByVal comboBox As System.Windows.Forms.ComboBox) As Boolean
        Return True
    End Function

    Private Sub ControlEventHandler2(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ControlEventHandler3(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ControlEventHandler4(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox_Value2x_CheckValue(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Value21.LostFocus, ComboBox_Value22.LostFocus, ComboBox_Value23.LostFocus, ComboBox_Value24.LostFocus, ComboBox_Value25.LostFocus

    End Sub

    Private Sub DetailControl_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Value21.GotFocus, ComboBox_Value22.GotFocus, ComboBox_Value23.GotFocus, ComboBox_Value24.GotFocus, ComboBox_Value25.GotFocus, ComboBox_Field21.GotFocus, ComboBox_Field22.GotFocus, ComboBox_Field23.GotFocus, ComboBox_Field24.GotFocus, ComboBox_Field25.GotFocus, CommandButton_DateTime25.GotFocus

    End Sub

    Private Sub ComboBox_Action_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Action.LostFocus

    End Sub

    Private Sub ComboBox_Action_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Action.GotFocus

    End Sub

    Private Sub ComboBox_Action_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Action.SelectedIndexChanged

    End Sub

    Private Sub ControlEventHandler5(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox_Function4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Function4.GotFocus

    End Sub

    Private Sub ControlEventHandler6(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ControlEventHandler7(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ControlEventHandler8(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox_Operator34_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Operator3.Enter, ComboBox_Operator4.Enter

    End Sub

    Private Sub ControlEventHandler9(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ControlEventHandler10(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ControlEventHandler11(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region

#Region "Subs and Functions to run"

    ''' <summary>
    ''' Only the frame caption changes here. The filter combo boxes keep their text, selections and
    ''' visibility, so clearing them needs a separate step such as ApplyFilter.
    ''' </summary>
    Public Sub ResetFilters()
        ' The frame caption is rebuilt whole on every call and replaces the designer text
        ' "Filtereinstellungen und Aktion". If either lookup throws, the previous caption stays.
        Me.Frame_Filter.Text = " Ausgangsdaten " & ng.Suchdatenbank.Name & " Tabelle: " & pb.Suchtabellen.Liste.Tabellenname(-1)
    End Sub

#End Region

#Region "Replace within text"
    Public Sub ExecuteMassProcessing()

    End Sub


    Public Function FormatSearchValue(ByVal value As String) As String

    End Function

    Public Function FormatReplaceValue(ByVal value As String) As String

    End Function

    Public Function BuildReplaceQuery(ByRef session As App.Search.SearchSession, ByVal fieldName As String, ByVal searchValue As String, ByVal replaceValue As String, ByVal condition As String) As String

    End Function

    Private Function GetConditionText(ByRef fieldBox As System.Windows.Forms.ComboBox, ByRef valueBox As System.Windows.Forms.ComboBox, ByRef valueText As System.Windows.Forms.TextBox, ByRef extraText As System.Windows.Forms.TextBox) As String

    End Function

    Private Function GetFunctionConditionText(ByRef fieldBox As System.Windows.Forms.ComboBox, ByRef functionBox As System.Windows.Forms.ComboBox, ByRef valueBox As System.Windows.Forms.ComboBox, ByRef valueText As System.Windows.Forms.TextBox, ByRef extraText As System.Windows.Forms.TextBox) As String

    End Function

    Public Function BuildDateCondition(ByRef session As App.Search.SearchSession, ByVal fieldName As String, ByVal functionIndex As Integer, ByVal value1 As String, ByVal value2 As String, ByVal value3 As String) As String

    End Function
#End Region

    Private Sub ComboBox_Field_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Field1.SelectedIndexChanged, ComboBox_Field2.SelectedIndexChanged, ComboBox_Field3.SelectedIndexChanged, ComboBox_Field4.SelectedIndexChanged, ComboBox_Field5.SelectedIndexChanged

    End Sub

    Private Sub ComboBox_Field_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Field1.GotFocus, ComboBox_Field2.GotFocus, ComboBox_Field3.GotFocus, ComboBox_Field4.GotFocus, ComboBox_Field5.GotFocus

    End Sub

    Private Sub ComboBox_Field1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Field1.LostFocus

    End Sub

    ''' <summary>
    ''' This pairs with ComboBox_Operator34_Enter on the same two boxes. Focusing Operator3 or
    ''' Operator4 therefore runs the Enter handlers and this GotFocus handler.
    ''' </summary>
    Private Sub ComboBox_Operator34_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Operator3.GotFocus, ComboBox_Operator4.GotFocus

    End Sub

    Private Sub ComboBox_Value_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Value1.LostFocus, ComboBox_Value2.LostFocus, ComboBox_Value3.LostFocus, ComboBox_Value4.LostFocus, ComboBox_Value5.LostFocus

    End Sub

    Private Sub ComboBox_Function_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Function1.GotFocus, ComboBox_Function2.GotFocus, ComboBox_Function3.GotFocus, ComboBox_Function4.GotFocus

    End Sub

    Private Sub ComboBox_Function_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Function1.LostFocus, ComboBox_Function2.LostFocus, ComboBox_Function3.LostFocus, ComboBox_Function4.LostFocus

    End Sub

    Private Sub ComboBox_Field2122_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Field21.LostFocus, ComboBox_Field22.LostFocus

    End Sub

    Public Sub ApplyReplacements()

    End Sub

    Private Sub RefreshState()
    End Sub


    Private Sub FindReplaceForm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    End Sub

    Private Sub CommandButton_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click

    End Sub

    Public Sub ProcessKeyPress(ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    ''' <summary>
    ''' ComboBox_Action holds entries 0 to 7, and each entry's text starts with its own index. An
    ''' index outside 0 to 7 has no matching item.
    ''' </summary>
    Public Sub SetActionIndex(ByVal index As Integer)

    End Sub

    ''' <summary>
    ''' One handler serves both case-sensitivity check boxes. The sender argument is the only way to
    ''' tell which one changed.
    ''' </summary>
    Private Sub CheckBox_CaseSensitive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_CaseSensitive1.CheckedChanged, CheckBox_CaseSensitive2.CheckedChanged

    End Sub
End Class
End Namespace
