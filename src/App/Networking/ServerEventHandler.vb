Namespace App.Networking
    ''' Handles the events of the TCP server.
    Friend Delegate Sub ServerEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
End Namespace
