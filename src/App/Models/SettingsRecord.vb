Namespace App.Models
    ''' A record of settings.
    Friend Class SettingsRecord
    End Class
End Namespace
