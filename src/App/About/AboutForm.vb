Namespace App.About
    ''' The about window with the licence data.
    Friend Class AboutForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
