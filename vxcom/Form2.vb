' A Windows Forms panel that opens, writes to, reads from and closes a port through the imported
' VxComm calls Open_Com, Send_String, Read_String and Close_Com. Three port-number fields are each
' set from a combo box's index: pnum1 for open and close, pnum2 for send, pnum3 for read. Each
' call returns a code shown in TextBox2, and zero is treated as success. Setting the default
' selections on Load also raises the combo handlers that seed these port numbers.
Imports VxcommCE.VxComm
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Public Shared Sub Main()
        Application.Run(New Form2)

    End Sub    'Main
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        '
    End Sub

    Dim REt As String, ip As String, cport As Integer
    Dim pnum1 As Integer, pnum2 As Integer, pnum3 As Integer
    Dim port As Integer, baudrate As Integer, datab As Integer, parity As Integer, stopb As Integer

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Re As Byte

        ip = TextBox1.Text
        cport = Val(TextBox3.Text)
        ' SelectedItem is converted implicitly to Integer, so these lists must hold numeric text.
        port = ComboBox2.SelectedItem
        baudrate = ComboBox3.SelectedItem
        datab = ComboBox4.SelectedItem
        ' Parity passes the list position, not the item text, so the first entry gives 0.
        parity = ComboBox5.SelectedIndex
        stopb = ComboBox6.SelectedItem
        Re = Open_Com(pnum1, ip, cport, port, baudrate, datab, parity, stopb)
        If Re = 0 Then
            TextBox2.Text = "OK"
        Else
            TextBox2.Text = "Error Code:" & Re
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox8.Text = ""
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim R As Byte
        If CheckBox1.Checked Then
            ' When checked, a CR LF terminator is appended to the outgoing text.
            R = Send_String(pnum2, TextBox7.Text + vbCrLf)
        Else
            R = Send_String(pnum2, TextBox7.Text)
        End If
        If R = 0 Then
            TextBox2.Text = "Send OK"
        Else
            TextBox2.Text = "error Code: " & R
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Rt As String
        REt = Read_String(pnum3, Rt)
        If REt = 0 Then
            ' Each successful read is appended, so output accumulates until Button4 clears it.
            TextBox8.Text = TextBox8.Text & Rt
            TextBox2.Text = "Read OK"
        Else
            TextBox2.Text = "error Code: " & REt
        End If
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ComboBox1.SelectedIndex = 0

        ' Changing an index from none to a value raises SelectedIndexChanged, which sets the
        ' matching field.
        ComboBox5.SelectedIndex = 0
        ComboBox4.SelectedIndex = 3
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 3
        ComboBox6.SelectedIndex = 0
        ComboBox7.SelectedIndex = 0
        ComboBox8.SelectedIndex = 1
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' This uses pnum1, the same port number that Open_Com used.
        Close_Com(pnum1)
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        pnum2 = ComboBox7.SelectedIndex
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        pnum1 = ComboBox1.SelectedIndex
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        pnum3 = ComboBox8.SelectedIndex
    End Sub
End Class
