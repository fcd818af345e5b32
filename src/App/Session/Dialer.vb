Namespace App.Session
    ''' Dial-up of a session.
    Friend Class Dialer
        ''' State of a download.
        Friend Class DownloadState
        End Class
    End Class
End Namespace
