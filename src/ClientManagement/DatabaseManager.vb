Namespace ClientManagement
    ''' The client database an import writes into.
    Friend Class DatabaseManager
    End Class
End Namespace
