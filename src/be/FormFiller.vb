Namespace be
    ''' Fills a form's controls from a translation project's settings.
    Friend Class FormFiller
    End Class
End Namespace
