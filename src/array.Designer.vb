Partial Class array
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gain11 = New System.Windows.Forms.NumericUpDown
        Me.gain10 = New System.Windows.Forms.NumericUpDown
        Me.gain9 = New System.Windows.Forms.NumericUpDown
        Me.gain8 = New System.Windows.Forms.NumericUpDown
        Me.gain7 = New System.Windows.Forms.NumericUpDown
        Me.gain6 = New System.Windows.Forms.NumericUpDown
        Me.gain5 = New System.Windows.Forms.NumericUpDown
        Me.gain4 = New System.Windows.Forms.NumericUpDown
        Me.gain3 = New System.Windows.Forms.NumericUpDown
        Me.gain2 = New System.Windows.Forms.NumericUpDown
        Me.Label62 = New System.Windows.Forms.Label
        Me.gain1 = New System.Windows.Forms.NumericUpDown
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.uyu8 = New System.Windows.Forms.Label
        Me.uyu9 = New System.Windows.Forms.Label
        Me.uyu10 = New System.Windows.Forms.Label
        Me.uyu0 = New System.Windows.Forms.Label
        Me.uyu1 = New System.Windows.Forms.Label
        Me.uyu2 = New System.Windows.Forms.Label
        Me.uyu3 = New System.Windows.Forms.Label
        Me.uyu7 = New System.Windows.Forms.Label
        Me.uyu6 = New System.Windows.Forms.Label
        Me.uyu4 = New System.Windows.Forms.Label
        Me.uyu5 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.cajax9 = New System.Windows.Forms.TextBox
        Me.cajay9 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.cajax10 = New System.Windows.Forms.TextBox
        Me.cajay11 = New System.Windows.Forms.TextBox
        Me.cajax11 = New System.Windows.Forms.TextBox
        Me.cajay10 = New System.Windows.Forms.TextBox
        Me.nombrecaja9 = New System.Windows.Forms.Label
        Me.nombrecaja10 = New System.Windows.Forms.Label
        Me.rotacion9 = New System.Windows.Forms.NumericUpDown
        Me.rotacion10 = New System.Windows.Forms.NumericUpDown
        Me.rotacion11 = New System.Windows.Forms.NumericUpDown
        Me.delay9 = New System.Windows.Forms.NumericUpDown
        Me.delay10 = New System.Windows.Forms.NumericUpDown
        Me.delay11 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.cajay5 = New System.Windows.Forms.TextBox
        Me.cajax7 = New System.Windows.Forms.TextBox
        Me.cajax8 = New System.Windows.Forms.TextBox
        Me.cajax6 = New System.Windows.Forms.TextBox
        Me.cajax4 = New System.Windows.Forms.TextBox
        Me.cajay6 = New System.Windows.Forms.TextBox
        Me.cajay7 = New System.Windows.Forms.TextBox
        Me.cajay8 = New System.Windows.Forms.TextBox
        Me.cajax5 = New System.Windows.Forms.TextBox
        Me.cajay3 = New System.Windows.Forms.TextBox
        Me.cajay4 = New System.Windows.Forms.TextBox
        Me.cajax3 = New System.Windows.Forms.TextBox
        Me.nombrecaja1 = New System.Windows.Forms.Label
        Me.nombrecaja2 = New System.Windows.Forms.Label
        Me.nombrecaja3 = New System.Windows.Forms.Label
        Me.nombrecaja4 = New System.Windows.Forms.Label
        Me.nombrecaja5 = New System.Windows.Forms.Label
        Me.nombrecaja6 = New System.Windows.Forms.Label
        Me.nombrecaja7 = New System.Windows.Forms.Label
        Me.nombrecaja8 = New System.Windows.Forms.Label
        Me.rotacion1 = New System.Windows.Forms.NumericUpDown
        Me.rotacion2 = New System.Windows.Forms.NumericUpDown
        Me.rotacion3 = New System.Windows.Forms.NumericUpDown
        Me.rotacion4 = New System.Windows.Forms.NumericUpDown
        Me.rotacion5 = New System.Windows.Forms.NumericUpDown
        Me.rotacion6 = New System.Windows.Forms.NumericUpDown
        Me.rotacion7 = New System.Windows.Forms.NumericUpDown
        Me.rotacion8 = New System.Windows.Forms.NumericUpDown
        Me.delay1 = New System.Windows.Forms.NumericUpDown
        Me.delay2 = New System.Windows.Forms.NumericUpDown
        Me.delay3 = New System.Windows.Forms.NumericUpDown
        Me.delay4 = New System.Windows.Forms.NumericUpDown
        Me.delay5 = New System.Windows.Forms.NumericUpDown
        Me.delay6 = New System.Windows.Forms.NumericUpDown
        Me.delay8 = New System.Windows.Forms.NumericUpDown
        Me.delay7 = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.oyo8 = New System.Windows.Forms.Label
        Me.oyo9 = New System.Windows.Forms.Label
        Me.oyo10 = New System.Windows.Forms.Label
        Me.oyo0 = New System.Windows.Forms.Label
        Me.oyo1 = New System.Windows.Forms.Label
        Me.oyo2 = New System.Windows.Forms.Label
        Me.oyo3 = New System.Windows.Forms.Label
        Me.oyo7 = New System.Windows.Forms.Label
        Me.oyo6 = New System.Windows.Forms.Label
        Me.oyo4 = New System.Windows.Forms.Label
        Me.oyo5 = New System.Windows.Forms.Label
        Me.cajay2 = New System.Windows.Forms.TextBox
        Me.cajax2 = New System.Windows.Forms.TextBox
        Me.cajay1 = New System.Windows.Forms.TextBox
        Me.cajax1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.xsuperior = New System.Windows.Forms.NumericUpDown
        Me.ysuperior = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.numerodeclusters = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.rotaciontotal = New System.Windows.Forms.NumericUpDown
        Me.nombrecaja11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.gain12 = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.cajay12 = New System.Windows.Forms.TextBox
        Me.cajax12 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.rotacion12 = New System.Windows.Forms.NumericUpDown
        Me.delay12 = New System.Windows.Forms.NumericUpDown
        Me.gain_master = New System.Windows.Forms.NumericUpDown
        Me.delay_master = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.mute_master = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.gain16 = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.cajay16 = New System.Windows.Forms.TextBox
        Me.cajax16 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.rotacion16 = New System.Windows.Forms.NumericUpDown
        Me.delay16 = New System.Windows.Forms.NumericUpDown
        Me.gain15 = New System.Windows.Forms.NumericUpDown
        Me.gain14 = New System.Windows.Forms.NumericUpDown
        Me.gain13 = New System.Windows.Forms.NumericUpDown
        Me.cajax13 = New System.Windows.Forms.TextBox
        Me.cajay13 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.cajax14 = New System.Windows.Forms.TextBox
        Me.cajay15 = New System.Windows.Forms.TextBox
        Me.cajax15 = New System.Windows.Forms.TextBox
        Me.cajay14 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.rotacion13 = New System.Windows.Forms.NumericUpDown
        Me.rotacion14 = New System.Windows.Forms.NumericUpDown
        Me.rotacion15 = New System.Windows.Forms.NumericUpDown
        Me.delay13 = New System.Windows.Forms.NumericUpDown
        Me.delay14 = New System.Windows.Forms.NumericUpDown
        Me.delay15 = New System.Windows.Forms.NumericUpDown
        Me.mute16 = New System.Windows.Forms.Button
        Me.fase16 = New System.Windows.Forms.Button
        Me.mute15 = New System.Windows.Forms.Button
        Me.mute14 = New System.Windows.Forms.Button
        Me.mute13 = New System.Windows.Forms.Button
        Me.fase15 = New System.Windows.Forms.Button
        Me.fase14 = New System.Windows.Forms.Button
        Me.fase13 = New System.Windows.Forms.Button
        Me.mute12 = New System.Windows.Forms.Button
        Me.fase12 = New System.Windows.Forms.Button
        Me.mute11 = New System.Windows.Forms.Button
        Me.mute10 = New System.Windows.Forms.Button
        Me.mute9 = New System.Windows.Forms.Button
        Me.mute8 = New System.Windows.Forms.Button
        Me.mute7 = New System.Windows.Forms.Button
        Me.mute6 = New System.Windows.Forms.Button
        Me.mute5 = New System.Windows.Forms.Button
        Me.mute4 = New System.Windows.Forms.Button
        Me.mute3 = New System.Windows.Forms.Button
        Me.mute2 = New System.Windows.Forms.Button
        Me.mute1 = New System.Windows.Forms.Button
        Me.fase11 = New System.Windows.Forms.Button
        Me.fase10 = New System.Windows.Forms.Button
        Me.fase9 = New System.Windows.Forms.Button
        Me.fase8 = New System.Windows.Forms.Button
        Me.fase7 = New System.Windows.Forms.Button
        Me.fase6 = New System.Windows.Forms.Button
        Me.fase5 = New System.Windows.Forms.Button
        Me.fase4 = New System.Windows.Forms.Button
        Me.fase3 = New System.Windows.Forms.Button
        Me.fase2 = New System.Windows.Forms.Button
        Me.fase1 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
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
        CType(Me.rotacion9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xsuperior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ysuperior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numerodeclusters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotaciontotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_master, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.gain16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gain11
        '
        Me.gain11.BackColor = System.Drawing.Color.Silver
        Me.gain11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain11.ForeColor = System.Drawing.Color.Black
        Me.gain11.Location = New System.Drawing.Point(136, 389)
        Me.gain11.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain11.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain11.Name = "gain11"
        Me.gain11.Size = New System.Drawing.Size(50, 22)
        Me.gain11.TabIndex = 626
        '
        'gain10
        '
        Me.gain10.BackColor = System.Drawing.Color.Silver
        Me.gain10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain10.ForeColor = System.Drawing.Color.Black
        Me.gain10.Location = New System.Drawing.Point(136, 362)
        Me.gain10.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain10.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain10.Name = "gain10"
        Me.gain10.Size = New System.Drawing.Size(50, 22)
        Me.gain10.TabIndex = 625
        '
        'gain9
        '
        Me.gain9.BackColor = System.Drawing.Color.Silver
        Me.gain9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain9.ForeColor = System.Drawing.Color.Black
        Me.gain9.Location = New System.Drawing.Point(136, 333)
        Me.gain9.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain9.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain9.Name = "gain9"
        Me.gain9.Size = New System.Drawing.Size(50, 22)
        Me.gain9.TabIndex = 624
        '
        'gain8
        '
        Me.gain8.BackColor = System.Drawing.Color.Silver
        Me.gain8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain8.ForeColor = System.Drawing.Color.Black
        Me.gain8.Location = New System.Drawing.Point(136, 305)
        Me.gain8.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain8.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain8.Name = "gain8"
        Me.gain8.Size = New System.Drawing.Size(50, 22)
        Me.gain8.TabIndex = 623
        '
        'gain7
        '
        Me.gain7.BackColor = System.Drawing.Color.Silver
        Me.gain7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain7.ForeColor = System.Drawing.Color.Black
        Me.gain7.Location = New System.Drawing.Point(136, 279)
        Me.gain7.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain7.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain7.Name = "gain7"
        Me.gain7.Size = New System.Drawing.Size(50, 22)
        Me.gain7.TabIndex = 622
        '
        'gain6
        '
        Me.gain6.BackColor = System.Drawing.Color.Silver
        Me.gain6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain6.ForeColor = System.Drawing.Color.Black
        Me.gain6.Location = New System.Drawing.Point(136, 254)
        Me.gain6.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain6.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain6.Name = "gain6"
        Me.gain6.Size = New System.Drawing.Size(50, 22)
        Me.gain6.TabIndex = 621
        '
        'gain5
        '
        Me.gain5.BackColor = System.Drawing.Color.Silver
        Me.gain5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain5.ForeColor = System.Drawing.Color.Black
        Me.gain5.Location = New System.Drawing.Point(136, 228)
        Me.gain5.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain5.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain5.Name = "gain5"
        Me.gain5.Size = New System.Drawing.Size(50, 22)
        Me.gain5.TabIndex = 620
        '
        'gain4
        '
        Me.gain4.BackColor = System.Drawing.Color.Silver
        Me.gain4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain4.ForeColor = System.Drawing.Color.Black
        Me.gain4.Location = New System.Drawing.Point(136, 202)
        Me.gain4.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain4.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain4.Name = "gain4"
        Me.gain4.Size = New System.Drawing.Size(50, 22)
        Me.gain4.TabIndex = 619
        '
        'gain3
        '
        Me.gain3.BackColor = System.Drawing.Color.Silver
        Me.gain3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain3.ForeColor = System.Drawing.Color.Black
        Me.gain3.Location = New System.Drawing.Point(136, 176)
        Me.gain3.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain3.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain3.Name = "gain3"
        Me.gain3.Size = New System.Drawing.Size(50, 22)
        Me.gain3.TabIndex = 618
        '
        'gain2
        '
        Me.gain2.BackColor = System.Drawing.Color.Silver
        Me.gain2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain2.ForeColor = System.Drawing.Color.Black
        Me.gain2.Location = New System.Drawing.Point(136, 151)
        Me.gain2.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain2.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain2.Name = "gain2"
        Me.gain2.Size = New System.Drawing.Size(50, 22)
        Me.gain2.TabIndex = 617
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Green
        Me.Label62.Location = New System.Drawing.Point(135, 110)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(51, 13)
        Me.Label62.TabIndex = 616
        Me.Label62.Text = "Gain (dB)"
        '
        'gain1
        '
        Me.gain1.BackColor = System.Drawing.Color.Silver
        Me.gain1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain1.ForeColor = System.Drawing.Color.Black
        Me.gain1.Location = New System.Drawing.Point(136, 125)
        Me.gain1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain1.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain1.Name = "gain1"
        Me.gain1.Size = New System.Drawing.Size(50, 22)
        Me.gain1.TabIndex = 615
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(332, 109)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(42, 13)
        Me.Label61.TabIndex = 603
        Me.Label61.Text = "Modelo"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Honeydew
        Me.Label60.Location = New System.Drawing.Point(109, 111)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(14, 13)
        Me.Label60.TabIndex = 602
        Me.Label60.Text = "Y"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Green
        Me.Label59.Location = New System.Drawing.Point(192, 109)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(34, 13)
        Me.Label59.TabIndex = 601
        Me.Label59.Text = "Delay"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Green
        Me.Label58.Location = New System.Drawing.Point(243, 109)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(50, 13)
        Me.Label58.TabIndex = 600
        Me.Label58.Text = "Rotación"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(464, 109)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 13)
        Me.Label56.TabIndex = 599
        Me.Label56.Text = "Distancia"
        Me.Label56.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Honeydew
        Me.Label47.Location = New System.Drawing.Point(74, 111)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(14, 13)
        Me.Label47.TabIndex = 598
        Me.Label47.Text = "X"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(0, 111)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 13)
        Me.Label46.TabIndex = 597
        Me.Label46.Text = "Nº"
        '
        'uyu8
        '
        Me.uyu8.AutoSize = True
        Me.uyu8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu8.Location = New System.Drawing.Point(458, 335)
        Me.uyu8.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu8.Name = "uyu8"
        Me.uyu8.Size = New System.Drawing.Size(65, 13)
        Me.uyu8.TabIndex = 594
        Me.uyu8.Visible = False
        '
        'uyu9
        '
        Me.uyu9.AutoSize = True
        Me.uyu9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu9.Location = New System.Drawing.Point(455, 362)
        Me.uyu9.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu9.Name = "uyu9"
        Me.uyu9.Size = New System.Drawing.Size(65, 13)
        Me.uyu9.TabIndex = 595
        Me.uyu9.Visible = False
        '
        'uyu10
        '
        Me.uyu10.AutoSize = True
        Me.uyu10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu10.Location = New System.Drawing.Point(455, 390)
        Me.uyu10.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu10.Name = "uyu10"
        Me.uyu10.Size = New System.Drawing.Size(65, 13)
        Me.uyu10.TabIndex = 596
        Me.uyu10.Visible = False
        '
        'uyu0
        '
        Me.uyu0.AutoSize = True
        Me.uyu0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu0.Location = New System.Drawing.Point(458, 127)
        Me.uyu0.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu0.Name = "uyu0"
        Me.uyu0.Size = New System.Drawing.Size(65, 13)
        Me.uyu0.TabIndex = 586
        Me.uyu0.Visible = False
        '
        'uyu1
        '
        Me.uyu1.AutoSize = True
        Me.uyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu1.Location = New System.Drawing.Point(458, 153)
        Me.uyu1.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu1.Name = "uyu1"
        Me.uyu1.Size = New System.Drawing.Size(65, 13)
        Me.uyu1.TabIndex = 587
        Me.uyu1.Visible = False
        '
        'uyu2
        '
        Me.uyu2.AutoSize = True
        Me.uyu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu2.Location = New System.Drawing.Point(458, 180)
        Me.uyu2.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu2.Name = "uyu2"
        Me.uyu2.Size = New System.Drawing.Size(65, 13)
        Me.uyu2.TabIndex = 588
        Me.uyu2.Visible = False
        '
        'uyu3
        '
        Me.uyu3.AutoSize = True
        Me.uyu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu3.Location = New System.Drawing.Point(458, 206)
        Me.uyu3.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu3.Name = "uyu3"
        Me.uyu3.Size = New System.Drawing.Size(65, 13)
        Me.uyu3.TabIndex = 589
        Me.uyu3.Visible = False
        '
        'uyu7
        '
        Me.uyu7.AutoSize = True
        Me.uyu7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu7.Location = New System.Drawing.Point(458, 310)
        Me.uyu7.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu7.Name = "uyu7"
        Me.uyu7.Size = New System.Drawing.Size(65, 13)
        Me.uyu7.TabIndex = 590
        Me.uyu7.Visible = False
        '
        'uyu6
        '
        Me.uyu6.AutoSize = True
        Me.uyu6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu6.Location = New System.Drawing.Point(458, 284)
        Me.uyu6.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu6.Name = "uyu6"
        Me.uyu6.Size = New System.Drawing.Size(65, 13)
        Me.uyu6.TabIndex = 591
        Me.uyu6.Visible = False
        '
        'uyu4
        '
        Me.uyu4.AutoSize = True
        Me.uyu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu4.Location = New System.Drawing.Point(458, 233)
        Me.uyu4.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu4.Name = "uyu4"
        Me.uyu4.Size = New System.Drawing.Size(65, 13)
        Me.uyu4.TabIndex = 592
        Me.uyu4.Visible = False
        '
        'uyu5
        '
        Me.uyu5.AutoSize = True
        Me.uyu5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu5.Location = New System.Drawing.Point(458, 258)
        Me.uyu5.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu5.Name = "uyu5"
        Me.uyu5.Size = New System.Drawing.Size(65, 13)
        Me.uyu5.TabIndex = 593
        Me.uyu5.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(433, 335)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 13)
        Me.Label34.TabIndex = 583
        Me.Label34.Text = "9"
        Me.Label34.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(430, 362)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 584
        Me.Label35.Text = "10"
        Me.Label35.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(430, 390)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 585
        Me.Label36.Text = "11"
        Me.Label36.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(433, 127)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 575
        Me.Label18.Text = "1"
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(433, 153)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 576
        Me.Label19.Text = "2"
        Me.Label19.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(433, 180)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 577
        Me.Label20.Text = "3"
        Me.Label20.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(433, 206)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 578
        Me.Label22.Text = "4"
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(433, 310)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 579
        Me.Label23.Text = "8"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(433, 284)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 580
        Me.Label24.Text = "7"
        Me.Label24.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(433, 233)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 13)
        Me.Label32.TabIndex = 581
        Me.Label32.Text = "5"
        Me.Label32.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(433, 258)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 13)
        Me.Label33.TabIndex = 582
        Me.Label33.Text = "6"
        Me.Label33.Visible = False
        '
        'cajax9
        '
        Me.cajax9.BackColor = System.Drawing.Color.Silver
        Me.cajax9.Location = New System.Drawing.Point(64, 336)
        Me.cajax9.Name = "cajax9"
        Me.cajax9.Size = New System.Drawing.Size(30, 20)
        Me.cajax9.TabIndex = 542
        '
        'cajay9
        '
        Me.cajay9.BackColor = System.Drawing.Color.Silver
        Me.cajay9.Location = New System.Drawing.Point(100, 336)
        Me.cajay9.Name = "cajay9"
        Me.cajay9.Size = New System.Drawing.Size(30, 20)
        Me.cajay9.TabIndex = 543
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(2, 342)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 544
        Me.Label48.Text = "9"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(0, 370)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 547
        Me.Label49.Text = "10"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(0, 398)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(19, 13)
        Me.Label50.TabIndex = 548
        Me.Label50.Text = "11"
        '
        'cajax10
        '
        Me.cajax10.BackColor = System.Drawing.Color.Silver
        Me.cajax10.Location = New System.Drawing.Point(64, 365)
        Me.cajax10.Name = "cajax10"
        Me.cajax10.Size = New System.Drawing.Size(30, 20)
        Me.cajax10.TabIndex = 549
        '
        'cajay11
        '
        Me.cajay11.BackColor = System.Drawing.Color.Silver
        Me.cajay11.Location = New System.Drawing.Point(100, 392)
        Me.cajay11.Name = "cajay11"
        Me.cajay11.Size = New System.Drawing.Size(30, 20)
        Me.cajay11.TabIndex = 550
        '
        'cajax11
        '
        Me.cajax11.BackColor = System.Drawing.Color.Silver
        Me.cajax11.Location = New System.Drawing.Point(64, 392)
        Me.cajax11.Name = "cajax11"
        Me.cajax11.Size = New System.Drawing.Size(30, 20)
        Me.cajax11.TabIndex = 551
        '
        'cajay10
        '
        Me.cajay10.BackColor = System.Drawing.Color.Silver
        Me.cajay10.Location = New System.Drawing.Point(100, 365)
        Me.cajay10.Name = "cajay10"
        Me.cajay10.Size = New System.Drawing.Size(30, 20)
        Me.cajay10.TabIndex = 552
        '
        'nombrecaja9
        '
        Me.nombrecaja9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja9.Location = New System.Drawing.Point(297, 337)
        Me.nombrecaja9.Name = "nombrecaja9"
        Me.nombrecaja9.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja9.TabIndex = 563
        Me.nombrecaja9.Text = "ELIPSIS LA212N"
        '
        'nombrecaja10
        '
        Me.nombrecaja10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja10.Location = New System.Drawing.Point(297, 366)
        Me.nombrecaja10.Name = "nombrecaja10"
        Me.nombrecaja10.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja10.TabIndex = 564
        Me.nombrecaja10.Text = "ELIPSIS LA212N"
        '
        'rotacion9
        '
        Me.rotacion9.BackColor = System.Drawing.Color.Silver
        Me.rotacion9.DecimalPlaces = 1
        Me.rotacion9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion9.ForeColor = System.Drawing.Color.Black
        Me.rotacion9.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion9.Location = New System.Drawing.Point(246, 332)
        Me.rotacion9.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion9.Name = "rotacion9"
        Me.rotacion9.Size = New System.Drawing.Size(45, 22)
        Me.rotacion9.TabIndex = 566
        '
        'rotacion10
        '
        Me.rotacion10.BackColor = System.Drawing.Color.Silver
        Me.rotacion10.DecimalPlaces = 1
        Me.rotacion10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion10.ForeColor = System.Drawing.Color.Black
        Me.rotacion10.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion10.Location = New System.Drawing.Point(246, 362)
        Me.rotacion10.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion10.Name = "rotacion10"
        Me.rotacion10.Size = New System.Drawing.Size(45, 22)
        Me.rotacion10.TabIndex = 567
        '
        'rotacion11
        '
        Me.rotacion11.BackColor = System.Drawing.Color.Silver
        Me.rotacion11.DecimalPlaces = 1
        Me.rotacion11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion11.ForeColor = System.Drawing.Color.Black
        Me.rotacion11.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion11.Location = New System.Drawing.Point(246, 387)
        Me.rotacion11.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion11.Name = "rotacion11"
        Me.rotacion11.Size = New System.Drawing.Size(45, 22)
        Me.rotacion11.TabIndex = 568
        '
        'delay9
        '
        Me.delay9.BackColor = System.Drawing.Color.Silver
        Me.delay9.DecimalPlaces = 2
        Me.delay9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay9.ForeColor = System.Drawing.Color.Black
        Me.delay9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay9.Location = New System.Drawing.Point(190, 333)
        Me.delay9.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay9.Name = "delay9"
        Me.delay9.Size = New System.Drawing.Size(50, 22)
        Me.delay9.TabIndex = 569
        '
        'delay10
        '
        Me.delay10.BackColor = System.Drawing.Color.Silver
        Me.delay10.DecimalPlaces = 2
        Me.delay10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay10.ForeColor = System.Drawing.Color.Black
        Me.delay10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay10.Location = New System.Drawing.Point(190, 362)
        Me.delay10.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay10.Name = "delay10"
        Me.delay10.Size = New System.Drawing.Size(50, 22)
        Me.delay10.TabIndex = 570
        '
        'delay11
        '
        Me.delay11.BackColor = System.Drawing.Color.Silver
        Me.delay11.DecimalPlaces = 2
        Me.delay11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay11.ForeColor = System.Drawing.Color.Black
        Me.delay11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay11.Location = New System.Drawing.Point(190, 388)
        Me.delay11.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay11.Name = "delay11"
        Me.delay11.Size = New System.Drawing.Size(50, 22)
        Me.delay11.TabIndex = 571
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(2, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 456
        Me.Label3.Text = "1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(2, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 459
        Me.Label4.Text = "2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(2, 186)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 460
        Me.Label5.Text = "3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(2, 212)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 461
        Me.Label6.Text = "4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, 316)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 462
        Me.Label7.Text = "8"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(2, 290)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 463
        Me.Label8.Text = "7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(2, 239)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 464
        Me.Label9.Text = "5"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 264)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 465
        Me.Label10.Text = "6"
        '
        'cajay5
        '
        Me.cajay5.BackColor = System.Drawing.Color.Silver
        Me.cajay5.Location = New System.Drawing.Point(100, 231)
        Me.cajay5.Name = "cajay5"
        Me.cajay5.Size = New System.Drawing.Size(30, 20)
        Me.cajay5.TabIndex = 466
        '
        'cajax7
        '
        Me.cajax7.BackColor = System.Drawing.Color.Silver
        Me.cajax7.Location = New System.Drawing.Point(64, 283)
        Me.cajax7.Name = "cajax7"
        Me.cajax7.Size = New System.Drawing.Size(30, 20)
        Me.cajax7.TabIndex = 467
        '
        'cajax8
        '
        Me.cajax8.BackColor = System.Drawing.Color.Silver
        Me.cajax8.Location = New System.Drawing.Point(64, 309)
        Me.cajax8.Name = "cajax8"
        Me.cajax8.Size = New System.Drawing.Size(30, 20)
        Me.cajax8.TabIndex = 468
        '
        'cajax6
        '
        Me.cajax6.BackColor = System.Drawing.Color.Silver
        Me.cajax6.Location = New System.Drawing.Point(64, 257)
        Me.cajax6.Name = "cajax6"
        Me.cajax6.Size = New System.Drawing.Size(30, 20)
        Me.cajax6.TabIndex = 469
        '
        'cajax4
        '
        Me.cajax4.BackColor = System.Drawing.Color.Silver
        Me.cajax4.Location = New System.Drawing.Point(64, 205)
        Me.cajax4.Name = "cajax4"
        Me.cajax4.Size = New System.Drawing.Size(30, 20)
        Me.cajax4.TabIndex = 470
        '
        'cajay6
        '
        Me.cajay6.BackColor = System.Drawing.Color.Silver
        Me.cajay6.Location = New System.Drawing.Point(100, 257)
        Me.cajay6.Name = "cajay6"
        Me.cajay6.Size = New System.Drawing.Size(30, 20)
        Me.cajay6.TabIndex = 471
        '
        'cajay7
        '
        Me.cajay7.BackColor = System.Drawing.Color.Silver
        Me.cajay7.Location = New System.Drawing.Point(100, 283)
        Me.cajay7.Name = "cajay7"
        Me.cajay7.Size = New System.Drawing.Size(30, 20)
        Me.cajay7.TabIndex = 472
        '
        'cajay8
        '
        Me.cajay8.BackColor = System.Drawing.Color.Silver
        Me.cajay8.Location = New System.Drawing.Point(100, 309)
        Me.cajay8.Name = "cajay8"
        Me.cajay8.Size = New System.Drawing.Size(30, 20)
        Me.cajay8.TabIndex = 473
        '
        'cajax5
        '
        Me.cajax5.BackColor = System.Drawing.Color.Silver
        Me.cajax5.Location = New System.Drawing.Point(64, 231)
        Me.cajax5.Name = "cajax5"
        Me.cajax5.Size = New System.Drawing.Size(30, 20)
        Me.cajax5.TabIndex = 475
        '
        'cajay3
        '
        Me.cajay3.BackColor = System.Drawing.Color.Silver
        Me.cajay3.Location = New System.Drawing.Point(100, 179)
        Me.cajay3.Name = "cajay3"
        Me.cajay3.Size = New System.Drawing.Size(30, 20)
        Me.cajay3.TabIndex = 476
        '
        'cajay4
        '
        Me.cajay4.BackColor = System.Drawing.Color.Silver
        Me.cajay4.Location = New System.Drawing.Point(100, 205)
        Me.cajay4.Name = "cajay4"
        Me.cajay4.Size = New System.Drawing.Size(30, 20)
        Me.cajay4.TabIndex = 477
        '
        'cajax3
        '
        Me.cajax3.BackColor = System.Drawing.Color.Silver
        Me.cajax3.Location = New System.Drawing.Point(64, 179)
        Me.cajax3.Name = "cajax3"
        Me.cajax3.Size = New System.Drawing.Size(30, 20)
        Me.cajax3.TabIndex = 478
        '
        'nombrecaja1
        '
        Me.nombrecaja1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja1.Location = New System.Drawing.Point(297, 128)
        Me.nombrecaja1.Name = "nombrecaja1"
        Me.nombrecaja1.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja1.TabIndex = 510
        Me.nombrecaja1.Text = "ELIPSIS LA212N"
        '
        'nombrecaja2
        '
        Me.nombrecaja2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja2.Location = New System.Drawing.Point(297, 153)
        Me.nombrecaja2.Name = "nombrecaja2"
        Me.nombrecaja2.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja2.TabIndex = 511
        Me.nombrecaja2.Text = "ELIPSIS LA212N"
        '
        'nombrecaja3
        '
        Me.nombrecaja3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja3.Location = New System.Drawing.Point(297, 179)
        Me.nombrecaja3.Name = "nombrecaja3"
        Me.nombrecaja3.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja3.TabIndex = 512
        Me.nombrecaja3.Text = "ELIPSIS LA212N"
        '
        'nombrecaja4
        '
        Me.nombrecaja4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja4.Location = New System.Drawing.Point(297, 205)
        Me.nombrecaja4.Name = "nombrecaja4"
        Me.nombrecaja4.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja4.TabIndex = 513
        Me.nombrecaja4.Text = "ELIPSIS LA212N"
        '
        'nombrecaja5
        '
        Me.nombrecaja5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja5.Location = New System.Drawing.Point(297, 232)
        Me.nombrecaja5.Name = "nombrecaja5"
        Me.nombrecaja5.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja5.TabIndex = 514
        Me.nombrecaja5.Text = "ELIPSIS LA212N"
        '
        'nombrecaja6
        '
        Me.nombrecaja6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja6.Location = New System.Drawing.Point(297, 258)
        Me.nombrecaja6.Name = "nombrecaja6"
        Me.nombrecaja6.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja6.TabIndex = 515
        Me.nombrecaja6.Text = "ELIPSIS LA212N"
        '
        'nombrecaja7
        '
        Me.nombrecaja7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja7.Location = New System.Drawing.Point(297, 282)
        Me.nombrecaja7.Name = "nombrecaja7"
        Me.nombrecaja7.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja7.TabIndex = 516
        Me.nombrecaja7.Text = "ELIPSIS LA212N"
        '
        'nombrecaja8
        '
        Me.nombrecaja8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja8.Location = New System.Drawing.Point(297, 309)
        Me.nombrecaja8.Name = "nombrecaja8"
        Me.nombrecaja8.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja8.TabIndex = 517
        Me.nombrecaja8.Text = "ELIPSIS LA212N"
        '
        'rotacion1
        '
        Me.rotacion1.BackColor = System.Drawing.Color.Silver
        Me.rotacion1.DecimalPlaces = 1
        Me.rotacion1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion1.ForeColor = System.Drawing.Color.Black
        Me.rotacion1.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion1.Location = New System.Drawing.Point(246, 123)
        Me.rotacion1.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion1.Name = "rotacion1"
        Me.rotacion1.Size = New System.Drawing.Size(45, 22)
        Me.rotacion1.TabIndex = 518
        '
        'rotacion2
        '
        Me.rotacion2.BackColor = System.Drawing.Color.Silver
        Me.rotacion2.DecimalPlaces = 1
        Me.rotacion2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion2.ForeColor = System.Drawing.Color.Black
        Me.rotacion2.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion2.Location = New System.Drawing.Point(246, 149)
        Me.rotacion2.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion2.Name = "rotacion2"
        Me.rotacion2.Size = New System.Drawing.Size(45, 22)
        Me.rotacion2.TabIndex = 519
        '
        'rotacion3
        '
        Me.rotacion3.BackColor = System.Drawing.Color.Silver
        Me.rotacion3.DecimalPlaces = 1
        Me.rotacion3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion3.ForeColor = System.Drawing.Color.Black
        Me.rotacion3.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion3.Location = New System.Drawing.Point(246, 174)
        Me.rotacion3.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion3.Name = "rotacion3"
        Me.rotacion3.Size = New System.Drawing.Size(45, 22)
        Me.rotacion3.TabIndex = 520
        '
        'rotacion4
        '
        Me.rotacion4.BackColor = System.Drawing.Color.Silver
        Me.rotacion4.DecimalPlaces = 1
        Me.rotacion4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion4.ForeColor = System.Drawing.Color.Black
        Me.rotacion4.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion4.Location = New System.Drawing.Point(246, 200)
        Me.rotacion4.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion4.Name = "rotacion4"
        Me.rotacion4.Size = New System.Drawing.Size(45, 22)
        Me.rotacion4.TabIndex = 521
        '
        'rotacion5
        '
        Me.rotacion5.BackColor = System.Drawing.Color.Silver
        Me.rotacion5.DecimalPlaces = 1
        Me.rotacion5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion5.ForeColor = System.Drawing.Color.Black
        Me.rotacion5.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion5.Location = New System.Drawing.Point(246, 227)
        Me.rotacion5.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion5.Name = "rotacion5"
        Me.rotacion5.Size = New System.Drawing.Size(45, 22)
        Me.rotacion5.TabIndex = 522
        '
        'rotacion6
        '
        Me.rotacion6.BackColor = System.Drawing.Color.Silver
        Me.rotacion6.DecimalPlaces = 1
        Me.rotacion6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion6.ForeColor = System.Drawing.Color.Black
        Me.rotacion6.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion6.Location = New System.Drawing.Point(246, 253)
        Me.rotacion6.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion6.Name = "rotacion6"
        Me.rotacion6.Size = New System.Drawing.Size(45, 22)
        Me.rotacion6.TabIndex = 523
        '
        'rotacion7
        '
        Me.rotacion7.BackColor = System.Drawing.Color.Silver
        Me.rotacion7.DecimalPlaces = 1
        Me.rotacion7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion7.ForeColor = System.Drawing.Color.Black
        Me.rotacion7.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion7.Location = New System.Drawing.Point(246, 278)
        Me.rotacion7.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion7.Name = "rotacion7"
        Me.rotacion7.Size = New System.Drawing.Size(45, 22)
        Me.rotacion7.TabIndex = 524
        '
        'rotacion8
        '
        Me.rotacion8.BackColor = System.Drawing.Color.Silver
        Me.rotacion8.DecimalPlaces = 1
        Me.rotacion8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion8.ForeColor = System.Drawing.Color.Black
        Me.rotacion8.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion8.Location = New System.Drawing.Point(246, 306)
        Me.rotacion8.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion8.Name = "rotacion8"
        Me.rotacion8.Size = New System.Drawing.Size(45, 22)
        Me.rotacion8.TabIndex = 525
        '
        'delay1
        '
        Me.delay1.BackColor = System.Drawing.Color.Silver
        Me.delay1.DecimalPlaces = 2
        Me.delay1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay1.ForeColor = System.Drawing.Color.Black
        Me.delay1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay1.Location = New System.Drawing.Point(190, 124)
        Me.delay1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay1.Name = "delay1"
        Me.delay1.Size = New System.Drawing.Size(50, 22)
        Me.delay1.TabIndex = 526
        '
        'delay2
        '
        Me.delay2.BackColor = System.Drawing.Color.Silver
        Me.delay2.DecimalPlaces = 2
        Me.delay2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay2.ForeColor = System.Drawing.Color.Black
        Me.delay2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay2.Location = New System.Drawing.Point(190, 150)
        Me.delay2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay2.Name = "delay2"
        Me.delay2.Size = New System.Drawing.Size(50, 22)
        Me.delay2.TabIndex = 527
        '
        'delay3
        '
        Me.delay3.BackColor = System.Drawing.Color.Silver
        Me.delay3.DecimalPlaces = 2
        Me.delay3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay3.ForeColor = System.Drawing.Color.Black
        Me.delay3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay3.Location = New System.Drawing.Point(190, 175)
        Me.delay3.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay3.Name = "delay3"
        Me.delay3.Size = New System.Drawing.Size(50, 22)
        Me.delay3.TabIndex = 528
        '
        'delay4
        '
        Me.delay4.BackColor = System.Drawing.Color.Silver
        Me.delay4.DecimalPlaces = 2
        Me.delay4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay4.ForeColor = System.Drawing.Color.Black
        Me.delay4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay4.Location = New System.Drawing.Point(190, 201)
        Me.delay4.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay4.Name = "delay4"
        Me.delay4.Size = New System.Drawing.Size(50, 22)
        Me.delay4.TabIndex = 529
        '
        'delay5
        '
        Me.delay5.BackColor = System.Drawing.Color.Silver
        Me.delay5.DecimalPlaces = 2
        Me.delay5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay5.ForeColor = System.Drawing.Color.Black
        Me.delay5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay5.Location = New System.Drawing.Point(190, 228)
        Me.delay5.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay5.Name = "delay5"
        Me.delay5.Size = New System.Drawing.Size(50, 22)
        Me.delay5.TabIndex = 530
        '
        'delay6
        '
        Me.delay6.BackColor = System.Drawing.Color.Silver
        Me.delay6.DecimalPlaces = 2
        Me.delay6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay6.ForeColor = System.Drawing.Color.Black
        Me.delay6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay6.Location = New System.Drawing.Point(190, 254)
        Me.delay6.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay6.Name = "delay6"
        Me.delay6.Size = New System.Drawing.Size(50, 22)
        Me.delay6.TabIndex = 531
        '
        'delay8
        '
        Me.delay8.BackColor = System.Drawing.Color.Silver
        Me.delay8.DecimalPlaces = 2
        Me.delay8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay8.ForeColor = System.Drawing.Color.Black
        Me.delay8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay8.Location = New System.Drawing.Point(190, 307)
        Me.delay8.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay8.Name = "delay8"
        Me.delay8.Size = New System.Drawing.Size(50, 22)
        Me.delay8.TabIndex = 533
        '
        'delay7
        '
        Me.delay7.BackColor = System.Drawing.Color.Silver
        Me.delay7.DecimalPlaces = 2
        Me.delay7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay7.ForeColor = System.Drawing.Color.Black
        Me.delay7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay7.Location = New System.Drawing.Point(190, 279)
        Me.delay7.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay7.Name = "delay7"
        Me.delay7.Size = New System.Drawing.Size(50, 22)
        Me.delay7.TabIndex = 532
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(535, 108)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(42, 13)
        Me.Label57.TabIndex = 652
        Me.Label57.Text = "Tiempo"
        Me.Label57.Visible = False
        '
        'oyo8
        '
        Me.oyo8.AutoSize = True
        Me.oyo8.BackColor = System.Drawing.Color.Lime
        Me.oyo8.Location = New System.Drawing.Point(529, 334)
        Me.oyo8.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo8.Name = "oyo8"
        Me.oyo8.Size = New System.Drawing.Size(65, 13)
        Me.oyo8.TabIndex = 646
        Me.oyo8.Visible = False
        '
        'oyo9
        '
        Me.oyo9.AutoSize = True
        Me.oyo9.BackColor = System.Drawing.Color.Lime
        Me.oyo9.Location = New System.Drawing.Point(529, 361)
        Me.oyo9.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo9.Name = "oyo9"
        Me.oyo9.Size = New System.Drawing.Size(65, 13)
        Me.oyo9.TabIndex = 647
        Me.oyo9.Visible = False
        '
        'oyo10
        '
        Me.oyo10.AutoSize = True
        Me.oyo10.BackColor = System.Drawing.Color.Lime
        Me.oyo10.Location = New System.Drawing.Point(529, 389)
        Me.oyo10.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo10.Name = "oyo10"
        Me.oyo10.Size = New System.Drawing.Size(65, 13)
        Me.oyo10.TabIndex = 648
        Me.oyo10.Visible = False
        '
        'oyo0
        '
        Me.oyo0.AutoSize = True
        Me.oyo0.BackColor = System.Drawing.Color.Lime
        Me.oyo0.Location = New System.Drawing.Point(529, 126)
        Me.oyo0.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo0.Name = "oyo0"
        Me.oyo0.Size = New System.Drawing.Size(65, 13)
        Me.oyo0.TabIndex = 638
        Me.oyo0.Visible = False
        '
        'oyo1
        '
        Me.oyo1.AutoSize = True
        Me.oyo1.BackColor = System.Drawing.Color.Lime
        Me.oyo1.Location = New System.Drawing.Point(529, 152)
        Me.oyo1.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo1.Name = "oyo1"
        Me.oyo1.Size = New System.Drawing.Size(65, 13)
        Me.oyo1.TabIndex = 639
        Me.oyo1.Visible = False
        '
        'oyo2
        '
        Me.oyo2.AutoSize = True
        Me.oyo2.BackColor = System.Drawing.Color.Lime
        Me.oyo2.Location = New System.Drawing.Point(529, 179)
        Me.oyo2.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo2.Name = "oyo2"
        Me.oyo2.Size = New System.Drawing.Size(65, 13)
        Me.oyo2.TabIndex = 640
        Me.oyo2.Visible = False
        '
        'oyo3
        '
        Me.oyo3.AutoSize = True
        Me.oyo3.BackColor = System.Drawing.Color.Lime
        Me.oyo3.Location = New System.Drawing.Point(529, 205)
        Me.oyo3.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo3.Name = "oyo3"
        Me.oyo3.Size = New System.Drawing.Size(65, 13)
        Me.oyo3.TabIndex = 641
        Me.oyo3.Visible = False
        '
        'oyo7
        '
        Me.oyo7.AutoSize = True
        Me.oyo7.BackColor = System.Drawing.Color.Lime
        Me.oyo7.Location = New System.Drawing.Point(529, 309)
        Me.oyo7.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo7.Name = "oyo7"
        Me.oyo7.Size = New System.Drawing.Size(65, 13)
        Me.oyo7.TabIndex = 642
        Me.oyo7.Visible = False
        '
        'oyo6
        '
        Me.oyo6.AutoSize = True
        Me.oyo6.BackColor = System.Drawing.Color.Lime
        Me.oyo6.Location = New System.Drawing.Point(529, 283)
        Me.oyo6.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo6.Name = "oyo6"
        Me.oyo6.Size = New System.Drawing.Size(65, 13)
        Me.oyo6.TabIndex = 643
        Me.oyo6.Visible = False
        '
        'oyo4
        '
        Me.oyo4.AutoSize = True
        Me.oyo4.BackColor = System.Drawing.Color.Lime
        Me.oyo4.Location = New System.Drawing.Point(529, 232)
        Me.oyo4.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo4.Name = "oyo4"
        Me.oyo4.Size = New System.Drawing.Size(65, 13)
        Me.oyo4.TabIndex = 644
        Me.oyo4.Visible = False
        '
        'oyo5
        '
        Me.oyo5.AutoSize = True
        Me.oyo5.BackColor = System.Drawing.Color.Lime
        Me.oyo5.Location = New System.Drawing.Point(529, 257)
        Me.oyo5.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo5.Name = "oyo5"
        Me.oyo5.Size = New System.Drawing.Size(65, 13)
        Me.oyo5.TabIndex = 645
        Me.oyo5.Visible = False
        '
        'cajay2
        '
        Me.cajay2.BackColor = System.Drawing.Color.Silver
        Me.cajay2.Location = New System.Drawing.Point(100, 153)
        Me.cajay2.Name = "cajay2"
        Me.cajay2.Size = New System.Drawing.Size(30, 20)
        Me.cajay2.TabIndex = 479
        '
        'cajax2
        '
        Me.cajax2.BackColor = System.Drawing.Color.Silver
        Me.cajax2.Location = New System.Drawing.Point(64, 153)
        Me.cajax2.Name = "cajax2"
        Me.cajax2.Size = New System.Drawing.Size(30, 20)
        Me.cajax2.TabIndex = 474
        '
        'cajay1
        '
        Me.cajay1.BackColor = System.Drawing.Color.Silver
        Me.cajay1.Location = New System.Drawing.Point(100, 127)
        Me.cajay1.Name = "cajay1"
        Me.cajay1.Size = New System.Drawing.Size(30, 20)
        Me.cajay1.TabIndex = 455
        '
        'cajax1
        '
        Me.cajax1.AccessibleDescription = """hola"""
        Me.cajax1.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.cajax1.BackColor = System.Drawing.Color.Silver
        Me.cajax1.Location = New System.Drawing.Point(64, 127)
        Me.cajax1.Name = "cajax1"
        Me.cajax1.Size = New System.Drawing.Size(30, 20)
        Me.cajax1.TabIndex = 454
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(3, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 13)
        Me.Label1.TabIndex = 655
        Me.Label1.Text = "Ubicación caja superior :"
        '
        'xsuperior
        '
        Me.xsuperior.BackColor = System.Drawing.Color.Silver
        Me.xsuperior.DecimalPlaces = 5
        Me.xsuperior.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xsuperior.ForeColor = System.Drawing.Color.Black
        Me.xsuperior.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.xsuperior.Location = New System.Drawing.Point(138, 7)
        Me.xsuperior.Name = "xsuperior"
        Me.xsuperior.Size = New System.Drawing.Size(99, 22)
        Me.xsuperior.TabIndex = 657
        '
        'ysuperior
        '
        Me.ysuperior.BackColor = System.Drawing.Color.Silver
        Me.ysuperior.DecimalPlaces = 5
        Me.ysuperior.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ysuperior.ForeColor = System.Drawing.Color.Black
        Me.ysuperior.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ysuperior.Location = New System.Drawing.Point(243, 7)
        Me.ysuperior.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ysuperior.Name = "ysuperior"
        Me.ysuperior.Size = New System.Drawing.Size(100, 22)
        Me.ysuperior.TabIndex = 658
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(3, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 13)
        Me.Label2.TabIndex = 659
        Me.Label2.Text = "Número de cajas LA-212N"
        '
        'numerodeclusters
        '
        Me.numerodeclusters.BackColor = System.Drawing.Color.Silver
        Me.numerodeclusters.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numerodeclusters.ForeColor = System.Drawing.Color.Black
        Me.numerodeclusters.Location = New System.Drawing.Point(138, 35)
        Me.numerodeclusters.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.numerodeclusters.Name = "numerodeclusters"
        Me.numerodeclusters.Size = New System.Drawing.Size(50, 22)
        Me.numerodeclusters.TabIndex = 660
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.Control
        Me.Label11.Location = New System.Drawing.Point(219, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 13)
        Me.Label11.TabIndex = 663
        Me.Label11.Text = "Rotación total"
        '
        'rotaciontotal
        '
        Me.rotaciontotal.BackColor = System.Drawing.Color.Silver
        Me.rotaciontotal.DecimalPlaces = 1
        Me.rotaciontotal.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotaciontotal.ForeColor = System.Drawing.Color.Black
        Me.rotaciontotal.Location = New System.Drawing.Point(298, 34)
        Me.rotaciontotal.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.rotaciontotal.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.rotaciontotal.Name = "rotaciontotal"
        Me.rotaciontotal.Size = New System.Drawing.Size(45, 22)
        Me.rotaciontotal.TabIndex = 662
        '
        'nombrecaja11
        '
        Me.nombrecaja11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombrecaja11.Location = New System.Drawing.Point(297, 391)
        Me.nombrecaja11.Name = "nombrecaja11"
        Me.nombrecaja11.Size = New System.Drawing.Size(127, 17)
        Me.nombrecaja11.TabIndex = 565
        Me.nombrecaja11.Text = "ELIPSIS LA212N"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Lime
        Me.Label12.Location = New System.Drawing.Point(529, 417)
        Me.Label12.MinimumSize = New System.Drawing.Size(65, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 680
        Me.Label12.Visible = False
        '
        'gain12
        '
        Me.gain12.BackColor = System.Drawing.Color.Silver
        Me.gain12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain12.ForeColor = System.Drawing.Color.Black
        Me.gain12.Location = New System.Drawing.Point(136, 417)
        Me.gain12.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain12.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain12.Name = "gain12"
        Me.gain12.Size = New System.Drawing.Size(50, 22)
        Me.gain12.TabIndex = 678
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(455, 418)
        Me.Label13.MinimumSize = New System.Drawing.Size(65, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 676
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(430, 418)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 675
        Me.Label14.Text = "11"
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(0, 426)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 664
        Me.Label15.Text = "12"
        '
        'cajay12
        '
        Me.cajay12.BackColor = System.Drawing.Color.Silver
        Me.cajay12.Location = New System.Drawing.Point(100, 420)
        Me.cajay12.Name = "cajay12"
        Me.cajay12.Size = New System.Drawing.Size(30, 20)
        Me.cajay12.TabIndex = 665
        '
        'cajax12
        '
        Me.cajax12.BackColor = System.Drawing.Color.Silver
        Me.cajax12.Location = New System.Drawing.Point(64, 420)
        Me.cajax12.Name = "cajax12"
        Me.cajax12.Size = New System.Drawing.Size(30, 20)
        Me.cajax12.TabIndex = 666
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(297, 419)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(127, 17)
        Me.Label16.TabIndex = 671
        Me.Label16.Text = "ELIPSIS LA212N"
        '
        'rotacion12
        '
        Me.rotacion12.BackColor = System.Drawing.Color.Silver
        Me.rotacion12.DecimalPlaces = 1
        Me.rotacion12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion12.ForeColor = System.Drawing.Color.Black
        Me.rotacion12.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion12.Location = New System.Drawing.Point(246, 415)
        Me.rotacion12.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion12.Name = "rotacion12"
        Me.rotacion12.Size = New System.Drawing.Size(45, 22)
        Me.rotacion12.TabIndex = 672
        '
        'delay12
        '
        Me.delay12.BackColor = System.Drawing.Color.Silver
        Me.delay12.DecimalPlaces = 2
        Me.delay12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay12.ForeColor = System.Drawing.Color.Black
        Me.delay12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay12.Location = New System.Drawing.Point(190, 416)
        Me.delay12.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay12.Name = "delay12"
        Me.delay12.Size = New System.Drawing.Size(50, 22)
        Me.delay12.TabIndex = 673
        '
        'gain_master
        '
        Me.gain_master.BackColor = System.Drawing.Color.Silver
        Me.gain_master.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master.ForeColor = System.Drawing.Color.Black
        Me.gain_master.Location = New System.Drawing.Point(35, 54)
        Me.gain_master.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain_master.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_master.Name = "gain_master"
        Me.gain_master.Size = New System.Drawing.Size(50, 22)
        Me.gain_master.TabIndex = 682
        '
        'delay_master
        '
        Me.delay_master.BackColor = System.Drawing.Color.Silver
        Me.delay_master.DecimalPlaces = 2
        Me.delay_master.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master.ForeColor = System.Drawing.Color.Black
        Me.delay_master.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master.Location = New System.Drawing.Point(89, 53)
        Me.delay_master.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master.Name = "delay_master"
        Me.delay_master.Size = New System.Drawing.Size(50, 22)
        Me.delay_master.TabIndex = 681
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label17.Location = New System.Drawing.Point(32, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 685
        Me.Label17.Text = "Gain (dB)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label21.Location = New System.Drawing.Point(89, 37)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 13)
        Me.Label21.TabIndex = 684
        Me.Label21.Text = "Delay"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.gain_master)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.delay_master)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.mute_master)
        Me.Panel1.Location = New System.Drawing.Point(366, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(157, 90)
        Me.Panel1.TabIndex = 686
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label25.Location = New System.Drawing.Point(7, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(137, 20)
        Me.Label25.TabIndex = 686
        Me.Label25.Text = "MASTER ARRAY"
        '
        'mute_master
        '
        Me.mute_master.Image = My.Resources.Resources.mute2
        Me.mute_master.Location = New System.Drawing.Point(9, 56)
        Me.mute_master.Name = "mute_master"
        Me.mute_master.Size = New System.Drawing.Size(20, 20)
        Me.mute_master.TabIndex = 683
        Me.mute_master.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.xsuperior)
        Me.Panel2.Controls.Add(Me.ysuperior)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.numerodeclusters)
        Me.Panel2.Controls.Add(Me.rotaciontotal)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Location = New System.Drawing.Point(12, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(348, 90)
        Me.Panel2.TabIndex = 687
        '
        'gain16
        '
        Me.gain16.BackColor = System.Drawing.Color.Silver
        Me.gain16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain16.ForeColor = System.Drawing.Color.Black
        Me.gain16.Location = New System.Drawing.Point(136, 526)
        Me.gain16.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain16.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain16.Name = "gain16"
        Me.gain16.Size = New System.Drawing.Size(50, 22)
        Me.gain16.TabIndex = 722
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(0, 532)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 715
        Me.Label26.Text = "16"
        '
        'cajay16
        '
        Me.cajay16.BackColor = System.Drawing.Color.Silver
        Me.cajay16.Location = New System.Drawing.Point(100, 529)
        Me.cajay16.Name = "cajay16"
        Me.cajay16.Size = New System.Drawing.Size(30, 20)
        Me.cajay16.TabIndex = 716
        '
        'cajax16
        '
        Me.cajax16.BackColor = System.Drawing.Color.Silver
        Me.cajax16.Location = New System.Drawing.Point(64, 529)
        Me.cajax16.Name = "cajax16"
        Me.cajax16.Size = New System.Drawing.Size(30, 20)
        Me.cajax16.TabIndex = 717
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(297, 528)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(127, 17)
        Me.Label27.TabIndex = 718
        Me.Label27.Text = "ELIPSIS LA212N"
        '
        'rotacion16
        '
        Me.rotacion16.BackColor = System.Drawing.Color.Silver
        Me.rotacion16.DecimalPlaces = 1
        Me.rotacion16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion16.ForeColor = System.Drawing.Color.Black
        Me.rotacion16.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion16.Location = New System.Drawing.Point(246, 524)
        Me.rotacion16.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion16.Name = "rotacion16"
        Me.rotacion16.Size = New System.Drawing.Size(45, 22)
        Me.rotacion16.TabIndex = 719
        '
        'delay16
        '
        Me.delay16.BackColor = System.Drawing.Color.Silver
        Me.delay16.DecimalPlaces = 2
        Me.delay16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay16.ForeColor = System.Drawing.Color.Black
        Me.delay16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay16.Location = New System.Drawing.Point(190, 525)
        Me.delay16.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay16.Name = "delay16"
        Me.delay16.Size = New System.Drawing.Size(50, 22)
        Me.delay16.TabIndex = 720
        '
        'gain15
        '
        Me.gain15.BackColor = System.Drawing.Color.Silver
        Me.gain15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain15.ForeColor = System.Drawing.Color.Black
        Me.gain15.Location = New System.Drawing.Point(136, 498)
        Me.gain15.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain15.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain15.Name = "gain15"
        Me.gain15.Size = New System.Drawing.Size(50, 22)
        Me.gain15.TabIndex = 711
        '
        'gain14
        '
        Me.gain14.BackColor = System.Drawing.Color.Silver
        Me.gain14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain14.ForeColor = System.Drawing.Color.Black
        Me.gain14.Location = New System.Drawing.Point(136, 471)
        Me.gain14.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain14.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain14.Name = "gain14"
        Me.gain14.Size = New System.Drawing.Size(50, 22)
        Me.gain14.TabIndex = 710
        '
        'gain13
        '
        Me.gain13.BackColor = System.Drawing.Color.Silver
        Me.gain13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain13.ForeColor = System.Drawing.Color.Black
        Me.gain13.Location = New System.Drawing.Point(136, 442)
        Me.gain13.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain13.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain13.Name = "gain13"
        Me.gain13.Size = New System.Drawing.Size(50, 22)
        Me.gain13.TabIndex = 709
        '
        'cajax13
        '
        Me.cajax13.BackColor = System.Drawing.Color.Silver
        Me.cajax13.Location = New System.Drawing.Point(64, 445)
        Me.cajax13.Name = "cajax13"
        Me.cajax13.Size = New System.Drawing.Size(30, 20)
        Me.cajax13.TabIndex = 688
        '
        'cajay13
        '
        Me.cajay13.BackColor = System.Drawing.Color.Silver
        Me.cajay13.Location = New System.Drawing.Point(100, 445)
        Me.cajay13.Name = "cajay13"
        Me.cajay13.Size = New System.Drawing.Size(30, 20)
        Me.cajay13.TabIndex = 689
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(1, 451)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 690
        Me.Label28.Text = "13"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(0, 479)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 691
        Me.Label29.Text = "14"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(0, 505)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 692
        Me.Label30.Text = "15"
        '
        'cajax14
        '
        Me.cajax14.BackColor = System.Drawing.Color.Silver
        Me.cajax14.Location = New System.Drawing.Point(64, 474)
        Me.cajax14.Name = "cajax14"
        Me.cajax14.Size = New System.Drawing.Size(30, 20)
        Me.cajax14.TabIndex = 693
        '
        'cajay15
        '
        Me.cajay15.BackColor = System.Drawing.Color.Silver
        Me.cajay15.Location = New System.Drawing.Point(100, 501)
        Me.cajay15.Name = "cajay15"
        Me.cajay15.Size = New System.Drawing.Size(30, 20)
        Me.cajay15.TabIndex = 694
        '
        'cajax15
        '
        Me.cajax15.BackColor = System.Drawing.Color.Silver
        Me.cajax15.Location = New System.Drawing.Point(64, 501)
        Me.cajax15.Name = "cajax15"
        Me.cajax15.Size = New System.Drawing.Size(30, 20)
        Me.cajax15.TabIndex = 695
        '
        'cajay14
        '
        Me.cajay14.BackColor = System.Drawing.Color.Silver
        Me.cajay14.Location = New System.Drawing.Point(100, 474)
        Me.cajay14.Name = "cajay14"
        Me.cajay14.Size = New System.Drawing.Size(30, 20)
        Me.cajay14.TabIndex = 696
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(297, 446)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(127, 17)
        Me.Label31.TabIndex = 697
        Me.Label31.Text = "ELIPSIS LA212N"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(297, 475)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(127, 17)
        Me.Label37.TabIndex = 698
        Me.Label37.Text = "ELIPSIS LA212N"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(297, 500)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(127, 17)
        Me.Label38.TabIndex = 699
        Me.Label38.Text = "ELIPSIS LA212N"
        '
        'rotacion13
        '
        Me.rotacion13.BackColor = System.Drawing.Color.Silver
        Me.rotacion13.DecimalPlaces = 1
        Me.rotacion13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion13.ForeColor = System.Drawing.Color.Black
        Me.rotacion13.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion13.Location = New System.Drawing.Point(246, 441)
        Me.rotacion13.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion13.Name = "rotacion13"
        Me.rotacion13.Size = New System.Drawing.Size(45, 22)
        Me.rotacion13.TabIndex = 700
        '
        'rotacion14
        '
        Me.rotacion14.BackColor = System.Drawing.Color.Silver
        Me.rotacion14.DecimalPlaces = 1
        Me.rotacion14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion14.ForeColor = System.Drawing.Color.Black
        Me.rotacion14.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion14.Location = New System.Drawing.Point(246, 471)
        Me.rotacion14.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion14.Name = "rotacion14"
        Me.rotacion14.Size = New System.Drawing.Size(45, 22)
        Me.rotacion14.TabIndex = 701
        '
        'rotacion15
        '
        Me.rotacion15.BackColor = System.Drawing.Color.Silver
        Me.rotacion15.DecimalPlaces = 1
        Me.rotacion15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion15.ForeColor = System.Drawing.Color.Black
        Me.rotacion15.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion15.Location = New System.Drawing.Point(246, 496)
        Me.rotacion15.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion15.Name = "rotacion15"
        Me.rotacion15.Size = New System.Drawing.Size(45, 22)
        Me.rotacion15.TabIndex = 702
        '
        'delay13
        '
        Me.delay13.BackColor = System.Drawing.Color.Silver
        Me.delay13.DecimalPlaces = 2
        Me.delay13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay13.ForeColor = System.Drawing.Color.Black
        Me.delay13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay13.Location = New System.Drawing.Point(190, 442)
        Me.delay13.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay13.Name = "delay13"
        Me.delay13.Size = New System.Drawing.Size(50, 22)
        Me.delay13.TabIndex = 703
        '
        'delay14
        '
        Me.delay14.BackColor = System.Drawing.Color.Silver
        Me.delay14.DecimalPlaces = 2
        Me.delay14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay14.ForeColor = System.Drawing.Color.Black
        Me.delay14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay14.Location = New System.Drawing.Point(190, 471)
        Me.delay14.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay14.Name = "delay14"
        Me.delay14.Size = New System.Drawing.Size(50, 22)
        Me.delay14.TabIndex = 704
        '
        'delay15
        '
        Me.delay15.BackColor = System.Drawing.Color.Silver
        Me.delay15.DecimalPlaces = 2
        Me.delay15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay15.ForeColor = System.Drawing.Color.Black
        Me.delay15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay15.Location = New System.Drawing.Point(190, 497)
        Me.delay15.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay15.Name = "delay15"
        Me.delay15.Size = New System.Drawing.Size(50, 22)
        Me.delay15.TabIndex = 705
        '
        'mute16
        '
        Me.mute16.Image = My.Resources.Resources.mute2
        Me.mute16.Location = New System.Drawing.Point(18, 527)
        Me.mute16.Name = "mute16"
        Me.mute16.Size = New System.Drawing.Size(20, 20)
        Me.mute16.TabIndex = 723
        Me.mute16.UseVisualStyleBackColor = True
        '
        'fase16
        '
        Me.fase16.Image = My.Resources.Resources.desactivada
        Me.fase16.Location = New System.Drawing.Point(41, 527)
        Me.fase16.Name = "fase16"
        Me.fase16.Size = New System.Drawing.Size(17, 20)
        Me.fase16.TabIndex = 721
        Me.fase16.UseVisualStyleBackColor = True
        '
        'mute15
        '
        Me.mute15.Image = My.Resources.Resources.mute2
        Me.mute15.Location = New System.Drawing.Point(18, 499)
        Me.mute15.Name = "mute15"
        Me.mute15.Size = New System.Drawing.Size(20, 20)
        Me.mute15.TabIndex = 714
        Me.mute15.UseVisualStyleBackColor = True
        '
        'mute14
        '
        Me.mute14.Image = My.Resources.Resources.mute2
        Me.mute14.Location = New System.Drawing.Point(18, 474)
        Me.mute14.Name = "mute14"
        Me.mute14.Size = New System.Drawing.Size(20, 20)
        Me.mute14.TabIndex = 713
        Me.mute14.UseVisualStyleBackColor = True
        '
        'mute13
        '
        Me.mute13.Image = My.Resources.Resources.mute2
        Me.mute13.Location = New System.Drawing.Point(18, 446)
        Me.mute13.Name = "mute13"
        Me.mute13.Size = New System.Drawing.Size(20, 20)
        Me.mute13.TabIndex = 712
        Me.mute13.UseVisualStyleBackColor = True
        '
        'fase15
        '
        Me.fase15.Image = My.Resources.Resources.desactivada
        Me.fase15.Location = New System.Drawing.Point(41, 499)
        Me.fase15.Name = "fase15"
        Me.fase15.Size = New System.Drawing.Size(17, 20)
        Me.fase15.TabIndex = 708
        Me.fase15.UseVisualStyleBackColor = True
        '
        'fase14
        '
        Me.fase14.Image = My.Resources.Resources.desactivada
        Me.fase14.Location = New System.Drawing.Point(41, 474)
        Me.fase14.Name = "fase14"
        Me.fase14.Size = New System.Drawing.Size(17, 20)
        Me.fase14.TabIndex = 707
        Me.fase14.UseVisualStyleBackColor = True
        '
        'fase13
        '
        Me.fase13.Image = My.Resources.Resources.desactivada
        Me.fase13.Location = New System.Drawing.Point(41, 446)
        Me.fase13.Name = "fase13"
        Me.fase13.Size = New System.Drawing.Size(17, 20)
        Me.fase13.TabIndex = 706
        Me.fase13.UseVisualStyleBackColor = True
        '
        'mute12
        '
        Me.mute12.Image = My.Resources.Resources.mute2
        Me.mute12.Location = New System.Drawing.Point(18, 418)
        Me.mute12.Name = "mute12"
        Me.mute12.Size = New System.Drawing.Size(20, 20)
        Me.mute12.TabIndex = 679
        Me.mute12.UseVisualStyleBackColor = True
        '
        'fase12
        '
        Me.fase12.Image = My.Resources.Resources.desactivada
        Me.fase12.Location = New System.Drawing.Point(41, 418)
        Me.fase12.Name = "fase12"
        Me.fase12.Size = New System.Drawing.Size(17, 20)
        Me.fase12.TabIndex = 677
        Me.fase12.UseVisualStyleBackColor = True
        '
        'mute11
        '
        Me.mute11.Image = My.Resources.Resources.mute2
        Me.mute11.Location = New System.Drawing.Point(18, 390)
        Me.mute11.Name = "mute11"
        Me.mute11.Size = New System.Drawing.Size(20, 20)
        Me.mute11.TabIndex = 637
        Me.mute11.UseVisualStyleBackColor = True
        '
        'mute10
        '
        Me.mute10.Image = My.Resources.Resources.mute2
        Me.mute10.Location = New System.Drawing.Point(18, 365)
        Me.mute10.Name = "mute10"
        Me.mute10.Size = New System.Drawing.Size(20, 20)
        Me.mute10.TabIndex = 636
        Me.mute10.UseVisualStyleBackColor = True
        '
        'mute9
        '
        Me.mute9.Image = My.Resources.Resources.mute2
        Me.mute9.Location = New System.Drawing.Point(18, 338)
        Me.mute9.Name = "mute9"
        Me.mute9.Size = New System.Drawing.Size(20, 20)
        Me.mute9.TabIndex = 635
        Me.mute9.UseVisualStyleBackColor = True
        '
        'mute8
        '
        Me.mute8.Image = My.Resources.Resources.mute2
        Me.mute8.Location = New System.Drawing.Point(18, 309)
        Me.mute8.Name = "mute8"
        Me.mute8.Size = New System.Drawing.Size(20, 20)
        Me.mute8.TabIndex = 634
        Me.mute8.UseVisualStyleBackColor = True
        '
        'mute7
        '
        Me.mute7.Image = My.Resources.Resources.mute2
        Me.mute7.Location = New System.Drawing.Point(18, 282)
        Me.mute7.Name = "mute7"
        Me.mute7.Size = New System.Drawing.Size(20, 20)
        Me.mute7.TabIndex = 633
        Me.mute7.UseVisualStyleBackColor = True
        '
        'mute6
        '
        Me.mute6.Image = My.Resources.Resources.mute2
        Me.mute6.Location = New System.Drawing.Point(18, 257)
        Me.mute6.Name = "mute6"
        Me.mute6.Size = New System.Drawing.Size(20, 20)
        Me.mute6.TabIndex = 632
        Me.mute6.UseVisualStyleBackColor = True
        '
        'mute5
        '
        Me.mute5.Image = My.Resources.Resources.mute2
        Me.mute5.Location = New System.Drawing.Point(18, 231)
        Me.mute5.Name = "mute5"
        Me.mute5.Size = New System.Drawing.Size(20, 20)
        Me.mute5.TabIndex = 631
        Me.mute5.UseVisualStyleBackColor = True
        '
        'mute4
        '
        Me.mute4.Image = My.Resources.Resources.mute2
        Me.mute4.Location = New System.Drawing.Point(18, 205)
        Me.mute4.Name = "mute4"
        Me.mute4.Size = New System.Drawing.Size(20, 20)
        Me.mute4.TabIndex = 630
        Me.mute4.UseVisualStyleBackColor = True
        '
        'mute3
        '
        Me.mute3.Image = My.Resources.Resources.mute2
        Me.mute3.Location = New System.Drawing.Point(18, 178)
        Me.mute3.Name = "mute3"
        Me.mute3.Size = New System.Drawing.Size(20, 20)
        Me.mute3.TabIndex = 629
        Me.mute3.UseVisualStyleBackColor = True
        '
        'mute2
        '
        Me.mute2.Image = My.Resources.Resources.mute2
        Me.mute2.Location = New System.Drawing.Point(18, 153)
        Me.mute2.Name = "mute2"
        Me.mute2.Size = New System.Drawing.Size(20, 20)
        Me.mute2.TabIndex = 628
        Me.mute2.UseVisualStyleBackColor = True
        '
        'mute1
        '
        Me.mute1.Image = My.Resources.Resources.mute2
        Me.mute1.Location = New System.Drawing.Point(18, 127)
        Me.mute1.Name = "mute1"
        Me.mute1.Size = New System.Drawing.Size(20, 20)
        Me.mute1.TabIndex = 627
        Me.mute1.UseVisualStyleBackColor = True
        '
        'fase11
        '
        Me.fase11.Image = My.Resources.Resources.desactivada
        Me.fase11.Location = New System.Drawing.Point(41, 390)
        Me.fase11.Name = "fase11"
        Me.fase11.Size = New System.Drawing.Size(17, 20)
        Me.fase11.TabIndex = 614
        Me.fase11.UseVisualStyleBackColor = True
        '
        'fase10
        '
        Me.fase10.Image = My.Resources.Resources.desactivada
        Me.fase10.Location = New System.Drawing.Point(41, 365)
        Me.fase10.Name = "fase10"
        Me.fase10.Size = New System.Drawing.Size(17, 20)
        Me.fase10.TabIndex = 613
        Me.fase10.UseVisualStyleBackColor = True
        '
        'fase9
        '
        Me.fase9.Image = My.Resources.Resources.desactivada
        Me.fase9.Location = New System.Drawing.Point(41, 337)
        Me.fase9.Name = "fase9"
        Me.fase9.Size = New System.Drawing.Size(17, 20)
        Me.fase9.TabIndex = 612
        Me.fase9.UseVisualStyleBackColor = True
        '
        'fase8
        '
        Me.fase8.Image = My.Resources.Resources.desactivada
        Me.fase8.Location = New System.Drawing.Point(41, 309)
        Me.fase8.Name = "fase8"
        Me.fase8.Size = New System.Drawing.Size(17, 20)
        Me.fase8.TabIndex = 611
        Me.fase8.UseVisualStyleBackColor = True
        '
        'fase7
        '
        Me.fase7.Image = My.Resources.Resources.desactivada
        Me.fase7.Location = New System.Drawing.Point(41, 282)
        Me.fase7.Name = "fase7"
        Me.fase7.Size = New System.Drawing.Size(17, 20)
        Me.fase7.TabIndex = 610
        Me.fase7.UseVisualStyleBackColor = True
        '
        'fase6
        '
        Me.fase6.Image = My.Resources.Resources.desactivada
        Me.fase6.Location = New System.Drawing.Point(41, 257)
        Me.fase6.Name = "fase6"
        Me.fase6.Size = New System.Drawing.Size(17, 20)
        Me.fase6.TabIndex = 609
        Me.fase6.UseVisualStyleBackColor = True
        '
        'fase5
        '
        Me.fase5.Image = My.Resources.Resources.desactivada
        Me.fase5.Location = New System.Drawing.Point(41, 231)
        Me.fase5.Name = "fase5"
        Me.fase5.Size = New System.Drawing.Size(17, 20)
        Me.fase5.TabIndex = 608
        Me.fase5.UseVisualStyleBackColor = True
        '
        'fase4
        '
        Me.fase4.Image = My.Resources.Resources.desactivada
        Me.fase4.Location = New System.Drawing.Point(41, 205)
        Me.fase4.Name = "fase4"
        Me.fase4.Size = New System.Drawing.Size(17, 20)
        Me.fase4.TabIndex = 607
        Me.fase4.UseVisualStyleBackColor = True
        '
        'fase3
        '
        Me.fase3.Image = My.Resources.Resources.desactivada
        Me.fase3.Location = New System.Drawing.Point(41, 178)
        Me.fase3.Name = "fase3"
        Me.fase3.Size = New System.Drawing.Size(17, 20)
        Me.fase3.TabIndex = 606
        Me.fase3.UseVisualStyleBackColor = True
        '
        'fase2
        '
        Me.fase2.Image = My.Resources.Resources.desactivada
        Me.fase2.Location = New System.Drawing.Point(41, 153)
        Me.fase2.Name = "fase2"
        Me.fase2.Size = New System.Drawing.Size(17, 20)
        Me.fase2.TabIndex = 605
        Me.fase2.UseVisualStyleBackColor = True
        '
        'fase1
        '
        Me.fase1.Image = My.Resources.Resources.desactivada
        Me.fase1.Location = New System.Drawing.Point(41, 127)
        Me.fase1.Name = "fase1"
        Me.fase1.Size = New System.Drawing.Size(17, 20)
        Me.fase1.TabIndex = 604
        Me.fase1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Wheat
        Me.Button1.Location = New System.Drawing.Point(7, 67)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(336, 20)
        Me.Button1.TabIndex = 664
        Me.Button1.Text = "Auto - Angulamiento"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'array
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(544, 409)
        Me.Controls.Add(Me.mute16)
        Me.Controls.Add(Me.gain16)
        Me.Controls.Add(Me.fase16)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.cajay16)
        Me.Controls.Add(Me.cajax16)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.rotacion16)
        Me.Controls.Add(Me.delay16)
        Me.Controls.Add(Me.mute15)
        Me.Controls.Add(Me.mute14)
        Me.Controls.Add(Me.mute13)
        Me.Controls.Add(Me.gain15)
        Me.Controls.Add(Me.gain14)
        Me.Controls.Add(Me.gain13)
        Me.Controls.Add(Me.fase15)
        Me.Controls.Add(Me.fase14)
        Me.Controls.Add(Me.fase13)
        Me.Controls.Add(Me.cajax13)
        Me.Controls.Add(Me.cajay13)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.cajax14)
        Me.Controls.Add(Me.cajay15)
        Me.Controls.Add(Me.cajax15)
        Me.Controls.Add(Me.cajay14)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.rotacion13)
        Me.Controls.Add(Me.rotacion14)
        Me.Controls.Add(Me.rotacion15)
        Me.Controls.Add(Me.delay13)
        Me.Controls.Add(Me.delay14)
        Me.Controls.Add(Me.delay15)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.mute12)
        Me.Controls.Add(Me.gain12)
        Me.Controls.Add(Me.fase12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cajay12)
        Me.Controls.Add(Me.cajax12)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.rotacion12)
        Me.Controls.Add(Me.delay12)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.oyo8)
        Me.Controls.Add(Me.oyo9)
        Me.Controls.Add(Me.oyo10)
        Me.Controls.Add(Me.oyo0)
        Me.Controls.Add(Me.oyo1)
        Me.Controls.Add(Me.oyo2)
        Me.Controls.Add(Me.oyo3)
        Me.Controls.Add(Me.oyo7)
        Me.Controls.Add(Me.oyo6)
        Me.Controls.Add(Me.oyo4)
        Me.Controls.Add(Me.oyo5)
        Me.Controls.Add(Me.mute11)
        Me.Controls.Add(Me.mute10)
        Me.Controls.Add(Me.mute9)
        Me.Controls.Add(Me.mute8)
        Me.Controls.Add(Me.mute7)
        Me.Controls.Add(Me.mute6)
        Me.Controls.Add(Me.mute5)
        Me.Controls.Add(Me.mute4)
        Me.Controls.Add(Me.mute3)
        Me.Controls.Add(Me.mute2)
        Me.Controls.Add(Me.mute1)
        Me.Controls.Add(Me.gain11)
        Me.Controls.Add(Me.gain10)
        Me.Controls.Add(Me.gain9)
        Me.Controls.Add(Me.gain8)
        Me.Controls.Add(Me.gain7)
        Me.Controls.Add(Me.gain6)
        Me.Controls.Add(Me.gain5)
        Me.Controls.Add(Me.gain4)
        Me.Controls.Add(Me.gain3)
        Me.Controls.Add(Me.gain2)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.gain1)
        Me.Controls.Add(Me.fase11)
        Me.Controls.Add(Me.fase10)
        Me.Controls.Add(Me.fase9)
        Me.Controls.Add(Me.fase8)
        Me.Controls.Add(Me.fase7)
        Me.Controls.Add(Me.fase6)
        Me.Controls.Add(Me.fase5)
        Me.Controls.Add(Me.fase4)
        Me.Controls.Add(Me.fase3)
        Me.Controls.Add(Me.fase2)
        Me.Controls.Add(Me.fase1)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.uyu8)
        Me.Controls.Add(Me.uyu9)
        Me.Controls.Add(Me.uyu10)
        Me.Controls.Add(Me.uyu0)
        Me.Controls.Add(Me.uyu1)
        Me.Controls.Add(Me.uyu2)
        Me.Controls.Add(Me.uyu3)
        Me.Controls.Add(Me.uyu7)
        Me.Controls.Add(Me.uyu6)
        Me.Controls.Add(Me.uyu4)
        Me.Controls.Add(Me.uyu5)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.cajax9)
        Me.Controls.Add(Me.cajay9)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.cajax10)
        Me.Controls.Add(Me.cajay11)
        Me.Controls.Add(Me.cajax11)
        Me.Controls.Add(Me.cajay10)
        Me.Controls.Add(Me.nombrecaja9)
        Me.Controls.Add(Me.nombrecaja10)
        Me.Controls.Add(Me.nombrecaja11)
        Me.Controls.Add(Me.rotacion9)
        Me.Controls.Add(Me.rotacion10)
        Me.Controls.Add(Me.rotacion11)
        Me.Controls.Add(Me.delay9)
        Me.Controls.Add(Me.delay10)
        Me.Controls.Add(Me.delay11)
        Me.Controls.Add(Me.cajax1)
        Me.Controls.Add(Me.cajay1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cajay5)
        Me.Controls.Add(Me.cajax7)
        Me.Controls.Add(Me.cajax8)
        Me.Controls.Add(Me.cajax6)
        Me.Controls.Add(Me.cajax4)
        Me.Controls.Add(Me.cajay6)
        Me.Controls.Add(Me.cajay7)
        Me.Controls.Add(Me.cajay8)
        Me.Controls.Add(Me.cajax2)
        Me.Controls.Add(Me.cajax5)
        Me.Controls.Add(Me.cajay3)
        Me.Controls.Add(Me.cajay4)
        Me.Controls.Add(Me.cajax3)
        Me.Controls.Add(Me.cajay2)
        Me.Controls.Add(Me.nombrecaja1)
        Me.Controls.Add(Me.nombrecaja2)
        Me.Controls.Add(Me.nombrecaja3)
        Me.Controls.Add(Me.nombrecaja4)
        Me.Controls.Add(Me.nombrecaja5)
        Me.Controls.Add(Me.nombrecaja6)
        Me.Controls.Add(Me.nombrecaja7)
        Me.Controls.Add(Me.nombrecaja8)
        Me.Controls.Add(Me.rotacion1)
        Me.Controls.Add(Me.rotacion2)
        Me.Controls.Add(Me.rotacion3)
        Me.Controls.Add(Me.rotacion4)
        Me.Controls.Add(Me.rotacion5)
        Me.Controls.Add(Me.rotacion6)
        Me.Controls.Add(Me.rotacion7)
        Me.Controls.Add(Me.rotacion8)
        Me.Controls.Add(Me.delay1)
        Me.Controls.Add(Me.delay2)
        Me.Controls.Add(Me.delay3)
        Me.Controls.Add(Me.delay4)
        Me.Controls.Add(Me.delay5)
        Me.Controls.Add(Me.delay6)
        Me.Controls.Add(Me.delay8)
        Me.Controls.Add(Me.delay7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(600, 30)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "array"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Line array Elipsis LA-212N"
        Me.TopMost = True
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
        CType(Me.rotacion9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xsuperior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ysuperior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numerodeclusters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotaciontotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_master, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_master, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.gain16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
