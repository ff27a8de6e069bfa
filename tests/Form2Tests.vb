' Form2's buttons, clicked on the real window (under Xvfb) with the device-server stand-in running.
Public Class Form2Tests
    Private Shared Function ShowWindow() As vxcom.Form2
        Dim window As New vxcom.Form2()
        window.Show()
        window.TextBox1.Text = IP
        window.TextBox3.Text = Server.CommandPort
        Return window
    End Function

    <Fact> Public Sub OpenSendReadClearAndClose()
        Using window As vxcom.Form2 = ShowWindow()
            Try
                window.Button1.PerformClick()
                Assert.Equal("OK", window.TextBox2.Text)
                ' The open on Button1 arms the library's lock, so the calls that follow only reach
                ' the ports once a read on a never-opened Com No answers 8.
                Assert.Equal(8, ReadPastLock())
                window.CheckBox1.Checked = True
                window.TextBox7.Text = "hello"
                window.Button13.PerformClick()
                Assert.Equal("Send OK", window.TextBox2.Text)
                ' ComboBox1's index is the Com No that was opened and that the Finally closes, so
                ' ComboBox8 is pointed at the same index before reading.
                window.ComboBox8.SelectedIndex = window.ComboBox1.SelectedIndex
                window.Button2.PerformClick()
                Assert.Equal("hello" & vbCrLf, window.TextBox8.Text)
                window.Button4.PerformClick()
                Assert.Equal("", window.TextBox8.Text)
                window.Button3.PerformClick()
                window.Button13.PerformClick()
                ' After Button3, a send answers 8, the same code as a never-opened Com No, which
                ' shows the port is closed.
                Assert.Equal("error Code: 8", window.TextBox2.Text)
            Finally
                ' The ports live in shared library state, so a failed assert must not leave this
                ' Com No open for later tests.
                VxComm.Close_Com(window.ComboBox1.SelectedIndex)
            End Try
        End Using
    End Sub

    <Fact> Public Sub EmptyCommandPortGivesErrorCode()
        Using window As vxcom.Form2 = ShowWindow()
            window.TextBox3.Text = ""
            window.Button1.PerformClick()
            Assert.StartsWith("Error Code:", window.TextBox2.Text)
        End Using
    End Sub

    <Fact> Public Sub ExitClosesTheWindow()
        Dim window As vxcom.Form2 = ShowWindow()
        window.Button5.PerformClick()
        Assert.True(window.IsDisposed)
    End Sub
End Class
