Namespace App.Layout
    Public Class FormLayout
        ''' The place and size of a window.
        Public Class FormPlacement
        End Class
    End Class
End Namespace
