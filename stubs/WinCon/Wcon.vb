' Stand-in for the SDK of the hardware platform the library was written for (namespace WinCon).
' This machine is no such device, so it holds only the two members the library calls.
Namespace WinCon.Wcon
    Public Class System
        Private Shared ReadOnly Clock As Global.System.Diagnostics.Stopwatch = Global.System.Diagnostics.Stopwatch.StartNew()

        ' This machine has no platform serial number.
        Public Shared Sub GetSystemSerialNumber(ByRef serial As ULong)
            serial = 0
        End Sub

        ' Milliseconds since the class was first used; never negative, unlike Environment.TickCount.
        Public Shared Function GetTimeTicks() As Long
            Return Clock.ElapsedMilliseconds
        End Function
    End Class
End Namespace
