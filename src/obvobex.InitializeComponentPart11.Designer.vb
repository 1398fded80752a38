Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(127, 601)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(11, 15)
        Me.Label44.TabIndex = 583
        Me.Label44.Text = "-"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(178, 601)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(92, 15)
        Me.Label45.TabIndex = 582
        Me.Label45.Text = "Alto del arreglo:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(178, 586)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(133, 15)
        Me.Label51.TabIndex = 581
        Me.Label51.Text = "Peso total del sistema:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(16, 601)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(105, 15)
        Me.Label52.TabIndex = 580
        Me.Label52.Text = "Número de cajas:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(16, 586)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(154, 15)
        Me.Label53.TabIndex = 579
        Me.Label53.Text = "Line array Elipsis LA-212n"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(16, 570)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(67, 15)
        Me.Label54.TabIndex = 578
        Me.Label54.Text = "Instalación"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = Global.WindowsApplication1.My.Resources.Resources.barray_instalacion_clara
        Me.PictureBox6.Location = New System.Drawing.Point(58, 532)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(300, 31)
        Me.PictureBox6.TabIndex = 15
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.WindowsApplication1.My.Resources.Resources.barrax_instalacion_clara
        Me.PictureBox7.Location = New System.Drawing.Point(4, 31)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(57, 500)
        Me.PictureBox7.TabIndex = 14
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox8.Image = Global.WindowsApplication1.My.Resources.Resources.fondo_blanco_utilitario_instalacion
        Me.PictureBox8.Location = New System.Drawing.Point(58, 31)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(300, 500)
        Me.PictureBox8.TabIndex = 13
        Me.PictureBox8.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.BackColor = System.Drawing.Color.Brown
        Me.Panel8.Controls.Add(Me.Label56)
        Me.Panel8.Location = New System.Drawing.Point(957, 712)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(74, 23)
        Me.Panel8.TabIndex = 591
        Me.Panel8.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(3, 1)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(58, 16)
        Me.Label56.TabIndex = 888
        Me.Label56.Text = "basurita:"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Button6)
        Me.Panel9.Controls.Add(Me.PictureBox2)
        Me.Panel9.Controls.Add(Me.PictureBox1)
        Me.Panel9.Controls.Add(Me.botongenerar)
        Me.Panel9.Controls.Add(Me.Label25)
        Me.Panel9.Controls.Add(Me.ProgressBar1)
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Controls.Add(Me.cajafrecuencia)
        Me.Panel9.Controls.Add(Me.respfrecuencia)
        Me.Panel9.Controls.Add(Me.Label14)
        Me.Panel9.Controls.Add(Me.anchobanda)
        Me.Panel9.Controls.Add(Me.xinmediato)
        Me.Panel9.Controls.Add(Me.yinmediato)
        Me.Panel9.Controls.Add(Me.xmemoria)
        Me.Panel9.Controls.Add(Me.ymemoria)
        Me.Panel9.Controls.Add(Me.npsfinmediato)
        Me.Panel9.Controls.Add(Me.frecinmediata)
        Me.Panel9.Controls.Add(Me.Label16)
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Controls.Add(Me.npsfinmediato2)
        Me.Panel9.Controls.Add(Me.Label21)
        Me.Panel9.Controls.Add(Me.npsfinmediato3)
        Me.Panel9.Controls.Add(Me.Label31)
        Me.Panel9.Controls.Add(Me.npsfinmediato5)
        Me.Panel9.Controls.Add(Me.Label63)
        Me.Panel9.Controls.Add(Me.npsfinmediato4)
        Me.Panel9.Controls.Add(Me.Label69)
        Me.Panel9.Controls.Add(Me.npsfinmediato6)
        Me.Panel9.Controls.Add(Me.Label77)
        Me.Panel9.Controls.Add(Me.Label73)
        Me.Panel9.Controls.Add(Me.npsfinmediato7)
        Me.Panel9.Controls.Add(Me.npsfinmediato8)
        Me.Panel9.Controls.Add(Me.Label75)
        Me.Panel9.Location = New System.Drawing.Point(48, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1160, 435)
        Me.Panel9.TabIndex = 595
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(-5, 213)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(213, 26)
        Me.Button6.TabIndex = 505
        Me.Button6.Text = "hide this"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.WindowsApplication1.My.Resources.Resources.logo___copia
        Me.PictureBox2.Location = New System.Drawing.Point(946, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(203, 106)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 504
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(937, 250)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'respfrecuencia
        '
        Me.respfrecuencia.BackColor = System.Drawing.SystemColors.Control
        Me.respfrecuencia.Cursor = System.Windows.Forms.Cursors.Cross
        Me.respfrecuencia.Location = New System.Drawing.Point(3, 266)
        Me.respfrecuencia.Name = "respfrecuencia"
        Me.respfrecuencia.Size = New System.Drawing.Size(937, 140)
        Me.respfrecuencia.TabIndex = 179
        Me.respfrecuencia.TabStop = False
        '
        'tabprincipal
        '
        Me.tabprincipal.Controls.Add(Me.TabPage3)
        Me.tabprincipal.Controls.Add(Me.TabPage4)
        Me.tabprincipal.Controls.Add(Me.TabPage6)
        Me.tabprincipal.Controls.Add(Me.TabPage7)
        Me.tabprincipal.Location = New System.Drawing.Point(48, 443)
        Me.tabprincipal.Name = "tabprincipal"
        Me.tabprincipal.SelectedIndex = 0
        Me.tabprincipal.Size = New System.Drawing.Size(940, 249)
        Me.tabprincipal.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabprincipal.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel24)
        Me.TabPage3.Controls.Add(Me.panelDeLineArray)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(932, 223)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Line Array"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.AutoScroll = True
        Me.Panel24.Controls.Add(Me.Label2)
        Me.Panel24.Controls.Add(Me.Label13)
        Me.Panel24.Controls.Add(Me.Panelarray)
        Me.Panel24.Controls.Add(Me.Panel12)
        Me.Panel24.Location = New System.Drawing.Point(783, 16)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(131, 140)
        Me.Panel24.TabIndex = 1061
        Me.Panel24.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 22)
        Me.Label2.TabIndex = 1059
        Me.Label2.Text = "Main line array controls"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(379, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(234, 22)
        Me.Label13.TabIndex = 1060
        Me.Label13.Text = "Individual speaker controls"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.comboModeloSubArray)
        Me.Panel12.Controls.Add(Me.Label169)
        Me.Panel12.Controls.Add(Me.NumericUpDown124)
        Me.Panel12.Controls.Add(Me.Label61)
        Me.Panel12.Controls.Add(Me.CheckBox36)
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
        Me.Panel12.Location = New System.Drawing.Point(2, 27)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(358, 181)
        Me.Panel12.TabIndex = 904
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
        'NumericUpDown124
        '
        Me.NumericUpDown124.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown124.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown124.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown124.Location = New System.Drawing.Point(131, 147)
        Me.NumericUpDown124.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown124.Minimum = New Decimal(New Integer() {25, 0, 0, -2147483648})
        Me.NumericUpDown124.Name = "NumericUpDown124"
        Me.NumericUpDown124.Size = New System.Drawing.Size(69, 26)
        Me.NumericUpDown124.TabIndex = 904
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Checked = True
        Me.CheckBox36.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox36.Location = New System.Drawing.Point(289, 8)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox36.TabIndex = 903
        Me.CheckBox36.Text = "Active"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'panelDeLineArray
        '
        Me.panelDeLineArray.AutoScroll = True
        Me.panelDeLineArray.Location = New System.Drawing.Point(0, 0)
        Me.panelDeLineArray.Name = "panelDeLineArray"
        Me.panelDeLineArray.Size = New System.Drawing.Size(777, 220)
        Me.panelDeLineArray.TabIndex = 1062
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panelsubbajos)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(932, 223)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Subs"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.panelmicrofonos)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(932, 223)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Mics"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.panelDeAudiencias)
        Me.TabPage7.Controls.Add(Me.paneldibuja)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(932, 223)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "Audiences"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'panelDeAudiencias
        '
        Me.panelDeAudiencias.AutoScroll = True
        Me.panelDeAudiencias.Location = New System.Drawing.Point(0, 0)
        Me.panelDeAudiencias.Name = "panelDeAudiencias"
        Me.panelDeAudiencias.Size = New System.Drawing.Size(713, 215)
        Me.panelDeAudiencias.TabIndex = 581
        '
        'Panel11
        '
        Me.Panel11.AutoScroll = True
        Me.Panel11.Controls.Add(Me.CheckBox20)
        Me.Panel11.Controls.Add(Me.Label64)
        Me.Panel11.Controls.Add(Me.CheckBox21)
        Me.Panel11.Controls.Add(Me.Button26)
        Me.Panel11.Controls.Add(Me.CheckBox22)
        Me.Panel11.Controls.Add(Me.CheckBox23)
        Me.Panel11.Controls.Add(Me.NumericUpDown2)
        Me.Panel11.Controls.Add(Me.CheckBox24)
        Me.Panel11.Controls.Add(Me.CheckBox25)
        Me.Panel11.Controls.Add(Me.Label65)
        Me.Panel11.Controls.Add(Me.CheckBox26)
        Me.Panel11.Controls.Add(Me.NumericUpDown3)
        Me.Panel11.Controls.Add(Me.CheckBox27)
        Me.Panel11.Controls.Add(Me.CheckBox28)
        Me.Panel11.Controls.Add(Me.Label66)
        Me.Panel11.Controls.Add(Me.CheckBox29)
        Me.Panel11.Controls.Add(Me.CheckBox30)
        Me.Panel11.Controls.Add(Me.Button27)
        Me.Panel11.Controls.Add(Me.CheckBox31)
        Me.Panel11.Controls.Add(Me.CheckBox32)
        Me.Panel11.Controls.Add(Me.CheckBox33)
        Me.Panel11.Controls.Add(Me.CheckBox34)
        Me.Panel11.Controls.Add(Me.CheckBox35)
        Me.Panel11.Controls.Add(Me.TabControl2)
        Me.Panel11.Controls.Add(Me.Label117)
        Me.Panel11.Controls.Add(Me.Button28)
        Me.Panel11.Controls.Add(Me.Button30)
        Me.Panel11.Controls.Add(Me.Button32)
        Me.Panel11.Controls.Add(Me.Button33)
        Me.Panel11.Controls.Add(Me.Button34)
        Me.Panel11.Controls.Add(Me.Button35)
        Me.Panel11.Controls.Add(Me.Button36)
        Me.Panel11.Controls.Add(Me.Button37)
        Me.Panel11.Controls.Add(Me.Button38)
        Me.Panel11.Controls.Add(Me.Button39)
        Me.Panel11.Controls.Add(Me.Button40)
        Me.Panel11.Controls.Add(Me.Button41)
        Me.Panel11.Controls.Add(Me.Button42)
        Me.Panel11.Controls.Add(Me.Button43)
        Me.Panel11.Controls.Add(Me.Button44)
        Me.Panel11.Controls.Add(Me.Button45)
        Me.Panel11.Controls.Add(Me.Button46)
        Me.Panel11.Controls.Add(Me.Button47)
        Me.Panel11.Controls.Add(Me.Button48)
        Me.Panel11.Controls.Add(Me.Button49)
        Me.Panel11.Controls.Add(Me.Button50)
        Me.Panel11.Controls.Add(Me.Button51)
        Me.Panel11.Controls.Add(Me.Button52)
        Me.Panel11.Controls.Add(Me.Button53)
        Me.Panel11.Controls.Add(Me.Button54)
        Me.Panel11.Controls.Add(Me.Button55)
        Me.Panel11.Controls.Add(Me.Button56)
        Me.Panel11.Controls.Add(Me.Button57)
        Me.Panel11.Controls.Add(Me.Button58)
        Me.Panel11.Controls.Add(Me.Button59)
        Me.Panel11.Controls.Add(Me.Button60)
        Me.Panel11.Controls.Add(Me.Button61)
        Me.Panel11.Controls.Add(Me.Button62)
        Me.Panel11.Controls.Add(Me.Button63)
        Me.Panel11.Controls.Add(Me.Button64)
        Me.Panel11.Controls.Add(Me.Button65)
        Me.Panel11.Controls.Add(Me.Button66)
        Me.Panel11.Controls.Add(Me.Button67)
        Me.Panel11.Controls.Add(Me.Button68)
        Me.Panel11.Controls.Add(Me.Button69)
        Me.Panel11.Controls.Add(Me.Label118)
        Me.Panel11.Controls.Add(Me.Button70)
        Me.Panel11.Controls.Add(Me.Button71)
        Me.Panel11.Controls.Add(Me.Button72)
        Me.Panel11.Controls.Add(Me.Button73)
        Me.Panel11.Controls.Add(Me.Button74)
        Me.Panel11.Controls.Add(Me.Button75)
        Me.Panel11.Controls.Add(Me.Button76)
        Me.Panel11.Controls.Add(Me.Button77)
        Me.Panel11.Location = New System.Drawing.Point(1166, 462)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(119, 49)
        Me.Panel11.TabIndex = 576
        Me.Panel11.Visible = False
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(41, 486)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox20.TabIndex = 1074
        Me.CheckBox20.Tag = "16"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(34, 601)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(137, 16)
        Me.Label64.TabIndex = 1065
        Me.Label64.Text = "Sección Master Subs:"
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(43, 461)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox21.TabIndex = 1073
        Me.CheckBox21.Tag = "15"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.ForeColor = System.Drawing.Color.Black
        Me.Button26.Location = New System.Drawing.Point(390, 598)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(15, 20)
        Me.Button26.TabIndex = 1064
        Me.Button26.Text = "X"
        Me.Button26.UseVisualStyleBackColor = True
        Me.Button26.Visible = False
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(43, 430)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox22.TabIndex = 1072
        Me.CheckBox22.Tag = "14"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(41, 404)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox23.TabIndex = 1071
        Me.CheckBox23.Tag = "13"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown2.Location = New System.Drawing.Point(210, 600)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(71, 26)
        Me.NumericUpDown2.TabIndex = 1060
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(43, 381)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox24.TabIndex = 1070
        Me.CheckBox24.Tag = "12"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(43, 352)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox25.TabIndex = 1069
        Me.CheckBox25.Tag = "11"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(219, 583)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(53, 14)
        Me.Label65.TabIndex = 1063
        Me.Label65.Text = "Gain (dB)"
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(43, 323)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox26.TabIndex = 1068
        Me.CheckBox26.Tag = "10"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown3.DecimalPlaces = 2
        Me.NumericUpDown3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown3.Location = New System.Drawing.Point(287, 600)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(84, 26)
        Me.NumericUpDown3.TabIndex = 1059
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(41, 297)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox27.TabIndex = 1067
        Me.CheckBox27.Tag = "9"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(43, 271)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 1066
        Me.CheckBox28.Tag = "8"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(311, 582)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(34, 14)
        Me.Label66.TabIndex = 1062
        Me.Label66.Text = "Delay"
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(44, 241)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox29.TabIndex = 1065
        Me.CheckBox29.Tag = "7"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(44, 219)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox30.TabIndex = 1064
        Me.CheckBox30.Tag = "6"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.Button27.Location = New System.Drawing.Point(184, 600)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(20, 20)
        Me.Button27.TabIndex = 1061
        Me.Button27.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(44, 191)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox31.TabIndex = 1063
        Me.CheckBox31.Tag = "5"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(44, 163)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox32.TabIndex = 1062
        Me.CheckBox32.Tag = "4"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(43, 136)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox33.TabIndex = 1061
        Me.CheckBox33.Tag = "3"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(44, 111)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox34.TabIndex = 1060
        Me.CheckBox34.Tag = "2"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(44, 86)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox35.TabIndex = 1059
        Me.CheckBox35.Tag = "1"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Location = New System.Drawing.Point(106, 41)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(288, 534)
        Me.TabControl2.TabIndex = 588
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage11.Controls.Add(Me.Label67)
        Me.TabPage11.Controls.Add(Me.NumericUpDown4)
        Me.TabPage11.Controls.Add(Me.NumericUpDown5)
        Me.TabPage11.Controls.Add(Me.NumericUpDown6)
        Me.TabPage11.Controls.Add(Me.NumericUpDown7)
        Me.TabPage11.Controls.Add(Me.NumericUpDown8)
        Me.TabPage11.Controls.Add(Me.NumericUpDown9)
        Me.TabPage11.Controls.Add(Me.NumericUpDown10)
        Me.TabPage11.Controls.Add(Me.NumericUpDown11)
        Me.TabPage11.Controls.Add(Me.NumericUpDown12)
        Me.TabPage11.Controls.Add(Me.NumericUpDown13)
        Me.TabPage11.Controls.Add(Me.Label70)
        Me.TabPage11.Controls.Add(Me.Label113)
        Me.TabPage11.Controls.Add(Me.NumericUpDown14)
        Me.TabPage11.Controls.Add(Me.NumericUpDown15)
        Me.TabPage11.Controls.Add(Me.NumericUpDown16)
        Me.TabPage11.Controls.Add(Me.NumericUpDown17)
        Me.TabPage11.Controls.Add(Me.NumericUpDown18)
        Me.TabPage11.Controls.Add(Me.NumericUpDown19)
        Me.TabPage11.Controls.Add(Me.NumericUpDown20)
        Me.TabPage11.Controls.Add(Me.NumericUpDown21)
        Me.TabPage11.Controls.Add(Me.NumericUpDown22)
        Me.TabPage11.Controls.Add(Me.NumericUpDown23)
        Me.TabPage11.Controls.Add(Me.NumericUpDown24)
        Me.TabPage11.Controls.Add(Me.NumericUpDown25)
        Me.TabPage11.Controls.Add(Me.NumericUpDown26)
        Me.TabPage11.Controls.Add(Me.NumericUpDown27)
        Me.TabPage11.Controls.Add(Me.NumericUpDown28)
        Me.TabPage11.Controls.Add(Me.NumericUpDown29)
        Me.TabPage11.Controls.Add(Me.NumericUpDown30)
        Me.TabPage11.Controls.Add(Me.NumericUpDown31)
        Me.TabPage11.Controls.Add(Me.NumericUpDown32)
        Me.TabPage11.Controls.Add(Me.NumericUpDown33)
        Me.TabPage11.Controls.Add(Me.NumericUpDown34)
        Me.TabPage11.Controls.Add(Me.NumericUpDown35)
        Me.TabPage11.Controls.Add(Me.NumericUpDown36)
        Me.TabPage11.Controls.Add(Me.NumericUpDown37)
        Me.TabPage11.Controls.Add(Me.NumericUpDown38)
        Me.TabPage11.Controls.Add(Me.NumericUpDown39)
        Me.TabPage11.Controls.Add(Me.NumericUpDown40)
        Me.TabPage11.Controls.Add(Me.NumericUpDown41)
        Me.TabPage11.Controls.Add(Me.NumericUpDown42)
        Me.TabPage11.Controls.Add(Me.NumericUpDown43)
        Me.TabPage11.Controls.Add(Me.NumericUpDown44)
        Me.TabPage11.Controls.Add(Me.NumericUpDown45)
        Me.TabPage11.Controls.Add(Me.NumericUpDown46)
        Me.TabPage11.Controls.Add(Me.NumericUpDown47)
        Me.TabPage11.Controls.Add(Me.NumericUpDown48)
        Me.TabPage11.Controls.Add(Me.NumericUpDown49)
        Me.TabPage11.Controls.Add(Me.NumericUpDown50)
        Me.TabPage11.Controls.Add(Me.NumericUpDown51)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(280, 508)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Ubicación"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label67.Location = New System.Drawing.Point(34, 7)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(14, 13)
        Me.Label67.TabIndex = 926
        Me.Label67.Text = "X"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown4.Location = New System.Drawing.Point(198, 206)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown4.TabIndex = 898
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown5.Location = New System.Drawing.Point(198, 178)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown5.TabIndex = 897
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown6.Location = New System.Drawing.Point(198, 153)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown6.TabIndex = 896
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown7.Location = New System.Drawing.Point(198, 127)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown7.TabIndex = 895
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown8.Location = New System.Drawing.Point(198, 100)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown8.TabIndex = 894
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown9.Location = New System.Drawing.Point(198, 74)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown9.TabIndex = 893
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown10.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown10.Location = New System.Drawing.Point(198, 49)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown10.TabIndex = 892
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown11.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown11.Location = New System.Drawing.Point(198, 23)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown11.TabIndex = 891
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown12.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown12.Location = New System.Drawing.Point(198, 262)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown12.TabIndex = 920
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown13.Location = New System.Drawing.Point(198, 232)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown13.TabIndex = 919
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.Green
        Me.Label70.Location = New System.Drawing.Point(199, 8)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(40, 13)
        Me.Label70.TabIndex = 927
        Me.Label70.Text = "Angulo"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label113.Location = New System.Drawing.Point(138, 6)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(14, 13)
        Me.Label113.TabIndex = 929
        Me.Label113.Text = "Y"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown14.DecimalPlaces = 2
        Me.NumericUpDown14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown14.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown14.Location = New System.Drawing.Point(3, 178)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown14.TabIndex = 968
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown15.DecimalPlaces = 2
        Me.NumericUpDown15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown15.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown15.Location = New System.Drawing.Point(3, 206)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown15.TabIndex = 969
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown16.DecimalPlaces = 2
        Me.NumericUpDown16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown16.Location = New System.Drawing.Point(3, 153)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown16.TabIndex = 967
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown17.DecimalPlaces = 2
        Me.NumericUpDown17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown17.Location = New System.Drawing.Point(3, 127)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
    End Sub

End Class
