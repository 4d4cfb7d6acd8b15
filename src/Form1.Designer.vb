<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.sklonSet = New System.Windows.Forms.Button
        Me.posuvSet = New System.Windows.Forms.Button
        Me.sklon = New System.Windows.Forms.TextBox
        Me.label1 = New System.Windows.Forms.Label
        Me.posuv = New System.Windows.Forms.TextBox
        Me.T1 = New System.Windows.Forms.PictureBox
        Me.label19 = New System.Windows.Forms.Label
        Me.UT90 = New System.Windows.Forms.PictureBox
        Me.sklonNew = New System.Windows.Forms.TextBox
        Me.label17 = New System.Windows.Forms.Label
        Me.posuvNew = New System.Windows.Forms.TextBox
        Me.label8 = New System.Windows.Forms.Label
        Me.label18 = New System.Windows.Forms.Label
        Me.UT95 = New System.Windows.Forms.PictureBox
        Me.label9 = New System.Windows.Forms.Label
        Me.zavriHU = New System.Windows.Forms.PictureBox
        Me.RVbMin = New System.Windows.Forms.PictureBox
        Me.label3 = New System.Windows.Forms.Label
        Me.groupBox4 = New System.Windows.Forms.GroupBox
        Me.RVa = New System.Windows.Forms.TextBox
        Me.label6 = New System.Windows.Forms.Label
        Me.label13 = New System.Windows.Forms.Label
        Me.label14 = New System.Windows.Forms.Label
        Me.RVbPlus = New System.Windows.Forms.PictureBox
        Me.groupBox3 = New System.Windows.Forms.GroupBox
        Me.pozTUV = New System.Windows.Forms.TextBox
        Me.venkTeplota = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.label15 = New System.Windows.Forms.Label
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.utlum = New System.Windows.Forms.TextBox
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.cerpManOff = New System.Windows.Forms.RadioButton
        Me.cerpManOn = New System.Windows.Forms.RadioButton
        Me.cerpAut = New System.Windows.Forms.RadioButton
        Me.M1 = New System.Windows.Forms.PictureBox
        Me.label12 = New System.Windows.Forms.Label
        Me.utlumNew = New System.Windows.Forms.TextBox
        Me.utlumSet = New System.Windows.Forms.Button
        Me.connect = New System.Windows.Forms.Button
        Me.TUV = New System.Windows.Forms.TextBox
        Me.address = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.connection = New System.Windows.Forms.TextBox
        Me.textBox14 = New System.Windows.Forms.TextBox
        Me.S1 = New System.Windows.Forms.PictureBox
        Me.label7 = New System.Windows.Forms.Label
        Me.textBox13 = New System.Windows.Forms.TextBox
        Me.utlumOff = New System.Windows.Forms.RadioButton
        Me.label11 = New System.Windows.Forms.Label
        Me.groupBox2 = New System.Windows.Forms.GroupBox
        Me.utlumOn = New System.Windows.Forms.RadioButton
        Me.groupBox5 = New System.Windows.Forms.GroupBox
        Me.errorVal = New System.Windows.Forms.PictureBox
        CType(Me.T1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UT90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UT95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zavriHU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RVbMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox4.SuspendLayout()
        CType(Me.RVbPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox3.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        CType(Me.M1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox2.SuspendLayout()
        Me.groupBox5.SuspendLayout()
        CType(Me.errorVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sklonSet
        '
        Me.sklonSet.Enabled = False
        Me.sklonSet.Location = New System.Drawing.Point(231, 97)
        Me.sklonSet.Name = "sklonSet"
        Me.sklonSet.Size = New System.Drawing.Size(53, 23)
        Me.sklonSet.TabIndex = 27
        Me.sklonSet.Text = "Nastav"
        Me.sklonSet.UseVisualStyleBackColor = True
        '
        'posuvSet
        '
        Me.posuvSet.Enabled = False
        Me.posuvSet.Location = New System.Drawing.Point(231, 71)
        Me.posuvSet.Name = "posuvSet"
        Me.posuvSet.Size = New System.Drawing.Size(53, 23)
        Me.posuvSet.TabIndex = 26
        Me.posuvSet.Text = "Nastav"
        Me.posuvSet.UseVisualStyleBackColor = True
        '
        'sklon
        '
        Me.sklon.Location = New System.Drawing.Point(108, 99)
        Me.sklon.Name = "sklon"
        Me.sklon.ReadOnly = True
        Me.sklon.Size = New System.Drawing.Size(51, 20)
        Me.sklon.TabIndex = 25
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(6, 12)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(47, 13)
        Me.label1.TabIndex = 54
        Me.label1.Text = "Spojení:"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'posuv
        '
        Me.posuv.Location = New System.Drawing.Point(108, 73)
        Me.posuv.Name = "posuv"
        Me.posuv.ReadOnly = True
        Me.posuv.Size = New System.Drawing.Size(51, 20)
        Me.posuv.TabIndex = 24
        '
        'T1
        '
        Me.T1.InitialImage = CType(resources.GetObject("T1.InitialImage"), System.Drawing.Image)
        Me.T1.Location = New System.Drawing.Point(103, 11)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(23, 30)
        Me.T1.TabIndex = 33
        Me.T1.TabStop = False
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(436, 249)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(52, 13)
        Me.label19.TabIndex = 64
        Me.label19.Text = "zavři HU:"
        Me.label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UT90
        '
        Me.UT90.InitialImage = CType(resources.GetObject("UT90.InitialImage"), System.Drawing.Image)
        Me.UT90.Location = New System.Drawing.Point(58, 47)
        Me.UT90.Name = "UT90"
        Me.UT90.Size = New System.Drawing.Size(23, 30)
        Me.UT90.TabIndex = 45
        Me.UT90.TabStop = False
        '
        'sklonNew
        '
        Me.sklonNew.Location = New System.Drawing.Point(173, 99)
        Me.sklonNew.Name = "sklonNew"
        Me.sklonNew.Size = New System.Drawing.Size(52, 20)
        Me.sklonNew.TabIndex = 20
        Me.sklonNew.Text = "1,0"
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Location = New System.Drawing.Point(15, 55)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(37, 13)
        Me.label17.TabIndex = 44
        Me.label17.Text = "UT90:"
        Me.label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'posuvNew
        '
        Me.posuvNew.Location = New System.Drawing.Point(173, 73)
        Me.posuvNew.Name = "posuvNew"
        Me.posuvNew.Size = New System.Drawing.Size(52, 20)
        Me.posuvNew.TabIndex = 19
        Me.posuvNew.Text = "20,0"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(64, 102)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(37, 13)
        Me.label8.TabIndex = 16
        Me.label8.Text = "Sklon:"
        Me.label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Location = New System.Drawing.Point(15, 93)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(37, 13)
        Me.label18.TabIndex = 46
        Me.label18.Text = "UT95:"
        Me.label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UT95
        '
        Me.UT95.InitialImage = CType(resources.GetObject("UT95.InitialImage"), System.Drawing.Image)
        Me.UT95.Location = New System.Drawing.Point(58, 85)
        Me.UT95.Name = "UT95"
        Me.UT95.Size = New System.Drawing.Size(23, 30)
        Me.UT95.TabIndex = 47
        Me.UT95.TabStop = False
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(61, 76)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(40, 13)
        Me.label9.TabIndex = 15
        Me.label9.Text = "Posuv:"
        Me.label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'zavriHU
        '
        Me.zavriHU.InitialImage = CType(resources.GetObject("zavriHU.InitialImage"), System.Drawing.Image)
        Me.zavriHU.Location = New System.Drawing.Point(494, 239)
        Me.zavriHU.Name = "zavriHU"
        Me.zavriHU.Size = New System.Drawing.Size(23, 30)
        Me.zavriHU.TabIndex = 65
        Me.zavriHU.TabStop = False
        '
        'RVbMin
        '
        Me.RVbMin.Location = New System.Drawing.Point(53, 47)
        Me.RVbMin.Name = "RVbMin"
        Me.RVbMin.Size = New System.Drawing.Size(23, 30)
        Me.RVbMin.TabIndex = 50
        Me.RVbMin.TabStop = False
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(9, 24)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(92, 13)
        Me.label3.TabIndex = 5
        Me.label3.Text = "Venkovní teplota:"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'groupBox4
        '
        Me.groupBox4.Controls.Add(Me.RVa)
        Me.groupBox4.Controls.Add(Me.label6)
        Me.groupBox4.Controls.Add(Me.RVbMin)
        Me.groupBox4.Controls.Add(Me.label13)
        Me.groupBox4.Controls.Add(Me.label14)
        Me.groupBox4.Controls.Add(Me.RVbPlus)
        Me.groupBox4.Location = New System.Drawing.Point(310, 74)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(120, 128)
        Me.groupBox4.TabIndex = 67
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "Ventily"
        '
        'RVa
        '
        Me.RVa.Location = New System.Drawing.Point(53, 21)
        Me.RVa.Name = "RVa"
        Me.RVa.ReadOnly = True
        Me.RVa.Size = New System.Drawing.Size(51, 20)
        Me.RVa.TabIndex = 12
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(13, 24)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(31, 13)
        Me.label6.TabIndex = 8
        Me.label6.Text = "RVa:"
        Me.label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(15, 56)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(33, 13)
        Me.label13.TabIndex = 38
        Me.label13.Text = "Rvb-:"
        Me.label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Location = New System.Drawing.Point(11, 93)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(36, 13)
        Me.label14.TabIndex = 40
        Me.label14.Text = "Rvb+:"
        Me.label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RVbPlus
        '
        Me.RVbPlus.Location = New System.Drawing.Point(53, 83)
        Me.RVbPlus.Name = "RVbPlus"
        Me.RVbPlus.Size = New System.Drawing.Size(23, 30)
        Me.RVbPlus.TabIndex = 41
        Me.RVbPlus.TabStop = False
        '
        'groupBox3
        '
        Me.groupBox3.Controls.Add(Me.sklonSet)
        Me.groupBox3.Controls.Add(Me.posuvSet)
        Me.groupBox3.Controls.Add(Me.sklon)
        Me.groupBox3.Controls.Add(Me.posuv)
        Me.groupBox3.Controls.Add(Me.sklonNew)
        Me.groupBox3.Controls.Add(Me.posuvNew)
        Me.groupBox3.Controls.Add(Me.label8)
        Me.groupBox3.Controls.Add(Me.label9)
        Me.groupBox3.Controls.Add(Me.pozTUV)
        Me.groupBox3.Controls.Add(Me.venkTeplota)
        Me.groupBox3.Controls.Add(Me.label4)
        Me.groupBox3.Controls.Add(Me.label3)
        Me.groupBox3.Location = New System.Drawing.Point(9, 74)
        Me.groupBox3.Name = "groupBox3"
        Me.groupBox3.Size = New System.Drawing.Size(295, 128)
        Me.groupBox3.TabIndex = 66
        Me.groupBox3.TabStop = False
        Me.groupBox3.Text = "Data"
        '
        'pozTUV
        '
        Me.pozTUV.Location = New System.Drawing.Point(107, 47)
        Me.pozTUV.Name = "pozTUV"
        Me.pozTUV.ReadOnly = True
        Me.pozTUV.Size = New System.Drawing.Size(52, 20)
        Me.pozTUV.TabIndex = 10
        '
        'venkTeplota
        '
        Me.venkTeplota.Location = New System.Drawing.Point(107, 21)
        Me.venkTeplota.Name = "venkTeplota"
        Me.venkTeplota.ReadOnly = True
        Me.venkTeplota.Size = New System.Drawing.Size(52, 20)
        Me.venkTeplota.TabIndex = 9
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(6, 50)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(95, 13)
        Me.label4.TabIndex = 6
        Me.label4.Text = "Požadovaná TUV:"
        Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(457, 284)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(31, 13)
        Me.label15.TabIndex = 63
        Me.label15.Text = "error:"
        Me.label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'utlum
        '
        Me.utlum.Location = New System.Drawing.Point(95, 16)
        Me.utlum.Name = "utlum"
        Me.utlum.ReadOnly = True
        Me.utlum.Size = New System.Drawing.Size(61, 20)
        Me.utlum.TabIndex = 23
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.cerpManOff)
        Me.groupBox1.Controls.Add(Me.cerpManOn)
        Me.groupBox1.Controls.Add(Me.cerpAut)
        Me.groupBox1.Controls.Add(Me.M1)
        Me.groupBox1.Controls.Add(Me.label12)
        Me.groupBox1.Location = New System.Drawing.Point(182, 222)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(177, 102)
        Me.groupBox1.TabIndex = 59
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Čerpadlo"
        '
        'cerpManOff
        '
        Me.cerpManOff.AutoSize = True
        Me.cerpManOff.Enabled = False
        Me.cerpManOff.Location = New System.Drawing.Point(13, 65)
        Me.cerpManOff.Name = "cerpManOff"
        Me.cerpManOff.Size = New System.Drawing.Size(99, 17)
        Me.cerpManOff.TabIndex = 2
        Me.cerpManOff.TabStop = True
        Me.cerpManOff.Text = "ručně - vypnout"
        Me.cerpManOff.UseVisualStyleBackColor = True
        '
        'cerpManOn
        '
        Me.cerpManOn.AutoSize = True
        Me.cerpManOn.Enabled = False
        Me.cerpManOn.Location = New System.Drawing.Point(13, 42)
        Me.cerpManOn.Name = "cerpManOn"
        Me.cerpManOn.Size = New System.Drawing.Size(99, 17)
        Me.cerpManOn.TabIndex = 1
        Me.cerpManOn.TabStop = True
        Me.cerpManOn.Text = "ručně - zapnout"
        Me.cerpManOn.UseVisualStyleBackColor = True
        '
        'cerpAut
        '
        Me.cerpAut.AutoSize = True
        Me.cerpAut.Enabled = False
        Me.cerpAut.Location = New System.Drawing.Point(13, 19)
        Me.cerpAut.Name = "cerpAut"
        Me.cerpAut.Size = New System.Drawing.Size(82, 17)
        Me.cerpAut.TabIndex = 0
        Me.cerpAut.TabStop = True
        Me.cerpAut.Text = "automaticky"
        Me.cerpAut.UseVisualStyleBackColor = True
        '
        'M1
        '
        Me.M1.Location = New System.Drawing.Point(144, 34)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(23, 30)
        Me.M1.TabIndex = 37
        Me.M1.TabStop = False
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(115, 44)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(25, 13)
        Me.label12.TabIndex = 36
        Me.label12.Text = "M1:"
        '
        'utlumNew
        '
        Me.utlumNew.Location = New System.Drawing.Point(95, 42)
        Me.utlumNew.Name = "utlumNew"
        Me.utlumNew.Size = New System.Drawing.Size(60, 20)
        Me.utlumNew.TabIndex = 18
        Me.utlumNew.Text = "0,0"
        '
        'utlumSet
        '
        Me.utlumSet.Enabled = False
        Me.utlumSet.Location = New System.Drawing.Point(92, 68)
        Me.utlumSet.Name = "utlumSet"
        Me.utlumSet.Size = New System.Drawing.Size(63, 23)
        Me.utlumSet.TabIndex = 22
        Me.utlumSet.Text = "Nastav"
        Me.utlumSet.UseVisualStyleBackColor = True
        '
        'connect
        '
        Me.connect.Location = New System.Drawing.Point(241, 32)
        Me.connect.Name = "connect"
        Me.connect.Size = New System.Drawing.Size(75, 23)
        Me.connect.TabIndex = 58
        Me.connect.Text = "Připoj se"
        Me.connect.UseVisualStyleBackColor = True
        '
        'TUV
        '
        Me.TUV.Location = New System.Drawing.Point(12, 17)
        Me.TUV.Name = "TUV"
        Me.TUV.ReadOnly = True
        Me.TUV.Size = New System.Drawing.Size(51, 20)
        Me.TUV.TabIndex = 11
        '
        'address
        '
        Me.address.Location = New System.Drawing.Point(59, 35)
        Me.address.Name = "address"
        Me.address.Size = New System.Drawing.Size(167, 20)
        Me.address.TabIndex = 57
        Me.address.Text = "1"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(10, 38)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(43, 13)
        Me.label2.TabIndex = 56
        Me.label2.Text = "Adresa:"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'connection
        '
        Me.connection.Location = New System.Drawing.Point(59, 9)
        Me.connection.Name = "connection"
        Me.connection.Size = New System.Drawing.Size(167, 20)
        Me.connection.TabIndex = 55
        Me.connection.Text = "serialPort:COM1/38400/8/2"
        '
        'textBox14
        '
        Me.textBox14.Location = New System.Drawing.Point(448, 34)
        Me.textBox14.Name = "textBox14"
        Me.textBox14.ReadOnly = True
        Me.textBox14.Size = New System.Drawing.Size(100, 20)
        Me.textBox14.TabIndex = 62
        '
        'S1
        '
        Me.S1.Location = New System.Drawing.Point(37, 61)
        Me.S1.Name = "S1"
        Me.S1.Size = New System.Drawing.Size(23, 30)
        Me.S1.TabIndex = 51
        Me.S1.TabStop = False
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(74, 19)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(23, 13)
        Me.label7.TabIndex = 32
        Me.label7.Text = "T1:"
        Me.label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'textBox13
        '
        Me.textBox13.Location = New System.Drawing.Point(448, 9)
        Me.textBox13.Name = "textBox13"
        Me.textBox13.ReadOnly = True
        Me.textBox13.Size = New System.Drawing.Size(100, 20)
        Me.textBox13.TabIndex = 61
        '
        'utlumOff
        '
        Me.utlumOff.AutoSize = True
        Me.utlumOff.Enabled = False
        Me.utlumOff.Location = New System.Drawing.Point(13, 37)
        Me.utlumOff.Name = "utlumOff"
        Me.utlumOff.Size = New System.Drawing.Size(63, 17)
        Me.utlumOff.TabIndex = 1
        Me.utlumOff.TabStop = True
        Me.utlumOff.Text = "vypnout"
        Me.utlumOff.UseVisualStyleBackColor = True
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(10, 69)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(23, 13)
        Me.label11.TabIndex = 34
        Me.label11.Text = "S1:"
        Me.label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.S1)
        Me.groupBox2.Controls.Add(Me.utlumOff)
        Me.groupBox2.Controls.Add(Me.utlumOn)
        Me.groupBox2.Controls.Add(Me.utlum)
        Me.groupBox2.Controls.Add(Me.utlumNew)
        Me.groupBox2.Controls.Add(Me.utlumSet)
        Me.groupBox2.Controls.Add(Me.label11)
        Me.groupBox2.Location = New System.Drawing.Point(9, 222)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(166, 100)
        Me.groupBox2.TabIndex = 60
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Útlum"
        '
        'utlumOn
        '
        Me.utlumOn.AutoSize = True
        Me.utlumOn.Enabled = False
        Me.utlumOn.Location = New System.Drawing.Point(13, 19)
        Me.utlumOn.Name = "utlumOn"
        Me.utlumOn.Size = New System.Drawing.Size(63, 17)
        Me.utlumOn.TabIndex = 0
        Me.utlumOn.TabStop = True
        Me.utlumOn.Text = "zapnout"
        Me.utlumOn.UseVisualStyleBackColor = True
        '
        'groupBox5
        '
        Me.groupBox5.Controls.Add(Me.UT95)
        Me.groupBox5.Controls.Add(Me.label18)
        Me.groupBox5.Controls.Add(Me.UT90)
        Me.groupBox5.Controls.Add(Me.label17)
        Me.groupBox5.Controls.Add(Me.T1)
        Me.groupBox5.Controls.Add(Me.label7)
        Me.groupBox5.Controls.Add(Me.TUV)
        Me.groupBox5.Location = New System.Drawing.Point(436, 74)
        Me.groupBox5.Name = "groupBox5"
        Me.groupBox5.Size = New System.Drawing.Size(143, 128)
        Me.groupBox5.TabIndex = 68
        Me.groupBox5.TabStop = False
        Me.groupBox5.Text = "Teplota UT"
        '
        'errorVal
        '
        Me.errorVal.InitialImage = CType(resources.GetObject("errorVal.InitialImage"), System.Drawing.Image)
        Me.errorVal.Location = New System.Drawing.Point(494, 275)
        Me.errorVal.Name = "errorVal"
        Me.errorVal.Size = New System.Drawing.Size(23, 30)
        Me.errorVal.TabIndex = 69
        Me.errorVal.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(589, 332)
        Me.Controls.Add(Me.errorVal)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.label19)
        Me.Controls.Add(Me.zavriHU)
        Me.Controls.Add(Me.groupBox4)
        Me.Controls.Add(Me.groupBox3)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.connect)
        Me.Controls.Add(Me.address)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.connection)
        Me.Controls.Add(Me.textBox14)
        Me.Controls.Add(Me.textBox13)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.groupBox5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "EkvUzel (VB)"
        CType(Me.T1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UT90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UT95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zavriHU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RVbMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox4.ResumeLayout(False)
        Me.groupBox4.PerformLayout()
        CType(Me.RVbPlus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox3.ResumeLayout(False)
        Me.groupBox3.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.M1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.groupBox5.ResumeLayout(False)
        Me.groupBox5.PerformLayout()
        CType(Me.errorVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents sklonSet As System.Windows.Forms.Button
    Private WithEvents posuvSet As System.Windows.Forms.Button
    Private WithEvents sklon As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents posuv As System.Windows.Forms.TextBox
    Private WithEvents T1 As System.Windows.Forms.PictureBox
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents UT90 As System.Windows.Forms.PictureBox
    Private WithEvents sklonNew As System.Windows.Forms.TextBox
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents posuvNew As System.Windows.Forms.TextBox
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label18 As System.Windows.Forms.Label
    Private WithEvents UT95 As System.Windows.Forms.PictureBox
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents zavriHU As System.Windows.Forms.PictureBox
    Private WithEvents RVbMin As System.Windows.Forms.PictureBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents RVa As System.Windows.Forms.TextBox
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents RVbPlus As System.Windows.Forms.PictureBox
    Private WithEvents groupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents pozTUV As System.Windows.Forms.TextBox
    Private WithEvents venkTeplota As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents timer1 As System.Windows.Forms.Timer
    Private WithEvents utlum As System.Windows.Forms.TextBox
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents cerpManOff As System.Windows.Forms.RadioButton
    Private WithEvents cerpManOn As System.Windows.Forms.RadioButton
    Private WithEvents cerpAut As System.Windows.Forms.RadioButton
    Private WithEvents M1 As System.Windows.Forms.PictureBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents utlumNew As System.Windows.Forms.TextBox
    Private WithEvents utlumSet As System.Windows.Forms.Button
    Private WithEvents connect As System.Windows.Forms.Button
    Private WithEvents TUV As System.Windows.Forms.TextBox
    Private WithEvents address As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents connection As System.Windows.Forms.TextBox
    Private WithEvents textBox14 As System.Windows.Forms.TextBox
    Private WithEvents S1 As System.Windows.Forms.PictureBox
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents textBox13 As System.Windows.Forms.TextBox
    Private WithEvents utlumOff As System.Windows.Forms.RadioButton
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents utlumOn As System.Windows.Forms.RadioButton
    Private WithEvents groupBox5 As System.Windows.Forms.GroupBox
    Private WithEvents errorVal As System.Windows.Forms.PictureBox

End Class
