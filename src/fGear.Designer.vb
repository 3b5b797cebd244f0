<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fGear
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.clutchm = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.brakem = New System.Windows.Forms.TrackBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.clutchmax = New System.Windows.Forms.TextBox()
        Me.clutchmin = New System.Windows.Forms.TextBox()
        Me.brakemax = New System.Windows.Forms.TextBox()
        Me.brakemin = New System.Windows.Forms.TextBox()
        Me.gasmax = New System.Windows.Forms.TextBox()
        Me.gasmin = New System.Windows.Forms.TextBox()
        Me.clutchV = New System.Windows.Forms.TextBox()
        Me.brakeV = New System.Windows.Forms.TextBox()
        Me.gasV = New System.Windows.Forms.TextBox()
        Me.clutche = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.clutchr = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lclutch = New System.Windows.Forms.Label()
        Me.pbclutchh = New System.Windows.Forms.ProgressBar()
        Me.brakee = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.braker = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbrake = New System.Windows.Forms.Label()
        Me.pbbrakee = New System.Windows.Forms.ProgressBar()
        Me.gase = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.gasr = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lgas = New System.Windows.Forms.Label()
        Me.pbgass = New System.Windows.Forms.ProgressBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.war = New System.Windows.Forms.CheckBox()
        Me.ece = New System.Windows.Forms.CheckBox()
        Me.eiz = New System.Windows.Forms.CheckBox()
        Me.ede = New System.Windows.Forms.CheckBox()
        Me.eab = New System.Windows.Forms.CheckBox()
        Me.ear = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.pbclutch = New System.Windows.Forms.PictureBox()
        Me.pbbrake = New System.Windows.Forms.PictureBox()
        Me.pbgas = New System.Windows.Forms.PictureBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.clutchm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.brakem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pbclutch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbbrake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbgas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.clutchm)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.brakem)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 604)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(726, 154)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Prueba motores feedback"
        '
        'clutchm
        '
        Me.clutchm.Location = New System.Drawing.Point(274, 91)
        Me.clutchm.Maximum = 255
        Me.clutchm.Name = "clutchm"
        Me.clutchm.Size = New System.Drawing.Size(438, 45)
        Me.clutchm.TabIndex = 34
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(47, 82)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(206, 37)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "EMBRAGUE"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(110, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(143, 39)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "FRENO"
        '
        'brakem
        '
        Me.brakem.Location = New System.Drawing.Point(274, 28)
        Me.brakem.Maximum = 255
        Me.brakem.Name = "brakem"
        Me.brakem.Size = New System.Drawing.Size(438, 45)
        Me.brakem.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pbclutch)
        Me.GroupBox1.Controls.Add(Me.pbbrake)
        Me.GroupBox1.Controls.Add(Me.pbgas)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.clutchmax)
        Me.GroupBox1.Controls.Add(Me.clutchmin)
        Me.GroupBox1.Controls.Add(Me.brakemax)
        Me.GroupBox1.Controls.Add(Me.brakemin)
        Me.GroupBox1.Controls.Add(Me.gasmax)
        Me.GroupBox1.Controls.Add(Me.gasmin)
        Me.GroupBox1.Controls.Add(Me.clutchV)
        Me.GroupBox1.Controls.Add(Me.brakeV)
        Me.GroupBox1.Controls.Add(Me.gasV)
        Me.GroupBox1.Controls.Add(Me.clutche)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.clutchr)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lclutch)
        Me.GroupBox1.Controls.Add(Me.pbclutchh)
        Me.GroupBox1.Controls.Add(Me.brakee)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.braker)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lbrake)
        Me.GroupBox1.Controls.Add(Me.pbbrakee)
        Me.GroupBox1.Controls.Add(Me.gase)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.gasr)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.lgas)
        Me.GroupBox1.Controls.Add(Me.pbgass)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 78)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(726, 396)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lectura potenciometros"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(645, 268)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(68, 13)
        Me.Label26.TabIndex = 55
        Me.Label26.Text = "Pedal pisado"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(645, 141)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 13)
        Me.Label24.TabIndex = 55
        Me.Label24.Text = "Pedal pisado"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(274, 268)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 13)
        Me.Label27.TabIndex = 54
        Me.Label27.Text = "Pedal suelto"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(274, 141)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 13)
        Me.Label25.TabIndex = 54
        Me.Label25.Text = "Pedal suelto"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(645, 15)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(68, 13)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "Pedal pisado"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(274, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 13)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "Pedal suelto"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(114, 336)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "Actual:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(114, 212)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "Actual:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(114, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Actual:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(482, 336)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 13)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "Min:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(482, 364)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "Max:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(479, 212)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Min:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(479, 240)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "Max:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(482, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "Min:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(482, 111)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "Max:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(41, 108)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 42
        Me.TextBox1.Text = "0"
        Me.TextBox1.Visible = False
        '
        'clutchmax
        '
        Me.clutchmax.BackColor = System.Drawing.Color.White
        Me.clutchmax.Location = New System.Drawing.Point(527, 361)
        Me.clutchmax.Name = "clutchmax"
        Me.clutchmax.Size = New System.Drawing.Size(77, 20)
        Me.clutchmax.TabIndex = 41
        '
        'clutchmin
        '
        Me.clutchmin.BackColor = System.Drawing.Color.White
        Me.clutchmin.Location = New System.Drawing.Point(527, 332)
        Me.clutchmin.Name = "clutchmin"
        Me.clutchmin.Size = New System.Drawing.Size(77, 20)
        Me.clutchmin.TabIndex = 40
        '
        'brakemax
        '
        Me.brakemax.BackColor = System.Drawing.Color.White
        Me.brakemax.Location = New System.Drawing.Point(527, 237)
        Me.brakemax.Name = "brakemax"
        Me.brakemax.Size = New System.Drawing.Size(77, 20)
        Me.brakemax.TabIndex = 39
        '
        'brakemin
        '
        Me.brakemin.BackColor = System.Drawing.Color.White
        Me.brakemin.Location = New System.Drawing.Point(527, 209)
        Me.brakemin.Name = "brakemin"
        Me.brakemin.Size = New System.Drawing.Size(77, 20)
        Me.brakemin.TabIndex = 38
        '
        'gasmax
        '
        Me.gasmax.BackColor = System.Drawing.Color.White
        Me.gasmax.Location = New System.Drawing.Point(527, 109)
        Me.gasmax.Name = "gasmax"
        Me.gasmax.Size = New System.Drawing.Size(77, 20)
        Me.gasmax.TabIndex = 37
        '
        'gasmin
        '
        Me.gasmin.BackColor = System.Drawing.Color.White
        Me.gasmin.Location = New System.Drawing.Point(527, 80)
        Me.gasmin.Name = "gasmin"
        Me.gasmin.Size = New System.Drawing.Size(77, 20)
        Me.gasmin.TabIndex = 36
        '
        'clutchV
        '
        Me.clutchV.BackColor = System.Drawing.Color.White
        Me.clutchV.Location = New System.Drawing.Point(167, 332)
        Me.clutchV.Name = "clutchV"
        Me.clutchV.Size = New System.Drawing.Size(86, 20)
        Me.clutchV.TabIndex = 35
        '
        'brakeV
        '
        Me.brakeV.BackColor = System.Drawing.Color.White
        Me.brakeV.Location = New System.Drawing.Point(167, 208)
        Me.brakeV.Name = "brakeV"
        Me.brakeV.Size = New System.Drawing.Size(86, 20)
        Me.brakeV.TabIndex = 34
        '
        'gasV
        '
        Me.gasV.BackColor = System.Drawing.Color.White
        Me.gasV.Location = New System.Drawing.Point(167, 80)
        Me.gasV.Name = "gasV"
        Me.gasV.Size = New System.Drawing.Size(86, 20)
        Me.gasV.TabIndex = 33
        '
        'clutche
        '
        Me.clutche.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.clutche.Location = New System.Drawing.Point(348, 361)
        Me.clutche.Name = "clutche"
        Me.clutche.Size = New System.Drawing.Size(86, 20)
        Me.clutche.TabIndex = 32
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(271, 364)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Estabilidad:"
        '
        'clutchr
        '
        Me.clutchr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.clutchr.Location = New System.Drawing.Point(348, 332)
        Me.clutchr.Name = "clutchr"
        Me.clutchr.Size = New System.Drawing.Size(86, 20)
        Me.clutchr.TabIndex = 30
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(271, 335)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Rango:"
        '
        'lclutch
        '
        Me.lclutch.AutoSize = True
        Me.lclutch.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lclutch.Location = New System.Drawing.Point(47, 286)
        Me.lclutch.Name = "lclutch"
        Me.lclutch.Size = New System.Drawing.Size(206, 37)
        Me.lclutch.TabIndex = 27
        Me.lclutch.Text = "EMBRAGUE"
        '
        'pbclutchh
        '
        Me.pbclutchh.Location = New System.Drawing.Point(274, 286)
        Me.pbclutchh.Name = "pbclutchh"
        Me.pbclutchh.Size = New System.Drawing.Size(438, 37)
        Me.pbclutchh.TabIndex = 28
        '
        'brakee
        '
        Me.brakee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.brakee.Location = New System.Drawing.Point(348, 237)
        Me.brakee.Name = "brakee"
        Me.brakee.Size = New System.Drawing.Size(86, 20)
        Me.brakee.TabIndex = 26
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(271, 240)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Estabilidad:"
        '
        'braker
        '
        Me.braker.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.braker.Location = New System.Drawing.Point(348, 208)
        Me.braker.Name = "braker"
        Me.braker.Size = New System.Drawing.Size(86, 20)
        Me.braker.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(271, 211)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Rango:"
        '
        'lbrake
        '
        Me.lbrake.AutoSize = True
        Me.lbrake.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbrake.Location = New System.Drawing.Point(110, 160)
        Me.lbrake.Name = "lbrake"
        Me.lbrake.Size = New System.Drawing.Size(143, 39)
        Me.lbrake.TabIndex = 21
        Me.lbrake.Text = "FRENO"
        '
        'pbbrakee
        '
        Me.pbbrakee.Location = New System.Drawing.Point(274, 160)
        Me.pbbrakee.Name = "pbbrakee"
        Me.pbbrakee.Size = New System.Drawing.Size(438, 37)
        Me.pbbrakee.TabIndex = 22
        '
        'gase
        '
        Me.gase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gase.Location = New System.Drawing.Point(348, 109)
        Me.gase.Name = "gase"
        Me.gase.Size = New System.Drawing.Size(86, 20)
        Me.gase.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(271, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Estabilidad:"
        '
        'gasr
        '
        Me.gasr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gasr.Location = New System.Drawing.Point(348, 80)
        Me.gasr.Name = "gasr"
        Me.gasr.Size = New System.Drawing.Size(86, 20)
        Me.gasr.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(271, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Rango:"
        '
        'lgas
        '
        Me.lgas.AutoSize = True
        Me.lgas.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lgas.Location = New System.Drawing.Point(7, 34)
        Me.lgas.Name = "lgas"
        Me.lgas.Size = New System.Drawing.Size(246, 37)
        Me.lgas.TabIndex = 15
        Me.lgas.Text = "ACELERADOR"
        '
        'pbgass
        '
        Me.pbgass.Location = New System.Drawing.Point(274, 34)
        Me.pbgass.Name = "pbgass"
        Me.pbgass.Size = New System.Drawing.Size(438, 37)
        Me.pbgass.TabIndex = 16
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(14, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(726, 61)
        Me.Panel1.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(80, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(569, 39)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SMKMODULE_TEST :: PEDALES"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.war)
        Me.GroupBox3.Controls.Add(Me.ece)
        Me.GroupBox3.Controls.Add(Me.eiz)
        Me.GroupBox3.Controls.Add(Me.ede)
        Me.GroupBox3.Controls.Add(Me.eab)
        Me.GroupBox3.Controls.Add(Me.ear)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 480)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(726, 118)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "E/S binarias"
        '
        'war
        '
        Me.war.AutoSize = True
        Me.war.Location = New System.Drawing.Point(468, 72)
        Me.war.Name = "war"
        Me.war.Size = New System.Drawing.Size(66, 17)
        Me.war.TabIndex = 58
        Me.war.Text = "Warning"
        Me.war.UseVisualStyleBackColor = True
        '
        'ece
        '
        Me.ece.AutoSize = True
        Me.ece.Location = New System.Drawing.Point(261, 75)
        Me.ece.Name = "ece"
        Me.ece.Size = New System.Drawing.Size(91, 17)
        Me.ece.TabIndex = 57
        Me.ece.Text = "Espejo centro"
        Me.ece.UseVisualStyleBackColor = True
        '
        'eiz
        '
        Me.eiz.AutoSize = True
        Me.eiz.Location = New System.Drawing.Point(143, 86)
        Me.eiz.Name = "eiz"
        Me.eiz.Size = New System.Drawing.Size(103, 17)
        Me.eiz.TabIndex = 56
        Me.eiz.Text = "Espejo izquierda"
        Me.eiz.UseVisualStyleBackColor = True
        '
        'ede
        '
        Me.ede.AutoSize = True
        Me.ede.Location = New System.Drawing.Point(143, 63)
        Me.ede.Name = "ede"
        Me.ede.Size = New System.Drawing.Size(100, 17)
        Me.ede.TabIndex = 55
        Me.ede.Text = "Espejo derecha"
        Me.ede.UseVisualStyleBackColor = True
        '
        'eab
        '
        Me.eab.AutoSize = True
        Me.eab.Location = New System.Drawing.Point(22, 86)
        Me.eab.Name = "eab"
        Me.eab.Size = New System.Drawing.Size(87, 17)
        Me.eab.TabIndex = 54
        Me.eab.Text = "Espejo abajo"
        Me.eab.UseVisualStyleBackColor = True
        '
        'ear
        '
        Me.ear.AutoSize = True
        Me.ear.Location = New System.Drawing.Point(22, 63)
        Me.ear.Name = "ear"
        Me.ear.Size = New System.Drawing.Size(87, 17)
        Me.ear.TabIndex = 53
        Me.ear.Text = "Espejo arriba"
        Me.ear.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(468, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(206, 27)
        Me.Label29.TabIndex = 52
        Me.Label29.Text = "PANEL DERECHO"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(58, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(218, 27)
        Me.Label28.TabIndex = 51
        Me.Label28.Text = "PANEL IZQUIERDO"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(559, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(111, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Encender Warning"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'Timer3
        '
        Me.Timer3.Interval = 500
        '
        'Timer4
        '
        Me.Timer4.Interval = 500
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 1000
        '
        'pbclutch
        '
        Me.pbclutch.BackColor = System.Drawing.Color.LimeGreen
        Me.pbclutch.Location = New System.Drawing.Point(274, 286)
        Me.pbclutch.Name = "pbclutch"
        Me.pbclutch.Size = New System.Drawing.Size(0, 37)
        Me.pbclutch.TabIndex = 58
        Me.pbclutch.TabStop = False
        '
        'pbbrake
        '
        Me.pbbrake.BackColor = System.Drawing.Color.LimeGreen
        Me.pbbrake.Location = New System.Drawing.Point(274, 160)
        Me.pbbrake.Name = "pbbrake"
        Me.pbbrake.Size = New System.Drawing.Size(0, 37)
        Me.pbbrake.TabIndex = 57
        Me.pbbrake.TabStop = False
        '
        'pbgas
        '
        Me.pbgas.BackColor = System.Drawing.Color.LimeGreen
        Me.pbgas.Location = New System.Drawing.Point(274, 34)
        Me.pbgas.Name = "pbgas"
        Me.pbgas.Size = New System.Drawing.Size(0, 37)
        Me.pbgas.TabIndex = 56
        Me.pbgas.TabStop = False
        '
        'fGear
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 768)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fGear"
        Me.Text = "SMKMODULE_TESTER :: Pedales"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.clutchm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.brakem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.pbclutch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbbrake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbgas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents clutchm As System.Windows.Forms.TrackBar
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents brakem As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents clutche As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents clutchr As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lclutch As System.Windows.Forms.Label
    Friend WithEvents pbclutchh As System.Windows.Forms.ProgressBar
    Friend WithEvents brakee As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents braker As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbrake As System.Windows.Forms.Label
    Friend WithEvents pbbrakee As System.Windows.Forms.ProgressBar
    Friend WithEvents gase As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents gasr As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lgas As System.Windows.Forms.Label
    Friend WithEvents pbgass As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents clutchV As System.Windows.Forms.TextBox
    Friend WithEvents brakeV As System.Windows.Forms.TextBox
    Friend WithEvents gasV As System.Windows.Forms.TextBox
    Friend WithEvents clutchmax As System.Windows.Forms.TextBox
    Friend WithEvents clutchmin As System.Windows.Forms.TextBox
    Friend WithEvents brakemax As System.Windows.Forms.TextBox
    Friend WithEvents brakemin As System.Windows.Forms.TextBox
    Friend WithEvents gasmax As System.Windows.Forms.TextBox
    Friend WithEvents gasmin As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents ece As System.Windows.Forms.CheckBox
    Friend WithEvents eiz As System.Windows.Forms.CheckBox
    Friend WithEvents ede As System.Windows.Forms.CheckBox
    Friend WithEvents eab As System.Windows.Forms.CheckBox
    Friend WithEvents ear As System.Windows.Forms.CheckBox
    Friend WithEvents pbgas As System.Windows.Forms.PictureBox
    Friend WithEvents pbclutch As System.Windows.Forms.PictureBox
    Friend WithEvents pbbrake As System.Windows.Forms.PictureBox
    Friend WithEvents war As System.Windows.Forms.CheckBox
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
End Class
