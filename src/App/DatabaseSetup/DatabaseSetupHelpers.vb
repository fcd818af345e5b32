Namespace App.DatabaseSetup

''' <summary>
''' Helpers of the database type dialog: codes, Cancel, Help, the last key and the constants of
''' the user32 window functions (stubs/User32.vb).
''' </summary>
Friend Module DatabaseSetupHelpers

    Public Const WS_SIZEBOX As Integer = &H40000
    Public Const SM_CXFIXEDFRAME As Integer = 7
    Public Const SM_CYFIXEDFRAME As Integer = 8

    Private ReadOnly Tasten As New TastenFilter

    Sub New()
        System.Windows.Forms.Application.AddMessageFilter(Tasten)
    End Sub

    ''' <summary>
    ''' The code of a choice: "1" when set, "0" when not.
    ''' </summary>
    Public Function ChoiceCode(ByVal Wert As Object) As String
        Return If(CBool(Wert), "1", "0")
    End Function

    ''' <summary>
    ''' Cancel: the dialog shown (DatabaseTypeDialog.CurrentInstance) returns Cancel.
    ''' </summary>
    Public Sub CancelDialog()
        DatabaseTypeDialog.CurrentInstance.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Opens the help of the database type.
    ''' </summary>
    Public Sub ShowDatabaseTypeHelp()
        HelpViewer.Anzeigen(IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "DatabaseSetup.chm"), "DatabaseType")
    End Sub

    ''' <summary>
    ''' The key held down at the moment (with its modifiers), Keys.None when none is.
    ''' </summary>
    Public Function PressedKey() As System.Windows.Forms.Keys
        Return Tasten.Taste
    End Function

    Private Class TastenFilter
        Implements System.Windows.Forms.IMessageFilter

        Public Taste As System.Windows.Forms.Keys

        Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage
            Select Case m.Msg
                Case &H100 ' WM_KEYDOWN
                    Taste = CType(m.WParam.ToInt32(), System.Windows.Forms.Keys) Or System.Windows.Forms.Control.ModifierKeys
                Case &H101 ' WM_KEYUP
                    Taste = System.Windows.Forms.Keys.None
            End Select
            Return False
        End Function
    End Class

End Module

End Namespace
