' Stand-in for the Winsock control (UDP only) behind Form1.SocketM, Form1.SocketV and
' Form1.wsckR_W: the members Form1 calls, over System.Net.Sockets. DataArrival is raised on the
' thread that first sent, as the control raised it on the form's thread.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class Winsock
    Inherits System.ComponentModel.Component

    Public RemoteHost As String = "127.0.0.1"
    Public RemotePort As Integer
    Public Event DataArrival(ByVal bytesTotal As Integer)

    Private Client As UdpClient
    Private Context As SynchronizationContext
    Private Received As Byte()

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub

    ''' <summary>Sends one datagram to RemoteHost:RemotePort, binding a local port on first use.</summary>
    Public Sub SendData(ByVal data As Byte())
        If Client Is Nothing Then
            Client = New UdpClient(0)
            Context = If(SynchronizationContext.Current, New SynchronizationContext())
            Client.BeginReceive(AddressOf OnReceive, Client)
        End If
        Client.Send(data, data.Length, RemoteHost, RemotePort)
    End Sub

    ''' <summary>The datagram that raised the last DataArrival.</summary>
    Public Sub GetData(ByRef data As Byte())
        data = Received
    End Sub

    Private Sub OnReceive(ByVal result As IAsyncResult)
        Dim socket As UdpClient = CType(result.AsyncState, UdpClient)
        Dim from As IPEndPoint = Nothing
        Dim data As Byte()
        Try
            data = socket.EndReceive(result, from)
            socket.BeginReceive(AddressOf OnReceive, socket)
        Catch ex As ObjectDisposedException
            Return
        Catch ex As SocketException
            ' A port that refused an earlier datagram reports it here; go on listening.
            socket.BeginReceive(AddressOf OnReceive, socket)
            Return
        End Try
        Context.Post(Sub()
                         Received = data
                         RaiseEvent DataArrival(data.Length)
                     End Sub, Nothing)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Client IsNot Nothing Then Client.Close()
        MyBase.Dispose(disposing)
    End Sub
End Class
