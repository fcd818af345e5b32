Namespace vj
''' <summary>
''' Applies enable rules to the controls of a dialog.
''' </summary>
Module Freigabe
    ' Regeln: each control with the state it gets; Links/Oben >= 0 moves the dialog there;
    ' Ausblenden also hides the disabled controls; Neuzeichnen redraws the dialog at once
    Public Sub RegelnAnwenden(ByVal Dialog As Form, ByVal Links As Integer, ByVal Oben As Integer, ByVal Ausblenden As Boolean, ByVal Neuzeichnen As Boolean, ByVal Regeln As Dictionary(Of Control, Boolean))
        For Each Regel As KeyValuePair(Of Control, Boolean) In Regeln
            Regel.Key.Enabled = Regel.Value
            If Ausblenden Then Regel.Key.Visible = Regel.Value
        Next
        If Links >= 0 Then Dialog.Left = Links
        If Oben >= 0 Then Dialog.Top = Oben
        If Neuzeichnen Then Dialog.Refresh()
    End Sub
End Module
End Namespace
