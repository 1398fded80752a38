Partial Class obvobex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
		Me.mx5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
		Me.mx5.Name = "mx5"
		Me.mx5.Size = New System.Drawing.Size(103, 26)
		Me.mx5.TabIndex = 540
		Me.mx5.Tag = "5"
		'
		'my4
		'
		Me.my4.DecimalPlaces = 2
		Me.my4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.my4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.my4.Location = New System.Drawing.Point(183, 132)
		Me.my4.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
		Me.my4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
		Me.my4.Name = "my4"
		Me.my4.Size = New System.Drawing.Size(103, 26)
		Me.my4.TabIndex = 539
		Me.my4.Tag = "4"
		'
		'mx4
		'
		Me.mx4.DecimalPlaces = 2
		Me.mx4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mx4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.mx4.Location = New System.Drawing.Point(74, 132)
		Me.mx4.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
		Me.mx4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
		Me.mx4.Name = "mx4"
		Me.mx4.Size = New System.Drawing.Size(103, 26)
		Me.mx4.TabIndex = 538
		Me.mx4.Tag = "4"
		'
		'my3
		'
		Me.my3.DecimalPlaces = 2
		Me.my3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.my3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.my3.Location = New System.Drawing.Point(183, 107)
		Me.my3.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
		Me.my3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
		Me.my3.Name = "my3"
		Me.my3.Size = New System.Drawing.Size(103, 26)
		Me.my3.TabIndex = 537
		Me.my3.Tag = "3"
		'
		'mx3
		'
		Me.mx3.DecimalPlaces = 2
		Me.mx3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mx3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.mx3.Location = New System.Drawing.Point(74, 107)
		Me.mx3.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
		Me.mx3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
		Me.mx3.Name = "mx3"
		Me.mx3.Size = New System.Drawing.Size(103, 26)
		Me.mx3.TabIndex = 536
		Me.mx3.Tag = "3"
		'
		'my2
		'
		Me.my2.DecimalPlaces = 2
		Me.my2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.my2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.my2.Location = New System.Drawing.Point(183, 81)
		Me.my2.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
		Me.my2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
		Me.my2.Name = "my2"
		Me.my2.Size = New System.Drawing.Size(103, 26)
		Me.my2.TabIndex = 535
		Me.my2.Tag = "2"
		'
		'mx2
		'
		Me.mx2.DecimalPlaces = 2
		Me.mx2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mx2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.mx2.Location = New System.Drawing.Point(74, 81)
		Me.mx2.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
		Me.mx2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
		Me.mx2.Name = "mx2"
		Me.mx2.Size = New System.Drawing.Size(103, 26)
		Me.mx2.TabIndex = 534
		Me.mx2.Tag = "2"
		'
		'my1
		'
		Me.my1.DecimalPlaces = 2
		Me.my1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.my1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.my1.Location = New System.Drawing.Point(183, 54)
		Me.my1.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
		Me.my1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
		Me.my1.Name = "my1"
		Me.my1.Size = New System.Drawing.Size(103, 26)
		Me.my1.TabIndex = 533
		Me.my1.Tag = "1"
		'
		'mx1
		'
		Me.mx1.DecimalPlaces = 2
		Me.mx1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mx1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.mx1.Location = New System.Drawing.Point(74, 54)
		Me.mx1.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
		Me.mx1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
		Me.mx1.Name = "mx1"
		Me.mx1.Size = New System.Drawing.Size(103, 26)
		Me.mx1.TabIndex = 532
		Me.mx1.Tag = "1"
		'
		'borramic10
		'
		Me.borramic10.BackColor = System.Drawing.Color.LightGray
		Me.borramic10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.borramic10.Location = New System.Drawing.Point(287, 292)
		Me.borramic10.Name = "borramic10"
		Me.borramic10.Size = New System.Drawing.Size(30, 23)
		Me.borramic10.TabIndex = 511
		Me.borramic10.Tag = "0"
		Me.borramic10.Text = "X"
		Me.borramic10.UseVisualStyleBackColor = False
		Me.borramic10.Visible = False
		'
		'borramic9
		'
		Me.borramic9.BackColor = System.Drawing.Color.LightGray
		Me.borramic9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.borramic9.Location = New System.Drawing.Point(287, 266)
		Me.borramic9.Name = "borramic9"
		Me.borramic9.Size = New System.Drawing.Size(30, 23)
		Me.borramic9.TabIndex = 510
		Me.borramic9.Tag = "9"
		Me.borramic9.Text = "X"
		Me.borramic9.UseVisualStyleBackColor = False
		Me.borramic9.Visible = False
		'
		'borramic8
		'
		Me.borramic8.BackColor = System.Drawing.Color.LightGray
		Me.borramic8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.borramic8.Location = New System.Drawing.Point(287, 239)
		Me.borramic8.Name = "borramic8"
		Me.borramic8.Size = New System.Drawing.Size(30, 23)
		Me.borramic8.TabIndex = 509
		Me.borramic8.Tag = "8"
		Me.borramic8.Text = "X"
		Me.borramic8.UseVisualStyleBackColor = False
		Me.borramic8.Visible = False
		'
		'borramic5
		'
		Me.borramic5.BackColor = System.Drawing.Color.LightGray
		Me.borramic5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.borramic5.Location = New System.Drawing.Point(286, 162)
		Me.borramic5.Name = "borramic5"
		Me.borramic5.Size = New System.Drawing.Size(30, 23)
		Me.borramic5.TabIndex = 506
		Me.borramic5.Tag = "5"
		Me.borramic5.Text = "X"
		Me.borramic5.UseVisualStyleBackColor = False
		Me.borramic5.Visible = False
		'
		'borramic6
		'
		Me.borramic6.BackColor = System.Drawing.Color.LightGray
		Me.borramic6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.borramic6.Location = New System.Drawing.Point(286, 189)
		Me.borramic6.Name = "borramic6"
		Me.borramic6.Size = New System.Drawing.Size(30, 23)
		Me.borramic6.TabIndex = 507
		Me.borramic6.Tag = "6"
		Me.borramic6.Text = "X"
		Me.borramic6.UseVisualStyleBackColor = False
		Me.borramic6.Visible = False
		'
		'borramic7
		'
		Me.borramic7.BackColor = System.Drawing.Color.LightGray
		Me.borramic7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.borramic7.Location = New System.Drawing.Point(286, 213)
		Me.borramic7.Name = "borramic7"
		Me.borramic7.Size = New System.Drawing.Size(30, 23)
		Me.borramic7.TabIndex = 508
		Me.borramic7.Tag = "7"
		Me.borramic7.Text = "X"
		Me.borramic7.UseVisualStyleBackColor = False
		Me.borramic7.Visible = False
		'
		'borramic4
		'
		Me.borramic4.BackColor = System.Drawing.Color.LightGray
		Me.borramic4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.borramic4.Location = New System.Drawing.Point(286, 136)
		Me.borramic4.Name = "borramic4"
		Me.borramic4.Size = New System.Drawing.Size(30, 23)
		Me.borramic4.TabIndex = 505
		Me.borramic4.Tag = "4"
		Me.borramic4.Text = "X"
		Me.borramic4.UseVisualStyleBackColor = False
		Me.borramic4.Visible = False
		'
		'borramic1
		'
		Me.borramic1.BackColor = System.Drawing.Color.LightGray
		Me.borramic1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.borramic1.Location = New System.Drawing.Point(286, 54)
		Me.borramic1.Name = "borramic1"
		Me.borramic1.Size = New System.Drawing.Size(30, 23)
		Me.borramic1.TabIndex = 502
		Me.borramic1.Tag = "1"
		Me.borramic1.Text = "X"
		Me.borramic1.UseVisualStyleBackColor = False
		Me.borramic1.Visible = False
		'
		'borramic2
		'
		Me.borramic2.BackColor = System.Drawing.Color.LightGray
		Me.borramic2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.borramic2.Location = New System.Drawing.Point(286, 85)
		Me.borramic2.Name = "borramic2"
		Me.borramic2.Size = New System.Drawing.Size(30, 23)
		Me.borramic2.TabIndex = 503
		Me.borramic2.Tag = "2"
		Me.borramic2.Text = "X"
		Me.borramic2.UseVisualStyleBackColor = False
		Me.borramic2.Visible = False
		'
		'borramic3
		'
		Me.borramic3.BackColor = System.Drawing.Color.LightGray
		Me.borramic3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.borramic3.Location = New System.Drawing.Point(286, 111)
		Me.borramic3.Name = "borramic3"
		Me.borramic3.Size = New System.Drawing.Size(30, 23)
		Me.borramic3.TabIndex = 504
		Me.borramic3.Tag = "3"
		Me.borramic3.Text = "X"
		Me.borramic3.UseVisualStyleBackColor = False
		Me.borramic3.Visible = False
		'
		'check_mic10
		'
		Me.check_mic10.AutoSize = True
		Me.check_mic10.BackColor = System.Drawing.Color.Lime
		Me.check_mic10.Location = New System.Drawing.Point(6, 293)
		Me.check_mic10.Name = "check_mic10"
		Me.check_mic10.Size = New System.Drawing.Size(15, 14)
		Me.check_mic10.TabIndex = 463
		Me.check_mic10.Tag = "0"
		Me.check_mic10.UseVisualStyleBackColor = False
		Me.check_mic10.Visible = False
		'
		'mico10
		'
		Me.mico10.BackColor = System.Drawing.Color.Lime
		Me.mico10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mico10.Location = New System.Drawing.Point(28, 291)
		Me.mico10.Name = "mico10"
		Me.mico10.Size = New System.Drawing.Size(40, 30)
		Me.mico10.TabIndex = 491
		Me.mico10.Tag = "0"
		Me.mico10.Text = "M10"
		Me.mico10.UseVisualStyleBackColor = False
		Me.mico10.Visible = False
		'
		'check_mic9
		'
		Me.check_mic9.AutoSize = True
		Me.check_mic9.BackColor = System.Drawing.Color.White
		Me.check_mic9.Location = New System.Drawing.Point(6, 266)
		Me.check_mic9.Name = "check_mic9"
		Me.check_mic9.Size = New System.Drawing.Size(15, 14)
		Me.check_mic9.TabIndex = 464
		Me.check_mic9.Tag = "9"
		Me.check_mic9.UseVisualStyleBackColor = False
		Me.check_mic9.Visible = False
		'
		'mico9
		'
		Me.mico9.BackColor = System.Drawing.Color.White
		Me.mico9.Location = New System.Drawing.Point(28, 264)
		Me.mico9.Name = "mico9"
		Me.mico9.Size = New System.Drawing.Size(40, 30)
		Me.mico9.TabIndex = 490
		Me.mico9.Tag = "9"
		Me.mico9.Text = "M9"
		Me.mico9.UseVisualStyleBackColor = False
		Me.mico9.Visible = False
		'
		'check_mic8
		'
		Me.check_mic8.AutoSize = True
		Me.check_mic8.BackColor = System.Drawing.Color.CadetBlue
		Me.check_mic8.Location = New System.Drawing.Point(6, 239)
		Me.check_mic8.Name = "check_mic8"
		Me.check_mic8.Size = New System.Drawing.Size(15, 14)
		Me.check_mic8.TabIndex = 465
		Me.check_mic8.Tag = "8"
		Me.check_mic8.UseVisualStyleBackColor = False
		'
		'check_mic7
		'
		Me.check_mic7.AutoSize = True
		Me.check_mic7.BackColor = System.Drawing.Color.Fuchsia
		Me.check_mic7.Location = New System.Drawing.Point(6, 213)
		Me.check_mic7.Name = "check_mic7"
		Me.check_mic7.Size = New System.Drawing.Size(15, 14)
		Me.check_mic7.TabIndex = 466
		Me.check_mic7.Tag = "7"
		Me.check_mic7.UseVisualStyleBackColor = False
		'
		'check_mic6
		'
		Me.check_mic6.AutoSize = True
		Me.check_mic6.BackColor = System.Drawing.Color.Pink
		Me.check_mic6.Location = New System.Drawing.Point(6, 186)
		Me.check_mic6.Name = "check_mic6"
		Me.check_mic6.Size = New System.Drawing.Size(15, 14)
		Me.check_mic6.TabIndex = 467
		Me.check_mic6.Tag = "6"
		Me.check_mic6.UseVisualStyleBackColor = False
		'
		'check_mic5
		'
		Me.check_mic5.AutoSize = True
		Me.check_mic5.BackColor = System.Drawing.Color.Goldenrod
		Me.check_mic5.Location = New System.Drawing.Point(6, 160)
		Me.check_mic5.Name = "check_mic5"
		Me.check_mic5.Size = New System.Drawing.Size(15, 14)
		Me.check_mic5.TabIndex = 468
		Me.check_mic5.Tag = "5"
		Me.check_mic5.UseVisualStyleBackColor = False
		'
		'check_mic4
		'
		Me.check_mic4.AutoSize = True
		Me.check_mic4.BackColor = System.Drawing.Color.MediumOrchid
		Me.check_mic4.Location = New System.Drawing.Point(6, 133)
		Me.check_mic4.Name = "check_mic4"
		Me.check_mic4.Size = New System.Drawing.Size(15, 14)
		Me.check_mic4.TabIndex = 469
		Me.check_mic4.Tag = "4"
		Me.check_mic4.UseVisualStyleBackColor = False
		'
		'mico7
		'
		Me.mico7.BackColor = System.Drawing.Color.Fuchsia
		Me.mico7.Location = New System.Drawing.Point(28, 211)
		Me.mico7.Name = "mico7"
		Me.mico7.Size = New System.Drawing.Size(40, 30)
		Me.mico7.TabIndex = 482
		Me.mico7.Tag = "7"
		Me.mico7.Text = "M7"
		Me.mico7.UseVisualStyleBackColor = False
		'
		'mico8
		'
		Me.mico8.BackColor = System.Drawing.Color.CadetBlue
		Me.mico8.Location = New System.Drawing.Point(28, 237)
		Me.mico8.Name = "mico8"
		Me.mico8.Size = New System.Drawing.Size(40, 30)
		Me.mico8.TabIndex = 483
		Me.mico8.Tag = "8"
		Me.mico8.Text = "M8"
		Me.mico8.UseVisualStyleBackColor = False
		'
		'mico4
		'
		Me.mico4.BackColor = System.Drawing.Color.MediumOrchid
		Me.mico4.Location = New System.Drawing.Point(28, 131)
		Me.mico4.Name = "mico4"
		Me.mico4.Size = New System.Drawing.Size(40, 30)
		Me.mico4.TabIndex = 479
		Me.mico4.Tag = "4"
		Me.mico4.Text = "M4"
		Me.mico4.UseVisualStyleBackColor = False
		'
		'mico5
		'
		Me.mico5.BackColor = System.Drawing.Color.Goldenrod
		Me.mico5.Location = New System.Drawing.Point(28, 158)
		Me.mico5.Name = "mico5"
		Me.mico5.Size = New System.Drawing.Size(40, 30)
		Me.mico5.TabIndex = 480
		Me.mico5.Tag = "5"
		Me.mico5.Text = "M5"
		Me.mico5.UseVisualStyleBackColor = False
		'
		'mico6
		'
		Me.mico6.BackColor = System.Drawing.Color.Pink
		Me.mico6.Location = New System.Drawing.Point(28, 184)
		Me.mico6.Name = "mico6"
		Me.mico6.Size = New System.Drawing.Size(40, 30)
		Me.mico6.TabIndex = 481
		Me.mico6.Tag = "6"
		Me.mico6.Text = "M6"
		Me.mico6.UseVisualStyleBackColor = False
		'
		'mico1
		'
		Me.mico1.BackColor = System.Drawing.Color.Red
		Me.mico1.Location = New System.Drawing.Point(27, 53)
		Me.mico1.Name = "mico1"
		Me.mico1.Size = New System.Drawing.Size(40, 30)
		Me.mico1.TabIndex = 272
		Me.mico1.Tag = "1"
		Me.mico1.Text = "M1"
		Me.mico1.UseVisualStyleBackColor = False
		'
		'mico2
		'
		Me.mico2.BackColor = System.Drawing.Color.Green
		Me.mico2.Location = New System.Drawing.Point(27, 80)
		Me.mico2.Name = "mico2"
		Me.mico2.Size = New System.Drawing.Size(40, 30)
		Me.mico2.TabIndex = 273
		Me.mico2.Tag = "2"
		Me.mico2.Text = "M2"
		Me.mico2.UseVisualStyleBackColor = False
		'
		'mico3
		'
		Me.mico3.BackColor = System.Drawing.Color.CornflowerBlue
		Me.mico3.Location = New System.Drawing.Point(27, 106)
		Me.mico3.Name = "mico3"
		Me.mico3.Size = New System.Drawing.Size(40, 30)
		Me.mico3.TabIndex = 274
		Me.mico3.Tag = "3"
		Me.mico3.Text = "M3"
		Me.mico3.UseVisualStyleBackColor = False
		'
		'check_mic1
		'
		Me.check_mic1.AutoSize = True
		Me.check_mic1.BackColor = System.Drawing.Color.Blue
		Me.check_mic1.Location = New System.Drawing.Point(6, 55)
		Me.check_mic1.Name = "check_mic1"
		Me.check_mic1.Size = New System.Drawing.Size(15, 14)
		Me.check_mic1.TabIndex = 336
		Me.check_mic1.Tag = "1"
		Me.check_mic1.UseVisualStyleBackColor = False
		'
		'check_mic2
		'
		Me.check_mic2.AutoSize = True
		Me.check_mic2.BackColor = System.Drawing.Color.Green
		Me.check_mic2.Location = New System.Drawing.Point(6, 82)
		Me.check_mic2.Name = "check_mic2"
		Me.check_mic2.Size = New System.Drawing.Size(15, 14)
		Me.check_mic2.TabIndex = 335
		Me.check_mic2.Tag = "2"
		Me.check_mic2.UseVisualStyleBackColor = False
		'
		'check_mic3
		'
		Me.check_mic3.AutoSize = True
		Me.check_mic3.BackColor = System.Drawing.Color.CornflowerBlue
		Me.check_mic3.Location = New System.Drawing.Point(6, 108)
		Me.check_mic3.Name = "check_mic3"
		Me.check_mic3.Size = New System.Drawing.Size(15, 14)
		Me.check_mic3.TabIndex = 334
		Me.check_mic3.Tag = "3"
		Me.check_mic3.UseVisualStyleBackColor = False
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
		Me.Panelarray.Controls.Add(Me.Label26)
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
		Me.Panelarray.Controls.Add(Me.Label28)
		Me.Panelarray.Controls.Add(Me.Label3)
		Me.Panelarray.Controls.Add(Me.Label4)
		Me.Panelarray.Controls.Add(Me.cajax14)
		Me.Panelarray.Controls.Add(Me.cajay15)
		Me.Panelarray.Controls.Add(Me.cajax15)
		Me.Panelarray.Controls.Add(Me.cajay14)
		Me.Panelarray.Controls.Add(Me.mute12)
		Me.Panelarray.Controls.Add(Me.gain12)
		Me.Panelarray.Controls.Add(Me.Label15)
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
		Me.Panelarray.Controls.Add(Me.Label48)
		Me.Panelarray.Controls.Add(Me.Label49)
		Me.Panelarray.Controls.Add(Me.Label50)
		Me.Panelarray.Controls.Add(Me.cajax10)
		Me.Panelarray.Controls.Add(Me.cajay11)
		Me.Panelarray.Controls.Add(Me.cajax11)
		Me.Panelarray.Controls.Add(Me.cajay10)
		Me.Panelarray.Controls.Add(Me.cajax1)
		Me.Panelarray.Controls.Add(Me.cajay1)
		Me.Panelarray.Controls.Add(Me.Label7)
		Me.Panelarray.Controls.Add(Me.Label8)
		Me.Panelarray.Controls.Add(Me.Label9)
		Me.Panelarray.Controls.Add(Me.Label10)
		Me.Panelarray.Controls.Add(Me.Label11)
		Me.Panelarray.Controls.Add(Me.Label12)
		Me.Panelarray.Controls.Add(Me.Label18)
		Me.Panelarray.Controls.Add(Me.Label19)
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
		Me.Panelarray.Location = New System.Drawing.Point(376, 27)
		Me.Panelarray.Name = "Panelarray"
		Me.Panelarray.Size = New System.Drawing.Size(330, 181)
		Me.Panelarray.TabIndex = 573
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
    End Sub
End Class
