' Outlines an asynchronous TCP server built on System.Net.Sockets. It has a listening socket, a
' running flag, callbacks for accept, receive and send that take an IAsyncResult, and a
' ClientEvent of type ServerEventHandler.
Imports System.Net.Sockets

Namespace App.Networking
Partial Friend Class TcpServer

#Region "Attributes"

	Private _listener As Socket
	Public _isRunning As Boolean

#End Region

#Region "Classes"

	''' <summary>
	''' A per-client record that pairs the connected socket with a byte array and a
	''' kt.ReceiveBuffer, so each client's receive state travels as one object.
	''' </summary>
	Private Class ClientState

#Region "Attributes"

		Public ClientSocket As Socket
		Public Buffer() As Byte
		Public Received As kt.ReceiveBuffer

#End Region

	End Class

#End Region

#Region "Methods"

	Public Event ClientEvent As ServerEventHandler

	Public Function Start(ByVal LocalAddress As String, ByVal LocalPort As Integer, ByVal Backlog As Integer, ByVal MaxClients As Integer, ByVal Timeout As Integer) As Boolean

	End Function

	Public Sub [Stop]()

	End Sub

	Public Sub CloseAllClients()

	End Sub

	Public Sub OnAcceptCallback(ByVal ar As IAsyncResult)

	End Sub

	Public Sub OnReceiveCallback(ByVal ar As IAsyncResult)

	End Sub

	Public Sub Send(ByVal TCPSocket As Socket, ByVal data As String)

	End Sub

	Private Sub OnSendCallback(ByVal ar As IAsyncResult)

	End Sub

	Public Sub ReleaseResources()

	End Sub

#End Region

End Class
End Namespace
