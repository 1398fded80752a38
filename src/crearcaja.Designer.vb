Partial Class crearcaja
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(crearcaja))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.t20 = New System.Windows.Forms.TextBox()
        Me.t25 = New System.Windows.Forms.TextBox()
        Me.t31 = New System.Windows.Forms.TextBox()
        Me.t40 = New System.Windows.Forms.TextBox()
        Me.t50 = New System.Windows.Forms.TextBox()
        Me.t63 = New System.Windows.Forms.TextBox()
        Me.t250 = New System.Windows.Forms.TextBox()
        Me.t200 = New System.Windows.Forms.TextBox()
        Me.t160 = New System.Windows.Forms.TextBox()
        Me.t125 = New System.Windows.Forms.TextBox()
        Me.t100 = New System.Windows.Forms.TextBox()
        Me.t80 = New System.Windows.Forms.TextBox()
        Me.t800 = New System.Windows.Forms.TextBox()
        Me.t630 = New System.Windows.Forms.TextBox()
        Me.t500 = New System.Windows.Forms.TextBox()
        Me.t400 = New System.Windows.Forms.TextBox()
        Me.t315 = New System.Windows.Forms.TextBox()
        Me.t2500 = New System.Windows.Forms.TextBox()
        Me.t2000 = New System.Windows.Forms.TextBox()
        Me.t1600 = New System.Windows.Forms.TextBox()
        Me.t1250 = New System.Windows.Forms.TextBox()
        Me.t1000 = New System.Windows.Forms.TextBox()
        Me.t12500 = New System.Windows.Forms.TextBox()
        Me.t10000 = New System.Windows.Forms.TextBox()
        Me.t8000 = New System.Windows.Forms.TextBox()
        Me.t6300 = New System.Windows.Forms.TextBox()
        Me.t5000 = New System.Windows.Forms.TextBox()
        Me.t4000 = New System.Windows.Forms.TextBox()
        Me.t20000 = New System.Windows.Forms.TextBox()
        Me.t16000 = New System.Windows.Forms.TextBox()
        Me.t3150 = New System.Windows.Forms.TextBox()
        Me.TextBox010 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1020 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox2030 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox3040 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox4050 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox90100 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox100110 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox110120 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox120130 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox130140 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox170180 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox160170 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox150160 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox140150 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox8090 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox7080 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox6070 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox5060 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox350360 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox340350 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox330340 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox320330 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox260270 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox250260 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox240250 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox230240 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox310320 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox300310 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox290300 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox280290 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox270280 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox220230 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox210220 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox200210 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox190200 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox180190 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.boton250 = New System.Windows.Forms.Button()
        Me.boton500 = New System.Windows.Forms.Button()
        Me.boton1k = New System.Windows.Forms.Button()
        Me.boton2k = New System.Windows.Forms.Button()
        Me.boton4k = New System.Windows.Forms.Button()
        Me.boton8k = New System.Windows.Forms.Button()
        Me.boton16k = New System.Windows.Forms.Button()
        Me.angulo2 = New System.Windows.Forms.Label()
        Me.nivel2 = New System.Windows.Forms.Label()
        Me.indicador = New System.Windows.Forms.Label()
        Me.nivelfrec = New System.Windows.Forms.Label()
        Me.frec = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.reseteardireccionalidadpresente = New System.Windows.Forms.Button()
        Me.reseteardireccionalidadtotal = New System.Windows.Forms.Button()
        Me.resetearrespuestadefrecuencia = New System.Windows.Forms.Button()
        Me.reseteartodo = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PictureBoxnadafrecuencia = New System.Windows.Forms.PictureBox()
        Me.PictureBoxnadaangulo = New System.Windows.Forms.PictureBox()
        Me.imagen500 = New System.Windows.Forms.PictureBox()
        Me.imagen2k = New System.Windows.Forms.PictureBox()
        Me.imagen8k = New System.Windows.Forms.PictureBox()
        Me.imagen16k = New System.Windows.Forms.PictureBox()
        Me.imagen250 = New System.Windows.Forms.PictureBox()
        Me.imagen1k = New System.Windows.Forms.PictureBox()
        Me.imagen4k = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Labelcentralangulo = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.cajanombre = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PictureBoxnadafrecuencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxnadaangulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imagen500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imagen2k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imagen8k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imagen16k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imagen250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imagen1k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imagen4k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Maroon
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(588, 320)
        Me.Label1.MinimumSize = New System.Drawing.Size(65, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Maroon
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(706, 320)
        Me.Label4.MinimumSize = New System.Drawing.Size(30, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 19)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(553, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(435, 37)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "CREADOR DE CAJA ACÚSTICA"
        '
        't20
        '
        Me.t20.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t20.Location = New System.Drawing.Point(12, 695)
        Me.t20.Name = "t20"
        Me.t20.Size = New System.Drawing.Size(18, 17)
        Me.t20.TabIndex = 7
        '
        't25
        '
        Me.t25.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t25.Location = New System.Drawing.Point(36, 695)
        Me.t25.Name = "t25"
        Me.t25.Size = New System.Drawing.Size(18, 17)
        Me.t25.TabIndex = 8
        '
        't31
        '
        Me.t31.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t31.Location = New System.Drawing.Point(60, 695)
        Me.t31.Name = "t31"
        Me.t31.Size = New System.Drawing.Size(18, 17)
        Me.t31.TabIndex = 9
        '
        't40
        '
        Me.t40.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t40.Location = New System.Drawing.Point(84, 695)
        Me.t40.Name = "t40"
        Me.t40.Size = New System.Drawing.Size(18, 17)
        Me.t40.TabIndex = 10
        '
        't50
        '
        Me.t50.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t50.Location = New System.Drawing.Point(108, 695)
        Me.t50.Name = "t50"
        Me.t50.Size = New System.Drawing.Size(18, 17)
        Me.t50.TabIndex = 11
        '
        't63
        '
        Me.t63.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t63.Location = New System.Drawing.Point(132, 695)
        Me.t63.Name = "t63"
        Me.t63.Size = New System.Drawing.Size(18, 17)
        Me.t63.TabIndex = 12
        '
        't250
        '
        Me.t250.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t250.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t250.Location = New System.Drawing.Point(314, 695)
        Me.t250.Name = "t250"
        Me.t250.Size = New System.Drawing.Size(18, 17)
        Me.t250.TabIndex = 18
        '
        't200
        '
        Me.t200.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t200.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t200.Location = New System.Drawing.Point(285, 695)
        Me.t200.Name = "t200"
        Me.t200.Size = New System.Drawing.Size(18, 17)
        Me.t200.TabIndex = 17
        '
        't160
        '
        Me.t160.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t160.Location = New System.Drawing.Point(252, 695)
        Me.t160.Name = "t160"
        Me.t160.Size = New System.Drawing.Size(18, 17)
        Me.t160.TabIndex = 16
        '
        't125
        '
        Me.t125.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t125.Location = New System.Drawing.Point(218, 695)
        Me.t125.Name = "t125"
        Me.t125.Size = New System.Drawing.Size(18, 17)
        Me.t125.TabIndex = 15
        '
        't100
        '
        Me.t100.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t100.Location = New System.Drawing.Point(185, 695)
        Me.t100.Name = "t100"
        Me.t100.Size = New System.Drawing.Size(18, 17)
        Me.t100.TabIndex = 14
        '
        't80
        '
        Me.t80.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t80.Location = New System.Drawing.Point(158, 695)
        Me.t80.Name = "t80"
        Me.t80.Size = New System.Drawing.Size(18, 17)
        Me.t80.TabIndex = 13
        '
        't800
        '
        Me.t800.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t800.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t800.Location = New System.Drawing.Point(474, 695)
        Me.t800.Name = "t800"
        Me.t800.Size = New System.Drawing.Size(18, 17)
        Me.t800.TabIndex = 23
        '
        't630
        '
        Me.t630.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t630.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t630.Location = New System.Drawing.Point(442, 695)
        Me.t630.Name = "t630"
        Me.t630.Size = New System.Drawing.Size(18, 17)
        Me.t630.TabIndex = 22
        '
        't500
        '
        Me.t500.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t500.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t500.Location = New System.Drawing.Point(409, 695)
        Me.t500.Name = "t500"
        Me.t500.Size = New System.Drawing.Size(18, 17)
        Me.t500.TabIndex = 21
        '
        't400
        '
        Me.t400.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t400.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t400.Location = New System.Drawing.Point(380, 695)
        Me.t400.Name = "t400"
        Me.t400.Size = New System.Drawing.Size(18, 17)
        Me.t400.TabIndex = 20
        '
        't315
        '
        Me.t315.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t315.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t315.Location = New System.Drawing.Point(348, 695)
        Me.t315.Name = "t315"
        Me.t315.Size = New System.Drawing.Size(18, 17)
        Me.t315.TabIndex = 19
        '
        't2500
        '
        Me.t2500.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t2500.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2500.Location = New System.Drawing.Point(640, 695)
        Me.t2500.Name = "t2500"
        Me.t2500.Size = New System.Drawing.Size(18, 17)
        Me.t2500.TabIndex = 30
        '
        't2000
        '
        Me.t2000.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t2000.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2000.Location = New System.Drawing.Point(608, 695)
        Me.t2000.Name = "t2000"
        Me.t2000.Size = New System.Drawing.Size(18, 17)
        Me.t2000.TabIndex = 29
        '
        't1600
        '
        Me.t1600.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t1600.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1600.Location = New System.Drawing.Point(571, 695)
        Me.t1600.Name = "t1600"
        Me.t1600.Size = New System.Drawing.Size(18, 17)
        Me.t1600.TabIndex = 27
        '
        't1250
        '
        Me.t1250.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t1250.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1250.Location = New System.Drawing.Point(536, 695)
        Me.t1250.Name = "t1250"
        Me.t1250.Size = New System.Drawing.Size(18, 17)
        Me.t1250.TabIndex = 26
        '
        't1000
        '
        Me.t1000.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1000.Location = New System.Drawing.Point(503, 695)
        Me.t1000.Name = "t1000"
        Me.t1000.Size = New System.Drawing.Size(18, 17)
        Me.t1000.TabIndex = 25
        '
        't12500
        '
        Me.t12500.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t12500.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t12500.Location = New System.Drawing.Point(851, 695)
        Me.t12500.Name = "t12500"
        Me.t12500.Size = New System.Drawing.Size(18, 17)
        Me.t12500.TabIndex = 36
        '
        't10000
        '
        Me.t10000.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t10000.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t10000.Location = New System.Drawing.Point(819, 695)
        Me.t10000.Name = "t10000"
        Me.t10000.Size = New System.Drawing.Size(18, 17)
        Me.t10000.TabIndex = 35
        '
        't8000
        '
        Me.t8000.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t8000.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t8000.Location = New System.Drawing.Point(792, 695)
        Me.t8000.Name = "t8000"
        Me.t8000.Size = New System.Drawing.Size(18, 17)
        Me.t8000.TabIndex = 34
        '
        't6300
        '
        Me.t6300.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t6300.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t6300.Location = New System.Drawing.Point(765, 695)
        Me.t6300.Name = "t6300"
        Me.t6300.Size = New System.Drawing.Size(18, 17)
        Me.t6300.TabIndex = 33
        '
        't5000
        '
        Me.t5000.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t5000.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t5000.Location = New System.Drawing.Point(738, 695)
        Me.t5000.Name = "t5000"
        Me.t5000.Size = New System.Drawing.Size(18, 17)
        Me.t5000.TabIndex = 32
        '
        't4000
        '
        Me.t4000.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t4000.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4000.Location = New System.Drawing.Point(708, 695)
        Me.t4000.Name = "t4000"
        Me.t4000.Size = New System.Drawing.Size(18, 17)
        Me.t4000.TabIndex = 31
        '
        't20000
        '
        Me.t20000.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t20000.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t20000.Location = New System.Drawing.Point(913, 695)
        Me.t20000.Name = "t20000"
        Me.t20000.Size = New System.Drawing.Size(18, 17)
        Me.t20000.TabIndex = 38
        '
        't16000
        '
        Me.t16000.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t16000.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t16000.Location = New System.Drawing.Point(885, 695)
        Me.t16000.Name = "t16000"
        Me.t16000.Size = New System.Drawing.Size(18, 17)
        Me.t16000.TabIndex = 37
        '
        't3150
        '
        Me.t3150.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.t3150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3150.Location = New System.Drawing.Point(673, 695)
        Me.t3150.Name = "t3150"
        Me.t3150.Size = New System.Drawing.Size(18, 17)
        Me.t3150.TabIndex = 39
        '
        'TextBox010
        '
        Me.TextBox010.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox010.Location = New System.Drawing.Point(574, 63)
        Me.TextBox010.Name = "TextBox010"
        Me.TextBox010.Size = New System.Drawing.Size(24, 18)
        Me.TextBox010.TabIndex = 41
        Me.TextBox010.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(529, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 19)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "0 - 10"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(521, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 19)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "10 - 20"
        '
        'TextBox1020
        '
        Me.TextBox1020.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1020.Location = New System.Drawing.Point(574, 92)
        Me.TextBox1020.Name = "TextBox1020"
        Me.TextBox1020.Size = New System.Drawing.Size(24, 18)
        Me.TextBox1020.TabIndex = 43
        Me.TextBox1020.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(521, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 19)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "20 - 30"
        '
        'TextBox2030
        '
        Me.TextBox2030.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2030.Location = New System.Drawing.Point(574, 121)
        Me.TextBox2030.Name = "TextBox2030"
        Me.TextBox2030.Size = New System.Drawing.Size(24, 18)
        Me.TextBox2030.TabIndex = 45
        Me.TextBox2030.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(521, 149)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 19)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "30 - 40"
        '
        'TextBox3040
        '
        Me.TextBox3040.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3040.Location = New System.Drawing.Point(574, 149)
        Me.TextBox3040.Name = "TextBox3040"
        Me.TextBox3040.Size = New System.Drawing.Size(24, 18)
        Me.TextBox3040.TabIndex = 47
        Me.TextBox3040.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(521, 177)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 19)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "40 - 50"
        '
        'TextBox4050
        '
        Me.TextBox4050.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4050.Location = New System.Drawing.Point(574, 177)
        Me.TextBox4050.Name = "TextBox4050"
        Me.TextBox4050.Size = New System.Drawing.Size(24, 18)
        Me.TextBox4050.TabIndex = 49
        Me.TextBox4050.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(606, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 19)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "90 - 100"
        '
        'TextBox90100
        '
        Me.TextBox90100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90100.Location = New System.Drawing.Point(671, 63)
        Me.TextBox90100.Name = "TextBox90100"
        Me.TextBox90100.Size = New System.Drawing.Size(24, 18)
        Me.TextBox90100.TabIndex = 51
        Me.TextBox90100.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(599, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 19)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "100 - 110"
        '
        'TextBox100110
        '
        Me.TextBox100110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100110.Location = New System.Drawing.Point(670, 92)
        Me.TextBox100110.Name = "TextBox100110"
        Me.TextBox100110.Size = New System.Drawing.Size(24, 18)
        Me.TextBox100110.TabIndex = 53
        Me.TextBox100110.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(599, 121)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 19)
        Me.Label13.TabIndex = 56
        Me.Label13.Text = "110 - 120"
        '
        'TextBox110120
        '
        Me.TextBox110120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110120.Location = New System.Drawing.Point(671, 121)
        Me.TextBox110120.Name = "TextBox110120"
        Me.TextBox110120.Size = New System.Drawing.Size(24, 18)
        Me.TextBox110120.TabIndex = 55
        Me.TextBox110120.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(599, 149)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 19)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "120 - 130"
        '
        'TextBox120130
        '
        Me.TextBox120130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120130.Location = New System.Drawing.Point(671, 149)
        Me.TextBox120130.Name = "TextBox120130"
        Me.TextBox120130.Size = New System.Drawing.Size(24, 18)
        Me.TextBox120130.TabIndex = 57
        Me.TextBox120130.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(599, 177)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 19)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "130 - 140"
        '
        'TextBox130140
        '
        Me.TextBox130140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130140.Location = New System.Drawing.Point(671, 177)
        Me.TextBox130140.Name = "TextBox130140"
        Me.TextBox130140.Size = New System.Drawing.Size(24, 18)
        Me.TextBox130140.TabIndex = 59
        Me.TextBox130140.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(599, 291)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 19)
        Me.Label17.TabIndex = 78
        Me.Label17.Text = "170 - 180"
        '
        'TextBox170180
        '
        Me.TextBox170180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox170180.Location = New System.Drawing.Point(671, 291)
        Me.TextBox170180.Name = "TextBox170180"
        Me.TextBox170180.Size = New System.Drawing.Size(24, 18)
        Me.TextBox170180.TabIndex = 77
        Me.TextBox170180.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(599, 263)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(71, 19)
        Me.Label18.TabIndex = 76
        Me.Label18.Text = "160 - 170"
        '
        'TextBox160170
        '
        Me.TextBox160170.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox160170.Location = New System.Drawing.Point(671, 263)
        Me.TextBox160170.Name = "TextBox160170"
        Me.TextBox160170.Size = New System.Drawing.Size(24, 18)
        Me.TextBox160170.TabIndex = 75
        Me.TextBox160170.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(598, 234)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 19)
        Me.Label19.TabIndex = 74
        Me.Label19.Text = "150 - 160"
        '
        'TextBox150160
        '
        Me.TextBox150160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox150160.Location = New System.Drawing.Point(670, 234)
        Me.TextBox150160.Name = "TextBox150160"
        Me.TextBox150160.Size = New System.Drawing.Size(24, 18)
        Me.TextBox150160.TabIndex = 73
        Me.TextBox150160.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(599, 205)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 19)
        Me.Label20.TabIndex = 72
        Me.Label20.Text = "140 - 150"
        '
        'TextBox140150
        '
        Me.TextBox140150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140150.Location = New System.Drawing.Point(671, 205)
        Me.TextBox140150.Name = "TextBox140150"
        Me.TextBox140150.Size = New System.Drawing.Size(24, 18)
        Me.TextBox140150.TabIndex = 71
        Me.TextBox140150.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(521, 291)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 19)
        Me.Label22.TabIndex = 68
        Me.Label22.Text = "80 - 90"
        '
        'TextBox8090
        '
        Me.TextBox8090.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8090.Location = New System.Drawing.Point(574, 291)
        Me.TextBox8090.Name = "TextBox8090"
        Me.TextBox8090.Size = New System.Drawing.Size(24, 18)
        Me.TextBox8090.TabIndex = 67
        Me.TextBox8090.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(521, 263)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 19)
        Me.Label23.TabIndex = 66
        Me.Label23.Text = "70 - 80"
        '
        'TextBox7080
        '
        Me.TextBox7080.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7080.Location = New System.Drawing.Point(574, 263)
        Me.TextBox7080.Name = "TextBox7080"
        Me.TextBox7080.Size = New System.Drawing.Size(24, 18)
        Me.TextBox7080.TabIndex = 65
        Me.TextBox7080.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(521, 234)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 19)
        Me.Label24.TabIndex = 64
        Me.Label24.Text = "60 - 70"
        '
        'TextBox6070
        '
        Me.TextBox6070.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6070.Location = New System.Drawing.Point(574, 234)
        Me.TextBox6070.Name = "TextBox6070"
        Me.TextBox6070.Size = New System.Drawing.Size(24, 18)
        Me.TextBox6070.TabIndex = 63
        Me.TextBox6070.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(521, 205)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 19)
        Me.Label25.TabIndex = 62
        Me.Label25.Text = "50 - 60"
        '
        'TextBox5060
        '
        Me.TextBox5060.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5060.Location = New System.Drawing.Point(574, 205)
        Me.TextBox5060.Name = "TextBox5060"
        Me.TextBox5060.Size = New System.Drawing.Size(24, 18)
        Me.TextBox5060.TabIndex = 61
        Me.TextBox5060.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(803, 291)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 19)
        Me.Label16.TabIndex = 114
        Me.Label16.Text = "350 - 360"
        '
        'TextBox350360
        '
        Me.TextBox350360.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox350360.Location = New System.Drawing.Point(880, 291)
        Me.TextBox350360.Name = "TextBox350360"
        Me.TextBox350360.Size = New System.Drawing.Size(24, 18)
        Me.TextBox350360.TabIndex = 113
        Me.TextBox350360.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(803, 263)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 19)
        Me.Label21.TabIndex = 112
        Me.Label21.Text = "340 - 350"
        '
        'TextBox340350
        '
        Me.TextBox340350.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox340350.Location = New System.Drawing.Point(879, 263)
        Me.TextBox340350.Name = "TextBox340350"
        Me.TextBox340350.Size = New System.Drawing.Size(24, 18)
        Me.TextBox340350.TabIndex = 111
        Me.TextBox340350.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(802, 234)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(71, 19)
        Me.Label26.TabIndex = 110
        Me.Label26.Text = "330 - 340"
        '
        'TextBox330340
        '
        Me.TextBox330340.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox330340.Location = New System.Drawing.Point(879, 234)
        Me.TextBox330340.Name = "TextBox330340"
        Me.TextBox330340.Size = New System.Drawing.Size(24, 18)
        Me.TextBox330340.TabIndex = 109
        Me.TextBox330340.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(803, 205)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(71, 19)
        Me.Label27.TabIndex = 108
        Me.Label27.Text = "320 - 330"
        '
        'TextBox320330
        '
        Me.TextBox320330.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox320330.Location = New System.Drawing.Point(880, 205)
        Me.TextBox320330.Name = "TextBox320330"
        Me.TextBox320330.Size = New System.Drawing.Size(24, 18)
        Me.TextBox320330.TabIndex = 107
        Me.TextBox320330.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(702, 291)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 19)
        Me.Label28.TabIndex = 106
        Me.Label28.Text = "260 - 270"
        '
        'TextBox260270
        '
        Me.TextBox260270.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox260270.Location = New System.Drawing.Point(778, 291)
        Me.TextBox260270.Name = "TextBox260270"
        Me.TextBox260270.Size = New System.Drawing.Size(24, 18)
        Me.TextBox260270.TabIndex = 105
        Me.TextBox260270.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(702, 263)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(71, 19)
        Me.Label29.TabIndex = 104
        Me.Label29.Text = "250 - 260"
        '
        'TextBox250260
        '
        Me.TextBox250260.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox250260.Location = New System.Drawing.Point(778, 263)
        Me.TextBox250260.Name = "TextBox250260"
        Me.TextBox250260.Size = New System.Drawing.Size(24, 18)
        Me.TextBox250260.TabIndex = 103
        Me.TextBox250260.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(702, 234)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 19)
        Me.Label30.TabIndex = 102
        Me.Label30.Text = "240 - 250"
        '
        'TextBox240250
        '
        Me.TextBox240250.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox240250.Location = New System.Drawing.Point(778, 234)
        Me.TextBox240250.Name = "TextBox240250"
        Me.TextBox240250.Size = New System.Drawing.Size(24, 18)
        Me.TextBox240250.TabIndex = 101
        Me.TextBox240250.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(702, 205)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 19)
        Me.Label31.TabIndex = 100
        Me.Label31.Text = "230 - 240"
        '
        'TextBox230240
        '
        Me.TextBox230240.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox230240.Location = New System.Drawing.Point(778, 205)
        Me.TextBox230240.Name = "TextBox230240"
        Me.TextBox230240.Size = New System.Drawing.Size(24, 18)
        Me.TextBox230240.TabIndex = 99
        Me.TextBox230240.Text = "0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(803, 177)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(71, 19)
        Me.Label32.TabIndex = 98
        Me.Label32.Text = "310 - 320"
        '
        'TextBox310320
        '
        Me.TextBox310320.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox310320.Location = New System.Drawing.Point(880, 177)
        Me.TextBox310320.Name = "TextBox310320"
        Me.TextBox310320.Size = New System.Drawing.Size(24, 18)
        Me.TextBox310320.TabIndex = 97
        Me.TextBox310320.Text = "0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(803, 149)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(71, 19)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "300 - 310"
        '
        'TextBox300310
        '
        Me.TextBox300310.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox300310.Location = New System.Drawing.Point(880, 149)
        Me.TextBox300310.Name = "TextBox300310"
        Me.TextBox300310.Size = New System.Drawing.Size(24, 18)
        Me.TextBox300310.TabIndex = 95
        Me.TextBox300310.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(803, 121)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(71, 19)
        Me.Label34.TabIndex = 94
        Me.Label34.Text = "290 - 300"
        '
        'TextBox290300
        '
        Me.TextBox290300.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox290300.Location = New System.Drawing.Point(880, 121)
        Me.TextBox290300.Name = "TextBox290300"
        Me.TextBox290300.Size = New System.Drawing.Size(24, 18)
        Me.TextBox290300.TabIndex = 93
        Me.TextBox290300.Text = "0"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(802, 92)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(71, 19)
        Me.Label35.TabIndex = 92
        Me.Label35.Text = "280 - 290"
        '
        'TextBox280290
        '
        Me.TextBox280290.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox280290.Location = New System.Drawing.Point(879, 92)
        Me.TextBox280290.Name = "TextBox280290"
        Me.TextBox280290.Size = New System.Drawing.Size(24, 18)
        Me.TextBox280290.TabIndex = 91
        Me.TextBox280290.Text = "0"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(803, 63)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(71, 19)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "270 - 280"
        '
        'TextBox270280
        '
        Me.TextBox270280.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox270280.Location = New System.Drawing.Point(880, 63)
        Me.TextBox270280.Name = "TextBox270280"
        Me.TextBox270280.Size = New System.Drawing.Size(24, 18)
        Me.TextBox270280.TabIndex = 89
        Me.TextBox270280.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(702, 177)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(71, 19)
        Me.Label37.TabIndex = 88
        Me.Label37.Text = "220 - 230"
        '
        'TextBox220230
        '
        Me.TextBox220230.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox220230.Location = New System.Drawing.Point(778, 177)
        Me.TextBox220230.Name = "TextBox220230"
        Me.TextBox220230.Size = New System.Drawing.Size(24, 18)
        Me.TextBox220230.TabIndex = 87
        Me.TextBox220230.Text = "0"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(702, 149)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(71, 19)
        Me.Label38.TabIndex = 86
        Me.Label38.Text = "210 - 220"
        '
        'TextBox210220
        '
        Me.TextBox210220.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox210220.Location = New System.Drawing.Point(778, 149)
        Me.TextBox210220.Name = "TextBox210220"
        Me.TextBox210220.Size = New System.Drawing.Size(24, 18)
        Me.TextBox210220.TabIndex = 85
        Me.TextBox210220.Text = "0"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(702, 121)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 19)
        Me.Label39.TabIndex = 84
        Me.Label39.Text = "200 - 210"
        '
        'TextBox200210
        '
        Me.TextBox200210.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox200210.Location = New System.Drawing.Point(778, 121)
        Me.TextBox200210.Name = "TextBox200210"
        Me.TextBox200210.Size = New System.Drawing.Size(24, 18)
        Me.TextBox200210.TabIndex = 83
        Me.TextBox200210.Text = "0"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(702, 92)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(71, 19)
        Me.Label40.TabIndex = 82
        Me.Label40.Text = "190 - 200"
        '
        'TextBox190200
        '
        Me.TextBox190200.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox190200.Location = New System.Drawing.Point(778, 92)
        Me.TextBox190200.Name = "TextBox190200"
        Me.TextBox190200.Size = New System.Drawing.Size(24, 18)
        Me.TextBox190200.TabIndex = 81
        Me.TextBox190200.Text = "0"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(702, 63)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(71, 19)
        Me.Label41.TabIndex = 80
        Me.Label41.Text = "180 - 190"
        '
        'TextBox180190
        '
        Me.TextBox180190.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox180190.Location = New System.Drawing.Point(778, 63)
        Me.TextBox180190.Name = "TextBox180190"
        Me.TextBox180190.Size = New System.Drawing.Size(24, 18)
        Me.TextBox180190.TabIndex = 79
        Me.TextBox180190.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Maroon
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(523, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 19)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "Ángulo : "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Maroon
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(653, 320)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 19)
        Me.Label3.TabIndex = 116
        Me.Label3.Text = "Nivel :"
        '
        'boton250
        '
        Me.boton250.BackColor = System.Drawing.Color.Red
        Me.boton250.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton250.Location = New System.Drawing.Point(913, 63)
        Me.boton250.Name = "boton250"
        Me.boton250.Size = New System.Drawing.Size(75, 23)
        Me.boton250.TabIndex = 117
        Me.boton250.Text = "250 Hz"
        Me.boton250.UseVisualStyleBackColor = False
        '
        'boton500
        '
        Me.boton500.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton500.Location = New System.Drawing.Point(913, 92)
        Me.boton500.Name = "boton500"
        Me.boton500.Size = New System.Drawing.Size(75, 23)
        Me.boton500.TabIndex = 118
        Me.boton500.Text = "500 Hz"
        Me.boton500.UseVisualStyleBackColor = True
        '
        'boton1k
        '
        Me.boton1k.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton1k.Location = New System.Drawing.Point(913, 121)
        Me.boton1k.Name = "boton1k"
        Me.boton1k.Size = New System.Drawing.Size(75, 23)
        Me.boton1k.TabIndex = 119
        Me.boton1k.Text = "1 kHz"
        Me.boton1k.UseVisualStyleBackColor = True
        '
        'boton2k
        '
        Me.boton2k.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton2k.Location = New System.Drawing.Point(913, 150)
        Me.boton2k.Name = "boton2k"
        Me.boton2k.Size = New System.Drawing.Size(75, 23)
        Me.boton2k.TabIndex = 120
        Me.boton2k.Text = "2 kHz"
        Me.boton2k.UseVisualStyleBackColor = True
        '
        'boton4k
        '
        Me.boton4k.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton4k.Location = New System.Drawing.Point(913, 179)
        Me.boton4k.Name = "boton4k"
        Me.boton4k.Size = New System.Drawing.Size(75, 23)
        Me.boton4k.TabIndex = 121
        Me.boton4k.Text = "4 kHz"
        Me.boton4k.UseVisualStyleBackColor = True
        '
        'boton8k
        '
        Me.boton8k.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton8k.Location = New System.Drawing.Point(913, 208)
        Me.boton8k.Name = "boton8k"
        Me.boton8k.Size = New System.Drawing.Size(75, 23)
        Me.boton8k.TabIndex = 122
        Me.boton8k.Text = "8 kHz"
        Me.boton8k.UseVisualStyleBackColor = True
        '
        'boton16k
        '
        Me.boton16k.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton16k.Location = New System.Drawing.Point(913, 237)
        Me.boton16k.Name = "boton16k"
        Me.boton16k.Size = New System.Drawing.Size(75, 23)
        Me.boton16k.TabIndex = 123
        Me.boton16k.Text = "16 kHz"
        Me.boton16k.UseVisualStyleBackColor = True
        '
        'angulo2
        '
        Me.angulo2.AutoSize = True
        Me.angulo2.BackColor = System.Drawing.Color.Black
        Me.angulo2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.angulo2.ForeColor = System.Drawing.Color.Red
        Me.angulo2.Location = New System.Drawing.Point(417, 28)
        Me.angulo2.MinimumSize = New System.Drawing.Size(65, 0)
        Me.angulo2.Name = "angulo2"
        Me.angulo2.Size = New System.Drawing.Size(65, 22)
        Me.angulo2.TabIndex = 125
        '
        'nivel2
        '
        Me.nivel2.AutoSize = True
        Me.nivel2.BackColor = System.Drawing.Color.Black
        Me.nivel2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nivel2.ForeColor = System.Drawing.Color.Red
        Me.nivel2.Location = New System.Drawing.Point(12, 28)
        Me.nivel2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.nivel2.Name = "nivel2"
        Me.nivel2.Size = New System.Drawing.Size(50, 22)
        Me.nivel2.TabIndex = 126
        '
        'indicador
        '
        Me.indicador.AutoSize = True
        Me.indicador.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indicador.Location = New System.Drawing.Point(672, 41)
        Me.indicador.Name = "indicador"
        Me.indicador.Size = New System.Drawing.Size(197, 19)
        Me.indicador.TabIndex = 127
        Me.indicador.Text = "Direccionalidad para 250 Hz"
        '
        'nivelfrec
        '
        Me.nivelfrec.AutoSize = True
        Me.nivelfrec.BackColor = System.Drawing.Color.Black
        Me.nivelfrec.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nivelfrec.ForeColor = System.Drawing.Color.Red
        Me.nivelfrec.Location = New System.Drawing.Point(521, 487)
        Me.nivelfrec.MinimumSize = New System.Drawing.Size(65, 0)
        Me.nivelfrec.Name = "nivelfrec"
        Me.nivelfrec.Size = New System.Drawing.Size(65, 22)
        Me.nivelfrec.TabIndex = 128
        '
        'frec
        '
        Me.frec.AutoSize = True
        Me.frec.BackColor = System.Drawing.Color.Black
        Me.frec.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frec.ForeColor = System.Drawing.Color.Red
        Me.frec.Location = New System.Drawing.Point(589, 487)
        Me.frec.MinimumSize = New System.Drawing.Size(65, 0)
        Me.frec.Name = "frec"
        Me.frec.Size = New System.Drawing.Size(65, 22)
        Me.frec.TabIndex = 129
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(762, 731)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 13)
        Me.Label43.TabIndex = 130
        Me.Label43.Text = "Label43"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(813, 731)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(45, 13)
        Me.Label44.TabIndex = 131
        Me.Label44.Text = "Label44"
        '
        'reseteardireccionalidadpresente
        '
        Me.reseteardireccionalidadpresente.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reseteardireccionalidadpresente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.reseteardireccionalidadpresente.Location = New System.Drawing.Point(525, 381)
        Me.reseteardireccionalidadpresente.Name = "reseteardireccionalidadpresente"
        Me.reseteardireccionalidadpresente.Size = New System.Drawing.Size(158, 18)
        Me.reseteardireccionalidadpresente.TabIndex = 139
        Me.reseteardireccionalidadpresente.Text = "Resetear Direccionalidad Presente"
        Me.reseteardireccionalidadpresente.UseVisualStyleBackColor = True
        '
        'reseteardireccionalidadtotal
        '
        Me.reseteardireccionalidadtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reseteardireccionalidadtotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.reseteardireccionalidadtotal.Location = New System.Drawing.Point(525, 405)
        Me.reseteardireccionalidadtotal.Name = "reseteardireccionalidadtotal"
        Me.reseteardireccionalidadtotal.Size = New System.Drawing.Size(158, 18)
        Me.reseteardireccionalidadtotal.TabIndex = 140
        Me.reseteardireccionalidadtotal.Text = "Resetear Direccionalidad Total"
        Me.reseteardireccionalidadtotal.UseVisualStyleBackColor = True
        '
        'resetearrespuestadefrecuencia
        '
        Me.resetearrespuestadefrecuencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resetearrespuestadefrecuencia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.resetearrespuestadefrecuencia.Location = New System.Drawing.Point(525, 429)
        Me.resetearrespuestadefrecuencia.Name = "resetearrespuestadefrecuencia"
        Me.resetearrespuestadefrecuencia.Size = New System.Drawing.Size(158, 18)
        Me.resetearrespuestadefrecuencia.TabIndex = 141
        Me.resetearrespuestadefrecuencia.Text = "Resetear Respuesta de Frecuencia"
        Me.resetearrespuestadefrecuencia.UseVisualStyleBackColor = True
        '
        'reseteartodo
        '
        Me.reseteartodo.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reseteartodo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.reseteartodo.Location = New System.Drawing.Point(525, 453)
        Me.reseteartodo.Name = "reseteartodo"
        Me.reseteartodo.Size = New System.Drawing.Size(158, 18)
        Me.reseteartodo.TabIndex = 142
        Me.reseteartodo.Text = "Resetear Todo"
        Me.reseteartodo.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(864, 453)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 53)
        Me.Button5.TabIndex = 143
        Me.Button5.Text = "Salir"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(695, 381)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(163, 125)
        Me.Button6.TabIndex = 144
        Me.Button6.Text = "GENERAR"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(864, 381)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 66)
        Me.Button7.TabIndex = 145
        Me.Button7.Text = "Importar"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PictureBoxnadafrecuencia
        '
        Me.PictureBoxnadafrecuencia.Location = New System.Drawing.Point(970, 387)
        Me.PictureBoxnadafrecuencia.Name = "PictureBoxnadafrecuencia"
        Me.PictureBoxnadafrecuencia.Size = New System.Drawing.Size(26, 19)
        Me.PictureBoxnadafrecuencia.TabIndex = 147
        Me.PictureBoxnadafrecuencia.TabStop = False
        Me.PictureBoxnadafrecuencia.Visible = False
        '
        'PictureBoxnadaangulo
        '
        Me.PictureBoxnadaangulo.Image = CType(resources.GetObject("PictureBoxnadaangulo.Image"), System.Drawing.Image)
        Me.PictureBoxnadaangulo.Location = New System.Drawing.Point(913, 362)
        Me.PictureBoxnadaangulo.Name = "PictureBoxnadaangulo"
        Me.PictureBoxnadaangulo.Size = New System.Drawing.Size(45, 19)
        Me.PictureBoxnadaangulo.TabIndex = 146
        Me.PictureBoxnadaangulo.TabStop = False
        Me.PictureBoxnadaangulo.Visible = False
        '
        'imagen500
        '
        Me.imagen500.Image = CType(resources.GetObject("imagen500.Image"), System.Drawing.Image)
        Me.imagen500.Location = New System.Drawing.Point(956, 266)
        Me.imagen500.Name = "imagen500"
        Me.imagen500.Size = New System.Drawing.Size(45, 19)
        Me.imagen500.TabIndex = 138
        Me.imagen500.TabStop = False
        Me.imagen500.Visible = False
        '
        'imagen2k
        '
        Me.imagen2k.Image = CType(resources.GetObject("imagen2k.Image"), System.Drawing.Image)
        Me.imagen2k.Location = New System.Drawing.Point(956, 281)
        Me.imagen2k.Name = "imagen2k"
        Me.imagen2k.Size = New System.Drawing.Size(45, 19)
        Me.imagen2k.TabIndex = 137
        Me.imagen2k.TabStop = False
        Me.imagen2k.Visible = False
        '
        'imagen8k
        '
        Me.imagen8k.Image = CType(resources.GetObject("imagen8k.Image"), System.Drawing.Image)
        Me.imagen8k.InitialImage = Nothing
        Me.imagen8k.Location = New System.Drawing.Point(956, 314)
        Me.imagen8k.Name = "imagen8k"
        Me.imagen8k.Size = New System.Drawing.Size(45, 19)
        Me.imagen8k.TabIndex = 136
        Me.imagen8k.TabStop = False
        Me.imagen8k.Visible = False
        '
        'imagen16k
        '
        Me.imagen16k.Image = CType(resources.GetObject("imagen16k.Image"), System.Drawing.Image)
        Me.imagen16k.Location = New System.Drawing.Point(956, 362)
        Me.imagen16k.Name = "imagen16k"
        Me.imagen16k.Size = New System.Drawing.Size(45, 19)
        Me.imagen16k.TabIndex = 135
        Me.imagen16k.TabStop = False
        Me.imagen16k.Visible = False
        '
        'imagen250
        '
        Me.imagen250.InitialImage = Nothing
        Me.imagen250.Location = New System.Drawing.Point(913, 266)
        Me.imagen250.Name = "imagen250"
        Me.imagen250.Size = New System.Drawing.Size(45, 19)
        Me.imagen250.TabIndex = 134
        Me.imagen250.TabStop = False
        Me.imagen250.Visible = False
        '
        'imagen1k
        '
        Me.imagen1k.ErrorImage = Nothing
        Me.imagen1k.Image = CType(resources.GetObject("imagen1k.Image"), System.Drawing.Image)
        Me.imagen1k.Location = New System.Drawing.Point(913, 281)
        Me.imagen1k.Name = "imagen1k"
        Me.imagen1k.Size = New System.Drawing.Size(45, 19)
        Me.imagen1k.TabIndex = 133
        Me.imagen1k.TabStop = False
        Me.imagen1k.Visible = False
        '
        'imagen4k
        '
        Me.imagen4k.Image = CType(resources.GetObject("imagen4k.Image"), System.Drawing.Image)
        Me.imagen4k.Location = New System.Drawing.Point(913, 314)
        Me.imagen4k.Name = "imagen4k"
        Me.imagen4k.Size = New System.Drawing.Size(45, 19)
        Me.imagen4k.TabIndex = 132
        Me.imagen4k.TabStop = False
        Me.imagen4k.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(-1, 512)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(965, 190)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(518, 516)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Labelcentralangulo
        '
        Me.Labelcentralangulo.BackColor = System.Drawing.Color.Black
        Me.Labelcentralangulo.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelcentralangulo.ForeColor = System.Drawing.Color.Red
        Me.Labelcentralangulo.Location = New System.Drawing.Point(240, 246)
        Me.Labelcentralangulo.Name = "Labelcentralangulo"
        Me.Labelcentralangulo.Size = New System.Drawing.Size(36, 13)
        Me.Labelcentralangulo.TabIndex = 148
        Me.Labelcentralangulo.Text = "-"
        Me.Labelcentralangulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cajanombre
        '
        Me.cajanombre.Location = New System.Drawing.Point(695, 355)
        Me.cajanombre.MaxLength = 16
        Me.cajanombre.Name = "cajanombre"
        Me.cajanombre.Size = New System.Drawing.Size(269, 20)
        Me.cajanombre.TabIndex = 149
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(521, 352)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(175, 22)
        Me.Label45.TabIndex = 150
        Me.Label45.Text = "Nombre de la Caja :"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "sspeaker"
        '
        'crearcaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 753)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.cajanombre)
        Me.Controls.Add(Me.Labelcentralangulo)
        Me.Controls.Add(Me.PictureBoxnadafrecuencia)
        Me.Controls.Add(Me.PictureBoxnadaangulo)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.reseteartodo)
        Me.Controls.Add(Me.resetearrespuestadefrecuencia)
        Me.Controls.Add(Me.reseteardireccionalidadtotal)
        Me.Controls.Add(Me.reseteardireccionalidadpresente)
        Me.Controls.Add(Me.imagen500)
        Me.Controls.Add(Me.imagen2k)
        Me.Controls.Add(Me.imagen8k)
        Me.Controls.Add(Me.imagen16k)
        Me.Controls.Add(Me.imagen250)
        Me.Controls.Add(Me.imagen1k)
        Me.Controls.Add(Me.imagen4k)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.frec)
        Me.Controls.Add(Me.nivelfrec)
        Me.Controls.Add(Me.indicador)
        Me.Controls.Add(Me.nivel2)
        Me.Controls.Add(Me.angulo2)
        Me.Controls.Add(Me.boton16k)
        Me.Controls.Add(Me.boton8k)
        Me.Controls.Add(Me.boton4k)
        Me.Controls.Add(Me.boton2k)
        Me.Controls.Add(Me.boton1k)
        Me.Controls.Add(Me.boton500)
        Me.Controls.Add(Me.boton250)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox350360)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox340350)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox330340)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox320330)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox260270)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox250260)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox240250)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBox230240)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox310320)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.TextBox300310)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox290300)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox280290)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox270280)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox220230)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox210220)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox200210)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox190200)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox180190)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox170180)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox160170)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox150160)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox140150)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox8090)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox7080)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox6070)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox5060)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox130140)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox120130)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox110120)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox100110)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox90100)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox4050)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox3040)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox2030)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox1020)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox010)
        Me.Controls.Add(Me.t3150)
        Me.Controls.Add(Me.t20000)
        Me.Controls.Add(Me.t16000)
        Me.Controls.Add(Me.t12500)
        Me.Controls.Add(Me.t10000)
        Me.Controls.Add(Me.t8000)
        Me.Controls.Add(Me.t6300)
        Me.Controls.Add(Me.t5000)
        Me.Controls.Add(Me.t4000)
        Me.Controls.Add(Me.t2500)
        Me.Controls.Add(Me.t2000)
        Me.Controls.Add(Me.t1600)
        Me.Controls.Add(Me.t1250)
        Me.Controls.Add(Me.t1000)
        Me.Controls.Add(Me.t800)
        Me.Controls.Add(Me.t630)
        Me.Controls.Add(Me.t500)
        Me.Controls.Add(Me.t400)
        Me.Controls.Add(Me.t315)
        Me.Controls.Add(Me.t250)
        Me.Controls.Add(Me.t200)
        Me.Controls.Add(Me.t160)
        Me.Controls.Add(Me.t125)
        Me.Controls.Add(Me.t100)
        Me.Controls.Add(Me.t80)
        Me.Controls.Add(Me.t63)
        Me.Controls.Add(Me.t50)
        Me.Controls.Add(Me.t40)
        Me.Controls.Add(Me.t31)
        Me.Controls.Add(Me.t25)
        Me.Controls.Add(Me.t20)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Form2"
        Me.Text = "0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxnadafrecuencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxnadaangulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imagen500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imagen2k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imagen8k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imagen16k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imagen250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imagen1k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imagen4k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
