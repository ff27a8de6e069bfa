' Stand-in for the serial device server that VxcommCE.VxComm talks to, a device this machine
' does not have. It listens on 127.0.0.1: on the command port for the port settings, and on the
' command port plus n for the traffic of serial port n (1 to 8). Each serial port has a loopback
' plug, so what arrives on its data connection is sent back on it.
Public Class DeviceServer
    Public ReadOnly CommandPort As Integer
    Private ReadOnly Listeners As New List(Of TcpListener)

    Public Shared Sub Main(ByVal args As String())
        Dim server As New DeviceServer(If(args.Length > 0, CInt(args(0)), 10000))
        Console.WriteLine("Device server stand-in on 127.0.0.1:" & server.CommandPort & ", serial ports 1 to 8")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Public Sub New(ByVal commandPort As Integer)
        Me.CommandPort = commandPort
        Try
            Listen(commandPort, AddressOf ServeCommands)
            For port As Integer = 1 To 8
                Listen(commandPort + port, AddressOf Loopback)
            Next
        Catch
            [Stop]()
            Throw
        End Try
    End Sub

    Public Sub [Stop]()
        For Each listener As TcpListener In Listeners
            listener.Stop()
        Next
    End Sub

    ' Accepts connections on the port and serves each on its own thread until Stop.
    Private Sub Listen(ByVal port As Integer, ByVal serve As Action(Of Socket))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Listeners.Add(listener)
        Dim acceptor As New Thread(
            Sub()
                Try
                    Do
                        Dim client As Socket = listener.AcceptSocket()
                        Dim worker As New Thread(Sub() serve(client))
                        worker.IsBackground = True
                        worker.Start()
                    Loop
                Catch ex As SocketException
                Catch ex As ObjectDisposedException
                End Try
            End Sub)
        acceptor.IsBackground = True
        acceptor.Start()
    End Sub

    ' Calls handle with each chunk received until the peer closes the connection.
    Private Shared Sub Receive(ByVal client As Socket, ByVal handle As Action(Of Byte(), Integer))
        Dim buffer(4095) As Byte
        Try
            Do
                Dim count As Integer = client.Receive(buffer)
                If count = 0 Then Exit Do
                handle(buffer, count)
            Loop
        Catch ex As SocketException
        Finally
            client.Close()
        End Try
    End Sub

    Private Shared Sub ServeCommands(ByVal client As Socket)
        Receive(client, Sub(buffer, count) client.Send(Text.Encoding.ASCII.GetBytes(Answer(Text.Encoding.ASCII.GetString(buffer, 0, count)))))
    End Sub

    Private Shared Sub Loopback(ByVal client As Socket)
        Receive(client, Sub(buffer, count) client.Send(buffer, count, SocketFlags.None))
    End Sub

    ' A command is "02" or "03", the serial port as one character, then its settings: the baud
    ' rate for "02", and data bits, parity and stop bits as one digit each for "03".
    Private Shared Function Answer(ByVal command As String) As String
        Dim settings As String = Mid(command, 4)
        If Not command Like "0[23][1-8]?*" Then Return "ERR"
        If Left(command, 2) = "02" Then
            If Not settings Like "*[!0-9]*" AndAlso Val(settings) > 0 Then Return "OK"
        ElseIf settings Like "[5-8][0-2][1-2]" Then
            Return "OK"
        End If
        Return "ERR"
    End Function
End Class
