<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fWheel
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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.wheelm = New System.Windows.Forms.TrackBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pbwheel = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.wheelmax = New System.Windows.Forms.TextBox()
        Me.wheelmin = New System.Windows.Forms.TextBox()
        Me.wheelV = New System.Windows.Forms.TextBox()
        Me.wheele = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.wheelr = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.wheell = New System.Windows.Forms.Label()
        Me.pbwheell = New System.Windows.Forms.ProgressBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.agua = New System.Windows.Forms.CheckBox()
        Me.contact2 = New System.Windows.Forms.CheckBox()
        Me.contact1 = New System.Windows.Forms.CheckBox()
        Me.limp1 = New System.Windows.Forms.CheckBox()
        Me.limp2 = New System.Windows.Forms.CheckBox()
        Me.limp3 = New System.Windows.Forms.CheckBox()
        Me.clx = New System.Windows.Forms.CheckBox()
        Me.ntras = New System.Windows.Forms.CheckBox()
        Me.ndel = New System.Windows.Forms.CheckBox()
        Me.lla = New System.Windows.Forms.CheckBox()
        Me.lcrc = New System.Windows.Forms.CheckBox()
        Me.lpos = New System.Windows.Forms.CheckBox()
        Me.ind = New System.Windows.Forms.CheckBox()
        Me.ini = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.vibrtransm = New System.Windows.Forms.CheckBox()
        Me.colbloq = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.activarcolumna = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.wheeldigital = New System.Windows.Forms.TextBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.wheelm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbwheel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.wheelm)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 559)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(726, 85)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Prueba motores feedback"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(42, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(211, 39)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "FEEDBACK"
        '
        'wheelm
        '
        Me.wheelm.Location = New System.Drawing.Point(274, 28)
        Me.wheelm.Maximum = 255
        Me.wheelm.Name = "wheelm"
        Me.wheelm.Size = New System.Drawing.Size(438, 45)
        Me.wheelm.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.wheeldigital)
        Me.GroupBox1.Controls.Add(Me.pbwheel)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.wheelmax)
        Me.GroupBox1.Controls.Add(Me.wheelmin)
        Me.GroupBox1.Controls.Add(Me.wheelV)
        Me.GroupBox1.Controls.Add(Me.wheele)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.wheelr)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.wheell)
        Me.GroupBox1.Controls.Add(Me.pbwheell)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 197)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(726, 154)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lectura potenciometros"
        '
        'pbwheel
        '
        Me.pbwheel.BackColor = System.Drawing.Color.LimeGreen
        Me.pbwheel.Location = New System.Drawing.Point(224, 34)
        Me.pbwheel.Name = "pbwheel"
        Me.pbwheel.Size = New System.Drawing.Size(0, 37)
        Me.pbwheel.TabIndex = 57
        Me.pbwheel.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(664, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "Derecha"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(221, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "Izquierda"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(14, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Actual:"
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
        Me.TextBox1.Visible = False
        '
        'wheelmax
        '
        Me.wheelmax.BackColor = System.Drawing.Color.White
        Me.wheelmax.Location = New System.Drawing.Point(527, 109)
        Me.wheelmax.Name = "wheelmax"
        Me.wheelmax.Size = New System.Drawing.Size(77, 20)
        Me.wheelmax.TabIndex = 37
        '
        'wheelmin
        '
        Me.wheelmin.BackColor = System.Drawing.Color.White
        Me.wheelmin.Location = New System.Drawing.Point(527, 80)
        Me.wheelmin.Name = "wheelmin"
        Me.wheelmin.Size = New System.Drawing.Size(77, 20)
        Me.wheelmin.TabIndex = 36
        '
        'wheelV
        '
        Me.wheelV.BackColor = System.Drawing.Color.White
        Me.wheelV.Location = New System.Drawing.Point(60, 76)
        Me.wheelV.Name = "wheelV"
        Me.wheelV.Size = New System.Drawing.Size(66, 20)
        Me.wheelV.TabIndex = 33
        '
        'wheele
        '
        Me.wheele.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.wheele.Location = New System.Drawing.Point(348, 109)
        Me.wheele.Name = "wheele"
        Me.wheele.Size = New System.Drawing.Size(86, 20)
        Me.wheele.TabIndex = 20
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
        'wheelr
        '
        Me.wheelr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.wheelr.Location = New System.Drawing.Point(348, 80)
        Me.wheelr.Name = "wheelr"
        Me.wheelr.Size = New System.Drawing.Size(86, 20)
        Me.wheelr.TabIndex = 18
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
        'wheell
        '
        Me.wheell.AutoSize = True
        Me.wheell.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wheell.Location = New System.Drawing.Point(10, 34)
        Me.wheell.Name = "wheell"
        Me.wheell.Size = New System.Drawing.Size(176, 37)
        Me.wheell.TabIndex = 15
        Me.wheell.Text = "VOLANTE"
        '
        'pbwheell
        '
        Me.pbwheell.Location = New System.Drawing.Point(224, 34)
        Me.pbwheell.Name = "pbwheell"
        Me.pbwheell.Size = New System.Drawing.Size(488, 37)
        Me.pbwheell.TabIndex = 16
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
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(674, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SMKMODULE_TEST :: COLUMNA DIRECCIÓN"
        '
        'Timer2
        '
        Me.Timer2.Interval = 10
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.agua)
        Me.GroupBox3.Controls.Add(Me.contact2)
        Me.GroupBox3.Controls.Add(Me.contact1)
        Me.GroupBox3.Controls.Add(Me.limp1)
        Me.GroupBox3.Controls.Add(Me.limp2)
        Me.GroupBox3.Controls.Add(Me.limp3)
        Me.GroupBox3.Controls.Add(Me.clx)
        Me.GroupBox3.Controls.Add(Me.ntras)
        Me.GroupBox3.Controls.Add(Me.ndel)
        Me.GroupBox3.Controls.Add(Me.lla)
        Me.GroupBox3.Controls.Add(Me.lcrc)
        Me.GroupBox3.Controls.Add(Me.lpos)
        Me.GroupBox3.Controls.Add(Me.ind)
        Me.GroupBox3.Controls.Add(Me.ini)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 357)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(726, 196)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Lectura entradas binarias"
        '
        'agua
        '
        Me.agua.AutoSize = True
        Me.agua.Location = New System.Drawing.Point(608, 63)
        Me.agua.Name = "agua"
        Me.agua.Size = New System.Drawing.Size(51, 17)
        Me.agua.TabIndex = 69
        Me.agua.Text = "Agua"
        Me.agua.UseVisualStyleBackColor = True
        '
        'contact2
        '
        Me.contact2.AutoSize = True
        Me.contact2.Location = New System.Drawing.Point(517, 166)
        Me.contact2.Name = "contact2"
        Me.contact2.Size = New System.Drawing.Size(151, 17)
        Me.contact2.TabIndex = 68
        Me.contact2.Text = "Llave posición arrancando"
        Me.contact2.UseVisualStyleBackColor = True
        '
        'contact1
        '
        Me.contact1.AutoSize = True
        Me.contact1.Location = New System.Drawing.Point(517, 143)
        Me.contact1.Name = "contact1"
        Me.contact1.Size = New System.Drawing.Size(139, 17)
        Me.contact1.TabIndex = 67
        Me.contact1.Text = "Llave posición contacto"
        Me.contact1.UseVisualStyleBackColor = True
        '
        'limp1
        '
        Me.limp1.AutoSize = True
        Me.limp1.Location = New System.Drawing.Point(446, 111)
        Me.limp1.Name = "limp1"
        Me.limp1.Size = New System.Drawing.Size(122, 17)
        Me.limp1.TabIndex = 65
        Me.limp1.Text = "Limpiador posición 1"
        Me.limp1.UseVisualStyleBackColor = True
        '
        'limp2
        '
        Me.limp2.AutoSize = True
        Me.limp2.Location = New System.Drawing.Point(446, 88)
        Me.limp2.Name = "limp2"
        Me.limp2.Size = New System.Drawing.Size(194, 17)
        Me.limp2.TabIndex = 64
        Me.limp2.Text = "Limpiador posición 2 / momentaneo"
        Me.limp2.UseVisualStyleBackColor = True
        '
        'limp3
        '
        Me.limp3.AutoSize = True
        Me.limp3.Location = New System.Drawing.Point(446, 65)
        Me.limp3.Name = "limp3"
        Me.limp3.Size = New System.Drawing.Size(122, 17)
        Me.limp3.TabIndex = 63
        Me.limp3.Text = "Limpiador posición 3"
        Me.limp3.UseVisualStyleBackColor = True
        '
        'clx
        '
        Me.clx.AutoSize = True
        Me.clx.Location = New System.Drawing.Point(206, 109)
        Me.clx.Name = "clx"
        Me.clx.Size = New System.Drawing.Size(58, 17)
        Me.clx.TabIndex = 62
        Me.clx.Text = "Claxon"
        Me.clx.UseVisualStyleBackColor = True
        '
        'ntras
        '
        Me.ntras.AutoSize = True
        Me.ntras.Location = New System.Drawing.Point(206, 86)
        Me.ntras.Name = "ntras"
        Me.ntras.Size = New System.Drawing.Size(107, 17)
        Me.ntras.TabIndex = 61
        Me.ntras.Text = "Antiniebla trasero"
        Me.ntras.UseVisualStyleBackColor = True
        '
        'ndel
        '
        Me.ndel.AutoSize = True
        Me.ndel.Location = New System.Drawing.Point(206, 63)
        Me.ndel.Name = "ndel"
        Me.ndel.Size = New System.Drawing.Size(119, 17)
        Me.ndel.TabIndex = 60
        Me.ndel.Text = "Antiniebla delantero"
        Me.ndel.UseVisualStyleBackColor = True
        '
        'lla
        '
        Me.lla.AutoSize = True
        Me.lla.Location = New System.Drawing.Point(57, 155)
        Me.lla.Name = "lla"
        Me.lla.Size = New System.Drawing.Size(69, 17)
        Me.lla.TabIndex = 59
        Me.lla.Text = "Luz larga"
        Me.lla.UseVisualStyleBackColor = True
        '
        'lcrc
        '
        Me.lcrc.AutoSize = True
        Me.lcrc.Location = New System.Drawing.Point(57, 132)
        Me.lcrc.Name = "lcrc"
        Me.lcrc.Size = New System.Drawing.Size(88, 17)
        Me.lcrc.TabIndex = 58
        Me.lcrc.Text = "Luz de cruce"
        Me.lcrc.UseVisualStyleBackColor = True
        '
        'lpos
        '
        Me.lpos.AutoSize = True
        Me.lpos.Location = New System.Drawing.Point(57, 109)
        Me.lpos.Name = "lpos"
        Me.lpos.Size = New System.Drawing.Size(100, 17)
        Me.lpos.TabIndex = 57
        Me.lpos.Text = "Luz de posición"
        Me.lpos.UseVisualStyleBackColor = True
        '
        'ind
        '
        Me.ind.AutoSize = True
        Me.ind.Location = New System.Drawing.Point(57, 86)
        Me.ind.Name = "ind"
        Me.ind.Size = New System.Drawing.Size(123, 17)
        Me.ind.TabIndex = 56
        Me.ind.Text = "Intermitente derecha"
        Me.ind.UseVisualStyleBackColor = True
        '
        'ini
        '
        Me.ini.AutoSize = True
        Me.ini.Location = New System.Drawing.Point(57, 63)
        Me.ini.Name = "ini"
        Me.ini.Size = New System.Drawing.Size(126, 17)
        Me.ini.TabIndex = 55
        Me.ini.Text = "Intermitente izquierda"
        Me.ini.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.llave
        Me.PictureBox1.InitialImage = My.Resources.Resources.fenbeto_logo
        Me.PictureBox1.Location = New System.Drawing.Point(446, 144)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(63, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 54
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(440, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(224, 27)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "MANETA DERECHA"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(76, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(236, 27)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "MANETA IZQUIERDA"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.vibrtransm)
        Me.GroupBox4.Controls.Add(Me.colbloq)
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.CheckBox1)
        Me.GroupBox4.Controls.Add(Me.activarcolumna)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 79)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(726, 112)
        Me.GroupBox4.TabIndex = 37
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Gestión columna dirección"
        '
        'vibrtransm
        '
        Me.vibrtransm.AutoSize = True
        Me.vibrtransm.Location = New System.Drawing.Point(6, 63)
        Me.vibrtransm.Name = "vibrtransm"
        Me.vibrtransm.Size = New System.Drawing.Size(161, 17)
        Me.vibrtransm.TabIndex = 4
        Me.vibrtransm.Text = "Simular vibración transmisión"
        Me.vibrtransm.UseVisualStyleBackColor = True
        '
        'colbloq
        '
        Me.colbloq.AutoSize = True
        Me.colbloq.Location = New System.Drawing.Point(193, 28)
        Me.colbloq.Name = "colbloq"
        Me.colbloq.Size = New System.Drawing.Size(156, 17)
        Me.colbloq.TabIndex = 3
        Me.colbloq.Text = "Simular columna bloqueada"
        Me.colbloq.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(545, 28)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(167, 17)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "Simular vehiculo en velocidad"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(371, 28)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(156, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Simular vehiculo encendido"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'activarcolumna
        '
        Me.activarcolumna.AutoSize = True
        Me.activarcolumna.Location = New System.Drawing.Point(6, 28)
        Me.activarcolumna.Name = "activarcolumna"
        Me.activarcolumna.Size = New System.Drawing.Size(163, 17)
        Me.activarcolumna.TabIndex = 0
        Me.activarcolumna.Text = "Activar columna de dirección"
        Me.activarcolumna.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 1000
        '
        'wheeldigital
        '
        Me.wheeldigital.BackColor = System.Drawing.Color.White
        Me.wheeldigital.Location = New System.Drawing.Point(132, 76)
        Me.wheeldigital.Name = "wheeldigital"
        Me.wheeldigital.Size = New System.Drawing.Size(66, 20)
        Me.wheeldigital.TabIndex = 58
        '
        'fWheel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 656)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fWheel"
        Me.Text = "SMKMODULE_TESTER :: Columna dirección"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.wheelm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pbwheel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents wheelm As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents wheele As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents wheelr As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents wheell As System.Windows.Forms.Label
    Friend WithEvents pbwheell As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents wheelV As System.Windows.Forms.TextBox
    Friend WithEvents wheelmax As System.Windows.Forms.TextBox
    Friend WithEvents wheelmin As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents vibrtransm As System.Windows.Forms.CheckBox
    Friend WithEvents colbloq As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents activarcolumna As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pbwheel As System.Windows.Forms.PictureBox
    Friend WithEvents limp1 As System.Windows.Forms.CheckBox
    Friend WithEvents limp2 As System.Windows.Forms.CheckBox
    Friend WithEvents limp3 As System.Windows.Forms.CheckBox
    Friend WithEvents clx As System.Windows.Forms.CheckBox
    Friend WithEvents ntras As System.Windows.Forms.CheckBox
    Friend WithEvents ndel As System.Windows.Forms.CheckBox
    Friend WithEvents lla As System.Windows.Forms.CheckBox
    Friend WithEvents lcrc As System.Windows.Forms.CheckBox
    Friend WithEvents lpos As System.Windows.Forms.CheckBox
    Friend WithEvents ind As System.Windows.Forms.CheckBox
    Friend WithEvents ini As System.Windows.Forms.CheckBox
    Friend WithEvents agua As System.Windows.Forms.CheckBox
    Friend WithEvents contact2 As System.Windows.Forms.CheckBox
    Friend WithEvents contact1 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents wheeldigital As System.Windows.Forms.TextBox
End Class
