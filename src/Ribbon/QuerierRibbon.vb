''' The add-in's ribbon: one button per screen. Each area adds its buttons in its own part
''' (QuerierRibbon.*.vb).
Partial Public Class QuerierRibbon
    Inherits System.Windows.Forms.UserControl

    Private ReadOnly Leiste As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}

    ' Set when the settings dialog changed the menu settings
    Public MenuSettingsChanged As Boolean

    Public Sub New()
        Me.Height = 150
        Me.Controls.Add(Leiste)
        ExportKnöpfe()
        DokumentKnöpfe()
        TerminologieKnöpfe()
        BilderKnöpfe()
        OptionenKnöpfe()
        DatenbankKnöpfe()
        VerwaltungKnöpfe()
    End Sub

    Private Sub Knopf(ByVal Name As String, ByVal Beschriftung As String, ByVal Klick As EventHandler)
        Dim b As New Button With {.Name = Name, .Text = Beschriftung, .AutoSize = True}
        AddHandler b.Click, Klick
        Leiste.Controls.Add(b)
    End Sub

    ' Zeigt einen Dialog modal. Endet er mit Hide() oder Dispose() statt Close(), gibt Mono das
    ' Word-Fenster danach nicht wieder frei (Windows schon): das geschieht hier.
    Private Sub Modal(ByVal Dialog As Form)
        Dialog.ShowDialog()
        Me.FindForm().Enabled = True
    End Sub

    Public Sub MenuSettingsMadeChanged(ByVal Changed As Boolean)
        MenuSettingsChanged = Changed
    End Sub

End Class
