<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fGShift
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
        Me.motorl = New System.Windows.Forms.Label()
        Me.gearm = New System.Windows.Forms.TrackBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.desvy = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.desvx = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ppby = New System.Windows.Forms.PictureBox()
        Me.ppbx = New System.Windows.Forms.PictureBox()
        Me.marcha = New System.Windows.Forms.TextBox()
        Me.marchal = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ymin = New System.Windows.Forms.TextBox()
        Me.ymax = New System.Windows.Forms.TextBox()
        Me.xmax = New System.Windows.Forms.TextBox()
        Me.xmin = New System.Windows.Forms.TextBox()
        Me.yv = New System.Windows.Forms.TextBox()
        Me.xv = New System.Windows.Forms.TextBox()
        Me.ye = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.yr = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.yl = New System.Windows.Forms.Label()
        Me.pby = New System.Windows.Forms.ProgressBar()
        Me.xe = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.xr = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.xl = New System.Windows.Forms.Label()
        Me.pbx = New System.Windows.Forms.ProgressBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cinturon = New System.Windows.Forms.CheckBox()
        Me.fmano = New System.Windows.Forms.CheckBox()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
        CType(Me.gearm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ppby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppbx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.motorl)
        Me.GroupBox2.Controls.Add(Me.gearm)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 529)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(726, 98)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Prueba motores feedback"
        '
        'motorl
        '
        Me.motorl.AutoSize = True
        Me.motorl.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.motorl.ForeColor = System.Drawing.Color.Red
        Me.motorl.Location = New System.Drawing.Point(110, 28)
        Me.motorl.Name = "motorl"
        Me.motorl.Size = New System.Drawing.Size(151, 39)
        Me.motorl.TabIndex = 33
        Me.motorl.Text = "MOTOR"
        '
        'gearm
        '
        Me.gearm.Location = New System.Drawing.Point(274, 28)
        Me.gearm.Maximum = 255
        Me.gearm.Name = "gearm"
        Me.gearm.Size = New System.Drawing.Size(438, 45)
        Me.gearm.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.desvy)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.desvx)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.ppby)
        Me.GroupBox1.Controls.Add(Me.ppbx)
        Me.GroupBox1.Controls.Add(Me.marcha)
        Me.GroupBox1.Controls.Add(Me.marchal)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.ymin)
        Me.GroupBox1.Controls.Add(Me.ymax)
        Me.GroupBox1.Controls.Add(Me.xmax)
        Me.GroupBox1.Controls.Add(Me.xmin)
        Me.GroupBox1.Controls.Add(Me.yv)
        Me.GroupBox1.Controls.Add(Me.xv)
        Me.GroupBox1.Controls.Add(Me.ye)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.yr)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.yl)
        Me.GroupBox1.Controls.Add(Me.pby)
        Me.GroupBox1.Controls.Add(Me.xe)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.xr)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.xl)
        Me.GroupBox1.Controls.Add(Me.pbx)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 83)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(726, 363)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lectura potenciometros"
        '
        'desvy
        '
        Me.desvy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.desvy.Location = New System.Drawing.Point(642, 214)
        Me.desvy.Name = "desvy"
        Me.desvy.Size = New System.Drawing.Size(44, 20)
        Me.desvy.TabIndex = 67
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(572, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 66
        Me.Label8.Text = "Centrado:"
        '
        'desvx
        '
        Me.desvx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.desvx.Location = New System.Drawing.Point(640, 86)
        Me.desvx.Name = "desvx"
        Me.desvx.Size = New System.Drawing.Size(46, 20)
        Me.desvx.TabIndex = 65
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(572, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "Centrado:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(593, 302)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 39)
        Me.Button1.TabIndex = 60
        Me.Button1.Text = "TEST CENTRADO"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ppby
        '
        Me.ppby.BackColor = System.Drawing.Color.Lime
        Me.ppby.Location = New System.Drawing.Point(248, 166)
        Me.ppby.Name = "ppby"
        Me.ppby.Size = New System.Drawing.Size(0, 39)
        Me.ppby.TabIndex = 59
        Me.ppby.TabStop = False
        '
        'ppbx
        '
        Me.ppbx.BackColor = System.Drawing.Color.Lime
        Me.ppbx.Location = New System.Drawing.Point(248, 40)
        Me.ppbx.Name = "ppbx"
        Me.ppbx.Size = New System.Drawing.Size(0, 37)
        Me.ppbx.TabIndex = 58
        Me.ppbx.TabStop = False
        '
        'marcha
        '
        Me.marcha.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.marcha.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.marcha.Location = New System.Drawing.Point(482, 297)
        Me.marcha.Name = "marcha"
        Me.marcha.Size = New System.Drawing.Size(75, 49)
        Me.marcha.TabIndex = 57
        '
        'marchal
        '
        Me.marchal.AutoSize = True
        Me.marchal.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.marchal.Location = New System.Drawing.Point(292, 303)
        Me.marchal.Name = "marchal"
        Me.marchal.Size = New System.Drawing.Size(173, 39)
        Me.marchal.TabIndex = 56
        Me.marchal.Text = "MARCHA"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(637, 147)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 55
        Me.Label24.Text = "Adelante"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(248, 147)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 13)
        Me.Label25.TabIndex = 54
        Me.Label25.Text = "Atras"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(639, 21)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 13)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "Derecha"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(248, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 13)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "Izquierda"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(88, 218)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "Actual:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(88, 89)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Actual:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(426, 218)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Min:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(426, 246)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "Max:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(429, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "Min:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(429, 117)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "Max:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(15, 114)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 42
        Me.TextBox1.Visible = False
        '
        'ymin
        '
        Me.ymin.BackColor = System.Drawing.Color.White
        Me.ymin.Location = New System.Drawing.Point(474, 214)
        Me.ymin.Name = "ymin"
        Me.ymin.Size = New System.Drawing.Size(77, 20)
        Me.ymin.TabIndex = 39
        '
        'ymax
        '
        Me.ymax.BackColor = System.Drawing.Color.White
        Me.ymax.Location = New System.Drawing.Point(474, 243)
        Me.ymax.Name = "ymax"
        Me.ymax.Size = New System.Drawing.Size(77, 20)
        Me.ymax.TabIndex = 38
        '
        'xmax
        '
        Me.xmax.BackColor = System.Drawing.Color.White
        Me.xmax.Location = New System.Drawing.Point(474, 115)
        Me.xmax.Name = "xmax"
        Me.xmax.Size = New System.Drawing.Size(77, 20)
        Me.xmax.TabIndex = 37
        '
        'xmin
        '
        Me.xmin.BackColor = System.Drawing.Color.White
        Me.xmin.Location = New System.Drawing.Point(474, 86)
        Me.xmin.Name = "xmin"
        Me.xmin.Size = New System.Drawing.Size(77, 20)
        Me.xmin.TabIndex = 36
        '
        'yv
        '
        Me.yv.BackColor = System.Drawing.Color.White
        Me.yv.Location = New System.Drawing.Point(141, 214)
        Me.yv.Name = "yv"
        Me.yv.Size = New System.Drawing.Size(86, 20)
        Me.yv.TabIndex = 34
        '
        'xv
        '
        Me.xv.BackColor = System.Drawing.Color.White
        Me.xv.Location = New System.Drawing.Point(141, 86)
        Me.xv.Name = "xv"
        Me.xv.Size = New System.Drawing.Size(86, 20)
        Me.xv.TabIndex = 33
        '
        'ye
        '
        Me.ye.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ye.Location = New System.Drawing.Point(322, 243)
        Me.ye.Name = "ye"
        Me.ye.Size = New System.Drawing.Size(86, 20)
        Me.ye.TabIndex = 26
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(245, 246)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Estabilidad:"
        '
        'yr
        '
        Me.yr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.yr.Location = New System.Drawing.Point(322, 214)
        Me.yr.Name = "yr"
        Me.yr.Size = New System.Drawing.Size(86, 20)
        Me.yr.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(245, 217)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Rango:"
        '
        'yl
        '
        Me.yl.AutoSize = True
        Me.yl.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yl.Location = New System.Drawing.Point(109, 166)
        Me.yl.Name = "yl"
        Me.yl.Size = New System.Drawing.Size(118, 39)
        Me.yl.TabIndex = 21
        Me.yl.Text = "EJE Y"
        '
        'pby
        '
        Me.pby.Location = New System.Drawing.Point(248, 166)
        Me.pby.Name = "pby"
        Me.pby.Size = New System.Drawing.Size(438, 39)
        Me.pby.TabIndex = 22
        '
        'xe
        '
        Me.xe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xe.Location = New System.Drawing.Point(322, 115)
        Me.xe.Name = "xe"
        Me.xe.Size = New System.Drawing.Size(86, 20)
        Me.xe.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(245, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Estabilidad:"
        '
        'xr
        '
        Me.xr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xr.Location = New System.Drawing.Point(322, 86)
        Me.xr.Name = "xr"
        Me.xr.Size = New System.Drawing.Size(86, 20)
        Me.xr.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(245, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Rango:"
        '
        'xl
        '
        Me.xl.AutoSize = True
        Me.xl.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xl.Location = New System.Drawing.Point(117, 40)
        Me.xl.Name = "xl"
        Me.xl.Size = New System.Drawing.Size(110, 37)
        Me.xl.TabIndex = 15
        Me.xl.Text = "EJE X"
        '
        'pbx
        '
        Me.pbx.Location = New System.Drawing.Point(248, 40)
        Me.pbx.Name = "pbx"
        Me.pbx.Size = New System.Drawing.Size(438, 37)
        Me.pbx.TabIndex = 16
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(14, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(726, 61)
        Me.Panel1.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(80, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(545, 39)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SMKMODULE_TEST :: CAMBIO"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cinturon)
        Me.GroupBox3.Controls.Add(Me.fmano)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 452)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(726, 67)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "E/S binarias"
        '
        'cinturon
        '
        Me.cinturon.AutoSize = True
        Me.cinturon.ForeColor = System.Drawing.Color.Red
        Me.cinturon.Location = New System.Drawing.Point(142, 29)
        Me.cinturon.Name = "cinturon"
        Me.cinturon.Size = New System.Drawing.Size(179, 17)
        Me.cinturon.TabIndex = 3
        Me.cinturon.Text = "Sensor de cinturón de seguridad"
        Me.cinturon.UseVisualStyleBackColor = True
        '
        'fmano
        '
        Me.fmano.AutoSize = True
        Me.fmano.ForeColor = System.Drawing.Color.Red
        Me.fmano.Location = New System.Drawing.Point(19, 29)
        Me.fmano.Name = "fmano"
        Me.fmano.Size = New System.Drawing.Size(97, 17)
        Me.fmano.TabIndex = 2
        Me.fmano.Text = "Freno de mano"
        Me.fmano.UseVisualStyleBackColor = True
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
        'fGShift
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 643)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fGShift"
        Me.Text = "SMKMODULE_TESTER :: Palanca de cambio"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.gearm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ppby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ppbx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents motorl As System.Windows.Forms.Label
    Friend WithEvents gearm As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents marcha As System.Windows.Forms.TextBox
    Friend WithEvents marchal As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ymin As System.Windows.Forms.TextBox
    Friend WithEvents ymax As System.Windows.Forms.TextBox
    Friend WithEvents xmax As System.Windows.Forms.TextBox
    Friend WithEvents xmin As System.Windows.Forms.TextBox
    Friend WithEvents yv As System.Windows.Forms.TextBox
    Friend WithEvents xv As System.Windows.Forms.TextBox
    Friend WithEvents ye As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents yr As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents yl As System.Windows.Forms.Label
    Friend WithEvents pby As System.Windows.Forms.ProgressBar
    Friend WithEvents xe As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents xr As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents xl As System.Windows.Forms.Label
    Friend WithEvents pbx As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents cinturon As System.Windows.Forms.CheckBox
    Friend WithEvents fmano As System.Windows.Forms.CheckBox
    Friend WithEvents ppby As System.Windows.Forms.PictureBox
    Friend WithEvents ppbx As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents desvy As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents desvx As System.Windows.Forms.TextBox
End Class
