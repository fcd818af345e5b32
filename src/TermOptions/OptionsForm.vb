' Backs an options dialog whose checkboxes and option buttons edit the shared search settings in
' ThisAddIn.TransSuchOptionen directly. On every Activated event the controls are filled from
' those settings. Each Click handler writes its control's new state straight back, so a change
' takes effect as soon as it is clicked rather than on OK. OK and Cancel both just dispose the
' form; neither writes nor restores settings. KeyDown forwards to HandleKey, which applies a fixed
' focus map for Tab, Shift+Tab and the four arrow keys.
Namespace TermOptions
Friend Class OptionsForm

    Dim IsCancelled As Boolean

    Private Sub CommandButton_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Every setting has already been stored by the click handlers, so OK only closes the form.
    ''' </summary>
    Private Sub CommandButton_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_OK.Click

        Me.Dispose()

    End Sub

    Private Sub CheckBox_AusgangsbegriffeErhaltenKopie_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_AusgangsbegriffeErhaltenKopie.Click

        ' With the default AutoCheck, a CheckBox toggles its Checked state before raising Click.
        ' Checked therefore already holds the new value that gets stored here.
        ThisAddIn.TransSuchOptionen.DBOption_PreserveSourceTerms = CheckBox_AusgangsbegriffeErhaltenKopie.Checked

    End Sub

    Private Sub CheckBox_TerminologiepaareAnzeigen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_TerminologiepaareAnzeigen.Click

        ThisAddIn.TransSuchOptionen.DBOption_DisplayResults = CheckBox_TerminologiepaareAnzeigen.Checked

    End Sub

    Private Sub CheckBox_AuchTerminologieDatenbanken_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_AuchTerminologieDatenbanken.Click

        ThisAddIn.TransSuchOptionen.DBOption_AlsoSearchTermbases = CheckBox_AuchTerminologieDatenbanken.Checked

    End Sub

    ''' <summary>
    ''' DBOption_OnlyExact is derived from MinMatchValue alone. Checked means matches below 100
    ''' percent are allowed (False); unchecked means only exact hits (True).
    ''' </summary>
    Private Sub OptionButton_MinMatchValue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptionButton_MinMatchValue.Click

        If OptionButton_MinMatchValue.Checked = True Then
            ThisAddIn.TransSuchOptionen.DBOption_OnlyExact = False
        Else
            ThisAddIn.TransSuchOptionen.DBOption_OnlyExact = True
        End If

    End Sub

    Private Sub OptionButton_NurHundertprozentige_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptionButton_NurHundertprozentige.Click

        ' This handler also reads MinMatchValue rather than its own button, so clicking either
        ' option button computes the flag the same way.
        If OptionButton_MinMatchValue.Checked = True Then
            ThisAddIn.TransSuchOptionen.DBOption_OnlyExact = False
        Else
            ThisAddIn.TransSuchOptionen.DBOption_OnlyExact = True
        End If


    End Sub

    Private Sub CommandButton_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click

        LinkHelpAnzeige()

    End Sub

    Private Sub CheckBox_InsertTermsInCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_InsertTermsInCopy.Click

        ThisAddIn.TransSuchOptionen.DBOption_InsertTermsInCopy = CheckBox_InsertTermsInCopy.Checked

    End Sub

    Private Sub CheckBox_CopySourceForNonHits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_CopySourceForNonHits.Click
        ThisAddIn.TransSuchOptionen.DBOption_CopySourceForNonHits = CheckBox_CopySourceForNonHits.Checked

    End Sub

#Region "Tastatursteuerung"

    ''' <summary>
    ''' Without Shift, Tab runs OK, Cancel, TerminologiepaareAnzeigen, AuchTerminologieDatenbanken,
    ''' CopySourceForNonHits, InsertTermsInCopy, AusgangsbegriffeErhaltenKopie, DocOptions, Help.
    ''' From Help or any control not listed, it lands on OK. MinMatchValue and NurHundertprozentige
    ''' are not in this chain, so Tab from either jumps to OK.
    ''' </summary>
    Public Sub HandleKey(ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Tab Then
            Dim shift As Boolean = e.Shift
            ' Shift+Tab follows its own chain rather than the reverse of Tab: OK, MinMatchValue,
            ' InsertTermsInCopy, CopySourceForNonHits, AuchTerminologieDatenbanken, DocOptions,
            ' Help, Cancel, then OK again. TerminologiepaareAnzeigen,
            ' AusgangsbegriffeErhaltenKopie and NurHundertprozentige are absent, so Shift+Tab from
            ' them also goes to OK.
            If shift Then
                If Me.ActiveControl Is CommandButton_OK Then
                    OptionButton_MinMatchValue.Focus()
                ElseIf Me.ActiveControl Is OptionButton_MinMatchValue Then
                    CheckBox_InsertTermsInCopy.Focus()
                ElseIf Me.ActiveControl Is CheckBox_InsertTermsInCopy Then
                    CheckBox_CopySourceForNonHits.Focus()
                ElseIf Me.ActiveControl Is CheckBox_CopySourceForNonHits Then
                    CheckBox_AuchTerminologieDatenbanken.Focus()
                ElseIf Me.ActiveControl Is CheckBox_AuchTerminologieDatenbanken Then
                    CommandButton_DocOptions.Focus()
                ElseIf Me.ActiveControl Is CommandButton_DocOptions Then
                    CommandButton_Help.Focus()
                ElseIf Me.ActiveControl Is CommandButton_Help Then
                    CommandButton_Cancel.Focus()
                Else
                    CommandButton_OK.Focus()
                End If
            Else
                If Me.ActiveControl Is CommandButton_OK Then
                    CommandButton_Cancel.Focus()
                ElseIf Me.ActiveControl Is CommandButton_Cancel Then
                    CheckBox_TerminologiepaareAnzeigen.Focus()
                ElseIf Me.ActiveControl Is CheckBox_TerminologiepaareAnzeigen Then
                    CheckBox_AuchTerminologieDatenbanken.Focus()
                ElseIf Me.ActiveControl Is CheckBox_AuchTerminologieDatenbanken Then
                    CheckBox_CopySourceForNonHits.Focus()
                ElseIf Me.ActiveControl Is CheckBox_CopySourceForNonHits Then
                    CheckBox_InsertTermsInCopy.Focus()
                ElseIf Me.ActiveControl Is CheckBox_InsertTermsInCopy Then
                    CheckBox_AusgangsbegriffeErhaltenKopie.Focus()
                ElseIf Me.ActiveControl Is CheckBox_AusgangsbegriffeErhaltenKopie Then
                    CommandButton_DocOptions.Focus()
                ElseIf Me.ActiveControl Is CommandButton_DocOptions Then
                    CommandButton_Help.Focus()
                Else
                    CommandButton_OK.Focus()
                End If
            End If
        Else
            ' Each branch maps the four arrows for one focused control. Any key that is neither
            ' Tab nor an arrow matches no Case and leaves focus unchanged.
            Dim keyCode As System.Windows.Forms.Keys = e.KeyCode
            ' From OK, Up goes to MinMatchValue and Down or Right goes to Cancel. Cancel's Down
            ' and Left come back to OK, so pressing Down twice returns to OK.
            If Me.ActiveControl Is CommandButton_OK Then
                Select Case keyCode
                    Case Keys.Up
                        OptionButton_MinMatchValue.Focus()
                    Case Keys.Down
                        CommandButton_Cancel.Focus()
                    Case Keys.Left
                        CommandButton_Help.Focus()
                    Case Keys.Right
                        CommandButton_Cancel.Focus()
                End Select
            ElseIf Me.ActiveControl Is CommandButton_Cancel Then
                Select Case keyCode
                    Case Keys.Up
                        CheckBox_TerminologiepaareAnzeigen.Focus()
                    Case Keys.Down
                        CommandButton_OK.Focus()
                    Case Keys.Left
                        CommandButton_OK.Focus()
                    Case Keys.Right
                        CommandButton_Help.Focus()
                End Select
            ElseIf Me.ActiveControl Is CheckBox_TerminologiepaareAnzeigen Then
                ' Down from here starts a loop through the checkboxes: TerminologiepaareAnzeigen,
                ' AuchTerminologieDatenbanken, CopySourceForNonHits, InsertTermsInCopy,
                ' AusgangsbegriffeErhaltenKopie, DocOptions, Help, and then back here. Up walks
                ' the same loop backwards, except that Up from this box leaves it for Cancel.
                Select Case keyCode
                    Case Keys.Up
                        CommandButton_Cancel.Focus()
                    Case Keys.Down
                        CheckBox_AuchTerminologieDatenbanken.Focus()
                    Case Keys.Left
                        CommandButton_Help.Focus()
                    Case Keys.Right
                        CommandButton_Cancel.Focus()
                End Select
            ElseIf Me.ActiveControl Is CheckBox_AuchTerminologieDatenbanken Then
                ' Left and Right both jump to Help, skipping the rest of the checkbox loop.
                Select Case keyCode
                    Case Keys.Up
                        CheckBox_TerminologiepaareAnzeigen.Focus()
                    Case Keys.Down
                        CheckBox_CopySourceForNonHits.Focus()
                    Case Keys.Left
                        CommandButton_Help.Focus()
                    Case Keys.Right
                        CommandButton_Help.Focus()
                End Select
            ElseIf Me.ActiveControl Is CheckBox_CopySourceForNonHits Then
                Select Case keyCode
                    Case Keys.Up
                        CheckBox_AuchTerminologieDatenbanken.Focus()
                    Case Keys.Down
                        CheckBox_InsertTermsInCopy.Focus()
                    Case Keys.Left
                        CommandButton_Help.Focus()
                    Case Keys.Right
                        CheckBox_InsertTermsInCopy.Focus()
                End Select
            ElseIf Me.ActiveControl Is CheckBox_InsertTermsInCopy Then
                ' Here Left matches Up and Right matches Down, so both horizontal arrows step
                ' through the loop as well.
                Select Case keyCode
                    Case Keys.Up
                        CheckBox_CopySourceForNonHits.Focus()
                    Case Keys.Down
                        CheckBox_AusgangsbegriffeErhaltenKopie.Focus()
                    Case Keys.Left
                        CheckBox_CopySourceForNonHits.Focus()
                    Case Keys.Right
                        CheckBox_AusgangsbegriffeErhaltenKopie.Focus()
                End Select
            ElseIf Me.ActiveControl Is CheckBox_AusgangsbegriffeErhaltenKopie Then
                Select Case keyCode
                    Case Keys.Up
                        CheckBox_InsertTermsInCopy.Focus()
                    Case Keys.Down
                        CommandButton_DocOptions.Focus()
                    Case Keys.Left
                        CheckBox_InsertTermsInCopy.Focus()
                    Case Keys.Right
                        CommandButton_DocOptions.Focus()
                End Select
            ElseIf Me.ActiveControl Is CommandButton_DocOptions Then
                Select Case keyCode
                    Case Keys.Up
                        CheckBox_AusgangsbegriffeErhaltenKopie.Focus()
                    Case Keys.Down
                        CommandButton_Help.Focus()
                    Case Keys.Left
                        CheckBox_AusgangsbegriffeErhaltenKopie.Focus()
                    Case Keys.Right
                        CommandButton_Help.Focus()
                End Select
            ElseIf Me.ActiveControl Is CommandButton_Help Then
                ' Down and Right wrap from Help to TerminologiepaareAnzeigen, which closes the
                ' loop. Up and Left step back to DocOptions.
                Select Case keyCode
                    Case Keys.Up
                        CommandButton_DocOptions.Focus()
                    Case Keys.Down
                        CheckBox_TerminologiepaareAnzeigen.Focus()
                    Case Keys.Left
                        CommandButton_DocOptions.Focus()
                    Case Keys.Right
                        CheckBox_TerminologiepaareAnzeigen.Focus()
                End Select
            ElseIf Me.ActiveControl Is OptionButton_MinMatchValue Then
                ' Up returns to OK; the other three arrows all go to CopySourceForNonHits.
                Select Case keyCode
                    Case Keys.Up
                        CommandButton_OK.Focus()
                    Case Keys.Down
                        CheckBox_CopySourceForNonHits.Focus()
                    Case Keys.Left
                        CheckBox_CopySourceForNonHits.Focus()
                    Case Keys.Right
                        CheckBox_CopySourceForNonHits.Focus()
                End Select
            Else
                Select Case keyCode
                    Case Keys.Up
                        CommandButton_OK.Focus()
                    Case Keys.Down
                        CommandButton_OK.Focus()
                    Case Keys.Left
                        CommandButton_OK.Focus()
                    Case Keys.Right
                        CommandButton_OK.Focus()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Standard WinForms raises the form's KeyDown while a child control has focus only if the
    ''' form's KeyPreview is enabled.
    ''' </summary>
    Private Sub OptionsForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Me.HandleKey(e)

    End Sub

    ''' <summary>
    ''' Runs on every activation, not only the first, so coming back to the dialog re-reads the
    ''' current settings. Setting Checked in code does not raise the Click handlers, so loading the
    ''' values does not write them back.
    ''' </summary>
    Private Sub OptionsForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Die aktuellen Werte anzeigen
        CheckBox_AusgangsbegriffeErhaltenKopie.Checked = ThisAddIn.TransSuchOptionen.DBOption_PreserveSourceTerms
        CheckBox_TerminologiepaareAnzeigen.Checked = ThisAddIn.TransSuchOptionen.DBOption_DisplayResults
        CheckBox_AuchTerminologieDatenbanken.Checked = ThisAddIn.TransSuchOptionen.DBOption_AlsoSearchTermbases
        CheckBox_InsertTermsInCopy.Checked = ThisAddIn.TransSuchOptionen.DBOption_InsertTermsInCopy
        CheckBox_CopySourceForNonHits.Checked = ThisAddIn.TransSuchOptionen.DBOption_CopySourceForNonHits
        ' The two option buttons are set as complements of one flag. OnlyExact = True checks
        ' NurHundertprozentige and clears MinMatchValue; False does the opposite.
        OptionButton_NurHundertprozentige.Checked = ThisAddIn.TransSuchOptionen.DBOption_OnlyExact
        OptionButton_MinMatchValue.Checked = Not ThisAddIn.TransSuchOptionen.DBOption_OnlyExact

    End Sub

    Private Sub LinkHelpAnzeige()

        HelpViewer.Anzeigen("Hilfe.chm", "Suchoptionen")

    End Sub

#End Region

End Class
End Namespace
