Namespace hk
''' <summary>
''' Keyboard and mouse helpers for the controls of a form.
''' </summary>
Module Steuerelemente
    ' Ctrl+A: selects everything in the control
    Public Sub AllesAuswählen(ByVal Element As Control)
        If TypeOf Element Is TextBoxBase Then
            CType(Element, TextBoxBase).SelectAll()
        ElseIf TypeOf Element Is ListView Then
            For Each Eintrag As ListViewItem In CType(Element, ListView).Items
                Eintrag.Selected = True
            Next
        End If
    End Sub

    ' Brings the control in front of the controls that overlap it
    Public Sub NachVorne(ByVal Element As Control)
        Element.BringToFront()
    End Sub
End Module
End Namespace
