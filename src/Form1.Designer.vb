Partial Class Form1
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Misc As System.Windows.Forms.TabPage
    Friend WithEvents Network As System.Windows.Forms.TabPage
    Friend WithEvents Clock As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Instructions As System.Windows.Forms.TabPage
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents About As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents IGR As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents A As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents B As System.Windows.Forms.CheckBox
    Friend WithEvents X As System.Windows.Forms.CheckBox
    Friend WithEvents Y As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents black As System.Windows.Forms.CheckBox
    Friend WithEvents white As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents start As System.Windows.Forms.CheckBox
    Friend WithEvents back As System.Windows.Forms.CheckBox
    Friend WithEvents ltrig As System.Windows.Forms.CheckBox
    Friend WithEvents rtrig As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Misc = New System.Windows.Forms.TabPage
        Me.Network = New System.Windows.Forms.TabPage
        Me.Clock = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Instructions = New System.Windows.Forms.TabPage
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.About = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.IGR = New System.Windows.Forms.TabPage
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.A = New System.Windows.Forms.CheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.B = New System.Windows.Forms.CheckBox
        Me.X = New System.Windows.Forms.CheckBox
        Me.Y = New System.Windows.Forms.CheckBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.black = New System.Windows.Forms.CheckBox
        Me.white = New System.Windows.Forms.CheckBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.start = New System.Windows.Forms.CheckBox
        Me.back = New System.Windows.Forms.CheckBox
        Me.ltrig = New System.Windows.Forms.CheckBox
        Me.rtrig = New System.Windows.Forms.CheckBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.Misc.SuspendLayout()
        Me.Network.SuspendLayout()
        Me.Clock.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Instructions.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.About.SuspendLayout()
        Me.IGR.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Misc)
        Me.TabControl1.Controls.Add(Me.Network)
        Me.TabControl1.Controls.Add(Me.Clock)
        Me.TabControl1.Controls.Add(Me.IGR)
        Me.TabControl1.Controls.Add(Me.Instructions)
        Me.TabControl1.Controls.Add(Me.About)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Size = New System.Drawing.Size(600, 400)
        '
        'Misc
        '
        Me.Misc.Controls.Add(Me.GroupBox1)
        Me.Misc.Controls.Add(Me.GroupBox2)
        Me.Misc.Controls.Add(Me.Label37)
        Me.Misc.Controls.Add(Me.Label33)
        Me.Misc.Controls.Add(Me.ComboBox14)
        Me.Misc.Controls.Add(Me.ComboBox15)
        Me.Misc.Controls.Add(Me.NumericUpDown2)
        Me.Misc.Controls.Add(Me.Label35)
        Me.Misc.Controls.Add(Me.NumericUpDown1)
        Me.Misc.Controls.Add(Me.Label34)
        Me.Misc.Text = "Misc"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Size = New System.Drawing.Size(280, 116)
        Me.GroupBox1.Text = "Auto launch"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Text = "Auto launch games"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox1.Location = New System.Drawing.Point(170, 24)
        Me.ComboBox1.Size = New System.Drawing.Size(100, 21)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 57)
        Me.Label2.Text = "Auto launch DVD"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox2.Location = New System.Drawing.Point(170, 54)
        Me.ComboBox2.Size = New System.Drawing.Size(100, 21)
        '
        'ComboBox3
        '
        Me.ComboBox3.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox3.Location = New System.Drawing.Point(170, 84)
        Me.ComboBox3.Size = New System.Drawing.Size(100, 21)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 87)
        Me.Label3.Text = "Auto launch audio"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 132)
        Me.GroupBox2.Size = New System.Drawing.Size(576, 206)
        Me.GroupBox2.Text = "Paths"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 27)
        Me.Label4.Text = "MS dashboard / audio player"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(200, 24)
        Me.TextBox1.Size = New System.Drawing.Size(360, 20)
        Me.TextBox1.Text = "c:\xboxdash.xbe"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 57)
        Me.Label5.Text = "Games folder"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(200, 54)
        Me.TextBox2.Size = New System.Drawing.Size(360, 20)
        Me.TextBox2.Text = "f:\games"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(200, 84)
        Me.TextBox3.Size = New System.Drawing.Size(360, 20)
        Me.TextBox3.Text = "f:\apps"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 87)
        Me.Label6.Text = "Applications folder"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(200, 114)
        Me.TextBox4.Size = New System.Drawing.Size(360, 20)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 117)
        Me.Label7.Text = "DVD player"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(200, 144)
        Me.TextBox5.Size = New System.Drawing.Size(360, 20)
        Me.TextBox5.Text = "Original"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 147)
        Me.Label9.Text = "Skin name"
        '
        'ComboBox4
        '
        Me.ComboBox4.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox4.Location = New System.Drawing.Point(200, 174)
        Me.ComboBox4.Size = New System.Drawing.Size(100, 21)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 177)
        Me.Label8.Text = "Use F drive"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(304, 19)
        Me.Label37.Text = "Use items"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(304, 109)
        Me.Label33.Text = "Temperature unit"
        '
        'ComboBox14
        '
        Me.ComboBox14.Items.AddRange(New Object() {"Celsius", "Fahrenheit"})
        Me.ComboBox14.Location = New System.Drawing.Point(476, 106)
        Me.ComboBox14.Size = New System.Drawing.Size(100, 21)
        '
        'ComboBox15
        '
        Me.ComboBox15.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox15.Location = New System.Drawing.Point(476, 16)
        Me.ComboBox15.Size = New System.Drawing.Size(100, 21)
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(476, 76)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown2.Size = New System.Drawing.Size(100, 20)
        Me.NumericUpDown2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(304, 79)
        Me.Label35.Text = "Shade level"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(476, 46)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown1.Size = New System.Drawing.Size(100, 20)
        Me.NumericUpDown1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(304, 49)
        Me.Label34.Text = "Screen saver delay (min)"
        '
        'Network
        '
        Me.Network.Controls.Add(Me.GroupBox3)
        Me.Network.Controls.Add(Me.GroupBox4)
        Me.Network.Controls.Add(Me.GroupBox7)
        Me.Network.Controls.Add(Me.GroupBox8)
        Me.Network.Controls.Add(Me.Label31)
        Me.Network.Controls.Add(Me.ComboBox16)
        Me.Network.Text = "Network"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.ComboBox5)
        Me.GroupBox3.Controls.Add(Me.ComboBox6)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Size = New System.Drawing.Size(280, 88)
        Me.GroupBox3.Text = "Network setup"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 27)
        Me.Label10.Text = "Set up network"
        '
        'ComboBox5
        '
        Me.ComboBox5.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox5.Location = New System.Drawing.Point(170, 24)
        Me.ComboBox5.Size = New System.Drawing.Size(100, 21)
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox6.Location = New System.Drawing.Point(170, 54)
        Me.ComboBox6.Size = New System.Drawing.Size(100, 21)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 57)
        Me.Label11.Text = "Static IP"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.TextBox6)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.TextBox7)
        Me.GroupBox4.Controls.Add(Me.TextBox8)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.TextBox9)
        Me.GroupBox4.Controls.Add(Me.TextBox10)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Location = New System.Drawing.Point(296, 8)
        Me.GroupBox4.Size = New System.Drawing.Size(288, 178)
        Me.GroupBox4.Text = "Static IP settings"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 27)
        Me.Label12.Text = "IP address"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(140, 24)
        Me.TextBox6.Size = New System.Drawing.Size(136, 20)
        Me.TextBox6.Text = "192.168.0.2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 57)
        Me.Label13.Text = "Subnet mask"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(140, 54)
        Me.TextBox7.Size = New System.Drawing.Size(136, 20)
        Me.TextBox7.Text = "255.255.255.0"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(140, 84)
        Me.TextBox8.Size = New System.Drawing.Size(136, 20)
        Me.TextBox8.Text = "192.168.0.1"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 87)
        Me.Label14.Text = "Default gateway"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(140, 114)
        Me.TextBox9.Size = New System.Drawing.Size(136, 20)
        Me.TextBox9.Text = "192.168.0.1"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(140, 144)
        Me.TextBox10.Size = New System.Drawing.Size(136, 20)
        Me.TextBox10.Text = "0.0.0.0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 147)
        Me.Label16.Text = "DNS 2"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 117)
        Me.Label15.Text = "DNS 1"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.ComboBox9)
        Me.GroupBox7.Controls.Add(Me.ComboBox17)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.TextBox12)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 194)
        Me.GroupBox7.Size = New System.Drawing.Size(280, 118)
        Me.GroupBox7.Text = "FTP and Telnet"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 87)
        Me.Label25.Text = "FTP password"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 27)
        Me.Label20.Text = "FTP server"
        '
        'ComboBox9
        '
        Me.ComboBox9.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox9.Location = New System.Drawing.Point(170, 24)
        Me.ComboBox9.Size = New System.Drawing.Size(100, 21)
        '
        'ComboBox17
        '
        Me.ComboBox17.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox17.Location = New System.Drawing.Point(170, 54)
        Me.ComboBox17.Size = New System.Drawing.Size(100, 21)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 57)
        Me.Label21.Text = "Telnet server"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(170, 84)
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.Text = "xbox"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox13)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.ComboBox10)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox8.Location = New System.Drawing.Point(296, 194)
        Me.GroupBox8.Size = New System.Drawing.Size(288, 118)
        Me.GroupBox8.Text = "Remote tools"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(178, 54)
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.Text = "Xbox"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(12, 57)
        Me.Label39.Text = "RD name"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 27)
        Me.Label24.Text = "RD tools"
        '
        'ComboBox10
        '
        Me.ComboBox10.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox10.Location = New System.Drawing.Point(178, 24)
        Me.ComboBox10.Size = New System.Drawing.Size(100, 21)
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 87)
        Me.Label23.Text = "Network setup delay (s)"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(178, 84)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown3.Size = New System.Drawing.Size(100, 20)
        Me.NumericUpDown3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(20, 111)
        Me.Label31.Text = "Skip if no link"
        '
        'ComboBox16
        '
        Me.ComboBox16.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox16.Location = New System.Drawing.Point(178, 108)
        Me.ComboBox16.Size = New System.Drawing.Size(100, 21)
        '
        'Clock
        '
        Me.Clock.Controls.Add(Me.GroupBox5)
        Me.Clock.Controls.Add(Me.PictureBox1)
        Me.Clock.Controls.Add(Me.Label30)
        Me.Clock.Controls.Add(Me.ComboBox12)
        Me.Clock.Controls.Add(Me.ComboBox13)
        Me.Clock.Controls.Add(Me.Label32)
        Me.Clock.Text = "Clock"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.ComboBox7)
        Me.GroupBox5.Controls.Add(Me.ComboBox8)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.TextBox11)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Size = New System.Drawing.Size(400, 118)
        Me.GroupBox5.Text = "Time"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 27)
        Me.Label17.Text = "Jump to MS dashboard"
        '
        'ComboBox7
        '
        Me.ComboBox7.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox7.Location = New System.Drawing.Point(170, 24)
        Me.ComboBox7.Size = New System.Drawing.Size(100, 21)
        '
        'ComboBox8
        '
        Me.ComboBox8.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox8.Location = New System.Drawing.Point(170, 54)
        Me.ComboBox8.Size = New System.Drawing.Size(100, 21)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 57)
        Me.Label18.Text = "Jump if no link"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 87)
        Me.Label19.Text = "SNTP server"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(170, 84)
        Me.TextBox11.Size = New System.Drawing.Size(220, 20)
        Me.TextBox11.Text = "pool.ntp.org"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(420, 8)
        Me.PictureBox1.Size = New System.Drawing.Size(164, 118)
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(20, 141)
        Me.Label30.Text = "24 hour clock"
        '
        'ComboBox12
        '
        Me.ComboBox12.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox12.Location = New System.Drawing.Point(178, 138)
        Me.ComboBox12.Size = New System.Drawing.Size(100, 21)
        '
        'ComboBox13
        '
        Me.ComboBox13.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox13.Location = New System.Drawing.Point(178, 168)
        Me.ComboBox13.Size = New System.Drawing.Size(100, 21)
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(20, 171)
        Me.Label32.Text = "Swap day and month"
        '
        'IGR
        '
        Me.IGR.Controls.Add(Me.ComboBox11)
        Me.IGR.Controls.Add(Me.Label22)
        Me.IGR.Controls.Add(Me.PictureBox3)
        Me.IGR.Controls.Add(Me.A)
        Me.IGR.Controls.Add(Me.Label36)
        Me.IGR.Controls.Add(Me.B)
        Me.IGR.Controls.Add(Me.X)
        Me.IGR.Controls.Add(Me.Y)
        Me.IGR.Controls.Add(Me.black)
        Me.IGR.Controls.Add(Me.white)
        Me.IGR.Controls.Add(Me.start)
        Me.IGR.Controls.Add(Me.back)
        Me.IGR.Controls.Add(Me.ltrig)
        Me.IGR.Controls.Add(Me.rtrig)
        Me.IGR.Text = "IGR"
        '
        'ComboBox11
        '
        Me.ComboBox11.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBox11.Location = New System.Drawing.Point(170, 12)
        Me.ComboBox11.Size = New System.Drawing.Size(100, 21)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 15)
        Me.Label22.Text = "In-game reset"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(300, 76)
        Me.PictureBox3.Size = New System.Drawing.Size(284, 136)
        '
        'A
        '
        Me.A.Location = New System.Drawing.Point(156, 104)
        Me.A.Size = New System.Drawing.Size(130, 24)
        Me.A.Text = "A"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(12, 48)
        Me.Label36.Text = "Choose the four buttons that, held together, reset the console:"
        '
        'B
        '
        Me.B.Location = New System.Drawing.Point(156, 132)
        Me.B.Size = New System.Drawing.Size(130, 24)
        Me.B.Text = "B"
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(156, 160)
        Me.X.Size = New System.Drawing.Size(130, 24)
        Me.X.Text = "X"
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(156, 188)
        Me.Y.Size = New System.Drawing.Size(130, 24)
        Me.Y.Text = "Y"
        '
        'black
        '
        Me.black.Location = New System.Drawing.Point(156, 76)
        Me.black.Size = New System.Drawing.Size(130, 24)
        Me.black.Text = "Black"
        '
        'white
        '
        Me.white.Location = New System.Drawing.Point(16, 188)
        Me.white.Size = New System.Drawing.Size(130, 24)
        Me.white.Text = "White"
        '
        'start
        '
        Me.start.Checked = True
        Me.start.Location = New System.Drawing.Point(16, 76)
        Me.start.Size = New System.Drawing.Size(130, 24)
        Me.start.Text = "Start"
        '
        'back
        '
        Me.back.Checked = True
        Me.back.Location = New System.Drawing.Point(16, 104)
        Me.back.Size = New System.Drawing.Size(130, 24)
        Me.back.Text = "Back"
        '
        'ltrig
        '
        Me.ltrig.Checked = True
        Me.ltrig.Location = New System.Drawing.Point(16, 132)
        Me.ltrig.Size = New System.Drawing.Size(130, 24)
        Me.ltrig.Text = "Left trigger"
        '
        'rtrig
        '
        Me.rtrig.Checked = True
        Me.rtrig.Location = New System.Drawing.Point(16, 160)
        Me.rtrig.Size = New System.Drawing.Size(130, 24)
        Me.rtrig.Text = "Right trigger"
        '
        'Instructions
        '
        Me.Instructions.Controls.Add(Me.TextBox14)
        Me.Instructions.Text = "Instructions"
        '
        'TextBox14
        '
        Me.TextBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox14.Multiline = True
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox14.Text = "How to use this program:" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "1. Choose the settings on the Misc, Network, Clock and IGR pages." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "2. For in-game reset, keep exactly four buttons ticked on the IGR page: untick one before you tick another." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "3. Click Create evox.ini." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "evox.ini is written in the folder the program was started from; an evox.ini already there is replaced."
        '
        'About
        '
        Me.About.Controls.Add(Me.PictureBox2)
        Me.About.Controls.Add(Me.Label28)
        Me.About.Controls.Add(Me.Label38)
        Me.About.Controls.Add(Me.Label29)
        Me.About.Text = "About"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(16, 16)
        Me.PictureBox2.Size = New System.Drawing.Size(96, 96)
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(128, 16)
        Me.Label28.Text = "EvoX config"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(128, 80)
        Me.Label38.Text = "The file is written in the folder the program was started from."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(128, 56)
        Me.Label29.Text = "Gathers the settings on these pages and writes them to evox.ini."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 416)
        Me.Button1.Size = New System.Drawing.Size(600, 30)
        Me.Button1.Text = "Create evox.ini"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(616, 454)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Text = "EvoX config"
        Me.TabControl1.ResumeLayout(False)
        Me.Misc.ResumeLayout(False)
        Me.Network.ResumeLayout(False)
        Me.Clock.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Instructions.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.About.ResumeLayout(False)
        Me.IGR.ResumeLayout(False)
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
