Namespace Dialogs
''' <summary>
''' Notice window for an available upgrade. The designer part makes the close button the cancel
''' button, so Escape presses it. The window stays on top of other windows, opens centred on screen
''' with a fixed border, and keeps the details box read-only and scrollable both ways.
''' </summary>
Friend Class UpgradeNoticeForm

  ' Inhalte des Hinweises
  Public IsPromptVisible As Boolean

  ' Globale Variable
  ' Ggf. erfolgte Aktualisierung soll wie später angezeigt werden
  Private mNote As Boolean                       ' True, um Info z.B. als InfoBox anzuzeigen
  Private mCloseIfNotNoted As Boolean            ' Schließen, wenn es NichtAufzeichnen-Knopf nicht gibt
  Private mDoNotNoteButton As Boolean            ' Support für Knopf "Nicht erneut anzeigen"

  'Create Event
  Private Sub Form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    ' Schrift setzen
    mdCtrl.SetFontStamm(Me, False, False, True)

  End Sub

  ' Umschalten "Nicht wieder einblenden" ja/nein
  Private Sub CheckBox_DoNotShow_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs)

  End Sub

  ' Aktualisierung starten
  Private Sub CommandButton_Upgrade_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs)

  End Sub

  ' Hilfe anzeigen
  Private Sub CommandButton_Help_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs)

  End Sub

  ' Hinweis anzeigen
  Public Sub ShowPrompt()

  End Sub

  ' Taste in Texteingabe gedrückt
  Private Sub TextBox_Info_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TextBox_Info.KeyDown

  End Sub

  ' Zeichen in Texteingabe eingegeben
  Private Sub TextBox_Info_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles TextBox_Info.KeyPress

  End Sub

  Public Sub ProcessKeyDown(ByVal eventArgs As System.Windows.Forms.KeyEventArgs)

  End Sub

  Public Sub SetUpgradeStep(ByVal eStep As Integer)

  End Sub

  ' Hinweis schließen
  Private Sub CommandButton_Close_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs)

  End Sub
End Class
End Namespace
