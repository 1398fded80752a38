Partial Class bajos
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label57 = New System.Windows.Forms.Label
        Me.oyo8 = New System.Windows.Forms.Label
        Me.oyo9 = New System.Windows.Forms.Label
        Me.oyo0 = New System.Windows.Forms.Label
        Me.oyo1 = New System.Windows.Forms.Label
        Me.oyo2 = New System.Windows.Forms.Label
        Me.oyo3 = New System.Windows.Forms.Label
        Me.oyo7 = New System.Windows.Forms.Label
        Me.oyo6 = New System.Windows.Forms.Label
        Me.oyo4 = New System.Windows.Forms.Label
        Me.oyo5 = New System.Windows.Forms.Label
        Me.gain10_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain9_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain8_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain7_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain6_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain5_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain4_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain3_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain2_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label62 = New System.Windows.Forms.Label
        Me.gain1_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.uyu8 = New System.Windows.Forms.Label
        Me.uyu9 = New System.Windows.Forms.Label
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
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Check9 = New System.Windows.Forms.CheckBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.set9 = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.set10 = New System.Windows.Forms.Button
        Me.borra10 = New System.Windows.Forms.Button
        Me.Check10 = New System.Windows.Forms.CheckBox
        Me.borra9 = New System.Windows.Forms.Button
        Me.rotacion9_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion10_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay9_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay10_bajos = New System.Windows.Forms.NumericUpDown
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.set1 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.set3 = New System.Windows.Forms.Button
        Me.set8 = New System.Windows.Forms.Button
        Me.set7 = New System.Windows.Forms.Button
        Me.set6 = New System.Windows.Forms.Button
        Me.set5 = New System.Windows.Forms.Button
        Me.set4 = New System.Windows.Forms.Button
        Me.set2 = New System.Windows.Forms.Button
        Me.Check8 = New System.Windows.Forms.CheckBox
        Me.Check7 = New System.Windows.Forms.CheckBox
        Me.Check6 = New System.Windows.Forms.CheckBox
        Me.Check5 = New System.Windows.Forms.CheckBox
        Me.borra2 = New System.Windows.Forms.Button
        Me.Check4 = New System.Windows.Forms.CheckBox
        Me.borra3 = New System.Windows.Forms.Button
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.borra4 = New System.Windows.Forms.Button
        Me.Check2 = New System.Windows.Forms.CheckBox
        Me.borra5 = New System.Windows.Forms.Button
        Me.borra6 = New System.Windows.Forms.Button
        Me.borra7 = New System.Windows.Forms.Button
        Me.borra8 = New System.Windows.Forms.Button
        Me.borra1 = New System.Windows.Forms.Button
        Me.rotacion1_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion2_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion3_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion4_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion5_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion6_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion7_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion8_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay1_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay2_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay3_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay4_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay5_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay6_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay8_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay7_bajos = New System.Windows.Forms.NumericUpDown
        Me.mute10_bajos = New System.Windows.Forms.Button
        Me.mute9_bajos = New System.Windows.Forms.Button
        Me.mute8_bajos = New System.Windows.Forms.Button
        Me.mute7_bajos = New System.Windows.Forms.Button
        Me.mute6_bajos = New System.Windows.Forms.Button
        Me.mute5_bajos = New System.Windows.Forms.Button
        Me.mute4_bajos = New System.Windows.Forms.Button
        Me.mute3_bajos = New System.Windows.Forms.Button
        Me.mute2_bajos = New System.Windows.Forms.Button
        Me.mute1_bajos = New System.Windows.Forms.Button
        Me.fase10_bajos = New System.Windows.Forms.Button
        Me.fase9_bajos = New System.Windows.Forms.Button
        Me.fase8_bajos = New System.Windows.Forms.Button
        Me.fase7_bajos = New System.Windows.Forms.Button
        Me.fase6_bajos = New System.Windows.Forms.Button
        Me.fase5_bajos = New System.Windows.Forms.Button
        Me.fase4_bajos = New System.Windows.Forms.Button
        Me.fase3_bajos = New System.Windows.Forms.Button
        Me.fase2_bajos = New System.Windows.Forms.Button
        Me.fase1_bajos = New System.Windows.Forms.Button
        Me.cajax9_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax10_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax1_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax2_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax3_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax4_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax5_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax6_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax8_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax7_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay9_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay10_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay1_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay2_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay3_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay4_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay5_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay6_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay8_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay7_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.subs_destruction = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.gain_master_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.delay_master_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.mute_master_bajos = New System.Windows.Forms.Button
        CType(Me.gain10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.gain_master_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(677, 81)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(42, 13)
        Me.Label57.TabIndex = 842
        Me.Label57.Text = "Tiempo"
        '
        'oyo8
        '
        Me.oyo8.AutoSize = True
        Me.oyo8.BackColor = System.Drawing.Color.Lime
        Me.oyo8.Location = New System.Drawing.Point(671, 307)
        Me.oyo8.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo8.Name = "oyo8"
        Me.oyo8.Size = New System.Drawing.Size(65, 13)
        Me.oyo8.TabIndex = 840
        '
        'oyo9
        '
        Me.oyo9.AutoSize = True
        Me.oyo9.BackColor = System.Drawing.Color.Lime
        Me.oyo9.Location = New System.Drawing.Point(671, 334)
        Me.oyo9.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo9.Name = "oyo9"
        Me.oyo9.Size = New System.Drawing.Size(65, 13)
        Me.oyo9.TabIndex = 841
        '
        'oyo0
        '
        Me.oyo0.AutoSize = True
        Me.oyo0.BackColor = System.Drawing.Color.Lime
        Me.oyo0.Location = New System.Drawing.Point(671, 99)
        Me.oyo0.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo0.Name = "oyo0"
        Me.oyo0.Size = New System.Drawing.Size(65, 13)
        Me.oyo0.TabIndex = 832
        '
        'oyo1
        '
        Me.oyo1.AutoSize = True
        Me.oyo1.BackColor = System.Drawing.Color.Lime
        Me.oyo1.Location = New System.Drawing.Point(671, 125)
        Me.oyo1.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo1.Name = "oyo1"
        Me.oyo1.Size = New System.Drawing.Size(65, 13)
        Me.oyo1.TabIndex = 833
        '
        'oyo2
        '
        Me.oyo2.AutoSize = True
        Me.oyo2.BackColor = System.Drawing.Color.Lime
        Me.oyo2.Location = New System.Drawing.Point(671, 152)
        Me.oyo2.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo2.Name = "oyo2"
        Me.oyo2.Size = New System.Drawing.Size(65, 13)
        Me.oyo2.TabIndex = 834
        '
        'oyo3
        '
        Me.oyo3.AutoSize = True
        Me.oyo3.BackColor = System.Drawing.Color.Lime
        Me.oyo3.Location = New System.Drawing.Point(671, 178)
        Me.oyo3.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo3.Name = "oyo3"
        Me.oyo3.Size = New System.Drawing.Size(65, 13)
        Me.oyo3.TabIndex = 835
        '
        'oyo7
        '
        Me.oyo7.AutoSize = True
        Me.oyo7.BackColor = System.Drawing.Color.Lime
        Me.oyo7.Location = New System.Drawing.Point(671, 282)
        Me.oyo7.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo7.Name = "oyo7"
        Me.oyo7.Size = New System.Drawing.Size(65, 13)
        Me.oyo7.TabIndex = 836
        '
        'oyo6
        '
        Me.oyo6.AutoSize = True
        Me.oyo6.BackColor = System.Drawing.Color.Lime
        Me.oyo6.Location = New System.Drawing.Point(671, 256)
        Me.oyo6.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo6.Name = "oyo6"
        Me.oyo6.Size = New System.Drawing.Size(65, 13)
        Me.oyo6.TabIndex = 837
        '
        'oyo4
        '
        Me.oyo4.AutoSize = True
        Me.oyo4.BackColor = System.Drawing.Color.Lime
        Me.oyo4.Location = New System.Drawing.Point(671, 205)
        Me.oyo4.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo4.Name = "oyo4"
        Me.oyo4.Size = New System.Drawing.Size(65, 13)
        Me.oyo4.TabIndex = 838
        '
        'oyo5
        '
        Me.oyo5.AutoSize = True
        Me.oyo5.BackColor = System.Drawing.Color.Lime
        Me.oyo5.Location = New System.Drawing.Point(671, 230)
        Me.oyo5.MinimumSize = New System.Drawing.Size(65, 0)
        Me.oyo5.Name = "oyo5"
        Me.oyo5.Size = New System.Drawing.Size(65, 13)
        Me.oyo5.TabIndex = 839
        '
        'gain10_bajos
        '
        Me.gain10_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain10_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain10_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain10_bajos.Location = New System.Drawing.Point(266, 335)
        Me.gain10_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain10_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain10_bajos.Name = "gain10_bajos"
        Me.gain10_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain10_bajos.TabIndex = 821
        '
        'gain9_bajos
        '
        Me.gain9_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain9_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain9_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain9_bajos.Location = New System.Drawing.Point(266, 306)
        Me.gain9_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain9_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain9_bajos.Name = "gain9_bajos"
        Me.gain9_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain9_bajos.TabIndex = 820
        '
        'gain8_bajos
        '
        Me.gain8_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain8_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain8_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain8_bajos.Location = New System.Drawing.Point(266, 278)
        Me.gain8_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain8_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain8_bajos.Name = "gain8_bajos"
        Me.gain8_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain8_bajos.TabIndex = 819
        '
        'gain7_bajos
        '
        Me.gain7_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain7_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain7_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain7_bajos.Location = New System.Drawing.Point(266, 252)
        Me.gain7_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain7_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain7_bajos.Name = "gain7_bajos"
        Me.gain7_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain7_bajos.TabIndex = 818
        '
        'gain6_bajos
        '
        Me.gain6_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain6_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain6_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain6_bajos.Location = New System.Drawing.Point(266, 227)
        Me.gain6_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain6_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain6_bajos.Name = "gain6_bajos"
        Me.gain6_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain6_bajos.TabIndex = 817
        '
        'gain5_bajos
        '
        Me.gain5_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain5_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain5_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain5_bajos.Location = New System.Drawing.Point(266, 201)
        Me.gain5_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain5_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain5_bajos.Name = "gain5_bajos"
        Me.gain5_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain5_bajos.TabIndex = 816
        '
        'gain4_bajos
        '
        Me.gain4_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain4_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain4_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain4_bajos.Location = New System.Drawing.Point(266, 175)
        Me.gain4_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain4_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain4_bajos.Name = "gain4_bajos"
        Me.gain4_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain4_bajos.TabIndex = 815
        '
        'gain3_bajos
        '
        Me.gain3_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain3_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain3_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain3_bajos.Location = New System.Drawing.Point(266, 149)
        Me.gain3_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain3_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain3_bajos.Name = "gain3_bajos"
        Me.gain3_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain3_bajos.TabIndex = 814
        '
        'gain2_bajos
        '
        Me.gain2_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain2_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain2_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain2_bajos.Location = New System.Drawing.Point(266, 124)
        Me.gain2_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain2_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain2_bajos.Name = "gain2_bajos"
        Me.gain2_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain2_bajos.TabIndex = 813
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Green
        Me.Label62.Location = New System.Drawing.Point(265, 83)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(51, 13)
        Me.Label62.TabIndex = 812
        Me.Label62.Text = "Gain (dB)"
        '
        'gain1_bajos
        '
        Me.gain1_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain1_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain1_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain1_bajos.Location = New System.Drawing.Point(266, 98)
        Me.gain1_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain1_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain1_bajos.Name = "gain1_bajos"
        Me.gain1_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain1_bajos.TabIndex = 811
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(489, 83)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(42, 13)
        Me.Label61.TabIndex = 800
        Me.Label61.Text = "Modelo"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Honeydew
        Me.Label60.Location = New System.Drawing.Point(204, 84)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(14, 13)
        Me.Label60.TabIndex = 799
        Me.Label60.Text = "Y"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Green
        Me.Label59.Location = New System.Drawing.Point(322, 82)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(34, 13)
        Me.Label59.TabIndex = 798
        Me.Label59.Text = "Delay"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Green
        Me.Label58.Location = New System.Drawing.Point(373, 82)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(50, 13)
        Me.Label58.TabIndex = 797
        Me.Label58.Text = "Rotación"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(606, 82)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 13)
        Me.Label56.TabIndex = 796
        Me.Label56.Text = "Distancia"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Honeydew
        Me.Label47.Location = New System.Drawing.Point(113, 84)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(14, 13)
        Me.Label47.TabIndex = 795
        Me.Label47.Text = "X"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(18, 82)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 13)
        Me.Label46.TabIndex = 794
        Me.Label46.Text = "Nº"
        '
        'uyu8
        '
        Me.uyu8.AutoSize = True
        Me.uyu8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu8.Location = New System.Drawing.Point(600, 308)
        Me.uyu8.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu8.Name = "uyu8"
        Me.uyu8.Size = New System.Drawing.Size(65, 13)
        Me.uyu8.TabIndex = 792
        '
        'uyu9
        '
        Me.uyu9.AutoSize = True
        Me.uyu9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu9.Location = New System.Drawing.Point(597, 335)
        Me.uyu9.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu9.Name = "uyu9"
        Me.uyu9.Size = New System.Drawing.Size(65, 13)
        Me.uyu9.TabIndex = 793
        '
        'uyu0
        '
        Me.uyu0.AutoSize = True
        Me.uyu0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu0.Location = New System.Drawing.Point(600, 100)
        Me.uyu0.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu0.Name = "uyu0"
        Me.uyu0.Size = New System.Drawing.Size(65, 13)
        Me.uyu0.TabIndex = 784
        '
        'uyu1
        '
        Me.uyu1.AutoSize = True
        Me.uyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu1.Location = New System.Drawing.Point(600, 126)
        Me.uyu1.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu1.Name = "uyu1"
        Me.uyu1.Size = New System.Drawing.Size(65, 13)
        Me.uyu1.TabIndex = 785
        '
        'uyu2
        '
        Me.uyu2.AutoSize = True
        Me.uyu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu2.Location = New System.Drawing.Point(600, 153)
        Me.uyu2.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu2.Name = "uyu2"
        Me.uyu2.Size = New System.Drawing.Size(65, 13)
        Me.uyu2.TabIndex = 786
        '
        'uyu3
        '
        Me.uyu3.AutoSize = True
        Me.uyu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu3.Location = New System.Drawing.Point(600, 179)
        Me.uyu3.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu3.Name = "uyu3"
        Me.uyu3.Size = New System.Drawing.Size(65, 13)
        Me.uyu3.TabIndex = 787
        '
        'uyu7
        '
        Me.uyu7.AutoSize = True
        Me.uyu7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu7.Location = New System.Drawing.Point(600, 283)
        Me.uyu7.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu7.Name = "uyu7"
        Me.uyu7.Size = New System.Drawing.Size(65, 13)
        Me.uyu7.TabIndex = 788
        '
        'uyu6
        '
        Me.uyu6.AutoSize = True
        Me.uyu6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu6.Location = New System.Drawing.Point(600, 257)
        Me.uyu6.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu6.Name = "uyu6"
        Me.uyu6.Size = New System.Drawing.Size(65, 13)
        Me.uyu6.TabIndex = 789
        '
        'uyu4
        '
        Me.uyu4.AutoSize = True
        Me.uyu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu4.Location = New System.Drawing.Point(600, 206)
        Me.uyu4.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu4.Name = "uyu4"
        Me.uyu4.Size = New System.Drawing.Size(65, 13)
        Me.uyu4.TabIndex = 790
        '
        'uyu5
        '
        Me.uyu5.AutoSize = True
        Me.uyu5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uyu5.Location = New System.Drawing.Point(600, 231)
        Me.uyu5.MinimumSize = New System.Drawing.Size(65, 0)
        Me.uyu5.Name = "uyu5"
        Me.uyu5.Size = New System.Drawing.Size(65, 13)
        Me.uyu5.TabIndex = 791
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(575, 308)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 13)
        Me.Label34.TabIndex = 782
        Me.Label34.Text = "9"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(572, 335)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 783
        Me.Label35.Text = "10"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(575, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 774
        Me.Label18.Text = "1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(575, 126)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 775
        Me.Label19.Text = "2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(575, 153)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 776
        Me.Label20.Text = "3"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(575, 179)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 777
        Me.Label22.Text = "4"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(575, 283)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 778
        Me.Label23.Text = "8"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(575, 257)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 779
        Me.Label24.Text = "7"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(575, 206)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 13)
        Me.Label32.TabIndex = 780
        Me.Label32.Text = "5"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(575, 231)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 13)
        Me.Label33.TabIndex = 781
        Me.Label33.Text = "6"
        '
        'Check9
        '
        Me.Check9.AutoSize = True
        Me.Check9.Location = New System.Drawing.Point(6, 315)
        Me.Check9.Name = "Check9"
        Me.Check9.Size = New System.Drawing.Size(15, 14)
        Me.Check9.TabIndex = 763
        Me.Check9.UseVisualStyleBackColor = True
        Me.Check9.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(20, 315)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 754
        Me.Label48.Text = "9"
        '
        'set9
        '
        Me.set9.Location = New System.Drawing.Point(422, 305)
        Me.set9.Name = "set9"
        Me.set9.Size = New System.Drawing.Size(15, 20)
        Me.set9.TabIndex = 755
        Me.set9.Text = "S"
        Me.set9.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(18, 343)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 757
        Me.Label49.Text = "10"
        '
        'set10
        '
        Me.set10.Location = New System.Drawing.Point(422, 334)
        Me.set10.Name = "set10"
        Me.set10.Size = New System.Drawing.Size(15, 20)
        Me.set10.TabIndex = 760
        Me.set10.Text = "S"
        Me.set10.UseVisualStyleBackColor = True
        '
        'borra10
        '
        Me.borra10.Location = New System.Drawing.Point(443, 333)
        Me.borra10.Name = "borra10"
        Me.borra10.Size = New System.Drawing.Size(15, 20)
        Me.borra10.TabIndex = 773
        Me.borra10.Text = "X"
        Me.borra10.UseVisualStyleBackColor = True
        '
        'Check10
        '
        Me.Check10.AutoSize = True
        Me.Check10.Location = New System.Drawing.Point(6, 343)
        Me.Check10.Name = "Check10"
        Me.Check10.Size = New System.Drawing.Size(15, 14)
        Me.Check10.TabIndex = 762
        Me.Check10.UseVisualStyleBackColor = True
        Me.Check10.Visible = False
        '
        'borra9
        '
        Me.borra9.Location = New System.Drawing.Point(443, 305)
        Me.borra9.Name = "borra9"
        Me.borra9.Size = New System.Drawing.Size(15, 20)
        Me.borra9.TabIndex = 772
        Me.borra9.Text = "X"
        Me.borra9.UseVisualStyleBackColor = True
        '
        'rotacion9_bajos
        '
        Me.rotacion9_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion9_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion9_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion9_bajos.Location = New System.Drawing.Point(376, 305)
        Me.rotacion9_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion9_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion9_bajos.Name = "rotacion9_bajos"
        Me.rotacion9_bajos.Size = New System.Drawing.Size(45, 22)
        Me.rotacion9_bajos.TabIndex = 768
        '
        'rotacion10_bajos
        '
        Me.rotacion10_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion10_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion10_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion10_bajos.Location = New System.Drawing.Point(376, 335)
        Me.rotacion10_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion10_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion10_bajos.Name = "rotacion10_bajos"
        Me.rotacion10_bajos.Size = New System.Drawing.Size(45, 22)
        Me.rotacion10_bajos.TabIndex = 769
        '
        'delay9_bajos
        '
        Me.delay9_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay9_bajos.DecimalPlaces = 2
        Me.delay9_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay9_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay9_bajos.Location = New System.Drawing.Point(320, 306)
        Me.delay9_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay9_bajos.Name = "delay9_bajos"
        Me.delay9_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay9_bajos.TabIndex = 770
        '
        'delay10_bajos
        '
        Me.delay10_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay10_bajos.DecimalPlaces = 2
        Me.delay10_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay10_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay10_bajos.Location = New System.Drawing.Point(320, 335)
        Me.delay10_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay10_bajos.Name = "delay10_bajos"
        Me.delay10_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay10_bajos.TabIndex = 771
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.Location = New System.Drawing.Point(6, 106)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(15, 14)
        Me.Check1.TabIndex = 711
        Me.Check1.Tag = "1"
        Me.Check1.UseVisualStyleBackColor = True
        Me.Check1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 666
        Me.Label3.Text = "1"
        '
        'set1
        '
        Me.set1.Location = New System.Drawing.Point(422, 96)
        Me.set1.Name = "set1"
        Me.set1.Size = New System.Drawing.Size(15, 20)
        Me.set1.TabIndex = 667
        Me.set1.Text = "S"
        Me.set1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 669
        Me.Label4.Text = "2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 670
        Me.Label5.Text = "3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 185)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 671
        Me.Label6.Text = "4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 289)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 672
        Me.Label7.Text = "8"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 673
        Me.Label8.Text = "7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 212)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 674
        Me.Label9.Text = "5"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 237)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 675
        Me.Label10.Text = "6"
        '
        'set3
        '
        Me.set3.Location = New System.Drawing.Point(422, 147)
        Me.set3.Name = "set3"
        Me.set3.Size = New System.Drawing.Size(15, 20)
        Me.set3.TabIndex = 690
        Me.set3.Text = "S"
        Me.set3.UseVisualStyleBackColor = True
        '
        'set8
        '
        Me.set8.Location = New System.Drawing.Point(422, 278)
        Me.set8.Name = "set8"
        Me.set8.Size = New System.Drawing.Size(15, 20)
        Me.set8.TabIndex = 691
        Me.set8.Text = "S"
        Me.set8.UseVisualStyleBackColor = True
        '
        'set7
        '
        Me.set7.Location = New System.Drawing.Point(422, 251)
        Me.set7.Name = "set7"
        Me.set7.Size = New System.Drawing.Size(15, 20)
        Me.set7.TabIndex = 692
        Me.set7.Text = "S"
        Me.set7.UseVisualStyleBackColor = True
        '
        'set6
        '
        Me.set6.Location = New System.Drawing.Point(422, 224)
        Me.set6.Name = "set6"
        Me.set6.Size = New System.Drawing.Size(15, 20)
        Me.set6.TabIndex = 693
        Me.set6.Text = "S"
        Me.set6.UseVisualStyleBackColor = True
        '
        'set5
        '
        Me.set5.Location = New System.Drawing.Point(422, 198)
        Me.set5.Name = "set5"
        Me.set5.Size = New System.Drawing.Size(15, 20)
        Me.set5.TabIndex = 694
        Me.set5.Text = "S"
        Me.set5.UseVisualStyleBackColor = True
        '
        'set4
        '
        Me.set4.Location = New System.Drawing.Point(422, 172)
        Me.set4.Name = "set4"
        Me.set4.Size = New System.Drawing.Size(15, 20)
        Me.set4.TabIndex = 695
        Me.set4.Text = "S"
        Me.set4.UseVisualStyleBackColor = True
        '
        'set2
        '
        Me.set2.Location = New System.Drawing.Point(422, 122)
        Me.set2.Name = "set2"
        Me.set2.Size = New System.Drawing.Size(15, 20)
        Me.set2.TabIndex = 696
        Me.set2.Text = "S"
        Me.set2.UseVisualStyleBackColor = True
        '
        'Check8
        '
        Me.Check8.AutoSize = True
        Me.Check8.Location = New System.Drawing.Point(6, 286)
        Me.Check8.Name = "Check8"
        Me.Check8.Size = New System.Drawing.Size(15, 14)
        Me.Check8.TabIndex = 704
        Me.Check8.UseVisualStyleBackColor = True
        Me.Check8.Visible = False
        '
        'Check7
        '
        Me.Check7.AutoSize = True
        Me.Check7.Location = New System.Drawing.Point(6, 260)
        Me.Check7.Name = "Check7"
        Me.Check7.Size = New System.Drawing.Size(15, 14)
        Me.Check7.TabIndex = 705
        Me.Check7.Tag = "7"
        Me.Check7.UseVisualStyleBackColor = True
        Me.Check7.Visible = False
        '
        'Check6
        '
        Me.Check6.AutoSize = True
        Me.Check6.Location = New System.Drawing.Point(6, 234)
        Me.Check6.Name = "Check6"
        Me.Check6.Size = New System.Drawing.Size(15, 14)
        Me.Check6.TabIndex = 706
        Me.Check6.Tag = "6"
        Me.Check6.UseVisualStyleBackColor = True
        Me.Check6.Visible = False
        '
        'Check5
        '
        Me.Check5.AutoSize = True
        Me.Check5.Location = New System.Drawing.Point(6, 208)
        Me.Check5.Name = "Check5"
        Me.Check5.Size = New System.Drawing.Size(15, 14)
        Me.Check5.TabIndex = 707
        Me.Check5.Tag = "5"
        Me.Check5.UseVisualStyleBackColor = True
        Me.Check5.Visible = False
        '
        'borra2
        '
        Me.borra2.Location = New System.Drawing.Point(443, 121)
        Me.borra2.Name = "borra2"
        Me.borra2.Size = New System.Drawing.Size(15, 20)
        Me.borra2.TabIndex = 751
        Me.borra2.Text = "X"
        Me.borra2.UseVisualStyleBackColor = True
        '
        'Check4
        '
        Me.Check4.AutoSize = True
        Me.Check4.Location = New System.Drawing.Point(6, 183)
        Me.Check4.Name = "Check4"
        Me.Check4.Size = New System.Drawing.Size(15, 14)
        Me.Check4.TabIndex = 708
        Me.Check4.Tag = "4"
        Me.Check4.UseVisualStyleBackColor = True
        Me.Check4.Visible = False
        '
        'borra3
        '
        Me.borra3.Location = New System.Drawing.Point(443, 148)
        Me.borra3.Name = "borra3"
        Me.borra3.Size = New System.Drawing.Size(15, 20)
        Me.borra3.TabIndex = 750
        Me.borra3.Text = "X"
        Me.borra3.UseVisualStyleBackColor = True
        '
        'Check3
        '
        Me.Check3.AutoSize = True
        Me.Check3.Location = New System.Drawing.Point(6, 157)
        Me.Check3.Name = "Check3"
        Me.Check3.Size = New System.Drawing.Size(15, 14)
        Me.Check3.TabIndex = 709
        Me.Check3.Tag = "3"
        Me.Check3.UseVisualStyleBackColor = True
        Me.Check3.Visible = False
        '
        'borra4
        '
        Me.borra4.Location = New System.Drawing.Point(443, 173)
        Me.borra4.Name = "borra4"
        Me.borra4.Size = New System.Drawing.Size(15, 20)
        Me.borra4.TabIndex = 749
        Me.borra4.Text = "X"
        Me.borra4.UseVisualStyleBackColor = True
        '
        'Check2
        '
        Me.Check2.AutoSize = True
        Me.Check2.Location = New System.Drawing.Point(6, 131)
        Me.Check2.Name = "Check2"
        Me.Check2.Size = New System.Drawing.Size(15, 14)
        Me.Check2.TabIndex = 710
        Me.Check2.Tag = "2"
        Me.Check2.UseVisualStyleBackColor = True
        Me.Check2.Visible = False
        '
        'borra5
        '
        Me.borra5.Location = New System.Drawing.Point(443, 198)
        Me.borra5.Name = "borra5"
        Me.borra5.Size = New System.Drawing.Size(15, 20)
        Me.borra5.TabIndex = 748
        Me.borra5.Text = "X"
        Me.borra5.UseVisualStyleBackColor = True
        '
        'borra6
        '
        Me.borra6.Location = New System.Drawing.Point(443, 224)
        Me.borra6.Name = "borra6"
        Me.borra6.Size = New System.Drawing.Size(15, 20)
        Me.borra6.TabIndex = 747
        Me.borra6.Text = "X"
        Me.borra6.UseVisualStyleBackColor = True
        '
        'borra7
        '
        Me.borra7.Location = New System.Drawing.Point(443, 249)
        Me.borra7.Name = "borra7"
        Me.borra7.Size = New System.Drawing.Size(15, 20)
        Me.borra7.TabIndex = 746
        Me.borra7.Text = "X"
        Me.borra7.UseVisualStyleBackColor = True
        '
        'borra8
        '
        Me.borra8.Location = New System.Drawing.Point(443, 277)
        Me.borra8.Name = "borra8"
        Me.borra8.Size = New System.Drawing.Size(15, 20)
        Me.borra8.TabIndex = 745
        Me.borra8.Text = "X"
        Me.borra8.UseVisualStyleBackColor = True
        '
        'borra1
        '
        Me.borra1.Location = New System.Drawing.Point(443, 96)
        Me.borra1.Name = "borra1"
        Me.borra1.Size = New System.Drawing.Size(15, 20)
        Me.borra1.TabIndex = 744
        Me.borra1.Text = "X"
        Me.borra1.UseVisualStyleBackColor = True
        '
        'rotacion1_bajos
        '
        Me.rotacion1_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion1_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion1_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion1_bajos.Location = New System.Drawing.Point(376, 96)
        Me.rotacion1_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion1_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion1_bajos.Name = "rotacion1_bajos"
        Me.rotacion1_bajos.Size = New System.Drawing.Size(45, 22)
        Me.rotacion1_bajos.TabIndex = 728
        '
        'rotacion2_bajos
        '
        Me.rotacion2_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion2_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion2_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion2_bajos.Location = New System.Drawing.Point(376, 122)
        Me.rotacion2_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion2_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion2_bajos.Name = "rotacion2_bajos"
        Me.rotacion2_bajos.Size = New System.Drawing.Size(45, 22)
        Me.rotacion2_bajos.TabIndex = 729
        '
        'rotacion3_bajos
        '
        Me.rotacion3_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion3_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion3_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion3_bajos.Location = New System.Drawing.Point(376, 147)
        Me.rotacion3_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion3_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion3_bajos.Name = "rotacion3_bajos"
        Me.rotacion3_bajos.Size = New System.Drawing.Size(45, 22)
        Me.rotacion3_bajos.TabIndex = 730
        '
        'rotacion4_bajos
        '
        Me.rotacion4_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion4_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion4_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion4_bajos.Location = New System.Drawing.Point(376, 173)
        Me.rotacion4_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion4_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion4_bajos.Name = "rotacion4_bajos"
        Me.rotacion4_bajos.Size = New System.Drawing.Size(45, 22)
        Me.rotacion4_bajos.TabIndex = 731
        '
        'rotacion5_bajos
        '
        Me.rotacion5_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion5_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion5_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion5_bajos.Location = New System.Drawing.Point(376, 200)
        Me.rotacion5_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion5_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion5_bajos.Name = "rotacion5_bajos"
        Me.rotacion5_bajos.Size = New System.Drawing.Size(45, 22)
        Me.rotacion5_bajos.TabIndex = 732
        '
        'rotacion6_bajos
        '
        Me.rotacion6_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion6_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion6_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion6_bajos.Location = New System.Drawing.Point(376, 226)
        Me.rotacion6_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion6_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion6_bajos.Name = "rotacion6_bajos"
        Me.rotacion6_bajos.Size = New System.Drawing.Size(45, 22)
        Me.rotacion6_bajos.TabIndex = 733
        '
        'rotacion7_bajos
        '
        Me.rotacion7_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion7_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion7_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion7_bajos.Location = New System.Drawing.Point(376, 251)
        Me.rotacion7_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion7_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion7_bajos.Name = "rotacion7_bajos"
        Me.rotacion7_bajos.Size = New System.Drawing.Size(45, 22)
        Me.rotacion7_bajos.TabIndex = 734
        '
        'rotacion8_bajos
        '
        Me.rotacion8_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion8_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion8_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion8_bajos.Location = New System.Drawing.Point(376, 279)
        Me.rotacion8_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion8_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion8_bajos.Name = "rotacion8_bajos"
        Me.rotacion8_bajos.Size = New System.Drawing.Size(45, 22)
        Me.rotacion8_bajos.TabIndex = 735
        '
        'delay1_bajos
        '
        Me.delay1_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay1_bajos.DecimalPlaces = 2
        Me.delay1_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay1_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay1_bajos.Location = New System.Drawing.Point(320, 97)
        Me.delay1_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay1_bajos.Name = "delay1_bajos"
        Me.delay1_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay1_bajos.TabIndex = 736
        '
        'delay2_bajos
        '
        Me.delay2_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay2_bajos.DecimalPlaces = 2
        Me.delay2_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay2_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay2_bajos.Location = New System.Drawing.Point(320, 123)
        Me.delay2_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay2_bajos.Name = "delay2_bajos"
        Me.delay2_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay2_bajos.TabIndex = 737
        '
        'delay3_bajos
        '
        Me.delay3_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay3_bajos.DecimalPlaces = 2
        Me.delay3_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay3_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay3_bajos.Location = New System.Drawing.Point(320, 148)
        Me.delay3_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay3_bajos.Name = "delay3_bajos"
        Me.delay3_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay3_bajos.TabIndex = 738
        '
        'delay4_bajos
        '
        Me.delay4_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay4_bajos.DecimalPlaces = 2
        Me.delay4_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay4_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay4_bajos.Location = New System.Drawing.Point(320, 174)
        Me.delay4_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay4_bajos.Name = "delay4_bajos"
        Me.delay4_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay4_bajos.TabIndex = 739
        '
        'delay5_bajos
        '
        Me.delay5_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay5_bajos.DecimalPlaces = 2
        Me.delay5_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay5_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay5_bajos.Location = New System.Drawing.Point(320, 201)
        Me.delay5_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay5_bajos.Name = "delay5_bajos"
        Me.delay5_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay5_bajos.TabIndex = 740
        '
        'delay6_bajos
        '
        Me.delay6_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay6_bajos.DecimalPlaces = 2
        Me.delay6_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay6_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay6_bajos.Location = New System.Drawing.Point(320, 227)
        Me.delay6_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay6_bajos.Name = "delay6_bajos"
        Me.delay6_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay6_bajos.TabIndex = 741
        '
        'delay8_bajos
        '
        Me.delay8_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay8_bajos.DecimalPlaces = 2
        Me.delay8_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay8_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay8_bajos.Location = New System.Drawing.Point(320, 280)
        Me.delay8_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay8_bajos.Name = "delay8_bajos"
        Me.delay8_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay8_bajos.TabIndex = 743
        '
        'delay7_bajos
        '
        Me.delay7_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay7_bajos.DecimalPlaces = 2
        Me.delay7_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay7_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay7_bajos.Location = New System.Drawing.Point(320, 252)
        Me.delay7_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay7_bajos.Name = "delay7_bajos"
        Me.delay7_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay7_bajos.TabIndex = 742
        '
        'mute10_bajos
        '
        Me.mute10_bajos.Image = My.Resources.Resources.mute2
        Me.mute10_bajos.Location = New System.Drawing.Point(36, 338)
        Me.mute10_bajos.Name = "mute10_bajos"
        Me.mute10_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute10_bajos.TabIndex = 831
        Me.mute10_bajos.UseVisualStyleBackColor = True
        '
        'mute9_bajos
        '
        Me.mute9_bajos.Image = My.Resources.Resources.mute2
        Me.mute9_bajos.Location = New System.Drawing.Point(36, 311)
        Me.mute9_bajos.Name = "mute9_bajos"
        Me.mute9_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute9_bajos.TabIndex = 830
        Me.mute9_bajos.UseVisualStyleBackColor = True
        '
        'mute8_bajos
        '
        Me.mute8_bajos.Image = My.Resources.Resources.mute2
        Me.mute8_bajos.Location = New System.Drawing.Point(36, 282)
        Me.mute8_bajos.Name = "mute8_bajos"
        Me.mute8_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute8_bajos.TabIndex = 829
        Me.mute8_bajos.UseVisualStyleBackColor = True
        '
        'mute7_bajos
        '
        Me.mute7_bajos.Image = My.Resources.Resources.mute2
        Me.mute7_bajos.Location = New System.Drawing.Point(36, 255)
        Me.mute7_bajos.Name = "mute7_bajos"
        Me.mute7_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute7_bajos.TabIndex = 828
        Me.mute7_bajos.UseVisualStyleBackColor = True
        '
        'mute6_bajos
        '
        Me.mute6_bajos.Image = My.Resources.Resources.mute2
        Me.mute6_bajos.Location = New System.Drawing.Point(36, 230)
        Me.mute6_bajos.Name = "mute6_bajos"
        Me.mute6_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute6_bajos.TabIndex = 827
        Me.mute6_bajos.UseVisualStyleBackColor = True
        '
        'mute5_bajos
        '
        Me.mute5_bajos.Image = My.Resources.Resources.mute2
        Me.mute5_bajos.Location = New System.Drawing.Point(36, 204)
        Me.mute5_bajos.Name = "mute5_bajos"
        Me.mute5_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute5_bajos.TabIndex = 826
        Me.mute5_bajos.UseVisualStyleBackColor = True
        '
        'mute4_bajos
        '
        Me.mute4_bajos.Image = My.Resources.Resources.mute2
        Me.mute4_bajos.Location = New System.Drawing.Point(36, 178)
        Me.mute4_bajos.Name = "mute4_bajos"
        Me.mute4_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute4_bajos.TabIndex = 825
        Me.mute4_bajos.UseVisualStyleBackColor = True
        '
        'mute3_bajos
        '
        Me.mute3_bajos.Image = My.Resources.Resources.mute2
        Me.mute3_bajos.Location = New System.Drawing.Point(36, 151)
        Me.mute3_bajos.Name = "mute3_bajos"
        Me.mute3_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute3_bajos.TabIndex = 824
        Me.mute3_bajos.UseVisualStyleBackColor = True
        '
        'mute2_bajos
        '
        Me.mute2_bajos.Image = My.Resources.Resources.mute2
        Me.mute2_bajos.Location = New System.Drawing.Point(36, 126)
        Me.mute2_bajos.Name = "mute2_bajos"
        Me.mute2_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute2_bajos.TabIndex = 823
        Me.mute2_bajos.UseVisualStyleBackColor = True
        '
        'mute1_bajos
        '
        Me.mute1_bajos.Image = My.Resources.Resources.mute2
        Me.mute1_bajos.Location = New System.Drawing.Point(36, 100)
        Me.mute1_bajos.Name = "mute1_bajos"
        Me.mute1_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute1_bajos.TabIndex = 822
        Me.mute1_bajos.UseVisualStyleBackColor = True
        '
        'fase10_bajos
        '
        Me.fase10_bajos.Image = My.Resources.Resources.desactivada
        Me.fase10_bajos.Location = New System.Drawing.Point(59, 338)
        Me.fase10_bajos.Name = "fase10_bajos"
        Me.fase10_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase10_bajos.TabIndex = 810
        Me.fase10_bajos.UseVisualStyleBackColor = True
        '
        'fase9_bajos
        '
        Me.fase9_bajos.Image = My.Resources.Resources.desactivada
        Me.fase9_bajos.Location = New System.Drawing.Point(59, 310)
        Me.fase9_bajos.Name = "fase9_bajos"
        Me.fase9_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase9_bajos.TabIndex = 809
        Me.fase9_bajos.UseVisualStyleBackColor = True
        '
        'fase8_bajos
        '
        Me.fase8_bajos.Image = My.Resources.Resources.desactivada
        Me.fase8_bajos.Location = New System.Drawing.Point(59, 282)
        Me.fase8_bajos.Name = "fase8_bajos"
        Me.fase8_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase8_bajos.TabIndex = 808
        Me.fase8_bajos.UseVisualStyleBackColor = True
        '
        'fase7_bajos
        '
        Me.fase7_bajos.Image = My.Resources.Resources.desactivada
        Me.fase7_bajos.Location = New System.Drawing.Point(59, 255)
        Me.fase7_bajos.Name = "fase7_bajos"
        Me.fase7_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase7_bajos.TabIndex = 807
        Me.fase7_bajos.UseVisualStyleBackColor = True
        '
        'fase6_bajos
        '
        Me.fase6_bajos.Image = My.Resources.Resources.desactivada
        Me.fase6_bajos.Location = New System.Drawing.Point(59, 230)
        Me.fase6_bajos.Name = "fase6_bajos"
        Me.fase6_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase6_bajos.TabIndex = 806
        Me.fase6_bajos.UseVisualStyleBackColor = True
        '
        'fase5_bajos
        '
        Me.fase5_bajos.Image = My.Resources.Resources.desactivada
        Me.fase5_bajos.Location = New System.Drawing.Point(59, 204)
        Me.fase5_bajos.Name = "fase5_bajos"
        Me.fase5_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase5_bajos.TabIndex = 805
        Me.fase5_bajos.UseVisualStyleBackColor = True
        '
        'fase4_bajos
        '
        Me.fase4_bajos.Image = My.Resources.Resources.desactivada
        Me.fase4_bajos.Location = New System.Drawing.Point(59, 178)
        Me.fase4_bajos.Name = "fase4_bajos"
        Me.fase4_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase4_bajos.TabIndex = 804
        Me.fase4_bajos.UseVisualStyleBackColor = True
        '
        'fase3_bajos
        '
        Me.fase3_bajos.Image = My.Resources.Resources.desactivada
        Me.fase3_bajos.Location = New System.Drawing.Point(59, 151)
        Me.fase3_bajos.Name = "fase3_bajos"
        Me.fase3_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase3_bajos.TabIndex = 803
        Me.fase3_bajos.UseVisualStyleBackColor = True
        '
        'fase2_bajos
        '
        Me.fase2_bajos.Image = My.Resources.Resources.desactivada
        Me.fase2_bajos.Location = New System.Drawing.Point(59, 126)
        Me.fase2_bajos.Name = "fase2_bajos"
        Me.fase2_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase2_bajos.TabIndex = 802
        Me.fase2_bajos.UseVisualStyleBackColor = True
        '
        'fase1_bajos
        '
        Me.fase1_bajos.Image = My.Resources.Resources.desactivada
        Me.fase1_bajos.Location = New System.Drawing.Point(59, 100)
        Me.fase1_bajos.Name = "fase1_bajos"
        Me.fase1_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase1_bajos.TabIndex = 801
        Me.fase1_bajos.UseVisualStyleBackColor = True
        '
        'cajax9_bajos
        '
        Me.cajax9_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax9_bajos.DecimalPlaces = 2
        Me.cajax9_bajos.Enabled = False
        Me.cajax9_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax9_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax9_bajos.Location = New System.Drawing.Point(82, 308)
        Me.cajax9_bajos.Name = "cajax9_bajos"
        Me.cajax9_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajax9_bajos.TabIndex = 851
        '
        'cajax10_bajos
        '
        Me.cajax10_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax10_bajos.DecimalPlaces = 2
        Me.cajax10_bajos.Enabled = False
        Me.cajax10_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax10_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax10_bajos.Location = New System.Drawing.Point(82, 337)
        Me.cajax10_bajos.Name = "cajax10_bajos"
        Me.cajax10_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajax10_bajos.TabIndex = 852
        '
        'cajax1_bajos
        '
        Me.cajax1_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax1_bajos.DecimalPlaces = 2
        Me.cajax1_bajos.Enabled = False
        Me.cajax1_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax1_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax1_bajos.Location = New System.Drawing.Point(82, 99)
        Me.cajax1_bajos.Name = "cajax1_bajos"
        Me.cajax1_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajax1_bajos.TabIndex = 843
        '
        'cajax2_bajos
        '
        Me.cajax2_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax2_bajos.DecimalPlaces = 2
        Me.cajax2_bajos.Enabled = False
        Me.cajax2_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax2_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax2_bajos.Location = New System.Drawing.Point(82, 125)
        Me.cajax2_bajos.Name = "cajax2_bajos"
        Me.cajax2_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajax2_bajos.TabIndex = 844
        '
        'cajax3_bajos
        '
        Me.cajax3_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax3_bajos.DecimalPlaces = 2
        Me.cajax3_bajos.Enabled = False
        Me.cajax3_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax3_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax3_bajos.Location = New System.Drawing.Point(82, 150)
        Me.cajax3_bajos.Name = "cajax3_bajos"
        Me.cajax3_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajax3_bajos.TabIndex = 845
        '
        'cajax4_bajos
        '
        Me.cajax4_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax4_bajos.DecimalPlaces = 2
        Me.cajax4_bajos.Enabled = False
        Me.cajax4_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax4_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax4_bajos.Location = New System.Drawing.Point(82, 176)
        Me.cajax4_bajos.Name = "cajax4_bajos"
        Me.cajax4_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajax4_bajos.TabIndex = 846
        '
        'cajax5_bajos
        '
        Me.cajax5_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax5_bajos.DecimalPlaces = 2
        Me.cajax5_bajos.Enabled = False
        Me.cajax5_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax5_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax5_bajos.Location = New System.Drawing.Point(82, 203)
        Me.cajax5_bajos.Name = "cajax5_bajos"
        Me.cajax5_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajax5_bajos.TabIndex = 847
        '
        'cajax6_bajos
        '
        Me.cajax6_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax6_bajos.DecimalPlaces = 2
        Me.cajax6_bajos.Enabled = False
        Me.cajax6_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax6_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax6_bajos.Location = New System.Drawing.Point(82, 229)
        Me.cajax6_bajos.Name = "cajax6_bajos"
        Me.cajax6_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajax6_bajos.TabIndex = 848
        '
        'cajax8_bajos
        '
        Me.cajax8_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax8_bajos.DecimalPlaces = 2
        Me.cajax8_bajos.Enabled = False
        Me.cajax8_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax8_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax8_bajos.Location = New System.Drawing.Point(82, 282)
        Me.cajax8_bajos.Name = "cajax8_bajos"
        Me.cajax8_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajax8_bajos.TabIndex = 850
        '
        'cajax7_bajos
        '
        Me.cajax7_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax7_bajos.DecimalPlaces = 2
        Me.cajax7_bajos.Enabled = False
        Me.cajax7_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax7_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax7_bajos.Location = New System.Drawing.Point(82, 254)
        Me.cajax7_bajos.Name = "cajax7_bajos"
        Me.cajax7_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajax7_bajos.TabIndex = 849
        '
        'cajay9_bajos
        '
        Me.cajay9_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay9_bajos.DecimalPlaces = 2
        Me.cajay9_bajos.Enabled = False
        Me.cajay9_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay9_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay9_bajos.Location = New System.Drawing.Point(174, 308)
        Me.cajay9_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay9_bajos.Name = "cajay9_bajos"
        Me.cajay9_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajay9_bajos.TabIndex = 861
        '
        'cajay10_bajos
        '
        Me.cajay10_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay10_bajos.DecimalPlaces = 2
        Me.cajay10_bajos.Enabled = False
        Me.cajay10_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay10_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay10_bajos.Location = New System.Drawing.Point(174, 337)
        Me.cajay10_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay10_bajos.Name = "cajay10_bajos"
        Me.cajay10_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajay10_bajos.TabIndex = 862
        '
        'cajay1_bajos
        '
        Me.cajay1_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay1_bajos.DecimalPlaces = 2
        Me.cajay1_bajos.Enabled = False
        Me.cajay1_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay1_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay1_bajos.Location = New System.Drawing.Point(174, 99)
        Me.cajay1_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay1_bajos.Name = "cajay1_bajos"
        Me.cajay1_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajay1_bajos.TabIndex = 853
        '
        'cajay2_bajos
        '
        Me.cajay2_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay2_bajos.DecimalPlaces = 2
        Me.cajay2_bajos.Enabled = False
        Me.cajay2_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay2_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay2_bajos.Location = New System.Drawing.Point(174, 125)
        Me.cajay2_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay2_bajos.Name = "cajay2_bajos"
        Me.cajay2_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajay2_bajos.TabIndex = 854
        '
        'cajay3_bajos
        '
        Me.cajay3_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay3_bajos.DecimalPlaces = 2
        Me.cajay3_bajos.Enabled = False
        Me.cajay3_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay3_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay3_bajos.Location = New System.Drawing.Point(174, 150)
        Me.cajay3_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay3_bajos.Name = "cajay3_bajos"
        Me.cajay3_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajay3_bajos.TabIndex = 855
        '
        'cajay4_bajos
        '
        Me.cajay4_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay4_bajos.DecimalPlaces = 2
        Me.cajay4_bajos.Enabled = False
        Me.cajay4_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay4_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay4_bajos.Location = New System.Drawing.Point(174, 176)
        Me.cajay4_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay4_bajos.Name = "cajay4_bajos"
        Me.cajay4_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajay4_bajos.TabIndex = 856
        '
        'cajay5_bajos
        '
        Me.cajay5_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay5_bajos.DecimalPlaces = 2
        Me.cajay5_bajos.Enabled = False
        Me.cajay5_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay5_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay5_bajos.Location = New System.Drawing.Point(174, 203)
        Me.cajay5_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay5_bajos.Name = "cajay5_bajos"
        Me.cajay5_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajay5_bajos.TabIndex = 857
        '
        'cajay6_bajos
        '
        Me.cajay6_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay6_bajos.DecimalPlaces = 2
        Me.cajay6_bajos.Enabled = False
        Me.cajay6_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay6_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay6_bajos.Location = New System.Drawing.Point(174, 229)
        Me.cajay6_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay6_bajos.Name = "cajay6_bajos"
        Me.cajay6_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajay6_bajos.TabIndex = 858
        '
        'cajay8_bajos
        '
        Me.cajay8_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay8_bajos.DecimalPlaces = 2
        Me.cajay8_bajos.Enabled = False
        Me.cajay8_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay8_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay8_bajos.Location = New System.Drawing.Point(174, 282)
        Me.cajay8_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay8_bajos.Name = "cajay8_bajos"
        Me.cajay8_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajay8_bajos.TabIndex = 860
        '
        'cajay7_bajos
        '
        Me.cajay7_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay7_bajos.DecimalPlaces = 2
        Me.cajay7_bajos.Enabled = False
        Me.cajay7_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay7_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay7_bajos.Location = New System.Drawing.Point(174, 254)
        Me.cajay7_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay7_bajos.Name = "cajay7_bajos"
        Me.cajay7_bajos.Size = New System.Drawing.Size(86, 22)
        Me.cajay7_bajos.TabIndex = 859
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 33)
        Me.Label1.TabIndex = 863
        Me.Label1.Text = "Sub-bajos"
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(464, 95)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox1.TabIndex = 865
        Me.ComboBox1.Text = "ELIPSIS BS-218"
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(464, 120)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox2.TabIndex = 866
        Me.ComboBox2.Text = "ELIPSIS BS-218"
        '
        'ComboBox3
        '
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(464, 172)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox3.TabIndex = 868
        Me.ComboBox3.Text = "ELIPSIS BS-218"
        '
        'ComboBox4
        '
        Me.ComboBox4.Enabled = False
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(464, 147)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox4.TabIndex = 867
        Me.ComboBox4.Text = "ELIPSIS BS-218"
        '
        'ComboBox5
        '
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(464, 222)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox5.TabIndex = 870
        Me.ComboBox5.Text = "ELIPSIS BS-218"
        '
        'ComboBox6
        '
        Me.ComboBox6.Enabled = False
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(464, 197)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox6.TabIndex = 869
        Me.ComboBox6.Text = "ELIPSIS BS-218"
        '
        'ComboBox7
        '
        Me.ComboBox7.Enabled = False
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(464, 276)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox7.TabIndex = 872
        Me.ComboBox7.Text = "ELIPSIS BS-218"
        '
        'ComboBox8
        '
        Me.ComboBox8.Enabled = False
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(464, 249)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox8.TabIndex = 871
        Me.ComboBox8.Text = "ELIPSIS BS-218"
        '
        'ComboBox9
        '
        Me.ComboBox9.Enabled = False
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(464, 331)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox9.TabIndex = 874
        Me.ComboBox9.Text = "ELIPSIS BS-218"
        '
        'ComboBox10
        '
        Me.ComboBox10.Enabled = False
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(464, 306)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox10.TabIndex = 873
        Me.ComboBox10.Text = "ELIPSIS BS-218"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel1.Controls.Add(Me.subs_destruction)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.gain_master_bajos)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.delay_master_bajos)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.mute_master_bajos)
        Me.Panel1.Location = New System.Drawing.Point(385, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(181, 74)
        Me.Panel1.TabIndex = 876
        '
        'subs_destruction
        '
        Me.subs_destruction.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.subs_destruction.Location = New System.Drawing.Point(150, 49)
        Me.subs_destruction.Name = "subs_destruction"
        Me.subs_destruction.Size = New System.Drawing.Size(15, 20)
        Me.subs_destruction.TabIndex = 745
        Me.subs_destruction.Text = "X"
        Me.subs_destruction.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label25.Location = New System.Drawing.Point(7, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(172, 20)
        Me.Label25.TabIndex = 686
        Me.Label25.Text = "MASTER SUB-BAJOS"
        '
        'gain_master_bajos
        '
        Me.gain_master_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain_master_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain_master_bajos.Location = New System.Drawing.Point(40, 50)
        Me.gain_master_bajos.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain_master_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_master_bajos.Name = "gain_master_bajos"
        Me.gain_master_bajos.Size = New System.Drawing.Size(50, 22)
        Me.gain_master_bajos.TabIndex = 682
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label17.Location = New System.Drawing.Point(37, 34)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 685
        Me.Label17.Text = "Gain (dB)"
        '
        'delay_master_bajos
        '
        Me.delay_master_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay_master_bajos.DecimalPlaces = 2
        Me.delay_master_bajos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay_master_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master_bajos.Location = New System.Drawing.Point(94, 49)
        Me.delay_master_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master_bajos.Name = "delay_master_bajos"
        Me.delay_master_bajos.Size = New System.Drawing.Size(50, 22)
        Me.delay_master_bajos.TabIndex = 681
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label21.Location = New System.Drawing.Point(94, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 13)
        Me.Label21.TabIndex = 684
        Me.Label21.Text = "Delay"
        '
        'mute_master_bajos
        '
        Me.mute_master_bajos.Image = My.Resources.Resources.mute2
        Me.mute_master_bajos.Location = New System.Drawing.Point(14, 52)
        Me.mute_master_bajos.Name = "mute_master_bajos"
        Me.mute_master_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute_master_bajos.TabIndex = 683
        Me.mute_master_bajos.UseVisualStyleBackColor = True
        '
        'bajos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 366)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cajay9_bajos)
        Me.Controls.Add(Me.cajay10_bajos)
        Me.Controls.Add(Me.cajay1_bajos)
        Me.Controls.Add(Me.cajay2_bajos)
        Me.Controls.Add(Me.cajay3_bajos)
        Me.Controls.Add(Me.cajay4_bajos)
        Me.Controls.Add(Me.cajay5_bajos)
        Me.Controls.Add(Me.cajay6_bajos)
        Me.Controls.Add(Me.cajay8_bajos)
        Me.Controls.Add(Me.cajay7_bajos)
        Me.Controls.Add(Me.cajax9_bajos)
        Me.Controls.Add(Me.cajax10_bajos)
        Me.Controls.Add(Me.cajax1_bajos)
        Me.Controls.Add(Me.cajax2_bajos)
        Me.Controls.Add(Me.cajax3_bajos)
        Me.Controls.Add(Me.cajax4_bajos)
        Me.Controls.Add(Me.cajax5_bajos)
        Me.Controls.Add(Me.cajax6_bajos)
        Me.Controls.Add(Me.cajax8_bajos)
        Me.Controls.Add(Me.cajax7_bajos)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.oyo8)
        Me.Controls.Add(Me.oyo9)
        Me.Controls.Add(Me.oyo0)
        Me.Controls.Add(Me.oyo1)
        Me.Controls.Add(Me.oyo2)
        Me.Controls.Add(Me.oyo3)
        Me.Controls.Add(Me.oyo7)
        Me.Controls.Add(Me.oyo6)
        Me.Controls.Add(Me.oyo4)
        Me.Controls.Add(Me.oyo5)
        Me.Controls.Add(Me.mute10_bajos)
        Me.Controls.Add(Me.mute9_bajos)
        Me.Controls.Add(Me.mute8_bajos)
        Me.Controls.Add(Me.mute7_bajos)
        Me.Controls.Add(Me.mute6_bajos)
        Me.Controls.Add(Me.mute5_bajos)
        Me.Controls.Add(Me.mute4_bajos)
        Me.Controls.Add(Me.mute3_bajos)
        Me.Controls.Add(Me.mute2_bajos)
        Me.Controls.Add(Me.mute1_bajos)
        Me.Controls.Add(Me.gain10_bajos)
        Me.Controls.Add(Me.gain9_bajos)
        Me.Controls.Add(Me.gain8_bajos)
        Me.Controls.Add(Me.gain7_bajos)
        Me.Controls.Add(Me.gain6_bajos)
        Me.Controls.Add(Me.gain5_bajos)
        Me.Controls.Add(Me.gain4_bajos)
        Me.Controls.Add(Me.gain3_bajos)
        Me.Controls.Add(Me.gain2_bajos)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.gain1_bajos)
        Me.Controls.Add(Me.fase10_bajos)
        Me.Controls.Add(Me.fase9_bajos)
        Me.Controls.Add(Me.fase8_bajos)
        Me.Controls.Add(Me.fase7_bajos)
        Me.Controls.Add(Me.fase6_bajos)
        Me.Controls.Add(Me.fase5_bajos)
        Me.Controls.Add(Me.fase4_bajos)
        Me.Controls.Add(Me.fase3_bajos)
        Me.Controls.Add(Me.fase2_bajos)
        Me.Controls.Add(Me.fase1_bajos)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.uyu8)
        Me.Controls.Add(Me.uyu9)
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
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Check9)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.set9)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.set10)
        Me.Controls.Add(Me.borra10)
        Me.Controls.Add(Me.Check10)
        Me.Controls.Add(Me.borra9)
        Me.Controls.Add(Me.rotacion9_bajos)
        Me.Controls.Add(Me.rotacion10_bajos)
        Me.Controls.Add(Me.delay9_bajos)
        Me.Controls.Add(Me.delay10_bajos)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.set1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.set3)
        Me.Controls.Add(Me.set8)
        Me.Controls.Add(Me.set7)
        Me.Controls.Add(Me.set6)
        Me.Controls.Add(Me.set5)
        Me.Controls.Add(Me.set4)
        Me.Controls.Add(Me.set2)
        Me.Controls.Add(Me.Check8)
        Me.Controls.Add(Me.Check7)
        Me.Controls.Add(Me.Check6)
        Me.Controls.Add(Me.Check5)
        Me.Controls.Add(Me.borra2)
        Me.Controls.Add(Me.Check4)
        Me.Controls.Add(Me.borra3)
        Me.Controls.Add(Me.Check3)
        Me.Controls.Add(Me.borra4)
        Me.Controls.Add(Me.Check2)
        Me.Controls.Add(Me.borra5)
        Me.Controls.Add(Me.borra6)
        Me.Controls.Add(Me.borra7)
        Me.Controls.Add(Me.borra8)
        Me.Controls.Add(Me.borra1)
        Me.Controls.Add(Me.rotacion1_bajos)
        Me.Controls.Add(Me.rotacion2_bajos)
        Me.Controls.Add(Me.rotacion3_bajos)
        Me.Controls.Add(Me.rotacion4_bajos)
        Me.Controls.Add(Me.rotacion5_bajos)
        Me.Controls.Add(Me.rotacion6_bajos)
        Me.Controls.Add(Me.rotacion7_bajos)
        Me.Controls.Add(Me.rotacion8_bajos)
        Me.Controls.Add(Me.delay1_bajos)
        Me.Controls.Add(Me.delay2_bajos)
        Me.Controls.Add(Me.delay3_bajos)
        Me.Controls.Add(Me.delay4_bajos)
        Me.Controls.Add(Me.delay5_bajos)
        Me.Controls.Add(Me.delay6_bajos)
        Me.Controls.Add(Me.delay8_bajos)
        Me.Controls.Add(Me.delay7_bajos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(600, 30)
        Me.Name = "bajos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "bajos"
        Me.TopMost = True
        CType(Me.gain10_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain9_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain8_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain7_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain6_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain5_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain4_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain3_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain2_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain1_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion9_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion10_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay9_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay10_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion1_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion2_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion3_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion4_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion5_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion6_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion7_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion8_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay1_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay2_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay3_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay4_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay5_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay6_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay8_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay7_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax9_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax10_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax1_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax2_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax3_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax4_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax5_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax6_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax8_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax7_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay9_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay10_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay1_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay2_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay3_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay4_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay5_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay6_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay8_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay7_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.gain_master_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_master_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
