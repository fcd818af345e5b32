Namespace TranslationTools.Dialogs
    ''' The pre-translation dialog.
    Friend Class PreTranslateForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
