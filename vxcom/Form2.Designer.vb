Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form2))
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        '
        'Button5
        '
        Me.Button5.Enabled = CType(resources.GetObject("Button5.Enabled"), Boolean)
        Me.Button5.Font = CType(resources.GetObject("Button5.Font"), System.Drawing.Font)
        Me.Button5.Location = CType(resources.GetObject("Button5.Location"), System.Drawing.Point)
        Me.Button5.Size = CType(resources.GetObject("Button5.Size"), System.Drawing.Size)
        Me.Button5.Text = resources.GetString("Button5.Text")
        Me.Button5.Visible = CType(resources.GetObject("Button5.Visible"), Boolean)
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = CType(resources.GetObject("TextBox1.Enabled"), Boolean)
        Me.TextBox1.Font = CType(resources.GetObject("TextBox1.Font"), System.Drawing.Font)
        Me.TextBox1.Location = CType(resources.GetObject("TextBox1.Location"), System.Drawing.Point)
        Me.TextBox1.MaxLength = CType(resources.GetObject("TextBox1.MaxLength"), Integer)
        Me.TextBox1.Multiline = CType(resources.GetObject("TextBox1.Multiline"), Boolean)
        Me.TextBox1.PasswordChar = CType(resources.GetObject("TextBox1.PasswordChar"), Char)
        Me.TextBox1.ScrollBars = CType(resources.GetObject("TextBox1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox1.Size = CType(resources.GetObject("TextBox1.Size"), System.Drawing.Size)
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.TextAlign = CType(resources.GetObject("TextBox1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox1.Visible = CType(resources.GetObject("TextBox1.Visible"), Boolean)
        Me.TextBox1.WordWrap = CType(resources.GetObject("TextBox1.WordWrap"), Boolean)
        '
        'Label3
        '
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'Button1
        '
        Me.Button1.Enabled = CType(resources.GetObject("Button1.Enabled"), Boolean)
        Me.Button1.Font = CType(resources.GetObject("Button1.Font"), System.Drawing.Font)
        Me.Button1.Location = CType(resources.GetObject("Button1.Location"), System.Drawing.Point)
        Me.Button1.Size = CType(resources.GetObject("Button1.Size"), System.Drawing.Size)
        Me.Button1.Text = resources.GetString("Button1.Text")
        Me.Button1.Visible = CType(resources.GetObject("Button1.Visible"), Boolean)
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = CType(resources.GetObject("TextBox7.Enabled"), Boolean)
        Me.TextBox7.Font = CType(resources.GetObject("TextBox7.Font"), System.Drawing.Font)
        Me.TextBox7.Location = CType(resources.GetObject("TextBox7.Location"), System.Drawing.Point)
        Me.TextBox7.MaxLength = CType(resources.GetObject("TextBox7.MaxLength"), Integer)
        Me.TextBox7.Multiline = CType(resources.GetObject("TextBox7.Multiline"), Boolean)
        Me.TextBox7.PasswordChar = CType(resources.GetObject("TextBox7.PasswordChar"), Char)
        Me.TextBox7.ScrollBars = CType(resources.GetObject("TextBox7.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox7.Size = CType(resources.GetObject("TextBox7.Size"), System.Drawing.Size)
        Me.TextBox7.Text = resources.GetString("TextBox7.Text")
        Me.TextBox7.TextAlign = CType(resources.GetObject("TextBox7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox7.Visible = CType(resources.GetObject("TextBox7.Visible"), Boolean)
        Me.TextBox7.WordWrap = CType(resources.GetObject("TextBox7.WordWrap"), Boolean)
        '
        'Label9
        '
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'CheckBox1
        '
        Me.CheckBox1.Enabled = CType(resources.GetObject("CheckBox1.Enabled"), Boolean)
        Me.CheckBox1.Font = CType(resources.GetObject("CheckBox1.Font"), System.Drawing.Font)
        Me.CheckBox1.Location = CType(resources.GetObject("CheckBox1.Location"), System.Drawing.Point)
        Me.CheckBox1.Size = CType(resources.GetObject("CheckBox1.Size"), System.Drawing.Size)
        Me.CheckBox1.Text = resources.GetString("CheckBox1.Text")
        Me.CheckBox1.Visible = CType(resources.GetObject("CheckBox1.Visible"), Boolean)
        '
        'Button4
        '
        Me.Button4.Enabled = CType(resources.GetObject("Button4.Enabled"), Boolean)
        Me.Button4.Font = CType(resources.GetObject("Button4.Font"), System.Drawing.Font)
        Me.Button4.Location = CType(resources.GetObject("Button4.Location"), System.Drawing.Point)
        Me.Button4.Size = CType(resources.GetObject("Button4.Size"), System.Drawing.Size)
        Me.Button4.Text = resources.GetString("Button4.Text")
        Me.Button4.Visible = CType(resources.GetObject("Button4.Visible"), Boolean)
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = CType(resources.GetObject("TextBox8.Enabled"), Boolean)
        Me.TextBox8.Font = CType(resources.GetObject("TextBox8.Font"), System.Drawing.Font)
        Me.TextBox8.Location = CType(resources.GetObject("TextBox8.Location"), System.Drawing.Point)
        Me.TextBox8.MaxLength = CType(resources.GetObject("TextBox8.MaxLength"), Integer)
        Me.TextBox8.Multiline = CType(resources.GetObject("TextBox8.Multiline"), Boolean)
        Me.TextBox8.PasswordChar = CType(resources.GetObject("TextBox8.PasswordChar"), Char)
        Me.TextBox8.ScrollBars = CType(resources.GetObject("TextBox8.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox8.Size = CType(resources.GetObject("TextBox8.Size"), System.Drawing.Size)
        Me.TextBox8.Text = resources.GetString("TextBox8.Text")
        Me.TextBox8.TextAlign = CType(resources.GetObject("TextBox8.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox8.Visible = CType(resources.GetObject("TextBox8.Visible"), Boolean)
        Me.TextBox8.WordWrap = CType(resources.GetObject("TextBox8.WordWrap"), Boolean)
        '
        'Button13
        '
        Me.Button13.Enabled = CType(resources.GetObject("Button13.Enabled"), Boolean)
        Me.Button13.Font = CType(resources.GetObject("Button13.Font"), System.Drawing.Font)
        Me.Button13.Location = CType(resources.GetObject("Button13.Location"), System.Drawing.Point)
        Me.Button13.Size = CType(resources.GetObject("Button13.Size"), System.Drawing.Size)
        Me.Button13.Text = resources.GetString("Button13.Text")
        Me.Button13.Visible = CType(resources.GetObject("Button13.Visible"), Boolean)
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = CType(resources.GetObject("ComboBox1.Enabled"), Boolean)
        Me.ComboBox1.Font = CType(resources.GetObject("ComboBox1.Font"), System.Drawing.Font)
        Me.ComboBox1.Items.Add(resources.GetString("resource"))
        Me.ComboBox1.Items.Add(resources.GetString("resource1"))
        Me.ComboBox1.Items.Add(resources.GetString("resource2"))
        Me.ComboBox1.Items.Add(resources.GetString("resource3"))
        Me.ComboBox1.Items.Add(resources.GetString("resource4"))
        Me.ComboBox1.Items.Add(resources.GetString("resource5"))
        Me.ComboBox1.Items.Add(resources.GetString("resource6"))
        Me.ComboBox1.Items.Add(resources.GetString("resource7"))
        Me.ComboBox1.Items.Add(resources.GetString("resource8"))
        Me.ComboBox1.Items.Add(resources.GetString("resource9"))
        Me.ComboBox1.Items.Add(resources.GetString("resource10"))
        Me.ComboBox1.Location = CType(resources.GetObject("ComboBox1.Location"), System.Drawing.Point)
        Me.ComboBox1.Size = CType(resources.GetObject("ComboBox1.Size"), System.Drawing.Size)
        Me.ComboBox1.Text = resources.GetString("ComboBox1.Text")
        Me.ComboBox1.Visible = CType(resources.GetObject("ComboBox1.Visible"), Boolean)
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = CType(resources.GetObject("ComboBox2.Enabled"), Boolean)
        Me.ComboBox2.Font = CType(resources.GetObject("ComboBox2.Font"), System.Drawing.Font)
        Me.ComboBox2.Items.Add(resources.GetString("resource11"))
        Me.ComboBox2.Items.Add(resources.GetString("resource12"))
        Me.ComboBox2.Items.Add(resources.GetString("resource13"))
        Me.ComboBox2.Items.Add(resources.GetString("resource14"))
        Me.ComboBox2.Items.Add(resources.GetString("resource15"))
        Me.ComboBox2.Items.Add(resources.GetString("resource16"))
        Me.ComboBox2.Items.Add(resources.GetString("resource17"))
        Me.ComboBox2.Items.Add(resources.GetString("resource18"))
        Me.ComboBox2.Location = CType(resources.GetObject("ComboBox2.Location"), System.Drawing.Point)
        Me.ComboBox2.Size = CType(resources.GetObject("ComboBox2.Size"), System.Drawing.Size)
        Me.ComboBox2.Text = resources.GetString("ComboBox2.Text")
        Me.ComboBox2.Visible = CType(resources.GetObject("ComboBox2.Visible"), Boolean)
        '
        'ComboBox3
        '
        Me.ComboBox3.Enabled = CType(resources.GetObject("ComboBox3.Enabled"), Boolean)
        Me.ComboBox3.Font = CType(resources.GetObject("ComboBox3.Font"), System.Drawing.Font)
        Me.ComboBox3.Items.Add(resources.GetString("resource19"))
        Me.ComboBox3.Items.Add(resources.GetString("resource20"))
        Me.ComboBox3.Items.Add(resources.GetString("resource21"))
        Me.ComboBox3.Items.Add(resources.GetString("resource22"))
        Me.ComboBox3.Items.Add(resources.GetString("resource23"))
        Me.ComboBox3.Items.Add(resources.GetString("resource24"))
        Me.ComboBox3.Items.Add(resources.GetString("resource25"))
        Me.ComboBox3.Items.Add(resources.GetString("resource26"))
        Me.ComboBox3.Location = CType(resources.GetObject("ComboBox3.Location"), System.Drawing.Point)
        Me.ComboBox3.Size = CType(resources.GetObject("ComboBox3.Size"), System.Drawing.Size)
        Me.ComboBox3.Text = resources.GetString("ComboBox3.Text")
        Me.ComboBox3.Visible = CType(resources.GetObject("ComboBox3.Visible"), Boolean)
        '
        'ComboBox4
        '
        Me.ComboBox4.Enabled = CType(resources.GetObject("ComboBox4.Enabled"), Boolean)
        Me.ComboBox4.Font = CType(resources.GetObject("ComboBox4.Font"), System.Drawing.Font)
        Me.ComboBox4.Items.Add(resources.GetString("resource27"))
        Me.ComboBox4.Items.Add(resources.GetString("resource28"))
        Me.ComboBox4.Items.Add(resources.GetString("resource29"))
        Me.ComboBox4.Items.Add(resources.GetString("resource30"))
        Me.ComboBox4.Location = CType(resources.GetObject("ComboBox4.Location"), System.Drawing.Point)
        Me.ComboBox4.Size = CType(resources.GetObject("ComboBox4.Size"), System.Drawing.Size)
        Me.ComboBox4.Text = resources.GetString("ComboBox4.Text")
        Me.ComboBox4.Visible = CType(resources.GetObject("ComboBox4.Visible"), Boolean)
        '
        'ComboBox5
        '
        Me.ComboBox5.Enabled = CType(resources.GetObject("ComboBox5.Enabled"), Boolean)
        Me.ComboBox5.Font = CType(resources.GetObject("ComboBox5.Font"), System.Drawing.Font)
        Me.ComboBox5.Items.Add(resources.GetString("resource31"))
        Me.ComboBox5.Items.Add(resources.GetString("resource32"))
        Me.ComboBox5.Items.Add(resources.GetString("resource33"))
        Me.ComboBox5.Location = CType(resources.GetObject("ComboBox5.Location"), System.Drawing.Point)
        Me.ComboBox5.Size = CType(resources.GetObject("ComboBox5.Size"), System.Drawing.Size)
        Me.ComboBox5.Text = resources.GetString("ComboBox5.Text")
        Me.ComboBox5.Visible = CType(resources.GetObject("ComboBox5.Visible"), Boolean)
        '
        'ComboBox6
        '
        Me.ComboBox6.Enabled = CType(resources.GetObject("ComboBox6.Enabled"), Boolean)
        Me.ComboBox6.Font = CType(resources.GetObject("ComboBox6.Font"), System.Drawing.Font)
        Me.ComboBox6.Items.Add(resources.GetString("resource34"))
        Me.ComboBox6.Items.Add(resources.GetString("resource35"))
        Me.ComboBox6.Location = CType(resources.GetObject("ComboBox6.Location"), System.Drawing.Point)
        Me.ComboBox6.Size = CType(resources.GetObject("ComboBox6.Size"), System.Drawing.Size)
        Me.ComboBox6.Text = resources.GetString("ComboBox6.Text")
        Me.ComboBox6.Visible = CType(resources.GetObject("ComboBox6.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'Button2
        '
        Me.Button2.Enabled = CType(resources.GetObject("Button2.Enabled"), Boolean)
        Me.Button2.Font = CType(resources.GetObject("Button2.Font"), System.Drawing.Font)
        Me.Button2.Location = CType(resources.GetObject("Button2.Location"), System.Drawing.Point)
        Me.Button2.Size = CType(resources.GetObject("Button2.Size"), System.Drawing.Size)
        Me.Button2.Text = resources.GetString("Button2.Text")
        Me.Button2.Visible = CType(resources.GetObject("Button2.Visible"), Boolean)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Panel1.Controls.Add(Me.ComboBox8)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ComboBox7)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'ComboBox8
        '
        Me.ComboBox8.Enabled = CType(resources.GetObject("ComboBox8.Enabled"), Boolean)
        Me.ComboBox8.Font = CType(resources.GetObject("ComboBox8.Font"), System.Drawing.Font)
        Me.ComboBox8.Items.Add(resources.GetString("resource36"))
        Me.ComboBox8.Items.Add(resources.GetString("resource37"))
        Me.ComboBox8.Items.Add(resources.GetString("resource38"))
        Me.ComboBox8.Items.Add(resources.GetString("resource39"))
        Me.ComboBox8.Items.Add(resources.GetString("resource40"))
        Me.ComboBox8.Items.Add(resources.GetString("resource41"))
        Me.ComboBox8.Items.Add(resources.GetString("resource42"))
        Me.ComboBox8.Items.Add(resources.GetString("resource43"))
        Me.ComboBox8.Items.Add(resources.GetString("resource44"))
        Me.ComboBox8.Items.Add(resources.GetString("resource45"))
        Me.ComboBox8.Items.Add(resources.GetString("resource46"))
        Me.ComboBox8.Location = CType(resources.GetObject("ComboBox8.Location"), System.Drawing.Point)
        Me.ComboBox8.Size = CType(resources.GetObject("ComboBox8.Size"), System.Drawing.Size)
        Me.ComboBox8.Text = resources.GetString("ComboBox8.Text")
        Me.ComboBox8.Visible = CType(resources.GetObject("ComboBox8.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'ComboBox7
        '
        Me.ComboBox7.Enabled = CType(resources.GetObject("ComboBox7.Enabled"), Boolean)
        Me.ComboBox7.Font = CType(resources.GetObject("ComboBox7.Font"), System.Drawing.Font)
        Me.ComboBox7.Items.Add(resources.GetString("resource47"))
        Me.ComboBox7.Items.Add(resources.GetString("resource48"))
        Me.ComboBox7.Items.Add(resources.GetString("resource49"))
        Me.ComboBox7.Items.Add(resources.GetString("resource50"))
        Me.ComboBox7.Items.Add(resources.GetString("resource51"))
        Me.ComboBox7.Items.Add(resources.GetString("resource52"))
        Me.ComboBox7.Items.Add(resources.GetString("resource53"))
        Me.ComboBox7.Items.Add(resources.GetString("resource54"))
        Me.ComboBox7.Items.Add(resources.GetString("resource55"))
        Me.ComboBox7.Items.Add(resources.GetString("resource56"))
        Me.ComboBox7.Items.Add(resources.GetString("resource57"))
        Me.ComboBox7.Location = CType(resources.GetObject("ComboBox7.Location"), System.Drawing.Point)
        Me.ComboBox7.Size = CType(resources.GetObject("ComboBox7.Size"), System.Drawing.Size)
        Me.ComboBox7.Text = resources.GetString("ComboBox7.Text")
        Me.ComboBox7.Visible = CType(resources.GetObject("ComboBox7.Visible"), Boolean)
        '
        'Button3
        '
        Me.Button3.Enabled = CType(resources.GetObject("Button3.Enabled"), Boolean)
        Me.Button3.Font = CType(resources.GetObject("Button3.Font"), System.Drawing.Font)
        Me.Button3.Location = CType(resources.GetObject("Button3.Location"), System.Drawing.Point)
        Me.Button3.Size = CType(resources.GetObject("Button3.Size"), System.Drawing.Size)
        Me.Button3.Text = resources.GetString("Button3.Text")
        Me.Button3.Visible = CType(resources.GetObject("Button3.Visible"), Boolean)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(128, Byte))
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.ComboBox6)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.ComboBox2)
        Me.Panel2.Controls.Add(Me.ComboBox5)
        Me.Panel2.Controls.Add(Me.ComboBox4)
        Me.Panel2.Controls.Add(Me.ComboBox3)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(128, Byte))
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
        Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
        Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
        Me.Panel3.Text = resources.GetString("Panel3.Text")
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = CType(resources.GetObject("TextBox2.Enabled"), Boolean)
        Me.TextBox2.Font = CType(resources.GetObject("TextBox2.Font"), System.Drawing.Font)
        Me.TextBox2.Location = CType(resources.GetObject("TextBox2.Location"), System.Drawing.Point)
        Me.TextBox2.MaxLength = CType(resources.GetObject("TextBox2.MaxLength"), Integer)
        Me.TextBox2.Multiline = CType(resources.GetObject("TextBox2.Multiline"), Boolean)
        Me.TextBox2.PasswordChar = CType(resources.GetObject("TextBox2.PasswordChar"), Char)
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = CType(resources.GetObject("TextBox2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2.Size = CType(resources.GetObject("TextBox2.Size"), System.Drawing.Size)
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        Me.TextBox2.TextAlign = CType(resources.GetObject("TextBox2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox2.Visible = CType(resources.GetObject("TextBox2.Visible"), Boolean)
        Me.TextBox2.WordWrap = CType(resources.GetObject("TextBox2.WordWrap"), Boolean)
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = CType(resources.GetObject("TextBox3.Enabled"), Boolean)
        Me.TextBox3.Font = CType(resources.GetObject("TextBox3.Font"), System.Drawing.Font)
        Me.TextBox3.Location = CType(resources.GetObject("TextBox3.Location"), System.Drawing.Point)
        Me.TextBox3.MaxLength = CType(resources.GetObject("TextBox3.MaxLength"), Integer)
        Me.TextBox3.Multiline = CType(resources.GetObject("TextBox3.Multiline"), Boolean)
        Me.TextBox3.PasswordChar = CType(resources.GetObject("TextBox3.PasswordChar"), Char)
        Me.TextBox3.ScrollBars = CType(resources.GetObject("TextBox3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox3.Size = CType(resources.GetObject("TextBox3.Size"), System.Drawing.Size)
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        Me.TextBox3.TextAlign = CType(resources.GetObject("TextBox3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox3.Visible = CType(resources.GetObject("TextBox3.Visible"), Boolean)
        Me.TextBox3.WordWrap = CType(resources.GetObject("TextBox3.WordWrap"), Boolean)
        '
        'Label14
        '
        Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'Form2
        '
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button5)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)

    End Sub

End Class
