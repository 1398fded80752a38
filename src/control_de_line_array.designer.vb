Partial Class control_de_line_array
    Inherits System.Windows.Forms.UserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.comboModeloSubArray = New System.Windows.Forms.ComboBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.numeroDeSubs = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.jEstado = New System.Windows.Forms.CheckBox()
        Me.autoangulamiento = New System.Windows.Forms.Button()
        Me.gain_master = New System.Windows.Forms.NumericUpDown()
        Me.elije_modelo_de_array = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.delay_master = New System.Windows.Forms.NumericUpDown()
        Me.xsuperior = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.rotaciontotal = New System.Windows.Forms.NumericUpDown()
        Me.ysuperior = New System.Windows.Forms.NumericUpDown()
        Me.numerodeclusters = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panelarray = New System.Windows.Forms.Panel()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.delay7 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.delay8 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.delay6 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.delay5 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.delay4 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.delay3 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.delay2 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.delay1 = New System.Windows.Forms.NumericUpDown()
        Me.delay11 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.delay10 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.delay9 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.delay16 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.delay12 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.delay15 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.delay14 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.delay13 = New System.Windows.Forms.NumericUpDown()
        Me.mute16 = New System.Windows.Forms.Button()
        Me.gain16 = New System.Windows.Forms.NumericUpDown()
        Me.l16 = New System.Windows.Forms.Label()
        Me.cajay16 = New System.Windows.Forms.TextBox()
        Me.cajax16 = New System.Windows.Forms.TextBox()
        Me.mute15 = New System.Windows.Forms.Button()
        Me.mute14 = New System.Windows.Forms.Button()
        Me.mute13 = New System.Windows.Forms.Button()
        Me.gain15 = New System.Windows.Forms.NumericUpDown()
        Me.gain14 = New System.Windows.Forms.NumericUpDown()
        Me.gain13 = New System.Windows.Forms.NumericUpDown()
        Me.cajax13 = New System.Windows.Forms.TextBox()
        Me.cajay13 = New System.Windows.Forms.TextBox()
        Me.l13 = New System.Windows.Forms.Label()
        Me.l14 = New System.Windows.Forms.Label()
        Me.l15 = New System.Windows.Forms.Label()
        Me.cajax14 = New System.Windows.Forms.TextBox()
        Me.cajay15 = New System.Windows.Forms.TextBox()
        Me.cajax15 = New System.Windows.Forms.TextBox()
        Me.cajay14 = New System.Windows.Forms.TextBox()
        Me.mute12 = New System.Windows.Forms.Button()
        Me.gain12 = New System.Windows.Forms.NumericUpDown()
        Me.l12 = New System.Windows.Forms.Label()
        Me.cajay12 = New System.Windows.Forms.TextBox()
        Me.cajax12 = New System.Windows.Forms.TextBox()
        Me.mute11 = New System.Windows.Forms.Button()
        Me.mute10 = New System.Windows.Forms.Button()
        Me.mute9 = New System.Windows.Forms.Button()
        Me.mute8 = New System.Windows.Forms.Button()
        Me.mute7 = New System.Windows.Forms.Button()
        Me.mute6 = New System.Windows.Forms.Button()
        Me.mute5 = New System.Windows.Forms.Button()
        Me.mute4 = New System.Windows.Forms.Button()
        Me.mute3 = New System.Windows.Forms.Button()
        Me.mute2 = New System.Windows.Forms.Button()
        Me.mute1 = New System.Windows.Forms.Button()
        Me.gain11 = New System.Windows.Forms.NumericUpDown()
        Me.gain10 = New System.Windows.Forms.NumericUpDown()
        Me.gain9 = New System.Windows.Forms.NumericUpDown()
        Me.gain8 = New System.Windows.Forms.NumericUpDown()
        Me.gain7 = New System.Windows.Forms.NumericUpDown()
        Me.gain6 = New System.Windows.Forms.NumericUpDown()
        Me.gain5 = New System.Windows.Forms.NumericUpDown()
        Me.gain4 = New System.Windows.Forms.NumericUpDown()
        Me.gain3 = New System.Windows.Forms.NumericUpDown()
        Me.gain2 = New System.Windows.Forms.NumericUpDown()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.gain1 = New System.Windows.Forms.NumericUpDown()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.cajax9 = New System.Windows.Forms.TextBox()
        Me.cajay9 = New System.Windows.Forms.TextBox()
        Me.l9 = New System.Windows.Forms.Label()
        Me.l10 = New System.Windows.Forms.Label()
        Me.l11 = New System.Windows.Forms.Label()
        Me.cajax10 = New System.Windows.Forms.TextBox()
        Me.cajay11 = New System.Windows.Forms.TextBox()
        Me.cajax11 = New System.Windows.Forms.TextBox()
        Me.cajay10 = New System.Windows.Forms.TextBox()
        Me.cajax1 = New System.Windows.Forms.TextBox()
        Me.cajay1 = New System.Windows.Forms.TextBox()
        Me.l1 = New System.Windows.Forms.Label()
        Me.l2 = New System.Windows.Forms.Label()
        Me.l3 = New System.Windows.Forms.Label()
        Me.l4 = New System.Windows.Forms.Label()
        Me.l8 = New System.Windows.Forms.Label()
        Me.l7 = New System.Windows.Forms.Label()
        Me.l5 = New System.Windows.Forms.Label()
        Me.l6 = New System.Windows.Forms.Label()
        Me.cajay5 = New System.Windows.Forms.TextBox()
        Me.cajax7 = New System.Windows.Forms.TextBox()
        Me.cajax8 = New System.Windows.Forms.TextBox()
        Me.cajax6 = New System.Windows.Forms.TextBox()
        Me.cajax4 = New System.Windows.Forms.TextBox()
        Me.cajay6 = New System.Windows.Forms.TextBox()
        Me.cajay7 = New System.Windows.Forms.TextBox()
        Me.cajay8 = New System.Windows.Forms.TextBox()
        Me.cajax2 = New System.Windows.Forms.TextBox()
        Me.cajax5 = New System.Windows.Forms.TextBox()
        Me.cajay3 = New System.Windows.Forms.TextBox()
        Me.cajay4 = New System.Windows.Forms.TextBox()
        Me.cajax3 = New System.Windows.Forms.TextBox()
        Me.cajay2 = New System.Windows.Forms.TextBox()
        Me.jPanel = New System.Windows.Forms.Panel()
        Me.Panel12.SuspendLayout()
        CType(Me.numeroDeSubs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_master, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xsuperior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotaciontotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ysuperior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numerodeclusters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelarray.SuspendLayout()
        CType(Me.delay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.jPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(386, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(234, 22)
        Me.Label13.TabIndex = 1064
        Me.Label13.Text = "Individual speaker controls"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 22)
        Me.Label2.TabIndex = 1063
        Me.Label2.Text = "Main line array controls"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.comboModeloSubArray)
        Me.Panel12.Controls.Add(Me.Label169)
        Me.Panel12.Controls.Add(Me.numeroDeSubs)
        Me.Panel12.Controls.Add(Me.Label61)
        Me.Panel12.Controls.Add(Me.jEstado)
        Me.Panel12.Controls.Add(Me.autoangulamiento)
        Me.Panel12.Controls.Add(Me.gain_master)
        Me.Panel12.Controls.Add(Me.elije_modelo_de_array)
        Me.Panel12.Controls.Add(Me.Label32)
        Me.Panel12.Controls.Add(Me.delay_master)
        Me.Panel12.Controls.Add(Me.xsuperior)
        Me.Panel12.Controls.Add(Me.Label33)
        Me.Panel12.Controls.Add(Me.Label23)
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.rotaciontotal)
        Me.Panel12.Controls.Add(Me.ysuperior)
        Me.Panel12.Controls.Add(Me.numerodeclusters)
        Me.Panel12.Controls.Add(Me.Label22)
        Me.Panel12.Location = New System.Drawing.Point(9, 35)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(358, 181)
        Me.Panel12.TabIndex = 1062
        '
        'comboModeloSubArray
        '
        Me.comboModeloSubArray.BackColor = System.Drawing.Color.White
        Me.comboModeloSubArray.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboModeloSubArray.ForeColor = System.Drawing.Color.Black
        Me.comboModeloSubArray.FormattingEnabled = True
        Me.comboModeloSubArray.Location = New System.Drawing.Point(181, 8)
        Me.comboModeloSubArray.Name = "comboModeloSubArray"
        Me.comboModeloSubArray.Size = New System.Drawing.Size(97, 26)
        Me.comboModeloSubArray.TabIndex = 906
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(64, 152)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(60, 13)
        Me.Label169.TabIndex = 905
        Me.Label169.Text = "Sub Count:"
        '
        'numeroDeSubs
        '
        Me.numeroDeSubs.BackColor = System.Drawing.SystemColors.Window
        Me.numeroDeSubs.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numeroDeSubs.ForeColor = System.Drawing.Color.Black
        Me.numeroDeSubs.Location = New System.Drawing.Point(131, 147)
        Me.numeroDeSubs.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.numeroDeSubs.Minimum = New Decimal(New Integer() {25, 0, 0, -2147483648})
        Me.numeroDeSubs.Name = "numeroDeSubs"
        Me.numeroDeSubs.Size = New System.Drawing.Size(69, 26)
        Me.numeroDeSubs.TabIndex = 904
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(12, 13)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(47, 16)
        Me.Label61.TabIndex = 795
        Me.Label61.Text = "Model:"
        '
        'jEstado
        '
        Me.jEstado.AutoSize = True
        Me.jEstado.Checked = True
        Me.jEstado.CheckState = System.Windows.Forms.CheckState.Checked
        Me.jEstado.Location = New System.Drawing.Point(289, 8)
        Me.jEstado.Name = "jEstado"
        Me.jEstado.Size = New System.Drawing.Size(56, 17)
        Me.jEstado.TabIndex = 903
        Me.jEstado.Text = "Active"
        Me.jEstado.UseVisualStyleBackColor = True
        '
        'autoangulamiento
        '
        Me.autoangulamiento.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoangulamiento.ForeColor = System.Drawing.Color.Black
        Me.autoangulamiento.Location = New System.Drawing.Point(228, 149)
        Me.autoangulamiento.Name = "autoangulamiento"
        Me.autoangulamiento.Size = New System.Drawing.Size(117, 27)
        Me.autoangulamiento.TabIndex = 665
        Me.autoangulamiento.Text = "Auto - Angulamiento"
        Me.autoangulamiento.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.autoangulamiento.UseVisualStyleBackColor = True
        Me.autoangulamiento.Visible = False
        '
        'gain_master
        '
        Me.gain_master.BackColor = System.Drawing.SystemColors.Window
        Me.gain_master.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master.ForeColor = System.Drawing.Color.Black
        Me.gain_master.Location = New System.Drawing.Point(228, 115)
        Me.gain_master.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.gain_master.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_master.Name = "gain_master"
        Me.gain_master.Size = New System.Drawing.Size(50, 26)
        Me.gain_master.TabIndex = 883
        '
        'elije_modelo_de_array
        '
        Me.elije_modelo_de_array.BackColor = System.Drawing.Color.White
        Me.elije_modelo_de_array.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_de_array.ForeColor = System.Drawing.Color.Black
        Me.elije_modelo_de_array.FormattingEnabled = True
        Me.elije_modelo_de_array.Location = New System.Drawing.Point(62, 8)
        Me.elije_modelo_de_array.Name = "elije_modelo_de_array"
        Me.elije_modelo_de_array.Size = New System.Drawing.Size(113, 26)
        Me.elije_modelo_de_array.TabIndex = 574
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(225, 99)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 13)
        Me.Label32.TabIndex = 886
        Me.Label32.Text = "Gain (dB)"
        '
        'delay_master
        '
        Me.delay_master.BackColor = System.Drawing.SystemColors.Window
        Me.delay_master.DecimalPlaces = 2
        Me.delay_master.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master.ForeColor = System.Drawing.Color.Black
        Me.delay_master.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master.Location = New System.Drawing.Point(282, 114)
        Me.delay_master.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master.Name = "delay_master"
        Me.delay_master.Size = New System.Drawing.Size(63, 26)
        Me.delay_master.TabIndex = 882
        '
        'xsuperior
        '
        Me.xsuperior.BackColor = System.Drawing.SystemColors.Window
        Me.xsuperior.DecimalPlaces = 2
        Me.xsuperior.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xsuperior.ForeColor = System.Drawing.Color.Black
        Me.xsuperior.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.xsuperior.Location = New System.Drawing.Point(131, 50)
        Me.xsuperior.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.xsuperior.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.xsuperior.Name = "xsuperior"
        Me.xsuperior.Size = New System.Drawing.Size(99, 26)
        Me.xsuperior.TabIndex = 876
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(282, 98)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 13)
        Me.Label33.TabIndex = 885
        Me.Label33.Text = "Delay(ms)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(46, 123)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 881
        Me.Label23.Text = "Bumper angle :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(61, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(54, 13)
        Me.Label20.TabIndex = 875
        Me.Label20.Text = "Location :"
        '
        'rotaciontotal
        '
        Me.rotaciontotal.BackColor = System.Drawing.SystemColors.Window
        Me.rotaciontotal.DecimalPlaces = 1
        Me.rotaciontotal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotaciontotal.ForeColor = System.Drawing.Color.Black
        Me.rotaciontotal.Location = New System.Drawing.Point(131, 114)
        Me.rotaciontotal.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.rotaciontotal.Minimum = New Decimal(New Integer() {25, 0, 0, -2147483648})
        Me.rotaciontotal.Name = "rotaciontotal"
        Me.rotaciontotal.Size = New System.Drawing.Size(69, 26)
        Me.rotaciontotal.TabIndex = 880
        '
        'ysuperior
        '
        Me.ysuperior.BackColor = System.Drawing.SystemColors.Window
        Me.ysuperior.DecimalPlaces = 2
        Me.ysuperior.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ysuperior.ForeColor = System.Drawing.Color.Black
        Me.ysuperior.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ysuperior.Location = New System.Drawing.Point(241, 50)
        Me.ysuperior.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.ysuperior.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.ysuperior.Name = "ysuperior"
        Me.ysuperior.Size = New System.Drawing.Size(104, 26)
        Me.ysuperior.TabIndex = 877
        '
        'numerodeclusters
        '
        Me.numerodeclusters.BackColor = System.Drawing.SystemColors.Window
        Me.numerodeclusters.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numerodeclusters.ForeColor = System.Drawing.Color.Black
        Me.numerodeclusters.Location = New System.Drawing.Point(131, 82)
        Me.numerodeclusters.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.numerodeclusters.Name = "numerodeclusters"
        Me.numerodeclusters.Size = New System.Drawing.Size(50, 26)
        Me.numerodeclusters.TabIndex = 879
        Me.numerodeclusters.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(54, 90)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(61, 13)
        Me.Label22.TabIndex = 878
        Me.Label22.Text = "Box count :"
        '
        'Panelarray
        '
        Me.Panelarray.AutoScroll = True
        Me.Panelarray.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panelarray.Controls.Add(Me.ComboBox16)
        Me.Panelarray.Controls.Add(Me.delay7)
        Me.Panelarray.Controls.Add(Me.ComboBox15)
        Me.Panelarray.Controls.Add(Me.delay8)
        Me.Panelarray.Controls.Add(Me.ComboBox14)
        Me.Panelarray.Controls.Add(Me.delay6)
        Me.Panelarray.Controls.Add(Me.ComboBox13)
        Me.Panelarray.Controls.Add(Me.delay5)
        Me.Panelarray.Controls.Add(Me.ComboBox12)
        Me.Panelarray.Controls.Add(Me.delay4)
        Me.Panelarray.Controls.Add(Me.ComboBox11)
        Me.Panelarray.Controls.Add(Me.delay3)
        Me.Panelarray.Controls.Add(Me.ComboBox10)
        Me.Panelarray.Controls.Add(Me.delay2)
        Me.Panelarray.Controls.Add(Me.ComboBox9)
        Me.Panelarray.Controls.Add(Me.delay1)
        Me.Panelarray.Controls.Add(Me.delay11)
        Me.Panelarray.Controls.Add(Me.ComboBox8)
        Me.Panelarray.Controls.Add(Me.delay10)
        Me.Panelarray.Controls.Add(Me.ComboBox7)
        Me.Panelarray.Controls.Add(Me.delay9)
        Me.Panelarray.Controls.Add(Me.ComboBox6)
        Me.Panelarray.Controls.Add(Me.delay16)
        Me.Panelarray.Controls.Add(Me.ComboBox5)
        Me.Panelarray.Controls.Add(Me.Label59)
        Me.Panelarray.Controls.Add(Me.ComboBox4)
        Me.Panelarray.Controls.Add(Me.delay12)
        Me.Panelarray.Controls.Add(Me.ComboBox3)
        Me.Panelarray.Controls.Add(Me.delay15)
        Me.Panelarray.Controls.Add(Me.ComboBox2)
        Me.Panelarray.Controls.Add(Me.delay14)
        Me.Panelarray.Controls.Add(Me.ComboBox1)
        Me.Panelarray.Controls.Add(Me.delay13)
        Me.Panelarray.Controls.Add(Me.mute16)
        Me.Panelarray.Controls.Add(Me.gain16)
        Me.Panelarray.Controls.Add(Me.l16)
        Me.Panelarray.Controls.Add(Me.cajay16)
        Me.Panelarray.Controls.Add(Me.cajax16)
        Me.Panelarray.Controls.Add(Me.mute15)
        Me.Panelarray.Controls.Add(Me.mute14)
        Me.Panelarray.Controls.Add(Me.mute13)
        Me.Panelarray.Controls.Add(Me.gain15)
        Me.Panelarray.Controls.Add(Me.gain14)
        Me.Panelarray.Controls.Add(Me.gain13)
        Me.Panelarray.Controls.Add(Me.cajax13)
        Me.Panelarray.Controls.Add(Me.cajay13)
        Me.Panelarray.Controls.Add(Me.l13)
        Me.Panelarray.Controls.Add(Me.l14)
        Me.Panelarray.Controls.Add(Me.l15)
        Me.Panelarray.Controls.Add(Me.cajax14)
        Me.Panelarray.Controls.Add(Me.cajay15)
        Me.Panelarray.Controls.Add(Me.cajax15)
        Me.Panelarray.Controls.Add(Me.cajay14)
        Me.Panelarray.Controls.Add(Me.mute12)
        Me.Panelarray.Controls.Add(Me.gain12)
        Me.Panelarray.Controls.Add(Me.l12)
        Me.Panelarray.Controls.Add(Me.cajay12)
        Me.Panelarray.Controls.Add(Me.cajax12)
        Me.Panelarray.Controls.Add(Me.mute11)
        Me.Panelarray.Controls.Add(Me.mute10)
        Me.Panelarray.Controls.Add(Me.mute9)
        Me.Panelarray.Controls.Add(Me.mute8)
        Me.Panelarray.Controls.Add(Me.mute7)
        Me.Panelarray.Controls.Add(Me.mute6)
        Me.Panelarray.Controls.Add(Me.mute5)
        Me.Panelarray.Controls.Add(Me.mute4)
        Me.Panelarray.Controls.Add(Me.mute3)
        Me.Panelarray.Controls.Add(Me.mute2)
        Me.Panelarray.Controls.Add(Me.mute1)
        Me.Panelarray.Controls.Add(Me.gain11)
        Me.Panelarray.Controls.Add(Me.gain10)
        Me.Panelarray.Controls.Add(Me.gain9)
        Me.Panelarray.Controls.Add(Me.gain8)
        Me.Panelarray.Controls.Add(Me.gain7)
        Me.Panelarray.Controls.Add(Me.gain6)
        Me.Panelarray.Controls.Add(Me.gain5)
        Me.Panelarray.Controls.Add(Me.gain4)
        Me.Panelarray.Controls.Add(Me.gain3)
        Me.Panelarray.Controls.Add(Me.gain2)
        Me.Panelarray.Controls.Add(Me.Label62)
        Me.Panelarray.Controls.Add(Me.gain1)
        Me.Panelarray.Controls.Add(Me.Label60)
        Me.Panelarray.Controls.Add(Me.Label58)
        Me.Panelarray.Controls.Add(Me.Label47)
        Me.Panelarray.Controls.Add(Me.Label46)
        Me.Panelarray.Controls.Add(Me.cajax9)
        Me.Panelarray.Controls.Add(Me.cajay9)
        Me.Panelarray.Controls.Add(Me.l9)
        Me.Panelarray.Controls.Add(Me.l10)
        Me.Panelarray.Controls.Add(Me.l11)
        Me.Panelarray.Controls.Add(Me.cajax10)
        Me.Panelarray.Controls.Add(Me.cajay11)
        Me.Panelarray.Controls.Add(Me.cajax11)
        Me.Panelarray.Controls.Add(Me.cajay10)
        Me.Panelarray.Controls.Add(Me.cajax1)
        Me.Panelarray.Controls.Add(Me.cajay1)
        Me.Panelarray.Controls.Add(Me.l1)
        Me.Panelarray.Controls.Add(Me.l2)
        Me.Panelarray.Controls.Add(Me.l3)
        Me.Panelarray.Controls.Add(Me.l4)
        Me.Panelarray.Controls.Add(Me.l8)
        Me.Panelarray.Controls.Add(Me.l7)
        Me.Panelarray.Controls.Add(Me.l5)
        Me.Panelarray.Controls.Add(Me.l6)
        Me.Panelarray.Controls.Add(Me.cajay5)
        Me.Panelarray.Controls.Add(Me.cajax7)
        Me.Panelarray.Controls.Add(Me.cajax8)
        Me.Panelarray.Controls.Add(Me.cajax6)
        Me.Panelarray.Controls.Add(Me.cajax4)
        Me.Panelarray.Controls.Add(Me.cajay6)
        Me.Panelarray.Controls.Add(Me.cajay7)
        Me.Panelarray.Controls.Add(Me.cajay8)
        Me.Panelarray.Controls.Add(Me.cajax2)
        Me.Panelarray.Controls.Add(Me.cajax5)
        Me.Panelarray.Controls.Add(Me.cajay3)
        Me.Panelarray.Controls.Add(Me.cajay4)
        Me.Panelarray.Controls.Add(Me.cajax3)
        Me.Panelarray.Controls.Add(Me.cajay2)
        Me.Panelarray.Location = New System.Drawing.Point(383, 35)
        Me.Panelarray.Name = "Panelarray"
        Me.Panelarray.Size = New System.Drawing.Size(330, 181)
        Me.Panelarray.TabIndex = 1061
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox16.Location = New System.Drawing.Point(195, 427)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox16.TabIndex = 902
        Me.ComboBox16.Tag = "16"
        '
        'delay7
        '
        Me.delay7.BackColor = System.Drawing.SystemColors.Window
        Me.delay7.DecimalPlaces = 2
        Me.delay7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay7.ForeColor = System.Drawing.Color.Black
        Me.delay7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay7.Location = New System.Drawing.Point(124, 182)
        Me.delay7.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay7.Name = "delay7"
        Me.delay7.Size = New System.Drawing.Size(65, 26)
        Me.delay7.TabIndex = 770
        Me.delay7.Tag = "7"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox15.Location = New System.Drawing.Point(195, 401)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox15.TabIndex = 901
        Me.ComboBox15.Tag = "15"
        '
        'delay8
        '
        Me.delay8.BackColor = System.Drawing.SystemColors.Window
        Me.delay8.DecimalPlaces = 2
        Me.delay8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay8.ForeColor = System.Drawing.Color.Black
        Me.delay8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay8.Location = New System.Drawing.Point(124, 210)
        Me.delay8.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay8.Name = "delay8"
        Me.delay8.Size = New System.Drawing.Size(65, 26)
        Me.delay8.TabIndex = 771
        Me.delay8.Tag = "8"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox14.Location = New System.Drawing.Point(195, 374)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox14.TabIndex = 900
        Me.ComboBox14.Tag = "14"
        '
        'delay6
        '
        Me.delay6.BackColor = System.Drawing.SystemColors.Window
        Me.delay6.DecimalPlaces = 2
        Me.delay6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay6.ForeColor = System.Drawing.Color.Black
        Me.delay6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay6.Location = New System.Drawing.Point(124, 157)
        Me.delay6.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay6.Name = "delay6"
        Me.delay6.Size = New System.Drawing.Size(65, 26)
        Me.delay6.TabIndex = 769
        Me.delay6.Tag = "6"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox13.Location = New System.Drawing.Point(195, 349)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox13.TabIndex = 899
        Me.ComboBox13.Tag = "13"
        '
        'delay5
        '
        Me.delay5.BackColor = System.Drawing.SystemColors.Window
        Me.delay5.DecimalPlaces = 2
        Me.delay5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay5.ForeColor = System.Drawing.Color.Black
        Me.delay5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay5.Location = New System.Drawing.Point(124, 131)
        Me.delay5.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay5.Name = "delay5"
        Me.delay5.Size = New System.Drawing.Size(65, 26)
        Me.delay5.TabIndex = 768
        Me.delay5.Tag = "5"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox12.Location = New System.Drawing.Point(195, 322)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox12.TabIndex = 898
        Me.ComboBox12.Tag = "12"
        '
        'delay4
        '
        Me.delay4.BackColor = System.Drawing.SystemColors.Window
        Me.delay4.DecimalPlaces = 2
        Me.delay4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay4.ForeColor = System.Drawing.Color.Black
        Me.delay4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay4.Location = New System.Drawing.Point(124, 104)
        Me.delay4.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay4.Name = "delay4"
        Me.delay4.Size = New System.Drawing.Size(65, 26)
        Me.delay4.TabIndex = 767
        Me.delay4.Tag = "4"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox11.Location = New System.Drawing.Point(195, 295)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox11.TabIndex = 897
        Me.ComboBox11.Tag = "11"
        '
        'delay3
        '
        Me.delay3.BackColor = System.Drawing.SystemColors.Window
        Me.delay3.DecimalPlaces = 2
        Me.delay3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay3.ForeColor = System.Drawing.Color.Black
        Me.delay3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay3.Location = New System.Drawing.Point(124, 78)
        Me.delay3.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay3.Name = "delay3"
        Me.delay3.Size = New System.Drawing.Size(65, 26)
        Me.delay3.TabIndex = 766
        Me.delay3.Tag = "3"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox10.Location = New System.Drawing.Point(195, 268)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox10.TabIndex = 896
        Me.ComboBox10.Tag = "10"
        '
        'delay2
        '
        Me.delay2.BackColor = System.Drawing.SystemColors.Window
        Me.delay2.DecimalPlaces = 2
        Me.delay2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay2.ForeColor = System.Drawing.Color.Black
        Me.delay2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay2.Location = New System.Drawing.Point(124, 53)
        Me.delay2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay2.Name = "delay2"
        Me.delay2.Size = New System.Drawing.Size(65, 26)
        Me.delay2.TabIndex = 765
        Me.delay2.Tag = "2"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox9.Location = New System.Drawing.Point(195, 230)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox9.TabIndex = 895
        Me.ComboBox9.Tag = "9"
        '
        'delay1
        '
        Me.delay1.BackColor = System.Drawing.SystemColors.Window
        Me.delay1.DecimalPlaces = 2
        Me.delay1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay1.ForeColor = System.Drawing.Color.Black
        Me.delay1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay1.Location = New System.Drawing.Point(124, 27)
        Me.delay1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay1.Name = "delay1"
        Me.delay1.Size = New System.Drawing.Size(65, 26)
        Me.delay1.TabIndex = 764
        Me.delay1.Tag = "1"
        '
        'delay11
        '
        Me.delay11.BackColor = System.Drawing.SystemColors.Window
        Me.delay11.DecimalPlaces = 2
        Me.delay11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay11.ForeColor = System.Drawing.Color.Black
        Me.delay11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay11.Location = New System.Drawing.Point(124, 291)
        Me.delay11.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay11.Name = "delay11"
        Me.delay11.Size = New System.Drawing.Size(65, 26)
        Me.delay11.TabIndex = 789
        Me.delay11.Tag = "11"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox8.Location = New System.Drawing.Point(195, 204)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox8.TabIndex = 894
        Me.ComboBox8.Tag = "8"
        '
        'delay10
        '
        Me.delay10.BackColor = System.Drawing.SystemColors.Window
        Me.delay10.DecimalPlaces = 2
        Me.delay10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay10.ForeColor = System.Drawing.Color.Black
        Me.delay10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay10.Location = New System.Drawing.Point(124, 265)
        Me.delay10.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay10.Name = "delay10"
        Me.delay10.Size = New System.Drawing.Size(65, 26)
        Me.delay10.TabIndex = 788
        Me.delay10.Tag = "10"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox7.Location = New System.Drawing.Point(195, 179)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox7.TabIndex = 893
        Me.ComboBox7.Tag = "7"
        '
        'delay9
        '
        Me.delay9.BackColor = System.Drawing.SystemColors.Window
        Me.delay9.DecimalPlaces = 2
        Me.delay9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay9.ForeColor = System.Drawing.Color.Black
        Me.delay9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay9.Location = New System.Drawing.Point(124, 236)
        Me.delay9.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay9.Name = "delay9"
        Me.delay9.Size = New System.Drawing.Size(65, 26)
        Me.delay9.TabIndex = 787
        Me.delay9.Tag = "9"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox6.Location = New System.Drawing.Point(195, 152)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox6.TabIndex = 892
        Me.ComboBox6.Tag = "6"
        '
        'delay16
        '
        Me.delay16.BackColor = System.Drawing.SystemColors.Window
        Me.delay16.DecimalPlaces = 2
        Me.delay16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay16.ForeColor = System.Drawing.Color.Black
        Me.delay16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay16.Location = New System.Drawing.Point(124, 428)
        Me.delay16.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay16.Name = "delay16"
        Me.delay16.Size = New System.Drawing.Size(65, 26)
        Me.delay16.TabIndex = 871
        Me.delay16.Tag = "16"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox5.Location = New System.Drawing.Point(195, 125)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox5.TabIndex = 891
        Me.ComboBox5.Tag = "5"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Green
        Me.Label59.Location = New System.Drawing.Point(127, 9)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 13)
        Me.Label59.TabIndex = 793
        Me.Label59.Text = "Delay(ms)"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox4.Location = New System.Drawing.Point(195, 102)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox4.TabIndex = 890
        Me.ComboBox4.Tag = "4"
        '
        'delay12
        '
        Me.delay12.BackColor = System.Drawing.SystemColors.Window
        Me.delay12.DecimalPlaces = 2
        Me.delay12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay12.ForeColor = System.Drawing.Color.Black
        Me.delay12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay12.Location = New System.Drawing.Point(124, 319)
        Me.delay12.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay12.Name = "delay12"
        Me.delay12.Size = New System.Drawing.Size(65, 26)
        Me.delay12.TabIndex = 835
        Me.delay12.Tag = "12"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox3.Location = New System.Drawing.Point(195, 77)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox3.TabIndex = 889
        Me.ComboBox3.Tag = "3"
        '
        'delay15
        '
        Me.delay15.BackColor = System.Drawing.SystemColors.Window
        Me.delay15.DecimalPlaces = 2
        Me.delay15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay15.ForeColor = System.Drawing.Color.Black
        Me.delay15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay15.Location = New System.Drawing.Point(124, 400)
        Me.delay15.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay15.Name = "delay15"
        Me.delay15.Size = New System.Drawing.Size(65, 26)
        Me.delay15.TabIndex = 856
        Me.delay15.Tag = "15"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox2.Location = New System.Drawing.Point(195, 52)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox2.TabIndex = 888
        Me.ComboBox2.Tag = "2"
        '
        'delay14
        '
        Me.delay14.BackColor = System.Drawing.SystemColors.Window
        Me.delay14.DecimalPlaces = 2
        Me.delay14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay14.ForeColor = System.Drawing.Color.Black
        Me.delay14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay14.Location = New System.Drawing.Point(124, 374)
        Me.delay14.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay14.Name = "delay14"
        Me.delay14.Size = New System.Drawing.Size(65, 26)
        Me.delay14.TabIndex = 855
        Me.delay14.Tag = "14"
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox1.Location = New System.Drawing.Point(195, 27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox1.TabIndex = 887
        Me.ComboBox1.Tag = "1"
        '
        'delay13
        '
        Me.delay13.BackColor = System.Drawing.SystemColors.Window
        Me.delay13.DecimalPlaces = 2
        Me.delay13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay13.ForeColor = System.Drawing.Color.Black
        Me.delay13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay13.Location = New System.Drawing.Point(124, 345)
        Me.delay13.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay13.Name = "delay13"
        Me.delay13.Size = New System.Drawing.Size(65, 26)
        Me.delay13.TabIndex = 854
        Me.delay13.Tag = "13"
        '
        'mute16
        '
        Me.mute16.Image = My.Resources.Resources.mute2
        Me.mute16.Location = New System.Drawing.Point(27, 429)
        Me.mute16.Name = "mute16"
        Me.mute16.Size = New System.Drawing.Size(20, 20)
        Me.mute16.TabIndex = 874
        Me.mute16.Tag = "16"
        Me.mute16.UseVisualStyleBackColor = True
        '
        'gain16
        '
        Me.gain16.BackColor = System.Drawing.SystemColors.Window
        Me.gain16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain16.ForeColor = System.Drawing.Color.Black
        Me.gain16.Location = New System.Drawing.Point(53, 427)
        Me.gain16.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain16.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain16.Name = "gain16"
        Me.gain16.Size = New System.Drawing.Size(65, 26)
        Me.gain16.TabIndex = 873
        Me.gain16.Tag = "16"
        '
        'l16
        '
        Me.l16.AutoSize = True
        Me.l16.Location = New System.Drawing.Point(9, 434)
        Me.l16.Name = "l16"
        Me.l16.Size = New System.Drawing.Size(19, 13)
        Me.l16.TabIndex = 866
        Me.l16.Text = "16"
        '
        'cajay16
        '
        Me.cajay16.BackColor = System.Drawing.Color.Silver
        Me.cajay16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay16.Location = New System.Drawing.Point(331, 427)
        Me.cajay16.Name = "cajay16"
        Me.cajay16.Size = New System.Drawing.Size(60, 26)
        Me.cajay16.TabIndex = 867
        Me.cajay16.Tag = "16"
        Me.cajay16.Visible = False
        '
        'cajax16
        '
        Me.cajax16.BackColor = System.Drawing.Color.Silver
        Me.cajax16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax16.Location = New System.Drawing.Point(265, 429)
        Me.cajax16.Name = "cajax16"
        Me.cajax16.Size = New System.Drawing.Size(60, 26)
        Me.cajax16.TabIndex = 868
        Me.cajax16.Tag = "16"
        Me.cajax16.Visible = False
        '
        'mute15
        '
        Me.mute15.Image = My.Resources.Resources.mute2
        Me.mute15.Location = New System.Drawing.Point(27, 401)
        Me.mute15.Name = "mute15"
        Me.mute15.Size = New System.Drawing.Size(20, 20)
        Me.mute15.TabIndex = 865
        Me.mute15.Tag = "15"
        Me.mute15.UseVisualStyleBackColor = True
        '
        'mute14
        '
        Me.mute14.Image = My.Resources.Resources.mute2
        Me.mute14.Location = New System.Drawing.Point(27, 376)
        Me.mute14.Name = "mute14"
        Me.mute14.Size = New System.Drawing.Size(20, 20)
        Me.mute14.TabIndex = 864
        Me.mute14.Tag = "14"
        Me.mute14.UseVisualStyleBackColor = True
        '
        'mute13
        '
        Me.mute13.Image = My.Resources.Resources.mute2
        Me.mute13.Location = New System.Drawing.Point(27, 348)
        Me.mute13.Name = "mute13"
        Me.mute13.Size = New System.Drawing.Size(20, 20)
        Me.mute13.TabIndex = 863
        Me.mute13.Tag = "13"
        Me.mute13.UseVisualStyleBackColor = True
        '
        'gain15
        '
        Me.gain15.BackColor = System.Drawing.SystemColors.Window
        Me.gain15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain15.ForeColor = System.Drawing.Color.Black
        Me.gain15.Location = New System.Drawing.Point(53, 399)
        Me.gain15.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain15.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain15.Name = "gain15"
        Me.gain15.Size = New System.Drawing.Size(65, 26)
        Me.gain15.TabIndex = 862
        Me.gain15.Tag = "15"
        '
        'gain14
        '
        Me.gain14.BackColor = System.Drawing.SystemColors.Window
        Me.gain14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain14.ForeColor = System.Drawing.Color.Black
        Me.gain14.Location = New System.Drawing.Point(53, 372)
        Me.gain14.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain14.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain14.Name = "gain14"
        Me.gain14.Size = New System.Drawing.Size(65, 26)
        Me.gain14.TabIndex = 861
        Me.gain14.Tag = "14"
        '
        'gain13
        '
        Me.gain13.BackColor = System.Drawing.SystemColors.Window
        Me.gain13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain13.ForeColor = System.Drawing.Color.Black
        Me.gain13.Location = New System.Drawing.Point(53, 343)
        Me.gain13.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain13.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain13.Name = "gain13"
        Me.gain13.Size = New System.Drawing.Size(65, 26)
        Me.gain13.TabIndex = 860
        Me.gain13.Tag = "13"
        '
        'cajax13
        '
        Me.cajax13.BackColor = System.Drawing.Color.Silver
        Me.cajax13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax13.Location = New System.Drawing.Point(265, 345)
        Me.cajax13.Name = "cajax13"
        Me.cajax13.Size = New System.Drawing.Size(60, 26)
        Me.cajax13.TabIndex = 839
        Me.cajax13.Tag = "13"
        Me.cajax13.Visible = False
        '
        'cajay13
        '
        Me.cajay13.BackColor = System.Drawing.Color.Silver
        Me.cajay13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay13.Location = New System.Drawing.Point(331, 343)
        Me.cajay13.Name = "cajay13"
        Me.cajay13.Size = New System.Drawing.Size(60, 26)
        Me.cajay13.TabIndex = 840
        Me.cajay13.Tag = "13"
        Me.cajay13.Visible = False
        '
        'l13
        '
        Me.l13.AutoSize = True
        Me.l13.Location = New System.Drawing.Point(10, 353)
        Me.l13.Name = "l13"
        Me.l13.Size = New System.Drawing.Size(19, 13)
        Me.l13.TabIndex = 841
        Me.l13.Text = "13"
        '
        'l14
        '
        Me.l14.AutoSize = True
        Me.l14.Location = New System.Drawing.Point(9, 381)
        Me.l14.Name = "l14"
        Me.l14.Size = New System.Drawing.Size(19, 13)
        Me.l14.TabIndex = 842
        Me.l14.Text = "14"
        '
        'l15
        '
        Me.l15.AutoSize = True
        Me.l15.Location = New System.Drawing.Point(9, 407)
        Me.l15.Name = "l15"
        Me.l15.Size = New System.Drawing.Size(19, 13)
        Me.l15.TabIndex = 843
        Me.l15.Text = "15"
        '
        'cajax14
        '
        Me.cajax14.BackColor = System.Drawing.Color.Silver
        Me.cajax14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax14.Location = New System.Drawing.Point(265, 374)
        Me.cajax14.Name = "cajax14"
        Me.cajax14.Size = New System.Drawing.Size(60, 26)
        Me.cajax14.TabIndex = 844
        Me.cajax14.Tag = "14"
        Me.cajax14.Visible = False
        '
        'cajay15
        '
        Me.cajay15.BackColor = System.Drawing.Color.Silver
        Me.cajay15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay15.Location = New System.Drawing.Point(331, 399)
        Me.cajay15.Name = "cajay15"
        Me.cajay15.Size = New System.Drawing.Size(60, 26)
        Me.cajay15.TabIndex = 845
        Me.cajay15.Tag = "15"
        Me.cajay15.Visible = False
        '
        'cajax15
        '
        Me.cajax15.BackColor = System.Drawing.Color.Silver
        Me.cajax15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax15.Location = New System.Drawing.Point(265, 401)
        Me.cajax15.Name = "cajax15"
        Me.cajax15.Size = New System.Drawing.Size(60, 26)
        Me.cajax15.TabIndex = 846
        Me.cajax15.Tag = "15"
        Me.cajax15.Visible = False
        '
        'cajay14
        '
        Me.cajay14.BackColor = System.Drawing.Color.Silver
        Me.cajay14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay14.Location = New System.Drawing.Point(331, 372)
        Me.cajay14.Name = "cajay14"
        Me.cajay14.Size = New System.Drawing.Size(60, 26)
        Me.cajay14.TabIndex = 847
        Me.cajay14.Tag = "14"
        Me.cajay14.Visible = False
        '
        'mute12
        '
        Me.mute12.Image = My.Resources.Resources.mute2
        Me.mute12.Location = New System.Drawing.Point(27, 320)
        Me.mute12.Name = "mute12"
        Me.mute12.Size = New System.Drawing.Size(20, 20)
        Me.mute12.TabIndex = 838
        Me.mute12.Tag = "12"
        Me.mute12.UseVisualStyleBackColor = True
        '
        'gain12
        '
        Me.gain12.BackColor = System.Drawing.SystemColors.Window
        Me.gain12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain12.ForeColor = System.Drawing.Color.Black
        Me.gain12.Location = New System.Drawing.Point(53, 318)
        Me.gain12.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain12.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain12.Name = "gain12"
        Me.gain12.Size = New System.Drawing.Size(65, 26)
        Me.gain12.TabIndex = 837
        Me.gain12.Tag = "12"
        '
        'l12
        '
        Me.l12.AutoSize = True
        Me.l12.Location = New System.Drawing.Point(9, 328)
        Me.l12.Name = "l12"
        Me.l12.Size = New System.Drawing.Size(19, 13)
        Me.l12.TabIndex = 830
        Me.l12.Text = "12"
        '
        'cajay12
        '
        Me.cajay12.BackColor = System.Drawing.Color.Silver
        Me.cajay12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay12.Location = New System.Drawing.Point(331, 318)
        Me.cajay12.Name = "cajay12"
        Me.cajay12.Size = New System.Drawing.Size(60, 26)
        Me.cajay12.TabIndex = 831
        Me.cajay12.Tag = "12"
        Me.cajay12.Visible = False
        '
        'cajax12
        '
        Me.cajax12.BackColor = System.Drawing.Color.Silver
        Me.cajax12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax12.Location = New System.Drawing.Point(265, 320)
        Me.cajax12.Name = "cajax12"
        Me.cajax12.Size = New System.Drawing.Size(60, 26)
        Me.cajax12.TabIndex = 832
        Me.cajax12.Tag = "12"
        Me.cajax12.Visible = False
        '
        'mute11
        '
        Me.mute11.Image = My.Resources.Resources.mute2
        Me.mute11.Location = New System.Drawing.Point(27, 292)
        Me.mute11.Name = "mute11"
        Me.mute11.Size = New System.Drawing.Size(20, 20)
        Me.mute11.TabIndex = 829
        Me.mute11.Tag = "11"
        Me.mute11.UseVisualStyleBackColor = True
        '
        'mute10
        '
        Me.mute10.Image = My.Resources.Resources.mute2
        Me.mute10.Location = New System.Drawing.Point(27, 267)
        Me.mute10.Name = "mute10"
        Me.mute10.Size = New System.Drawing.Size(20, 20)
        Me.mute10.TabIndex = 828
        Me.mute10.Tag = "10"
        Me.mute10.UseVisualStyleBackColor = True
        '
        'mute9
        '
        Me.mute9.Image = My.Resources.Resources.mute2
        Me.mute9.Location = New System.Drawing.Point(27, 240)
        Me.mute9.Name = "mute9"
        Me.mute9.Size = New System.Drawing.Size(20, 20)
        Me.mute9.TabIndex = 827
        Me.mute9.Tag = "9"
        Me.mute9.UseVisualStyleBackColor = True
        '
        'mute8
        '
        Me.mute8.Image = My.Resources.Resources.mute2
        Me.mute8.Location = New System.Drawing.Point(27, 211)
        Me.mute8.Name = "mute8"
        Me.mute8.Size = New System.Drawing.Size(20, 20)
        Me.mute8.TabIndex = 826
        Me.mute8.Tag = "8"
        Me.mute8.UseVisualStyleBackColor = True
        '
        'mute7
        '
        Me.mute7.Image = My.Resources.Resources.mute2
        Me.mute7.Location = New System.Drawing.Point(27, 184)
        Me.mute7.Name = "mute7"
        Me.mute7.Size = New System.Drawing.Size(20, 20)
        Me.mute7.TabIndex = 825
        Me.mute7.Tag = "7"
        Me.mute7.UseVisualStyleBackColor = True
        '
        'mute6
        '
        Me.mute6.Image = My.Resources.Resources.mute2
        Me.mute6.Location = New System.Drawing.Point(27, 159)
        Me.mute6.Name = "mute6"
        Me.mute6.Size = New System.Drawing.Size(20, 20)
        Me.mute6.TabIndex = 824
        Me.mute6.Tag = "6"
        Me.mute6.UseVisualStyleBackColor = True
        '
        'mute5
        '
        Me.mute5.Image = My.Resources.Resources.mute2
        Me.mute5.Location = New System.Drawing.Point(27, 133)
        Me.mute5.Name = "mute5"
        Me.mute5.Size = New System.Drawing.Size(20, 20)
        Me.mute5.TabIndex = 823
        Me.mute5.Tag = "5"
        Me.mute5.UseVisualStyleBackColor = True
        '
        'mute4
        '
        Me.mute4.Image = My.Resources.Resources.mute2
        Me.mute4.Location = New System.Drawing.Point(27, 107)
        Me.mute4.Name = "mute4"
        Me.mute4.Size = New System.Drawing.Size(20, 20)
        Me.mute4.TabIndex = 822
        Me.mute4.Tag = "4"
        Me.mute4.UseVisualStyleBackColor = True
        '
        'mute3
        '
        Me.mute3.Image = My.Resources.Resources.mute2
        Me.mute3.Location = New System.Drawing.Point(27, 80)
        Me.mute3.Name = "mute3"
        Me.mute3.Size = New System.Drawing.Size(20, 20)
        Me.mute3.TabIndex = 821
        Me.mute3.Tag = "3"
        Me.mute3.UseVisualStyleBackColor = True
        '
        'mute2
        '
        Me.mute2.Image = My.Resources.Resources.mute2
        Me.mute2.Location = New System.Drawing.Point(27, 55)
        Me.mute2.Name = "mute2"
        Me.mute2.Size = New System.Drawing.Size(20, 20)
        Me.mute2.TabIndex = 820
        Me.mute2.Tag = "2"
        Me.mute2.UseVisualStyleBackColor = True
        '
        'mute1
        '
        Me.mute1.Image = My.Resources.Resources.mute2
        Me.mute1.Location = New System.Drawing.Point(27, 29)
        Me.mute1.Name = "mute1"
        Me.mute1.Size = New System.Drawing.Size(20, 20)
        Me.mute1.TabIndex = 819
        Me.mute1.Tag = "1"
        Me.mute1.UseVisualStyleBackColor = True
        '
        'gain11
        '
        Me.gain11.BackColor = System.Drawing.SystemColors.Window
        Me.gain11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain11.ForeColor = System.Drawing.Color.Black
        Me.gain11.Location = New System.Drawing.Point(53, 290)
        Me.gain11.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain11.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain11.Name = "gain11"
        Me.gain11.Size = New System.Drawing.Size(65, 26)
        Me.gain11.TabIndex = 818
        Me.gain11.Tag = "11"
        '
        'gain10
        '
        Me.gain10.BackColor = System.Drawing.SystemColors.Window
        Me.gain10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain10.ForeColor = System.Drawing.Color.Black
        Me.gain10.Location = New System.Drawing.Point(53, 263)
        Me.gain10.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain10.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain10.Name = "gain10"
        Me.gain10.Size = New System.Drawing.Size(65, 26)
        Me.gain10.TabIndex = 817
        Me.gain10.Tag = "10"
        '
        'gain9
        '
        Me.gain9.BackColor = System.Drawing.SystemColors.Window
        Me.gain9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain9.ForeColor = System.Drawing.Color.Black
        Me.gain9.Location = New System.Drawing.Point(53, 234)
        Me.gain9.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain9.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain9.Name = "gain9"
        Me.gain9.Size = New System.Drawing.Size(65, 26)
        Me.gain9.TabIndex = 816
        Me.gain9.Tag = "9"
        '
        'gain8
        '
        Me.gain8.BackColor = System.Drawing.SystemColors.Window
        Me.gain8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain8.ForeColor = System.Drawing.Color.Black
        Me.gain8.Location = New System.Drawing.Point(53, 206)
        Me.gain8.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain8.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain8.Name = "gain8"
        Me.gain8.Size = New System.Drawing.Size(65, 26)
        Me.gain8.TabIndex = 815
        Me.gain8.Tag = "8"
        '
        'gain7
        '
        Me.gain7.BackColor = System.Drawing.SystemColors.Window
        Me.gain7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain7.ForeColor = System.Drawing.Color.Black
        Me.gain7.Location = New System.Drawing.Point(53, 180)
        Me.gain7.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain7.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain7.Name = "gain7"
        Me.gain7.Size = New System.Drawing.Size(65, 26)
        Me.gain7.TabIndex = 814
        Me.gain7.Tag = "7"
        '
        'gain6
        '
        Me.gain6.BackColor = System.Drawing.SystemColors.Window
        Me.gain6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain6.ForeColor = System.Drawing.Color.Black
        Me.gain6.Location = New System.Drawing.Point(53, 155)
        Me.gain6.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain6.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain6.Name = "gain6"
        Me.gain6.Size = New System.Drawing.Size(65, 26)
        Me.gain6.TabIndex = 813
        Me.gain6.Tag = "6"
        '
        'gain5
        '
        Me.gain5.BackColor = System.Drawing.SystemColors.Window
        Me.gain5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain5.ForeColor = System.Drawing.Color.Black
        Me.gain5.Location = New System.Drawing.Point(53, 129)
        Me.gain5.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain5.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain5.Name = "gain5"
        Me.gain5.Size = New System.Drawing.Size(65, 26)
        Me.gain5.TabIndex = 812
        Me.gain5.Tag = "5"
        '
        'gain4
        '
        Me.gain4.BackColor = System.Drawing.SystemColors.Window
        Me.gain4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain4.ForeColor = System.Drawing.Color.Black
        Me.gain4.Location = New System.Drawing.Point(53, 103)
        Me.gain4.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain4.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain4.Name = "gain4"
        Me.gain4.Size = New System.Drawing.Size(65, 26)
        Me.gain4.TabIndex = 811
        Me.gain4.Tag = "4"
        '
        'gain3
        '
        Me.gain3.BackColor = System.Drawing.SystemColors.Window
        Me.gain3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain3.ForeColor = System.Drawing.Color.Black
        Me.gain3.Location = New System.Drawing.Point(53, 77)
        Me.gain3.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain3.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain3.Name = "gain3"
        Me.gain3.Size = New System.Drawing.Size(65, 26)
        Me.gain3.TabIndex = 810
        Me.gain3.Tag = "3"
        '
        'gain2
        '
        Me.gain2.BackColor = System.Drawing.SystemColors.Window
        Me.gain2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain2.ForeColor = System.Drawing.Color.Black
        Me.gain2.Location = New System.Drawing.Point(53, 52)
        Me.gain2.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain2.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain2.Name = "gain2"
        Me.gain2.Size = New System.Drawing.Size(65, 26)
        Me.gain2.TabIndex = 809
        Me.gain2.Tag = "2"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Green
        Me.Label62.Location = New System.Drawing.Point(52, 11)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(51, 13)
        Me.Label62.TabIndex = 808
        Me.Label62.Text = "Gain (dB)"
        '
        'gain1
        '
        Me.gain1.BackColor = System.Drawing.SystemColors.Window
        Me.gain1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain1.ForeColor = System.Drawing.Color.Black
        Me.gain1.Location = New System.Drawing.Point(53, 27)
        Me.gain1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain1.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain1.Name = "gain1"
        Me.gain1.Size = New System.Drawing.Size(65, 26)
        Me.gain1.TabIndex = 807
        Me.gain1.Tag = "1"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label60.Location = New System.Drawing.Point(357, 8)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(14, 13)
        Me.Label60.TabIndex = 794
        Me.Label60.Text = "Y"
        Me.Label60.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Green
        Me.Label58.Location = New System.Drawing.Point(201, 9)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(34, 13)
        Me.Label58.TabIndex = 792
        Me.Label58.Text = "Angle"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label47.Location = New System.Drawing.Point(290, 11)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(14, 13)
        Me.Label47.TabIndex = 791
        Me.Label47.Text = "X"
        Me.Label47.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(9, 13)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(24, 13)
        Me.Label46.TabIndex = 790
        Me.Label46.Text = "No."
        '
        'cajax9
        '
        Me.cajax9.BackColor = System.Drawing.Color.Silver
        Me.cajax9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax9.Location = New System.Drawing.Point(265, 236)
        Me.cajax9.Name = "cajax9"
        Me.cajax9.Size = New System.Drawing.Size(60, 26)
        Me.cajax9.TabIndex = 772
        Me.cajax9.Tag = "9"
        Me.cajax9.Visible = False
        '
        'cajay9
        '
        Me.cajay9.BackColor = System.Drawing.Color.Silver
        Me.cajay9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay9.Location = New System.Drawing.Point(331, 234)
        Me.cajay9.Name = "cajay9"
        Me.cajay9.Size = New System.Drawing.Size(60, 26)
        Me.cajay9.TabIndex = 773
        Me.cajay9.Tag = "9"
        Me.cajay9.Visible = False
        '
        'l9
        '
        Me.l9.AutoSize = True
        Me.l9.Location = New System.Drawing.Point(11, 244)
        Me.l9.Name = "l9"
        Me.l9.Size = New System.Drawing.Size(13, 13)
        Me.l9.TabIndex = 774
        Me.l9.Text = "9"
        '
        'l10
        '
        Me.l10.AutoSize = True
        Me.l10.Location = New System.Drawing.Point(9, 272)
        Me.l10.Name = "l10"
        Me.l10.Size = New System.Drawing.Size(19, 13)
        Me.l10.TabIndex = 775
        Me.l10.Text = "10"
        '
        'l11
        '
        Me.l11.AutoSize = True
        Me.l11.Location = New System.Drawing.Point(9, 300)
        Me.l11.Name = "l11"
        Me.l11.Size = New System.Drawing.Size(19, 13)
        Me.l11.TabIndex = 776
        Me.l11.Text = "11"
        '
        'cajax10
        '
        Me.cajax10.BackColor = System.Drawing.Color.Silver
        Me.cajax10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax10.Location = New System.Drawing.Point(265, 265)
        Me.cajax10.Name = "cajax10"
        Me.cajax10.Size = New System.Drawing.Size(60, 26)
        Me.cajax10.TabIndex = 777
        Me.cajax10.Tag = "10"
        Me.cajax10.Visible = False
        '
        'cajay11
        '
        Me.cajay11.BackColor = System.Drawing.Color.Silver
        Me.cajay11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay11.Location = New System.Drawing.Point(331, 290)
        Me.cajay11.Name = "cajay11"
        Me.cajay11.Size = New System.Drawing.Size(60, 26)
        Me.cajay11.TabIndex = 778
        Me.cajay11.Tag = "11"
        Me.cajay11.Visible = False
        '
        'cajax11
        '
        Me.cajax11.BackColor = System.Drawing.Color.Silver
        Me.cajax11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax11.Location = New System.Drawing.Point(265, 292)
        Me.cajax11.Name = "cajax11"
        Me.cajax11.Size = New System.Drawing.Size(60, 26)
        Me.cajax11.TabIndex = 779
        Me.cajax11.Tag = "11"
        Me.cajax11.Visible = False
        '
        'cajay10
        '
        Me.cajay10.BackColor = System.Drawing.Color.Silver
        Me.cajay10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay10.Location = New System.Drawing.Point(331, 263)
        Me.cajay10.Name = "cajay10"
        Me.cajay10.Size = New System.Drawing.Size(60, 26)
        Me.cajay10.TabIndex = 780
        Me.cajay10.Tag = "10"
        Me.cajay10.Visible = False
        '
        'cajax1
        '
        Me.cajax1.AccessibleDescription = """hola"""
        Me.cajax1.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.cajax1.BackColor = System.Drawing.Color.Silver
        Me.cajax1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax1.Location = New System.Drawing.Point(265, 27)
        Me.cajax1.Name = "cajax1"
        Me.cajax1.Size = New System.Drawing.Size(60, 26)
        Me.cajax1.TabIndex = 724
        Me.cajax1.Tag = "1"
        Me.cajax1.Visible = False
        '
        'cajay1
        '
        Me.cajay1.BackColor = System.Drawing.Color.Silver
        Me.cajay1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay1.Location = New System.Drawing.Point(331, 27)
        Me.cajay1.Name = "cajay1"
        Me.cajay1.Size = New System.Drawing.Size(60, 26)
        Me.cajay1.TabIndex = 725
        Me.cajay1.Tag = "1"
        Me.cajay1.Visible = False
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.Location = New System.Drawing.Point(11, 35)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(13, 13)
        Me.l1.TabIndex = 726
        Me.l1.Text = "1"
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.Location = New System.Drawing.Point(11, 61)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(13, 13)
        Me.l2.TabIndex = 727
        Me.l2.Text = "2"
        '
        'l3
        '
        Me.l3.AutoSize = True
        Me.l3.Location = New System.Drawing.Point(11, 88)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(13, 13)
        Me.l3.TabIndex = 728
        Me.l3.Text = "3"
        '
        'l4
        '
        Me.l4.AutoSize = True
        Me.l4.Location = New System.Drawing.Point(11, 114)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(13, 13)
        Me.l4.TabIndex = 729
        Me.l4.Text = "4"
        '
        'l8
        '
        Me.l8.AutoSize = True
        Me.l8.Location = New System.Drawing.Point(11, 218)
        Me.l8.Name = "l8"
        Me.l8.Size = New System.Drawing.Size(13, 13)
        Me.l8.TabIndex = 730
        Me.l8.Text = "8"
        '
        'l7
        '
        Me.l7.AutoSize = True
        Me.l7.Location = New System.Drawing.Point(11, 192)
        Me.l7.Name = "l7"
        Me.l7.Size = New System.Drawing.Size(13, 13)
        Me.l7.TabIndex = 731
        Me.l7.Text = "7"
        '
        'l5
        '
        Me.l5.AutoSize = True
        Me.l5.Location = New System.Drawing.Point(11, 141)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(13, 13)
        Me.l5.TabIndex = 732
        Me.l5.Text = "5"
        '
        'l6
        '
        Me.l6.AutoSize = True
        Me.l6.Location = New System.Drawing.Point(11, 166)
        Me.l6.Name = "l6"
        Me.l6.Size = New System.Drawing.Size(13, 13)
        Me.l6.TabIndex = 733
        Me.l6.Text = "6"
        '
        'cajay5
        '
        Me.cajay5.BackColor = System.Drawing.Color.Silver
        Me.cajay5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay5.Location = New System.Drawing.Point(331, 129)
        Me.cajay5.Name = "cajay5"
        Me.cajay5.Size = New System.Drawing.Size(60, 26)
        Me.cajay5.TabIndex = 734
        Me.cajay5.Tag = "5"
        Me.cajay5.Visible = False
        '
        'cajax7
        '
        Me.cajax7.BackColor = System.Drawing.Color.Silver
        Me.cajax7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax7.Location = New System.Drawing.Point(265, 183)
        Me.cajax7.Name = "cajax7"
        Me.cajax7.Size = New System.Drawing.Size(60, 26)
        Me.cajax7.TabIndex = 735
        Me.cajax7.Tag = "7"
        Me.cajax7.Visible = False
        '
        'cajax8
        '
        Me.cajax8.BackColor = System.Drawing.Color.Silver
        Me.cajax8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax8.Location = New System.Drawing.Point(265, 209)
        Me.cajax8.Name = "cajax8"
        Me.cajax8.Size = New System.Drawing.Size(60, 26)
        Me.cajax8.TabIndex = 736
        Me.cajax8.Tag = "8"
        Me.cajax8.Visible = False
        '
        'cajax6
        '
        Me.cajax6.BackColor = System.Drawing.Color.Silver
        Me.cajax6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax6.Location = New System.Drawing.Point(265, 157)
        Me.cajax6.Name = "cajax6"
        Me.cajax6.Size = New System.Drawing.Size(60, 26)
        Me.cajax6.TabIndex = 737
        Me.cajax6.Tag = "6"
        Me.cajax6.Visible = False
        '
        'cajax4
        '
        Me.cajax4.BackColor = System.Drawing.Color.Silver
        Me.cajax4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax4.Location = New System.Drawing.Point(265, 105)
        Me.cajax4.Name = "cajax4"
        Me.cajax4.Size = New System.Drawing.Size(60, 26)
        Me.cajax4.TabIndex = 738
        Me.cajax4.Tag = "4"
        Me.cajax4.Visible = False
        '
        'cajay6
        '
        Me.cajay6.BackColor = System.Drawing.Color.Silver
        Me.cajay6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay6.Location = New System.Drawing.Point(331, 155)
        Me.cajay6.Name = "cajay6"
        Me.cajay6.Size = New System.Drawing.Size(60, 26)
        Me.cajay6.TabIndex = 739
        Me.cajay6.Tag = "6"
        Me.cajay6.Visible = False
        '
        'cajay7
        '
        Me.cajay7.BackColor = System.Drawing.Color.Silver
        Me.cajay7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay7.Location = New System.Drawing.Point(331, 181)
        Me.cajay7.Name = "cajay7"
        Me.cajay7.Size = New System.Drawing.Size(60, 26)
        Me.cajay7.TabIndex = 740
        Me.cajay7.Tag = "7"
        Me.cajay7.Visible = False
        '
        'cajay8
        '
        Me.cajay8.BackColor = System.Drawing.Color.Silver
        Me.cajay8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay8.Location = New System.Drawing.Point(331, 207)
        Me.cajay8.Name = "cajay8"
        Me.cajay8.Size = New System.Drawing.Size(60, 26)
        Me.cajay8.TabIndex = 741
        Me.cajay8.Tag = "8"
        Me.cajay8.Visible = False
        '
        'cajax2
        '
        Me.cajax2.BackColor = System.Drawing.Color.Silver
        Me.cajax2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax2.Location = New System.Drawing.Point(265, 53)
        Me.cajax2.Name = "cajax2"
        Me.cajax2.Size = New System.Drawing.Size(60, 26)
        Me.cajax2.TabIndex = 742
        Me.cajax2.Tag = "2"
        Me.cajax2.Visible = False
        '
        'cajax5
        '
        Me.cajax5.BackColor = System.Drawing.Color.Silver
        Me.cajax5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax5.Location = New System.Drawing.Point(265, 131)
        Me.cajax5.Name = "cajax5"
        Me.cajax5.Size = New System.Drawing.Size(60, 26)
        Me.cajax5.TabIndex = 743
        Me.cajax5.Tag = "5"
        Me.cajax5.Visible = False
        '
        'cajay3
        '
        Me.cajay3.BackColor = System.Drawing.Color.Silver
        Me.cajay3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay3.Location = New System.Drawing.Point(331, 77)
        Me.cajay3.Name = "cajay3"
        Me.cajay3.Size = New System.Drawing.Size(60, 26)
        Me.cajay3.TabIndex = 744
        Me.cajay3.Tag = "3"
        Me.cajay3.Visible = False
        '
        'cajay4
        '
        Me.cajay4.BackColor = System.Drawing.Color.Silver
        Me.cajay4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay4.Location = New System.Drawing.Point(331, 103)
        Me.cajay4.Name = "cajay4"
        Me.cajay4.Size = New System.Drawing.Size(60, 26)
        Me.cajay4.TabIndex = 745
        Me.cajay4.Tag = "4"
        Me.cajay4.Visible = False
        '
        'cajax3
        '
        Me.cajax3.BackColor = System.Drawing.Color.Silver
        Me.cajax3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax3.Location = New System.Drawing.Point(265, 79)
        Me.cajax3.Name = "cajax3"
        Me.cajax3.Size = New System.Drawing.Size(60, 26)
        Me.cajax3.TabIndex = 746
        Me.cajax3.Tag = "3"
        Me.cajax3.Visible = False
        '
        'cajay2
        '
        Me.cajay2.BackColor = System.Drawing.Color.Silver
        Me.cajay2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay2.Location = New System.Drawing.Point(331, 51)
        Me.cajay2.Name = "cajay2"
        Me.cajay2.Size = New System.Drawing.Size(60, 26)
        Me.cajay2.TabIndex = 747
        Me.cajay2.Tag = "2"
        Me.cajay2.Visible = False
        '
        'jPanel
        '
        Me.jPanel.Controls.Add(Me.Label2)
        Me.jPanel.Controls.Add(Me.Label13)
        Me.jPanel.Controls.Add(Me.Panelarray)
        Me.jPanel.Controls.Add(Me.Panel12)
        Me.jPanel.Location = New System.Drawing.Point(38, 29)
        Me.jPanel.Name = "jPanel"
        Me.jPanel.Size = New System.Drawing.Size(725, 225)
        Me.jPanel.TabIndex = 1065
        '
        'control_de_line_array
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.jPanel)
        Me.Name = "control_de_line_array"
        Me.Size = New System.Drawing.Size(930, 462)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.numeroDeSubs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_master, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_master, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xsuperior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotaciontotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ysuperior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numerodeclusters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelarray.ResumeLayout(False)
        Me.Panelarray.PerformLayout()
        CType(Me.delay7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.jPanel.ResumeLayout(False)
        Me.jPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    
End Class
