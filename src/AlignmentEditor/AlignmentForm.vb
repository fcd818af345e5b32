Namespace AlignmentEditor
    ''' The alignment window.
    Friend Class AlignmentForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
