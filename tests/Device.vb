' The library keeps its ports in shared state, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The device-server stand-in, started once in the test process, and the way past the library's
' hardware lock that any caller has.
Friend Module Device
    Friend Const IP As String = "127.0.0.1"
    ' No test opens this Com No.
    Friend Const NeverOpened As Byte = 255
    Friend ReadOnly Server As DeviceServer = StartOnFreePort()

    ' Open_Com takes the command port through CShort, so it must stay below 32768.
    Friend Function StartOnFreePort() As DeviceServer
        For port As Integer = 20000 To 32000 Step 9
            Try
                Return New DeviceServer(port)
            Catch ex As SocketException
            End Try
        Next
        Throw New InvalidOperationException("no free command port")
    End Function

    ' After each Open_Com the lock drops up to five calls; a read on a Com No that is never
    ' opened answers 8 once the calls reach the ports again.
    Friend Function ReadPastLock() As Byte
        Dim data As String = Nothing
        Dim code As Byte
        For tries As Integer = 1 To 6
            code = VxComm.Read_String(NeverOpened, data)
            If code = 8 Then Exit For
        Next
        Return code
    End Function

    Friend Sub OpenPort(ByVal com As Byte)
        Assert.Equal(0, VxComm.Open_Com(com, IP, Server.CommandPort, 2, 9600, 8, 0, 1))
        Assert.Equal(8, ReadPastLock())
    End Sub
End Module
