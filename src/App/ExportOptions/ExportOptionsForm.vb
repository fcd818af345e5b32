' Declares fields for an export options form: a change flag, an integer and one shared instance.
Namespace App.ExportOptions
Friend Class ExportOptionsForm
    Private OptionsChanged As Boolean
    Private ZRet As Integer

    Private Shared instance As ExportOptionsForm
End Class
End Namespace
