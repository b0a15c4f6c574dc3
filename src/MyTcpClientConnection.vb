Imports System.Net.Sockets
Imports System.Text

' A TCP connection to one lane PC (a ClientData row: ClientIP, ClientPort). The main window
' keeps one per lane in gClientListAllInfo; Cal_CarSpace and the other routines hand each one
' their '?'-separated text with SendData(text, 1).
Public Class MyTcpClientConnection
    Private ReadOnly _ip As String
    Private ReadOnly _port As Integer
    Private _client As TcpClient

    Public Sub New(ByVal ip As String, ByVal port As Integer)
        _ip = ip
        _port = port
        Try
            Connect()
        Catch ex As Exception
            ' The lane PC may be off now; SendData connects again.
        End Try
    End Sub

    Private Sub Connect()
        If _client IsNot Nothing Then _client.Close()
        _client = New TcpClient()
        _client.Connect(_ip, _port)
    End Sub

    ' Sends the text as it is. The mode is the callers' message kind (1 for every present call).
    Public Sub SendData(ByVal data As String, ByVal mode As Integer)
        SyncLock Me
            If _client Is Nothing OrElse Not _client.Connected Then Connect()
            Dim bytes() As Byte = Encoding.UTF8.GetBytes(data)
            _client.GetStream().Write(bytes, 0, bytes.Length)
        End SyncLock
    End Sub
End Class
