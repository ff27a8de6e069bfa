' Each job of the library once, through the device-server stand-in, then the error paths they rest on.
Public Class VxCommTests
    <Fact> Public Sub ReadOnPortNeverOpenedGives8()
        ' Open_Com asks the SDK stand-in for the serial number, which arms the lock; with no
        ' server listening it fails.
        Dim gone As DeviceServer = StartOnFreePort()
        ' Stopping the server frees all nine of its ports, so Open_Com finds nothing listening on
        ' the command port.
        gone.Stop()
        Assert.NotEqual(0, VxComm.Open_Com(3, IP, gone.CommandPort, 2, 9600, 8, 0, 1))
        Assert.Equal(8, ReadPastLock())
    End Sub

    <Fact> Public Sub StatusFollowsOpenAndClose()
        OpenPort(0)
        Try
            Assert.Equal(1, VxComm.Get_Com_Status(0))
            ' Opening a Com No that is already open answers 8, and the first connection stays in
            ' place.
            Assert.Equal(8, VxComm.Open_Com(0, IP, Server.CommandPort, 2, 9600, 8, 0, 1))
        Finally
            VxComm.Close_Com(0)
        End Try
        Assert.Equal(0, VxComm.Get_Com_Status(0))
        Assert.Equal(8, VxComm.Send_String(0, "lost"))
    End Sub

    <Fact> Public Sub TextComesBack()
        OpenPort(0)
        Try
            Dim text As String = Nothing
            Assert.False(VxComm.DataInCom(0))
            Assert.Equal(0, VxComm.Send_String(0, "hello"))
            Assert.True(SpinWait.SpinUntil(Function() VxComm.DataInCom(0), 1000))
            Assert.Equal(0, VxComm.Read_String(0, text))
            Assert.Equal("hello", text)
            Assert.Equal(0, VxComm.Send_Read_String(0, "again", text))
            Assert.Equal("again", text)
        Finally
            VxComm.Close_Com(0)
        End Try
    End Sub

    <Fact> Public Sub BytesComeBack()
        OpenPort(0)
        Try
            ' The bytes 0, 13, 200 and 255 include control bytes and values above 127, none of
            ' which are plain printable ASCII.
            Dim sent As Byte() = {0, 13, 200, 255}
            Dim got As Byte() = Nothing
            Dim count As Short
            Assert.Equal(0, VxComm.Send_Binary(0, sent, 4))
            Assert.Equal(0, VxComm.Read_Binary(0, got, count))
            ' Only the first count bytes of got are compared, because the buffer can be longer
            ' than what was read.
            Assert.Equal(sent, got.Take(count))
            Assert.Equal(0, VxComm.Send_Read_Binary(0, {7, 0, 9}, 3, got, count))
            Assert.Equal(New Byte() {7, 0, 9}, got.Take(count))
        Finally
            VxComm.Close_Com(0)
        End Try
    End Sub

    <Theory>
    <InlineData(9, 8)>
    <InlineData(2, 9)>
    Public Sub SettingsTheServerRefusesGive90(ByVal serverCom As Byte, ByVal dataBits As Byte)
        ' Port 9 fails the baud command, nine data bits the format command.
        Try
            ' With port 9, the port character fails the "[1-8]" pattern in Answer. With nine data
            ' bits, the settings "901" fail "[5-8][0-2][1-2]". Either "ERR" reply makes Open_Com
            ' return 90.
            Assert.Equal(90, VxComm.Open_Com(1, IP, Server.CommandPort, serverCom, 9600, dataBits, 0, 1))
            Assert.Equal(0, VxComm.Get_Com_Status(1))
        Finally
            VxComm.Close_Com(1)
        End Try
    End Sub

    <Fact> Public Sub DataConnectionRefusedLeavesPortClosed()
        ' A command port that takes both settings, with no data port behind it.
        Dim gone As DeviceServer = StartOnFreePort()
        gone.Stop()
        ' The command port alone is taken back, so the data ports at the command port plus n stay
        ' refused.
        Dim commands As New TcpListener(IPAddress.Loopback, gone.CommandPort)
        commands.Start()
        Dim answer As New Thread(
            Sub()
                Using client As Socket = commands.AcceptSocket()
                    Dim command(63) As Byte
                    ' There are two replies, one for the baud command and one for the format
                    ' command, and each is "OK" whatever the command says.
                    For reply As Integer = 1 To 2
                        client.Receive(command)
                        client.Send(Text.Encoding.ASCII.GetBytes("OK"))
                    Next
                End Using
            End Sub)
        answer.Start()
        Try
            ' Both settings are accepted, but the data connection is refused, so Open_Com returns
            ' 99 and the port's status stays 0.
            Assert.Equal(99, VxComm.Open_Com(2, IP, gone.CommandPort, 2, 9600, 8, 0, 1))
            Assert.Equal(0, VxComm.Get_Com_Status(2))
        Finally
            commands.Stop()
            VxComm.Close_Com(2)
        End Try
    End Sub

    <Fact> Public Sub ReadWithNothingArrivingTimesOut()
        OpenPort(0)
        Try
            Dim text As String = Nothing
            ' Nothing was sent, so the loopback returns nothing and the read ends with code 15.
            Assert.Equal(15, VxComm.Read_String(0, text))
        Finally
            VxComm.Close_Com(0)
        End Try
    End Sub
End Class
