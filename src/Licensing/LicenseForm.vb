Namespace Licensing
Partial Class LicenseForm
    ''' <summary>
    ''' Public field, so any code holding the form can read or replace this AboutForm reference.
    ''' </summary>
    Public LicenseData As App.About.AboutForm
    Private isUpdateRequired As Boolean

    Public Sub CheckLicense()
    End Sub

    Public Sub HandleKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Public Sub SelectKeyType(ByVal keyType As Integer)
    End Sub
End Class
End Namespace
