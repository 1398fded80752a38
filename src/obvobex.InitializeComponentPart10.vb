Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.medirdistancia.Location = New System.Drawing.Point(200, 194)
        Me.medirdistancia.Name = "medirdistancia"
        Me.medirdistancia.Size = New System.Drawing.Size(194, 31)
        Me.medirdistancia.TabIndex = 34
        Me.medirdistancia.Text = "Medir distancia"
        Me.medirdistancia.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 442)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Bloc de notas:"
        '
        'blocdenotas
        '
        Me.blocdenotas.Location = New System.Drawing.Point(11, 461)
        Me.blocdenotas.Multiline = True
        Me.blocdenotas.Name = "blocdenotas"
        Me.blocdenotas.Size = New System.Drawing.Size(381, 155)
        Me.blocdenotas.TabIndex = 33
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Location = New System.Drawing.Point(9, 388)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(385, 28)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "Eliminar todas las superficies"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'dibujasuperficie
        '
        Me.dibujasuperficie.BackColor = System.Drawing.Color.Silver
        Me.dibujasuperficie.Location = New System.Drawing.Point(10, 245)
        Me.dibujasuperficie.Name = "dibujasuperficie"
        Me.dibujasuperficie.Size = New System.Drawing.Size(384, 28)
        Me.dibujasuperficie.TabIndex = 31
        Me.dibujasuperficie.Text = "Dibuja superficie"
        Me.dibujasuperficie.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.Location = New System.Drawing.Point(199, 47)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(192, 28)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Borrar todos los humanos"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.x1_superficie)
        Me.Panel2.Controls.Add(Me.Label90)
        Me.Panel2.Controls.Add(Me.y1_superficie)
        Me.Panel2.Controls.Add(Me.Label91)
        Me.Panel2.Controls.Add(Me.Label92)
        Me.Panel2.Controls.Add(Me.y2_superficie)
        Me.Panel2.Controls.Add(Me.Label93)
        Me.Panel2.Controls.Add(Me.x2_superficie)
        Me.Panel2.Controls.Add(Me.Label94)
        Me.Panel2.Location = New System.Drawing.Point(11, 279)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(383, 105)
        Me.Panel2.TabIndex = 27
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.Location = New System.Drawing.Point(2, 76)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(378, 26)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Superficie de público desde (x1,y1) a (x2,y2)"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'x1_superficie
        '
        Me.x1_superficie.DecimalPlaces = 3
        Me.x1_superficie.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_superficie.Location = New System.Drawing.Point(3, 41)
        Me.x1_superficie.Name = "x1_superficie"
        Me.x1_superficie.Size = New System.Drawing.Size(72, 26)
        Me.x1_superficie.TabIndex = 4
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(107, 24)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(18, 13)
        Me.Label90.TabIndex = 12
        Me.Label90.Text = "y1"
        '
        'y1_superficie
        '
        Me.y1_superficie.DecimalPlaces = 3
        Me.y1_superficie.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y1_superficie.Location = New System.Drawing.Point(81, 40)
        Me.y1_superficie.Name = "y1_superficie"
        Me.y1_superficie.Size = New System.Drawing.Size(72, 26)
        Me.y1_superficie.TabIndex = 5
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(263, 26)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(18, 13)
        Me.Label91.TabIndex = 11
        Me.Label91.Text = "x2"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(3, 6)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(215, 13)
        Me.Label92.TabIndex = 8
        Me.Label92.Text = "Ingresar superficie por coordenadas:"
        '
        'y2_superficie
        '
        Me.y2_superficie.DecimalPlaces = 3
        Me.y2_superficie.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y2_superficie.Location = New System.Drawing.Point(308, 42)
        Me.y2_superficie.Name = "y2_superficie"
        Me.y2_superficie.Size = New System.Drawing.Size(72, 26)
        Me.y2_superficie.TabIndex = 6
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(29, 25)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(18, 13)
        Me.Label93.TabIndex = 10
        Me.Label93.Text = "x1"
        '
        'x2_superficie
        '
        Me.x2_superficie.DecimalPlaces = 3
        Me.x2_superficie.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_superficie.Location = New System.Drawing.Point(234, 42)
        Me.x2_superficie.Name = "x2_superficie"
        Me.x2_superficie.Size = New System.Drawing.Size(72, 26)
        Me.x2_superficie.TabIndex = 7
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(336, 26)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(18, 13)
        Me.Label94.TabIndex = 9
        Me.Label94.Text = "y2"
        '
        'dibujahumano
        '
        Me.dibujahumano.BackColor = System.Drawing.Color.Silver
        Me.dibujahumano.Location = New System.Drawing.Point(12, 194)
        Me.dibujahumano.Name = "dibujahumano"
        Me.dibujahumano.Size = New System.Drawing.Size(181, 31)
        Me.dibujahumano.TabIndex = 29
        Me.dibujahumano.Text = "Dibuja  humano"
        Me.dibujahumano.UseVisualStyleBackColor = False
        '
        'borrar_todo
        '
        Me.borrar_todo.BackColor = System.Drawing.Color.LightGray
        Me.borrar_todo.Location = New System.Drawing.Point(13, 47)
        Me.borrar_todo.Name = "borrar_todo"
        Me.borrar_todo.Size = New System.Drawing.Size(180, 28)
        Me.borrar_todo.TabIndex = 28
        Me.borrar_todo.Text = "Borrar todas las lineas"
        Me.borrar_todo.UseVisualStyleBackColor = False
        '
        'borrar
        '
        Me.borrar.BackColor = System.Drawing.Color.LightGray
        Me.borrar.Location = New System.Drawing.Point(238, 13)
        Me.borrar.Name = "borrar"
        Me.borrar.Size = New System.Drawing.Size(153, 30)
        Me.borrar.TabIndex = 25
        Me.borrar.Text = "Borrar"
        Me.borrar.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel5.Controls.Add(Me.ingresalinea)
        Me.Panel5.Controls.Add(Me.x1)
        Me.Panel5.Controls.Add(Me.Label95)
        Me.Panel5.Controls.Add(Me.y1)
        Me.Panel5.Controls.Add(Me.Label96)
        Me.Panel5.Controls.Add(Me.Label97)
        Me.Panel5.Controls.Add(Me.y2)
        Me.Panel5.Controls.Add(Me.Label98)
        Me.Panel5.Controls.Add(Me.x2)
        Me.Panel5.Controls.Add(Me.Label99)
        Me.Panel5.Location = New System.Drawing.Point(13, 81)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(381, 107)
        Me.Panel5.TabIndex = 24
        '
        'ingresalinea
        '
        Me.ingresalinea.BackColor = System.Drawing.Color.LightGray
        Me.ingresalinea.Location = New System.Drawing.Point(3, 72)
        Me.ingresalinea.Name = "ingresalinea"
        Me.ingresalinea.Size = New System.Drawing.Size(375, 30)
        Me.ingresalinea.TabIndex = 14
        Me.ingresalinea.Text = "Linea desde (x1,y1) a (x2,y2)"
        Me.ingresalinea.UseVisualStyleBackColor = False
        '
        'x1
        '
        Me.x1.DecimalPlaces = 2
        Me.x1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1.Location = New System.Drawing.Point(3, 41)
        Me.x1.Name = "x1"
        Me.x1.Size = New System.Drawing.Size(72, 26)
        Me.x1.TabIndex = 4
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(103, 22)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(18, 13)
        Me.Label95.TabIndex = 12
        Me.Label95.Text = "y1"
        '
        'y1
        '
        Me.y1.DecimalPlaces = 2
        Me.y1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y1.Location = New System.Drawing.Point(79, 40)
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(72, 26)
        Me.y1.TabIndex = 5
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(259, 23)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(18, 13)
        Me.Label96.TabIndex = 11
        Me.Label96.Text = "x2"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(3, 6)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(187, 13)
        Me.Label97.TabIndex = 8
        Me.Label97.Text = "Ingresar linea por coordenadas:"
        '
        'y2
        '
        Me.y2.DecimalPlaces = 2
        Me.y2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y2.Location = New System.Drawing.Point(306, 41)
        Me.y2.Name = "y2"
        Me.y2.Size = New System.Drawing.Size(72, 26)
        Me.y2.TabIndex = 6
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(27, 23)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(18, 13)
        Me.Label98.TabIndex = 10
        Me.Label98.Text = "x1"
        '
        'x2
        '
        Me.x2.DecimalPlaces = 2
        Me.x2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2.Location = New System.Drawing.Point(232, 41)
        Me.x2.Name = "x2"
        Me.x2.Size = New System.Drawing.Size(72, 26)
        Me.x2.TabIndex = 7
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(331, 23)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(18, 13)
        Me.Label99.TabIndex = 9
        Me.Label99.Text = "y2"
        '
        'borrar_ultima
        '
        Me.borrar_ultima.Location = New System.Drawing.Point(156, 13)
        Me.borrar_ultima.Name = "borrar_ultima"
        Me.borrar_ultima.Size = New System.Drawing.Size(75, 30)
        Me.borrar_ultima.TabIndex = 22
        Me.borrar_ultima.Text = "Borrar última"
        Me.borrar_ultima.UseVisualStyleBackColor = True
        '
        'dibujoactivado
        '
        Me.dibujoactivado.BackColor = System.Drawing.Color.LightGray
        Me.dibujoactivado.Location = New System.Drawing.Point(13, 13)
        Me.dibujoactivado.Name = "dibujoactivado"
        Me.dibujoactivado.Size = New System.Drawing.Size(137, 30)
        Me.dibujoactivado.TabIndex = 21
        Me.dibujoactivado.Text = "Dibuja linea"
        Me.dibujoactivado.UseVisualStyleBackColor = False
        '
        'panelopciones
        '
        Me.panelopciones.AutoScroll = True
        Me.panelopciones.Controls.Add(Me.CheckBox19)
        Me.panelopciones.Controls.Add(Me.Button25)
        Me.panelopciones.Controls.Add(Me.Label57)
        Me.panelopciones.Controls.Add(Me.Button24)
        Me.panelopciones.Controls.Add(Me.Label111)
        Me.panelopciones.Controls.Add(Me.tipodeautoangulamiento)
        Me.panelopciones.Controls.Add(Me.inviertecolores)
        Me.panelopciones.Controls.Add(Me.rayos)
        Me.panelopciones.Controls.Add(Me.CheckBox2)
        Me.panelopciones.Controls.Add(Me.CheckBox1)
        Me.panelopciones.Controls.Add(Me.Label106)
        Me.panelopciones.Controls.Add(Me.check_automaticamente)
        Me.panelopciones.Controls.Add(Me.Panel6)
        Me.panelopciones.Location = New System.Drawing.Point(994, 445)
        Me.panelopciones.Name = "panelopciones"
        Me.panelopciones.Size = New System.Drawing.Size(143, 59)
        Me.panelopciones.TabIndex = 581
        Me.panelopciones.Visible = False
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(23, 309)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(206, 17)
        Me.CheckBox19.TabIndex = 591
        Me.CheckBox19.Text = "Imperial mode (feets instead of meters)"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(101, 355)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(75, 23)
        Me.Button25.TabIndex = 590
        Me.Button25.Text = "English"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(22, 337)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(106, 13)
        Me.Label57.TabIndex = 589
        Me.Label57.Text = "Languaje / Lenguaje"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(20, 355)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 23)
        Me.Button24.TabIndex = 588
        Me.Button24.Text = "Spanish"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(22, 420)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(138, 13)
        Me.Label111.TabIndex = 538
        Me.Label111.Text = "Tipo de Auto-Angulamiento:"
        Me.Label111.Visible = False
        '
        'tipodeautoangulamiento
        '
        Me.tipodeautoangulamiento.FormattingEnabled = True
        Me.tipodeautoangulamiento.Items.AddRange(New Object() {"Estadístico", "Geométrico"})
        Me.tipodeautoangulamiento.Location = New System.Drawing.Point(25, 441)
        Me.tipodeautoangulamiento.Name = "tipodeautoangulamiento"
        Me.tipodeautoangulamiento.Size = New System.Drawing.Size(121, 21)
        Me.tipodeautoangulamiento.TabIndex = 587
        Me.tipodeautoangulamiento.Text = "Geométrico"
        Me.tipodeautoangulamiento.Visible = False
        '
        'inviertecolores
        '
        Me.inviertecolores.AutoSize = True
        Me.inviertecolores.Location = New System.Drawing.Point(23, 286)
        Me.inviertecolores.Name = "inviertecolores"
        Me.inviertecolores.Size = New System.Drawing.Size(140, 17)
        Me.inviertecolores.TabIndex = 586
        Me.inviertecolores.Text = "Invertir colores de fondo"
        Me.inviertecolores.UseVisualStyleBackColor = True
        '
        'rayos
        '
        Me.rayos.AutoSize = True
        Me.rayos.Checked = True
        Me.rayos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.rayos.Location = New System.Drawing.Point(23, 264)
        Me.rayos.Name = "rayos"
        Me.rayos.Size = New System.Drawing.Size(132, 17)
        Me.rayos.TabIndex = 585
        Me.rayos.Text = "Dibujar rayos line array"
        Me.rayos.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(23, 241)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(223, 17)
        Me.CheckBox2.TabIndex = 584
        Me.CheckBox2.Text = "Dibujar grilla de Respuesta de Frecuencia"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(23, 218)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(171, 17)
        Me.CheckBox1.TabIndex = 583
        Me.CheckBox1.Text = "Dibujar grilla de Campo Sonoro"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(19, 16)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(92, 22)
        Me.Label106.TabIndex = 582
        Me.Label106.Text = "Opciones"
        '
        'check_automaticamente
        '
        Me.check_automaticamente.AutoSize = True
        Me.check_automaticamente.Checked = True
        Me.check_automaticamente.CheckState = System.Windows.Forms.CheckState.Checked
        Me.check_automaticamente.Location = New System.Drawing.Point(23, 69)
        Me.check_automaticamente.Name = "check_automaticamente"
        Me.check_automaticamente.Size = New System.Drawing.Size(278, 17)
        Me.check_automaticamente.TabIndex = 540
        Me.check_automaticamente.Text = "Actualiza Respuesta de Frecuencia automáticamente"
        Me.check_automaticamente.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.Controls.Add(Me.Label101)
        Me.Panel6.Controls.Add(Me.Label102)
        Me.Panel6.Controls.Add(Me.Label103)
        Me.Panel6.Controls.Add(Me.Label104)
        Me.Panel6.Controls.Add(Me.Label105)
        Me.Panel6.Controls.Add(Me.presicionvelocidad)
        Me.Panel6.Location = New System.Drawing.Point(23, 109)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(339, 86)
        Me.Panel6.TabIndex = 536
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(73, 63)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(211, 16)
        Me.Label101.TabIndex = 537
        Me.Label101.Text = "Precisión/Rapidez (Campo Sonoro)"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(275, 18)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(36, 13)
        Me.Label102.TabIndex = 536
        Me.Label102.Text = "Mayor"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(3, 18)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(36, 13)
        Me.Label103.TabIndex = 535
        Me.Label103.Text = "Mayor"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(275, 31)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(54, 13)
        Me.Label104.TabIndex = 534
        Me.Label104.Text = "Velocidad"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(3, 31)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(60, 13)
        Me.Label105.TabIndex = 533
        Me.Label105.Text = "Resolución"
        '
        'presicionvelocidad
        '
        Me.presicionvelocidad.Location = New System.Drawing.Point(69, 18)
        Me.presicionvelocidad.Maximum = 5
        Me.presicionvelocidad.Minimum = 1
        Me.presicionvelocidad.Name = "presicionvelocidad"
        Me.presicionvelocidad.Size = New System.Drawing.Size(200, 45)
        Me.presicionvelocidad.TabIndex = 532
        Me.presicionvelocidad.Value = 2
        '
        'panel_vista_aerea
        '
        Me.panel_vista_aerea.AutoScroll = True
        Me.panel_vista_aerea.Controls.Add(Me.barrax_aereo)
        Me.panel_vista_aerea.Controls.Add(Me.barray_aereo)
        Me.panel_vista_aerea.Controls.Add(Me.Label110)
        Me.panel_vista_aerea.Controls.Add(Me.Label100)
        Me.panel_vista_aerea.Controls.Add(Me.Label38)
        Me.panel_vista_aerea.Controls.Add(Me.Label37)
        Me.panel_vista_aerea.Controls.Add(Me.Label27)
        Me.panel_vista_aerea.Controls.Add(Me.NumericUpDown1)
        Me.panel_vista_aerea.Controls.Add(Me.Label6)
        Me.panel_vista_aerea.Controls.Add(Me.altura)
        Me.panel_vista_aerea.Controls.Add(Me.z3d)
        Me.panel_vista_aerea.Controls.Add(Me.Button5)
        Me.panel_vista_aerea.Controls.Add(Me.y3d)
        Me.panel_vista_aerea.Controls.Add(Me.vista_aerea)
        Me.panel_vista_aerea.Controls.Add(Me.x3d)
        Me.panel_vista_aerea.Location = New System.Drawing.Point(1058, 625)
        Me.panel_vista_aerea.Name = "panel_vista_aerea"
        Me.panel_vista_aerea.Size = New System.Drawing.Size(61, 58)
        Me.panel_vista_aerea.TabIndex = 582
        Me.panel_vista_aerea.Visible = False
        '
        'barrax_aereo
        '
        Me.barrax_aereo.Image = My.Resources.Resources.barra_clara_x
        Me.barrax_aereo.Location = New System.Drawing.Point(69, 363)
        Me.barrax_aereo.Name = "barrax_aereo"
        Me.barrax_aereo.Size = New System.Drawing.Size(292, 24)
        Me.barrax_aereo.TabIndex = 584
        Me.barrax_aereo.TabStop = False
        '
        'barray_aereo
        '
        Me.barray_aereo.Image = My.Resources.Resources.barra_clara_y
        Me.barray_aereo.Location = New System.Drawing.Point(12, 61)
        Me.barray_aereo.Name = "barray_aereo"
        Me.barray_aereo.Size = New System.Drawing.Size(58, 300)
        Me.barray_aereo.TabIndex = 593
        Me.barray_aereo.TabStop = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(12, 21)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(170, 29)
        Me.Label110.TabIndex = 592
        Me.Label110.Text = "VISTA AEREA"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(136, 445)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(19, 16)
        Me.Label100.TabIndex = 591
        Me.Label100.Text = "x:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(224, 445)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 16)
        Me.Label38.TabIndex = 590
        Me.Label38.Text = "y:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(309, 444)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 16)
        Me.Label37.TabIndex = 589
        Me.Label37.Text = "z:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(210, 516)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(50, 16)
        Me.Label27.TabIndex = 588
        Me.Label27.Text = "zabajo:"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.DecimalPlaces = 1
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1.Location = New System.Drawing.Point(266, 512)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(103, 22)
        Me.NumericUpDown1.TabIndex = 587
        Me.NumericUpDown1.Value = New Decimal(New Integer() {15, 0, 0, -2147483648})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 475)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(221, 16)
        Me.Label6.TabIndex = 586
        Me.Label6.Text = "altura del plano paralelo al suelo (m):"
        '
        'altura
        '
        Me.altura.BackColor = System.Drawing.Color.White
        Me.altura.DecimalPlaces = 1
        Me.altura.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.altura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.altura.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.altura.Location = New System.Drawing.Point(9, 494)
        Me.altura.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.altura.Name = "altura"
        Me.altura.Size = New System.Drawing.Size(103, 22)
        Me.altura.TabIndex = 585
        Me.altura.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'z3d
        '
        Me.z3d.AccessibleDescription = """hola"""
        Me.z3d.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.z3d.BackColor = System.Drawing.Color.White
        Me.z3d.Location = New System.Drawing.Point(329, 444)
        Me.z3d.Name = "z3d"
        Me.z3d.Size = New System.Drawing.Size(57, 20)
        Me.z3d.TabIndex = 586
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightGray
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(6, 440)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(114, 24)
        Me.Button5.TabIndex = 584
        Me.Button5.Text = "Generar "
        Me.Button5.UseVisualStyleBackColor = False
        '
        'y3d
        '
        Me.y3d.AccessibleDescription = """hola"""
        Me.y3d.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.y3d.BackColor = System.Drawing.Color.White
        Me.y3d.Location = New System.Drawing.Point(246, 444)
        Me.y3d.Name = "y3d"
        Me.y3d.Size = New System.Drawing.Size(57, 20)
        Me.y3d.TabIndex = 585
        '
        'vista_aerea
        '
        Me.vista_aerea.Image = My.Resources.Resources.base
        Me.vista_aerea.Location = New System.Drawing.Point(69, 61)
        Me.vista_aerea.Name = "vista_aerea"
        Me.vista_aerea.Size = New System.Drawing.Size(300, 300)
        Me.vista_aerea.TabIndex = 0
        Me.vista_aerea.TabStop = False
        '
        'x3d
        '
        Me.x3d.AccessibleDescription = """hola"""
        Me.x3d.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.x3d.BackColor = System.Drawing.Color.White
        Me.x3d.Location = New System.Drawing.Point(161, 444)
        Me.x3d.Name = "x3d"
        Me.x3d.Size = New System.Drawing.Size(57, 20)
        Me.x3d.TabIndex = 584
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(1079, 725)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 10)
        Me.Button1.TabIndex = 583
        Me.Button1.Text = "experimental"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'panelproyecto
        '
        Me.panelproyecto.Controls.Add(Me.ayuda)
        Me.panelproyecto.Controls.Add(Me.guardarcomo)
        Me.panelproyecto.Controls.Add(Me.Label82)
        Me.panelproyecto.Controls.Add(Me.Button31)
        Me.panelproyecto.Controls.Add(Me.Button29)
        Me.panelproyecto.Controls.Add(Me.acercade)
        Me.panelproyecto.Location = New System.Drawing.Point(1145, 641)
        Me.panelproyecto.Name = "panelproyecto"
        Me.panelproyecto.Size = New System.Drawing.Size(37, 38)
        Me.panelproyecto.TabIndex = 587
        Me.panelproyecto.Visible = False
        '
        'ayuda
        '
        Me.ayuda.BackColor = System.Drawing.Color.LightGray
        Me.ayuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ayuda.ForeColor = System.Drawing.Color.Black
        Me.ayuda.Location = New System.Drawing.Point(7, 288)
        Me.ayuda.Name = "ayuda"
        Me.ayuda.Size = New System.Drawing.Size(124, 44)
        Me.ayuda.TabIndex = 1068
        Me.ayuda.Text = "Ayuda"
        Me.ayuda.UseVisualStyleBackColor = False
        Me.ayuda.Visible = False
        '
        'guardarcomo
        '
        Me.guardarcomo.BackColor = System.Drawing.Color.LightGray
        Me.guardarcomo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.guardarcomo.ForeColor = System.Drawing.Color.Black
        Me.guardarcomo.Location = New System.Drawing.Point(7, 175)
        Me.guardarcomo.Name = "guardarcomo"
        Me.guardarcomo.Size = New System.Drawing.Size(231, 46)
        Me.guardarcomo.TabIndex = 1067
        Me.guardarcomo.Text = "Guardar como"
        Me.guardarcomo.UseVisualStyleBackColor = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(3, 10)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(206, 22)
        Me.Label82.TabIndex = 1066
        Me.Label82.Text = "Proyecto G.P.A. Elipsis"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.Control
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Button22)
        Me.Panel10.Controls.Add(Me.dubujasuperficie_boton)
        Me.Panel10.Controls.Add(Me.Button19)
        Me.Panel10.Controls.Add(Me.medirdistancia_boton)
        Me.Panel10.Controls.Add(Me.Button21)
        Me.Panel10.Controls.Add(Me.borra_todos_humanos_boton)
        Me.Panel10.Controls.Add(Me.dibujoactivado_boton)
        Me.Panel10.Controls.Add(Me.borrar_todas_lineas_boton)
        Me.Panel10.Controls.Add(Me.borrar_boton)
        Me.Panel10.Controls.Add(Me.dibujahumano_boton)
        Me.Panel10.Location = New System.Drawing.Point(2, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(40, 117)
        Me.Panel10.TabIndex = 590
        '
        'Button22
        '
        Me.Button22.Image = My.Resources.Resources.boton_nuevo
        Me.Button22.Location = New System.Drawing.Point(3, 1)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(30, 30)
        Me.Button22.TabIndex = 1086
        Me.Button22.UseVisualStyleBackColor = True
        '
        'dubujasuperficie_boton
        '
        Me.dubujasuperficie_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dubujasuperficie_boton.Image = My.Resources.Resources.boton_linea_de_audiencia
        Me.dubujasuperficie_boton.Location = New System.Drawing.Point(378, 3)
        Me.dubujasuperficie_boton.Name = "dubujasuperficie_boton"
        Me.dubujasuperficie_boton.Size = New System.Drawing.Size(30, 30)
        Me.dubujasuperficie_boton.TabIndex = 1093
        Me.dubujasuperficie_boton.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Image = My.Resources.Resources.boton_guardar
        Me.Button19.Location = New System.Drawing.Point(3, 74)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(30, 30)
        Me.Button19.TabIndex = 1076
        Me.Button19.UseVisualStyleBackColor = False
        '
        'medirdistancia_boton
        '
        Me.medirdistancia_boton.BackColor = System.Drawing.SystemColors.Control
        Me.medirdistancia_boton.Image = My.Resources.Resources.boton_medir
        Me.medirdistancia_boton.Location = New System.Drawing.Point(329, 3)
        Me.medirdistancia_boton.Name = "medirdistancia_boton"
        Me.medirdistancia_boton.Size = New System.Drawing.Size(30, 30)
        Me.medirdistancia_boton.TabIndex = 1092
        Me.medirdistancia_boton.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.Image = My.Resources.Resources.boton_abrir
        Me.Button21.Location = New System.Drawing.Point(3, 37)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(30, 30)
        Me.Button21.TabIndex = 1085
        Me.Button21.UseVisualStyleBackColor = True
        '
        'borra_todos_humanos_boton
        '
        Me.borra_todos_humanos_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borra_todos_humanos_boton.Image = My.Resources.Resources.boton_borra_todos_los_humano2
        Me.borra_todos_humanos_boton.Location = New System.Drawing.Point(293, 3)
        Me.borra_todos_humanos_boton.Name = "borra_todos_humanos_boton"
        Me.borra_todos_humanos_boton.Size = New System.Drawing.Size(30, 30)
        Me.borra_todos_humanos_boton.TabIndex = 1091
        Me.borra_todos_humanos_boton.UseVisualStyleBackColor = False
        '
        'dibujoactivado_boton
        '
        Me.dibujoactivado_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dibujoactivado_boton.Image = My.Resources.Resources.boton_linea_de_paint1
        Me.dibujoactivado_boton.Location = New System.Drawing.Point(222, 3)
        Me.dibujoactivado_boton.Name = "dibujoactivado_boton"
        Me.dibujoactivado_boton.Size = New System.Drawing.Size(30, 30)
        Me.dibujoactivado_boton.TabIndex = 1087
        Me.dibujoactivado_boton.UseVisualStyleBackColor = False
        '
        'borrar_todas_lineas_boton
        '
        Me.borrar_todas_lineas_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borrar_todas_lineas_boton.Image = My.Resources.Resources.boton_borra_todas_lineas
        Me.borrar_todas_lineas_boton.Location = New System.Drawing.Point(152, 3)
        Me.borrar_todas_lineas_boton.Name = "borrar_todas_lineas_boton"
        Me.borrar_todas_lineas_boton.Size = New System.Drawing.Size(30, 30)
        Me.borrar_todas_lineas_boton.TabIndex = 1090
        Me.borrar_todas_lineas_boton.UseVisualStyleBackColor = False
        '
        'borrar_boton
        '
        Me.borrar_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borrar_boton.Image = My.Resources.Resources.boton_goma2
        Me.borrar_boton.Location = New System.Drawing.Point(188, 3)
        Me.borrar_boton.Name = "borrar_boton"
        Me.borrar_boton.Size = New System.Drawing.Size(30, 30)
        Me.borrar_boton.TabIndex = 1088
        Me.borrar_boton.UseVisualStyleBackColor = False
        '
        'dibujahumano_boton
        '
        Me.dibujahumano_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dibujahumano_boton.Image = My.Resources.Resources.boton_humano2
        Me.dibujahumano_boton.Location = New System.Drawing.Point(257, 3)
        Me.dibujahumano_boton.Name = "dibujahumano_boton"
        Me.dibujahumano_boton.Size = New System.Drawing.Size(30, 30)
        Me.dibujahumano_boton.TabIndex = 1089
        Me.dibujahumano_boton.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Location = New System.Drawing.Point(1125, 684)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(50, 33)
        Me.Panel1.TabIndex = 586
        Me.Panel1.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleDescription = """hola"""
        Me.TextBox5.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(338, 617)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(57, 20)
        Me.TextBox5.TabIndex = 1098
        Me.TextBox5.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleDescription = """hola"""
        Me.TextBox4.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(277, 620)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(57, 20)
        Me.TextBox4.TabIndex = 1097
        Me.TextBox4.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleDescription = """hola"""
        Me.TextBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(360, 542)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(57, 20)
        Me.TextBox3.TabIndex = 1096
        Me.TextBox3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = """hola"""
        Me.TextBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(0, 543)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(57, 20)
        Me.TextBox2.TabIndex = 1095
        Me.TextBox2.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(26, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(100, 22)
        Me.Label55.TabIndex = 588
        Me.Label55.Text = "Instalación"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.Control
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Button11)
        Me.Panel7.Controls.Add(Me.Button12)
        Me.Panel7.Controls.Add(Me.Button13)
        Me.Panel7.Controls.Add(Me.Button14)
        Me.Panel7.Controls.Add(Me.Button15)
        Me.Panel7.Controls.Add(Me.Button16)
        Me.Panel7.Controls.Add(Me.Button17)
        Me.Panel7.Controls.Add(Me.Button18)
        Me.Panel7.Controls.Add(Me.Button20)
        Me.Panel7.Controls.Add(Me.Button23)
        Me.Panel7.Location = New System.Drawing.Point(366, 50)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(29, 226)
        Me.Panel7.TabIndex = 1094
        Me.Panel7.Visible = False
        '
        'Button11
        '
        Me.Button11.Image = My.Resources.Resources.boton_nuevo
        Me.Button11.Location = New System.Drawing.Point(3, 1)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(20, 20)
        Me.Button11.TabIndex = 1086
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Image = My.Resources.Resources.boton_linea_de_audiencia
        Me.Button12.Location = New System.Drawing.Point(3, 200)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(20, 20)
        Me.Button12.TabIndex = 1093
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Image = My.Resources.Resources.boton_guardar
        Me.Button13.Location = New System.Drawing.Point(3, 45)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(20, 20)
        Me.Button13.TabIndex = 1076
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.Image = My.Resources.Resources.boton_medir
        Me.Button14.Location = New System.Drawing.Point(3, 179)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(20, 20)
        Me.Button14.TabIndex = 1092
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.Image = My.Resources.Resources.boton_abrir
        Me.Button15.Location = New System.Drawing.Point(3, 23)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(20, 20)
        Me.Button15.TabIndex = 1085
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Image = My.Resources.Resources.boton_borra_todos_los_humano2
        Me.Button16.Location = New System.Drawing.Point(3, 158)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(20, 20)
        Me.Button16.TabIndex = 1091
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Image = My.Resources.Resources.boton_linea_de_paint1
        Me.Button17.Location = New System.Drawing.Point(3, 95)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(20, 20)
        Me.Button17.TabIndex = 1087
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.Image = My.Resources.Resources.boton_borra_todas_lineas
        Me.Button18.Location = New System.Drawing.Point(3, 137)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(20, 20)
        Me.Button18.TabIndex = 1090
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.Control
        Me.Button20.Image = My.Resources.Resources.boton_goma2
        Me.Button20.Location = New System.Drawing.Point(3, 74)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(20, 20)
        Me.Button20.TabIndex = 1088
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Image = My.Resources.Resources.boton_humano2
        Me.Button23.Location = New System.Drawing.Point(3, 116)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(20, 20)
        Me.Button23.TabIndex = 1089
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(317, 586)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(11, 15)
        Me.Label42.TabIndex = 585
        Me.Label42.Text = "-"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(317, 601)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(11, 15)
        Me.Label43.TabIndex = 584
        Me.Label43.Text = "-"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
    End Sub

End Class
