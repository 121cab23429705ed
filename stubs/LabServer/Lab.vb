' Stand-in for the computer-lab server (机房服务器) that commands the lab's clients: not rebuilt, a
' plain stand-in. It listens on the address and port of the client's fuwuqi.wb, answers the
' client's 9 with 1<number> and its heartbeat 2<number> with 2, and passes on what its operator
' types: 7<message> (a message), 3 (forced log-out), 4<fields> (a log-in). Text is Unicode, as
' the client reads it.
' Start: mono LabServer.exe [path of fuwuqi.wb, default fuwuqi.wb]
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Class Lab
    Private ReadOnly listener As TcpListener
    Private client As Socket
    Private ReadOnly number As Integer = New Random().Next(11111, 99999)
    ''' <summary>What the client sent, one entry a message.</summary>
    Public ReadOnly Received As New List(Of String)

    Public Sub New(address As String, port As Integer)
        listener = New TcpListener(IPAddress.Parse(address), port)
        listener.Start()
        Dim accepting As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        accepting.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Private Sub Serve()
        client = listener.AcceptSocket()
        Dim buffer(1024) As Byte
        Do
            Dim n = client.Receive(buffer)
            If n = 0 Then Exit Do
            Dim message = Encoding.Unicode.GetString(buffer, 0, n)
            SyncLock Received
                Received.Add(message)
            End SyncLock
            Select Case message(0)
                Case "9"c
                    Send("1" & number)
                Case "2"c
                    Send("2")
            End Select
        Loop
    End Sub

    Public ReadOnly Property Connected As Boolean
        Get
            Return client IsNot Nothing AndAlso client.Connected
        End Get
    End Property

    Public Sub Send(message As String)
        client.Send(Encoding.Unicode.GetBytes(message))
    End Sub

    ''' <summary>Ends the connection, as a lab server that is stopped does.</summary>
    Public Sub Disconnect()
        client.Shutdown(SocketShutdown.Both)
    End Sub
End Class

Public Module Program
    Sub Main(args As String())
        Dim setting = File.ReadAllText(If(args.Length > 0, args(0), "fuwuqi.wb")).Split(","c)
        Dim lab As New Lab(setting(0), CInt(setting(1)))
        Console.WriteLine("机房服务器 on " & setting(0) & ":" & lab.Port & "; type 7<message>, 3 or 4<fields>")
        Do
            Dim line = Console.ReadLine()
            If line Is Nothing Then Threading.Thread.Sleep(Threading.Timeout.Infinite)
            If line <> "" AndAlso lab.Connected Then lab.Send(line)
        Loop
    End Sub
End Module
