' Form whose load handler checks OptionButton_Selected while _isInitializing is raised, then
' clears _isChanged. Its public methods SaveSettings, ResetDefaults and ProcessKey reach private
' event handlers by calling them directly, passing Nothing where no real sender or arguments
' exist.
Namespace ao
Friend Class OptionsForm

    ''' <summary>
    ''' _isInitializing is True only while the load handler changes the option button itself.
    ''' </summary>
    Dim _isInitializing As Boolean, _isChanged As Boolean

    Private Sub MetaTexControl_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        _isInitializing = True
        OptionButton_Selected.Checked = True
        _isInitializing = False
        ' Cleared last, so the form starts with no recorded change.
        _isChanged = False

    End Sub

    Private Sub CommandButton_OK_Click(sender As System.Object, e As System.EventArgs) Handles CommandButton_OK.Click
    End Sub

    Private Sub CommandButton_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles CommandButton_Cancel.Click
    End Sub


    Private Sub OptionButton_Alles_Click(sender As System.Object, e As System.EventArgs) Handles OptionButton_Alles.Click
    End Sub

    Public Sub SaveSettings()
        ' Sender and event args are both Nothing here, so the handler must not depend on either.
        OptionButton_Alles_Click(Nothing, Nothing)
    End Sub


    Private Sub OptionButton_Selected_Click(sender As System.Object, e As System.EventArgs) Handles OptionButton_Selected.Click
    End Sub
    Public Sub ResetDefaults()
        ' Same direct call as SaveSettings, with Nothing for sender and args.
        OptionButton_Selected_Click(Nothing, Nothing)
    End Sub

    Private Sub MetaTexControl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
    End Sub

    Private Sub MetaTexControl_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

    End Sub

    Public Sub ProcessKey(ByVal e As System.Windows.Forms.KeyEventArgs)
        '' um das KeyDownEvent unmittelbar auszulösen, was sonst nicht geht ...
        MetaTexControl_KeyDown(Nothing, e)
    End Sub

    Public Sub SelectPage(ByVal pageIndex As Integer)
    End Sub

    Private Sub CommandButton_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click
    End Sub

End Class
End Namespace
