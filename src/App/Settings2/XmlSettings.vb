Namespace App.Settings2
    ''' An XML settings file (import and export sets).
    Friend Class XmlSettings
    End Class
End Namespace
