Namespace ConnectionDialogs

''' <summary>
''' The connection type chosen: 1 local, 5 Logoport, 6 MySQL, 7 server. It is kept in the app config
''' (section "ConnectionType"); local until one is saved.
''' </summary>
Friend Module ConnectionTypeStore

    Private Verbindungsart As Integer = 1

    Public Sub ChooseLocal()
        Verbindungsart = 1
    End Sub

    Public Sub ChooseServer()
        Verbindungsart = 7
    End Sub

    Public Sub ChooseLogoport()
        Verbindungsart = 5
    End Sub

    Public Sub ChooseMySQL()
        Verbindungsart = 6
    End Sub

    ''' <summary>
    ''' Saves the connection type chosen.
    ''' </summary>
    Public Sub SaveConnectionType()
        App.Connection.AppConfig.ApplyAppConfig("ConnectionType", "DatabaseType", CStr(Verbindungsart))
    End Sub

    ''' <summary>
    ''' The connection type saved.
    ''' </summary>
    Public Function SavedConnectionType() As Integer
        Return CInt(App.Connection.AppConfig.ReadAppConfig("ConnectionType", "DatabaseType", "1"))
    End Function

End Module

End Namespace
