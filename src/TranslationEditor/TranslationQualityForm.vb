Namespace TranslationEditor
    ''' The translation quality check window.
    Friend Class TranslationQualityForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
