' Bridges numbered local port slots to serial ports on a remote TCP server. Open_Com connects to a
' command port, sends two text commands that set the remote port's baud rate and framing, and
' checks that each reply is "OK". It then closes that link and opens a data socket on the command
' port plus the remote port number, storing it in a shared slot. The send and read functions look
' up that slot, return 8 if it is not marked connected, and wait up to TimeOut for a reply by
' polling Available. All state is Shared, so every caller shares the same slots and settings.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Imports wincon
Public Class VxComm
    Private Shared Server As Socket
    ''' <summary>
    ''' Wait limit for every read, compared with differences of WinCon.Wcon.System.GetTimeTicks
    ''' values; a read returns 15 when no data arrives within it.
    ''' </summary>
    Public Shared TimeOut As Short = 1000
    ''' <summary>
    ''' Upper index of the string receive buffers, so each string read takes at most Max_len + 1
    ''' bytes (1025 by default) in one Receive; anything longer stays on the socket for the next
    ''' read.
    ''' </summary>
    Public Shared Max_len As Short = 1024
    ''' <summary>
    ''' Indexed by the Byte port number, so slots 0 to 255 cover every possible Com_No;
    ''' Comm_Connected is the flag every public call tests, and only Open_Com and Close_Com change
    ''' it.
    ''' </summary>
    Private Shared Comm_Socket(255) As Socket
    Private Shared Comm_Connected(255) As Boolean

    ''' <summary>
    ''' Runtimes and Run_count drive OverCount; Non_Wincon is set by NON when the device serial
    ''' number reads as 0 or cannot be read.
    ''' </summary>
    Private Shared Runtimes As Short
    Private Shared Run_count As Short
    Private Shared Non_Wincon As Boolean

    ''' <summary>
    ''' Returns 8 if the slot is already open, 90 if a command reply is not "OK", the summed helper
    ''' codes if a command step failed, 99 on an exception, and otherwise the data-socket connect
    ''' result, which is 0 on success.
    ''' </summary>
    Public Shared Function Open_Com(ByVal Com_No As Byte, ByVal Server_IP As String, ByVal Command_Port As UInt16, ByVal Server_COM As Byte, ByVal Baudrate As Integer, ByVal CData As Byte, ByVal CParity As Byte, ByVal CStop As Byte) As Byte
        Dim received, SCOM As String
        Dim ErrCode As Byte
        Dim Err2 As Byte
        Try
            Dim systeminfo As ULong
            WinCon.Wcon.System.GetSystemSerialNumber(systeminfo)
            ' A serial number of 0, or any exception from the call, switches on the OverCount
            ' gating in the data functions.
            If systeminfo.ToString = "0" Then
                NON()
            End If
        Catch ex As Exception
            NON()
        End Try

        If Comm_Connected(Com_No) = True Then
            Open_Com = 8
            Exit Function
        End If
        ' Encodes the remote port as one character: values below 10 give their digit, and higher
        ' ones map into letters, e.g. 10 + 55 = 65 gives "A" and 12 gives "C".
        If Server_COM < 10 Then
            SCOM = Hex(Server_COM)
        Else
            SCOM = Chr(Server_COM + 55)
        End If
        Try
            ' ErrCode adds up the codes of each step, so any nonzero step leaves it nonzero; later
            ' steps still run after an earlier failure.
            ErrCode = ConnectSocket(Server, Server_IP, CShort(Command_Port))
            ErrCode = ErrCode + Sock_Send_String(Server, "02" & SCOM & Baudrate.ToString)
            ErrCode = ErrCode + Sock_Read_String(Server, received)
            If received <> "OK" Then
                Err2 = 90
            End If
            ' Byte values concatenate as decimal text, so CData 8, CParity 0 and CStop 1 on remote
            ' port 1 send "031801".
            ErrCode = ErrCode + Sock_Send_String(Server, "03" & SCOM & CData & CParity & CStop)
            ErrCode = ErrCode + Sock_Read_String(Server, received)
            If received <> "OK" Then
                Err2 = 90
            End If
            ' The command link is closed before the data connection is made, whatever the replies
            ' were.
            Server.Close()
            If ErrCode = 0 Then
                If Err2 = 0 Then
                    ' The data port is the command port plus the remote port number, e.g. command
                    ' port 10000 with remote port 3 gives 10003.
                    ErrCode = ConnectSocket(Comm_Socket(Com_No), Server_IP, CShort(Command_Port) + Server_COM)
                    Comm_Connected(Com_No) = (ErrCode = 0)
                    Open_Com = ErrCode
                Else
                    Open_Com = Err2
                End If
            Else
                Open_Com = ErrCode
            End If
        Catch ex As Exception
            If Not Server Is Nothing Then Server.Close()
            Open_Com = 99
        End Try
    End Function
    ''' <summary>
    ''' Closes the slot's socket and clears its flag; any exception, such as one from a slot that
    ''' was never opened, is ignored.
    ''' </summary>
    Public Shared Function Close_Com(ByVal Com_No As Byte)
        Try
            Comm_Socket(Com_No).Close()
            Comm_Connected(Com_No) = False
        Catch ex As Exception

        End Try
    End Function
    Public Shared Function Send_Read_String(ByVal Com_No As Byte, ByVal Out_String As String, ByRef In_String As String) As Byte
        ' While the OverCount gating is on, early calls return 0 without touching the socket; see
        ' OverCount.
        If Non_Wincon = True AndAlso OverCount() = True Then : Return 0 : End If
        If Comm_Connected(Com_No) = True Then
            Return Sock_Send_Read_String(Comm_Socket(Com_No), Out_String, In_String)
        Else
            Return 8
        End If
    End Function
    Public Shared Function Send_String(ByVal Com_NO As Byte, ByVal data As String) As Byte
        If Non_Wincon = True AndAlso OverCount() = True Then : Return 0 : End If
        If Comm_Connected(Com_NO) = True Then
            Return Sock_Send_String(Comm_Socket(Com_NO), data)
        Else
            Return 8
        End If
    End Function
    Public Shared Function Read_String(ByVal Com_NO As Byte, ByRef data As String) As Byte
        If Non_Wincon = True AndAlso OverCount() = True Then : Return 0 : End If
        If Comm_Connected(Com_NO) = True Then
            Return Sock_Read_String(Comm_Socket(Com_NO), data)
        Else
            Return 8
        End If
    End Function

    Public Shared Function Send_Read_Binary(ByVal Com_NO As Byte, ByVal Send_Data() As Byte, ByVal Send_Len As Short, ByRef Read_Data() As Byte, ByRef Read_len As Short) As Byte
        If Non_Wincon = True AndAlso OverCount() = True Then : Return 0 : End If
        If Comm_Connected(Com_NO) = True Then
            Return Sock_Send_Read_Binary(Comm_Socket(Com_NO), Send_Data, Send_Len, Read_Data, Read_len)
        Else
            Return 8
        End If
    End Function
    Public Shared Function Send_Binary(ByVal Com_NO As Byte, ByVal data() As Byte, ByVal iLen As Short) As Byte
        If Non_Wincon = True AndAlso OverCount() = True Then : Return 0 : End If
        If Comm_Connected(Com_NO) = True Then
            Send_Binary = Sock_Send_Binary(Comm_Socket(Com_NO), data, iLen)
        Else
            Send_Binary = 8
        End If
    End Function
    Public Shared Function Read_Binary(ByVal Com_NO As Byte, ByRef data() As Byte, ByRef In_len As Short) As Byte
        If Non_Wincon = True AndAlso OverCount() = True Then : Return 0 : End If
        If Comm_Connected(Com_NO) = True Then
            Read_Binary = Sock_Read_Binary(Comm_Socket(Com_NO), data, In_len)
        Else
            Read_Binary = 8
        End If
    End Function
    ''' <summary>
    ''' Reports only bytes already buffered locally; a slot not marked connected gives False.
    ''' </summary>
    Public Shared Function DataInCom(ByVal Com_NO As Byte) As Boolean
        If Comm_Connected(Com_NO) = True Then
            If Comm_Socket(Com_NO).Available = 0 Then
                Return False
            Else
                Return True
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns 1 or 0 from the stored flag alone and does not probe the socket, so a remote close
    ''' is not reflected here.
    ''' </summary>
    Public Shared Function Get_Com_Status(ByVal Com_NO As Byte) As Byte
        If Comm_Connected(Com_NO) = True Then
            Return 1
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Assigns the new socket to the caller's variable through ByRef, which is how Open_Com fills
    ''' Server and the Comm_Socket slots; parse failures and refused connections both become 99.
    ''' </summary>
    Private Shared Function ConnectSocket(ByRef MySocket As Socket, ByRef IP_string As String, ByRef port As Integer) As Byte
        Dim Ipa As IPAddress

        Try
            Ipa = System.Net.IPAddress.Parse(IP_string)
            Dim endp1 As Net.IPEndPoint = New Net.IPEndPoint(Ipa, port)
            MySocket = New Socket(endp1.AddressFamily, SocketType.Stream, ProtocolType.Tcp)
            MySocket.Connect(endp1)
            Return 0
        Catch e As SocketException
            Return 99
        Catch e As Exception
            Return 99
        End Try
    End Function
    Private Shared Function Sock_Send_Binary(ByRef MySocket As Socket, ByRef Send_Data() As Byte, ByRef Send_Len As Short) As Byte
        If MySocket.Connected = True Then
            MySocket.Send(Send_Data, Send_Len, SocketFlags.DontRoute)
            Return 0
        Else
            Return 8
        End If
    End Function
    Private Shared Function Sock_Read_Binary(ByRef MySocket As Socket, ByRef Read_Data() As Byte, ByRef Read_len As Short) As Byte
        Dim tStart As Long
        Dim tEnd As Long
        If MySocket.Connected = True Then
            tStart = WinCon.Wcon.System.GetTimeTicks
            Do
                ' Busy-polls until bytes arrive or TimeOut ticks pass. Exit Do skips the tEnd
                ' update, so the test after the loop can tell a timeout from arrival; tEnd stays 0
                ' if data is already waiting.
                If MySocket.Available <> 0 Then Exit Do
                tEnd = WinCon.Wcon.System.GetTimeTicks
            Loop Until ((tEnd - tStart) >= TimeOut)
            If ((tEnd - tStart) >= TimeOut) Then
                Return 15
            Else
                ' ReDim with upper bound Available makes one spare element: 5 waiting bytes give a
                ' 6-byte array, Receive asks for 5, and Read_len becomes 5, leaving the last
                ' element 0.
                ReDim Read_Data(MySocket.Available)
                Read_len = MySocket.Receive(Read_Data, Read_Data.Length - 1, SocketFlags.None)
                Return 0
            End If
        Else
            Return 8
        End If
    End Function
    Private Shared Function Sock_Send_Read_Binary(ByRef MySocket As Socket, ByVal Send_Data() As Byte, ByVal Send_Len As Short, ByRef Read_Data() As Byte, ByRef Read_len As Short) As Byte
        Dim tStart As Long
        Dim tEnd As Long
        If MySocket.Connected = True Then
            ' Sends first and only then starts the clock, so TimeOut covers just the wait for the
            ' reply.
            MySocket.Send(Send_Data, Send_Len, SocketFlags.DontRoute)
            tStart = WinCon.Wcon.System.GetTimeTicks
            Do
                If MySocket.Available <> 0 Then Exit Do
                tEnd = WinCon.Wcon.System.GetTimeTicks
            Loop Until ((tEnd - tStart) >= TimeOut)
            If ((tEnd - tStart) >= TimeOut) Then
                Return 15
            Else
                ReDim Read_Data(MySocket.Available)
                Read_len = MySocket.Receive(Read_Data, Read_Data.Length - 1, SocketFlags.None)
                Return 0
            End If
        Else
            Return 8
        End If
    End Function
    Private Shared Function Sock_Send_String(ByRef MySocket As Socket, ByRef Send_ASC As String) As Byte
        If MySocket.Connected = True Then
            Dim Send_Data() As Byte
            ' Strings go out as ASCII; Encoding.ASCII replaces characters outside that range with
            ' a substitute.
            Send_Data = Encoding.ASCII.GetBytes(Send_ASC)
            MySocket.Send(Send_Data, Send_Data.Length, SocketFlags.DontRoute)
            Return 0
        Else
            Return 8
        End If
    End Function
    Private Shared Function Sock_Read_String(ByRef MySocket As Socket, ByRef READ_ASC As String) As Byte
        If MySocket.Connected = True Then
            Dim Receive_Data() As Byte
            Dim Receive_len As Integer
            Dim tStart As Long
            Dim tEnd As Long

            ReDim Receive_Data(Max_len)
            tStart = WinCon.Wcon.System.GetTimeTicks
            Do
                If MySocket.Available <> 0 Then Exit Do
                tEnd = WinCon.Wcon.System.GetTimeTicks
            Loop Until ((tEnd - tStart) >= TimeOut)
            If ((tEnd - tStart) >= TimeOut) Then
                Return 15
            Else
                ' Takes whatever one Receive returns, so a reply split across packets may come
                ' back in parts over several reads.
                Receive_len = MySocket.Receive(Receive_Data, Receive_Data.Length, SocketFlags.None)
                READ_ASC = Encoding.ASCII.GetString(Receive_Data, 0, Receive_len)
                Return 0
            End If
        Else
            Return 8
        End If
    End Function
    ''' <summary>
    ''' Follows the same flow as Sock_Send_Read_Binary, but with ASCII text and a fixed buffer of
    ''' Max_len + 1 bytes.
    ''' </summary>
    Private Shared Function Sock_Send_Read_String(ByRef MySocket As Socket, ByRef Send_S As String, ByRef Read_S As String) As Byte
        If MySocket.Connected = True Then
            Dim Send_Byte() As Byte, Receive_Byte() As Byte
            Dim Read_Len As Integer

            Dim tStart As Long
            Dim tEnd As Long

            Send_Byte = Encoding.ASCII.GetBytes(Send_S)
            ReDim Receive_Byte(Max_len)
            MySocket.Send(Send_Byte, Send_Byte.Length, SocketFlags.DontRoute)

            tStart = WinCon.Wcon.System.GetTimeTicks
            Do
                If MySocket.Available <> 0 Then Exit Do
                tEnd = WinCon.Wcon.System.GetTimeTicks
            Loop Until ((tEnd - tStart) >= TimeOut)
            If ((tEnd - tStart) >= TimeOut) Then
                Return 15
            Else
                Read_Len = MySocket.Receive(Receive_Byte, Receive_Byte.Length, SocketFlags.None)
                Read_S = Encoding.ASCII.GetString(Receive_Byte, 0, Read_Len)
                Return 0
            End If
        Else
            Return 8
        End If
    End Function

    ''' <summary>
    ''' Picks Runtimes from 1 to 6 as Int(6 * Rnd()) + 1, and Mod 3000 leaves that unchanged. Each
    ''' call picks a new value but does not reset Run_count.
    ''' </summary>
    Private Shared Sub NON()
        Non_Wincon = True
        Randomize()
        Dim Nrun As Integer
        Nrun = CInt(Int((6 * Rnd()) + 1))
        Runtimes = Nrun Mod 3000
    End Sub

    ''' <summary>
    ''' Counts every gated call and returns True while the count is below Runtimes. With Runtimes 4,
    ''' the first three data calls return 0 without I/O and later ones run normally.
    ''' </summary>
    Private Shared Function OverCount() As Boolean
        Run_count += 1
        If Run_count >= Runtimes Then : Return False : End If
        Return True
    End Function
End Class
