Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label22.Size = New System.Drawing.Size(68, 13)
        Me.Label22.TabIndex = 878
        Me.Label22.Text = "Nº de cajas :"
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
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(46, 123)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(79, 13)
        Me.Label23.TabIndex = 881
        Me.Label23.Text = "Rotación total :"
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
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(12, 13)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(54, 16)
        Me.Label61.TabIndex = 795
        Me.Label61.Text = "Modelo:"
        '
        'Panelsubbajos
        '
        Me.Panelsubbajos.AutoScroll = True
        Me.Panelsubbajos.Controls.Add(Me.CheckBox18)
        Me.Panelsubbajos.Controls.Add(Me.Label109)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox17)
        Me.Panelsubbajos.Controls.Add(Me.subs_destruction)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox16)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox15)
        Me.Panelsubbajos.Controls.Add(Me.gain_master_bajos)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox14)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox13)
        Me.Panelsubbajos.Controls.Add(Me.Label107)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox12)
        Me.Panelsubbajos.Controls.Add(Me.delay_master_bajos)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox11)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox10)
        Me.Panelsubbajos.Controls.Add(Me.Label108)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox9)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox8)
        Me.Panelsubbajos.Controls.Add(Me.mute_master_bajos)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox7)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox6)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox5)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox4)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox3)
        Me.Panelsubbajos.Controls.Add(Me.TabControl1)
        Me.Panelsubbajos.Controls.Add(Me.Label72)
        Me.Panelsubbajos.Controls.Add(Me.mute16_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute15_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute14_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute13_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute12_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute11_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase16_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase15_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase14_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set2)
        Me.Panelsubbajos.Controls.Add(Me.fase13_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase12_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase11_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set4)
        Me.Panelsubbajos.Controls.Add(Me.mute10_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute9_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute8_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set5)
        Me.Panelsubbajos.Controls.Add(Me.mute7_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute6_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute5_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set6)
        Me.Panelsubbajos.Controls.Add(Me.mute4_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute3_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute2_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set7)
        Me.Panelsubbajos.Controls.Add(Me.mute1_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase10_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase9_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set8)
        Me.Panelsubbajos.Controls.Add(Me.fase8_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase7_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase6_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set3)
        Me.Panelsubbajos.Controls.Add(Me.fase5_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase4_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase3_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set1)
        Me.Panelsubbajos.Controls.Add(Me.fase2_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase1_bajos)
        Me.Panelsubbajos.Controls.Add(Me.Label41)
        Me.Panelsubbajos.Controls.Add(Me.set10)
        Me.Panelsubbajos.Controls.Add(Me.set13)
        Me.Panelsubbajos.Controls.Add(Me.set15)
        Me.Panelsubbajos.Controls.Add(Me.set12)
        Me.Panelsubbajos.Controls.Add(Me.set14)
        Me.Panelsubbajos.Controls.Add(Me.set9)
        Me.Panelsubbajos.Controls.Add(Me.set11)
        Me.Panelsubbajos.Controls.Add(Me.set16)
        Me.Panelsubbajos.Location = New System.Drawing.Point(3, 2)
        Me.Panelsubbajos.Name = "Panelsubbajos"
        Me.Panelsubbajos.Size = New System.Drawing.Size(445, 212)
        Me.Panelsubbajos.TabIndex = 575
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(41, 486)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 1074
        Me.CheckBox18.Tag = "16"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(34, 601)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(137, 16)
        Me.Label109.TabIndex = 1065
        Me.Label109.Text = "Sección Master Subs:"
        Me.Label109.Visible = False
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(43, 461)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 1073
        Me.CheckBox17.Tag = "15"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'subs_destruction
        '
        Me.subs_destruction.ForeColor = System.Drawing.Color.Black
        Me.subs_destruction.Location = New System.Drawing.Point(390, 598)
        Me.subs_destruction.Name = "subs_destruction"
        Me.subs_destruction.Size = New System.Drawing.Size(15, 20)
        Me.subs_destruction.TabIndex = 1064
        Me.subs_destruction.Text = "X"
        Me.subs_destruction.UseVisualStyleBackColor = True
        Me.subs_destruction.Visible = False
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(43, 430)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 1072
        Me.CheckBox16.Tag = "14"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(41, 404)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 1071
        Me.CheckBox15.Tag = "13"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'gain_master_bajos
        '
        Me.gain_master_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain_master_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain_master_bajos.Location = New System.Drawing.Point(210, 600)
        Me.gain_master_bajos.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.gain_master_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_master_bajos.Name = "gain_master_bajos"
        Me.gain_master_bajos.Size = New System.Drawing.Size(71, 26)
        Me.gain_master_bajos.TabIndex = 1060
        Me.gain_master_bajos.Visible = False
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(43, 381)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 1070
        Me.CheckBox14.Tag = "12"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(43, 352)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 1069
        Me.CheckBox13.Tag = "11"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(219, 583)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(53, 14)
        Me.Label107.TabIndex = 1063
        Me.Label107.Text = "Gain (dB)"
        Me.Label107.Visible = False
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(43, 323)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 1068
        Me.CheckBox12.Tag = "10"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'delay_master_bajos
        '
        Me.delay_master_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay_master_bajos.DecimalPlaces = 2
        Me.delay_master_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay_master_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master_bajos.Location = New System.Drawing.Point(287, 600)
        Me.delay_master_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master_bajos.Name = "delay_master_bajos"
        Me.delay_master_bajos.Size = New System.Drawing.Size(84, 26)
        Me.delay_master_bajos.TabIndex = 1059
        Me.delay_master_bajos.Visible = False
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(41, 297)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 1067
        Me.CheckBox11.Tag = "9"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(43, 271)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 1066
        Me.CheckBox10.Tag = "8"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(311, 582)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(34, 14)
        Me.Label108.TabIndex = 1062
        Me.Label108.Text = "Delay"
        Me.Label108.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(44, 241)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 1065
        Me.CheckBox9.Tag = "7"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(44, 219)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 1064
        Me.CheckBox8.Tag = "6"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'mute_master_bajos
        '
        Me.mute_master_bajos.Image = My.Resources.Resources.mute2
        Me.mute_master_bajos.Location = New System.Drawing.Point(184, 600)
        Me.mute_master_bajos.Name = "mute_master_bajos"
        Me.mute_master_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute_master_bajos.TabIndex = 1061
        Me.mute_master_bajos.UseVisualStyleBackColor = True
        Me.mute_master_bajos.Visible = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(44, 191)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 1063
        Me.CheckBox7.Tag = "5"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(44, 163)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 1062
        Me.CheckBox6.Tag = "4"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(43, 136)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 1061
        Me.CheckBox5.Tag = "3"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(44, 111)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 1060
        Me.CheckBox4.Tag = "2"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(44, 86)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 1059
        Me.CheckBox3.Tag = "1"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(110, 37)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(311, 534)
        Me.TabControl1.TabIndex = 588
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.rotacion8_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion7_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion6_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion5_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion4_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion3_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion2_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion1_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion10_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion9_bajos)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.cajax7_bajos)
        Me.TabPage1.Controls.Add(Me.cajax8_bajos)
        Me.TabPage1.Controls.Add(Me.cajax6_bajos)
        Me.TabPage1.Controls.Add(Me.cajax5_bajos)
        Me.TabPage1.Controls.Add(Me.cajax4_bajos)
        Me.TabPage1.Controls.Add(Me.cajax3_bajos)
        Me.TabPage1.Controls.Add(Me.cajax2_bajos)
        Me.TabPage1.Controls.Add(Me.cajax1_bajos)
        Me.TabPage1.Controls.Add(Me.cajax10_bajos)
        Me.TabPage1.Controls.Add(Me.cajax9_bajos)
        Me.TabPage1.Controls.Add(Me.cajay15_bajos)
        Me.TabPage1.Controls.Add(Me.cajay7_bajos)
        Me.TabPage1.Controls.Add(Me.cajay16_bajos)
        Me.TabPage1.Controls.Add(Me.cajay8_bajos)
        Me.TabPage1.Controls.Add(Me.cajay11_bajos)
        Me.TabPage1.Controls.Add(Me.cajay6_bajos)
        Me.TabPage1.Controls.Add(Me.cajay12_bajos)
        Me.TabPage1.Controls.Add(Me.cajay5_bajos)
        Me.TabPage1.Controls.Add(Me.cajay14_bajos)
        Me.TabPage1.Controls.Add(Me.cajay4_bajos)
        Me.TabPage1.Controls.Add(Me.cajay13_bajos)
        Me.TabPage1.Controls.Add(Me.cajay3_bajos)
        Me.TabPage1.Controls.Add(Me.cajax15_bajos)
        Me.TabPage1.Controls.Add(Me.cajay2_bajos)
        Me.TabPage1.Controls.Add(Me.cajax16_bajos)
        Me.TabPage1.Controls.Add(Me.cajay1_bajos)
        Me.TabPage1.Controls.Add(Me.cajax11_bajos)
        Me.TabPage1.Controls.Add(Me.cajay10_bajos)
        Me.TabPage1.Controls.Add(Me.cajax12_bajos)
        Me.TabPage1.Controls.Add(Me.cajay9_bajos)
        Me.TabPage1.Controls.Add(Me.cajax14_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion14_bajos)
        Me.TabPage1.Controls.Add(Me.cajax13_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion13_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion12_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion11_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion16_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion15_bajos)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(303, 508)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Ubicación"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label40.Location = New System.Drawing.Point(34, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(14, 13)
        Me.Label40.TabIndex = 926
        Me.Label40.Text = "X"
        '
        'rotacion8_bajos
        '
        Me.rotacion8_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion8_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion8_bajos.Location = New System.Drawing.Point(198, 206)
        Me.rotacion8_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion8_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion8_bajos.Name = "rotacion8_bajos"
        Me.rotacion8_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion8_bajos.TabIndex = 898
        Me.rotacion8_bajos.Tag = "8"
        '
        'rotacion7_bajos
        '
        Me.rotacion7_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion7_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion7_bajos.Location = New System.Drawing.Point(198, 178)
        Me.rotacion7_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion7_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion7_bajos.Name = "rotacion7_bajos"
        Me.rotacion7_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion7_bajos.TabIndex = 897
        Me.rotacion7_bajos.Tag = "7"
        '
        'rotacion6_bajos
        '
        Me.rotacion6_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion6_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion6_bajos.Location = New System.Drawing.Point(198, 153)
        Me.rotacion6_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion6_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion6_bajos.Name = "rotacion6_bajos"
        Me.rotacion6_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion6_bajos.TabIndex = 896
        Me.rotacion6_bajos.Tag = "6"
        '
        'rotacion5_bajos
        '
        Me.rotacion5_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion5_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion5_bajos.Location = New System.Drawing.Point(198, 127)
        Me.rotacion5_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion5_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion5_bajos.Name = "rotacion5_bajos"
        Me.rotacion5_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion5_bajos.TabIndex = 895
        Me.rotacion5_bajos.Tag = "5"
        '
        'rotacion4_bajos
        '
        Me.rotacion4_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion4_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion4_bajos.Location = New System.Drawing.Point(198, 100)
        Me.rotacion4_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion4_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion4_bajos.Name = "rotacion4_bajos"
        Me.rotacion4_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion4_bajos.TabIndex = 894
        Me.rotacion4_bajos.Tag = "4"
        '
        'rotacion3_bajos
        '
        Me.rotacion3_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion3_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion3_bajos.Location = New System.Drawing.Point(198, 74)
        Me.rotacion3_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion3_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion3_bajos.Name = "rotacion3_bajos"
        Me.rotacion3_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion3_bajos.TabIndex = 893
        Me.rotacion3_bajos.Tag = "3"
        '
        'rotacion2_bajos
        '
        Me.rotacion2_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion2_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion2_bajos.Location = New System.Drawing.Point(198, 49)
        Me.rotacion2_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion2_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion2_bajos.Name = "rotacion2_bajos"
        Me.rotacion2_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion2_bajos.TabIndex = 892
        Me.rotacion2_bajos.Tag = "2"
        '
        'rotacion1_bajos
        '
        Me.rotacion1_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion1_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion1_bajos.Location = New System.Drawing.Point(198, 23)
        Me.rotacion1_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion1_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion1_bajos.Name = "rotacion1_bajos"
        Me.rotacion1_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion1_bajos.TabIndex = 891
        Me.rotacion1_bajos.Tag = "1"
        '
        'rotacion10_bajos
        '
        Me.rotacion10_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion10_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion10_bajos.Location = New System.Drawing.Point(198, 262)
        Me.rotacion10_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion10_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion10_bajos.Name = "rotacion10_bajos"
        Me.rotacion10_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion10_bajos.TabIndex = 920
        Me.rotacion10_bajos.Tag = "10"
        '
        'rotacion9_bajos
        '
        Me.rotacion9_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion9_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion9_bajos.Location = New System.Drawing.Point(198, 232)
        Me.rotacion9_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion9_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion9_bajos.Name = "rotacion9_bajos"
        Me.rotacion9_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion9_bajos.TabIndex = 919
        Me.rotacion9_bajos.Tag = "9"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Green
        Me.Label39.Location = New System.Drawing.Point(199, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 13)
        Me.Label39.TabIndex = 927
        Me.Label39.Text = "Angulo"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label35.Location = New System.Drawing.Point(138, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 13)
        Me.Label35.TabIndex = 929
        Me.Label35.Text = "Y"
        '
        'cajax7_bajos
        '
        Me.cajax7_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax7_bajos.DecimalPlaces = 2
        Me.cajax7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax7_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax7_bajos.Location = New System.Drawing.Point(3, 178)
        Me.cajax7_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax7_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax7_bajos.Name = "cajax7_bajos"
        Me.cajax7_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax7_bajos.TabIndex = 968
        Me.cajax7_bajos.Tag = "7"
        '
        'cajax8_bajos
        '
        Me.cajax8_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax8_bajos.DecimalPlaces = 2
        Me.cajax8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax8_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax8_bajos.Location = New System.Drawing.Point(3, 206)
        Me.cajax8_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax8_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax8_bajos.Name = "cajax8_bajos"
        Me.cajax8_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax8_bajos.TabIndex = 969
        Me.cajax8_bajos.Tag = "8"
        '
        'cajax6_bajos
        '
        Me.cajax6_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax6_bajos.DecimalPlaces = 2
        Me.cajax6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax6_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax6_bajos.Location = New System.Drawing.Point(3, 153)
        Me.cajax6_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax6_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax6_bajos.Name = "cajax6_bajos"
        Me.cajax6_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax6_bajos.TabIndex = 967
        Me.cajax6_bajos.Tag = "6"
        '
        'cajax5_bajos
        '
        Me.cajax5_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax5_bajos.DecimalPlaces = 2
        Me.cajax5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax5_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax5_bajos.Location = New System.Drawing.Point(3, 127)
        Me.cajax5_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax5_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax5_bajos.Name = "cajax5_bajos"
        Me.cajax5_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax5_bajos.TabIndex = 966
        Me.cajax5_bajos.Tag = "5"
        '
        'cajax4_bajos
        '
        Me.cajax4_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax4_bajos.DecimalPlaces = 2
        Me.cajax4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax4_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax4_bajos.Location = New System.Drawing.Point(3, 100)
        Me.cajax4_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax4_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax4_bajos.Name = "cajax4_bajos"
        Me.cajax4_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax4_bajos.TabIndex = 965
        Me.cajax4_bajos.Tag = "4"
        '
        'cajax3_bajos
        '
        Me.cajax3_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax3_bajos.DecimalPlaces = 2
        Me.cajax3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax3_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax3_bajos.Location = New System.Drawing.Point(3, 74)
        Me.cajax3_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax3_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax3_bajos.Name = "cajax3_bajos"
        Me.cajax3_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax3_bajos.TabIndex = 964
        Me.cajax3_bajos.Tag = "3"
        '
        'cajax2_bajos
        '
        Me.cajax2_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax2_bajos.DecimalPlaces = 2
        Me.cajax2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax2_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax2_bajos.Location = New System.Drawing.Point(3, 49)
        Me.cajax2_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax2_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax2_bajos.Name = "cajax2_bajos"
        Me.cajax2_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax2_bajos.TabIndex = 963
        Me.cajax2_bajos.Tag = "2"
        '
        'cajax1_bajos
        '
        Me.cajax1_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax1_bajos.DecimalPlaces = 2
        Me.cajax1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax1_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax1_bajos.Location = New System.Drawing.Point(3, 23)
        Me.cajax1_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax1_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax1_bajos.Name = "cajax1_bajos"
        Me.cajax1_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax1_bajos.TabIndex = 962
        Me.cajax1_bajos.Tag = "1"
        '
        'cajax10_bajos
        '
        Me.cajax10_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax10_bajos.DecimalPlaces = 2
        Me.cajax10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax10_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax10_bajos.Location = New System.Drawing.Point(3, 261)
        Me.cajax10_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax10_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax10_bajos.Name = "cajax10_bajos"
        Me.cajax10_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax10_bajos.TabIndex = 971
        Me.cajax10_bajos.Tag = "10"
        '
        'cajax9_bajos
        '
        Me.cajax9_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax9_bajos.DecimalPlaces = 2
        Me.cajax9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax9_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax9_bajos.Location = New System.Drawing.Point(3, 232)
        Me.cajax9_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax9_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax9_bajos.Name = "cajax9_bajos"
        Me.cajax9_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax9_bajos.TabIndex = 970
        Me.cajax9_bajos.Tag = "9"
        '
        'cajay15_bajos
        '
        Me.cajay15_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay15_bajos.DecimalPlaces = 2
        Me.cajay15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay15_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay15_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay15_bajos.Location = New System.Drawing.Point(102, 395)
        Me.cajay15_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay15_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay15_bajos.Name = "cajay15_bajos"
        Me.cajay15_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay15_bajos.TabIndex = 1050
        Me.cajay15_bajos.Tag = "15"
        '
        'cajay7_bajos
        '
        Me.cajay7_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay7_bajos.DecimalPlaces = 2
        Me.cajay7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay7_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay7_bajos.Location = New System.Drawing.Point(102, 178)
        Me.cajay7_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay7_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay7_bajos.Name = "cajay7_bajos"
        Me.cajay7_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay7_bajos.TabIndex = 978
        Me.cajay7_bajos.Tag = "7"
        '
        'cajay16_bajos
        '
        Me.cajay16_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay16_bajos.DecimalPlaces = 2
        Me.cajay16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay16_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay16_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay16_bajos.Location = New System.Drawing.Point(102, 424)
        Me.cajay16_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay16_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay16_bajos.Name = "cajay16_bajos"
        Me.cajay16_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay16_bajos.TabIndex = 1051
        Me.cajay16_bajos.Tag = "16"
        '
        'cajay8_bajos
        '
        Me.cajay8_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay8_bajos.DecimalPlaces = 2
        Me.cajay8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay8_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay8_bajos.Location = New System.Drawing.Point(102, 206)
        Me.cajay8_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay8_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay8_bajos.Name = "cajay8_bajos"
        Me.cajay8_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay8_bajos.TabIndex = 979
        Me.cajay8_bajos.Tag = "8"
        '
        'cajay11_bajos
        '
        Me.cajay11_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay11_bajos.DecimalPlaces = 2
        Me.cajay11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay11_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay11_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay11_bajos.Location = New System.Drawing.Point(102, 290)
        Me.cajay11_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
    End Sub

End Class
