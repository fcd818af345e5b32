Namespace kt
    ''' Data received from a network client.
    Friend Class ReceiveBuffer
    End Class
End Namespace
