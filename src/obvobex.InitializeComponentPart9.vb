Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'panelcrossover
        '
        Me.panelcrossover.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelcrossover.Controls.Add(Me.Label86)
        Me.panelcrossover.Controls.Add(Me.frecorte)
        Me.panelcrossover.Controls.Add(Me.Label87)
        Me.panelcrossover.Controls.Add(Me.Label88)
        Me.panelcrossover.Controls.Add(Me.Label89)
        Me.panelcrossover.Controls.Add(Me.Panel3)
        Me.panelcrossover.Controls.Add(Me.Panel4)
        Me.panelcrossover.Location = New System.Drawing.Point(994, 443)
        Me.panelcrossover.Name = "panelcrossover"
        Me.panelcrossover.Size = New System.Drawing.Size(262, 196)
        Me.panelcrossover.TabIndex = 588
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(6, 36)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(141, 15)
        Me.Label86.TabIndex = 1
        Me.Label86.Text = "Frecuencia de Corte:"
        '
        'frecorte
        '
        Me.frecorte.Location = New System.Drawing.Point(158, 33)
        Me.frecorte.Name = "frecorte"
        Me.frecorte.Size = New System.Drawing.Size(70, 20)
        Me.frecorte.TabIndex = 2
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(134, 64)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(51, 15)
        Me.Label87.TabIndex = 5
        Me.Label87.Text = "Orden :"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(6, 6)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(86, 19)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "Crossover"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(6, 64)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(93, 15)
        Me.Label89.TabIndex = 3
        Me.Label89.Text = "Tipo de filtro"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel3.Controls.Add(Me.orden4)
        Me.Panel3.Controls.Add(Me.orden1)
        Me.Panel3.Controls.Add(Me.orden3)
        Me.Panel3.Controls.Add(Me.orden2)
        Me.Panel3.Location = New System.Drawing.Point(134, 84)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(120, 104)
        Me.Panel3.TabIndex = 6
        '
        'orden4
        '
        Me.orden4.AutoSize = True
        Me.orden4.Checked = True
        Me.orden4.Location = New System.Drawing.Point(8, 78)
        Me.orden4.Name = "orden4"
        Me.orden4.Size = New System.Drawing.Size(70, 17)
        Me.orden4.TabIndex = 3
        Me.orden4.TabStop = True
        Me.orden4.Text = "4to orden"
        Me.orden4.UseVisualStyleBackColor = True
        '
        'orden1
        '
        Me.orden1.AutoSize = True
        Me.orden1.Location = New System.Drawing.Point(8, 6)
        Me.orden1.Name = "orden1"
        Me.orden1.Size = New System.Drawing.Size(70, 17)
        Me.orden1.TabIndex = 0
        Me.orden1.Text = "1er orden"
        Me.orden1.UseVisualStyleBackColor = True
        '
        'orden3
        '
        Me.orden3.AutoSize = True
        Me.orden3.Location = New System.Drawing.Point(8, 54)
        Me.orden3.Name = "orden3"
        Me.orden3.Size = New System.Drawing.Size(70, 17)
        Me.orden3.TabIndex = 2
        Me.orden3.Text = "3er orden"
        Me.orden3.UseVisualStyleBackColor = True
        '
        'orden2
        '
        Me.orden2.AutoSize = True
        Me.orden2.Location = New System.Drawing.Point(8, 30)
        Me.orden2.Name = "orden2"
        Me.orden2.Size = New System.Drawing.Size(73, 17)
        Me.orden2.TabIndex = 1
        Me.orden2.Text = "2do orden"
        Me.orden2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel4.Controls.Add(Me.linkwitz)
        Me.Panel4.Controls.Add(Me.bessel)
        Me.Panel4.Controls.Add(Me.butterworth)
        Me.Panel4.Location = New System.Drawing.Point(6, 84)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(120, 80)
        Me.Panel4.TabIndex = 4
        '
        'linkwitz
        '
        Me.linkwitz.AutoSize = True
        Me.linkwitz.Checked = True
        Me.linkwitz.Location = New System.Drawing.Point(8, 6)
        Me.linkwitz.Name = "linkwitz"
        Me.linkwitz.Size = New System.Drawing.Size(89, 17)
        Me.linkwitz.TabIndex = 0
        Me.linkwitz.TabStop = True
        Me.linkwitz.Text = "Linkwitz-Riley"
        Me.linkwitz.UseVisualStyleBackColor = True
        '
        'bessel
        '
        Me.bessel.AutoSize = True
        Me.bessel.Location = New System.Drawing.Point(8, 54)
        Me.bessel.Name = "bessel"
        Me.bessel.Size = New System.Drawing.Size(56, 17)
        Me.bessel.TabIndex = 2
        Me.bessel.Text = "Bessel"
        Me.bessel.UseVisualStyleBackColor = True
        '
        'butterworth
        '
        Me.butterworth.AutoSize = True
        Me.butterworth.Location = New System.Drawing.Point(8, 30)
        Me.butterworth.Name = "butterworth"
        Me.butterworth.Size = New System.Drawing.Size(79, 17)
        Me.butterworth.TabIndex = 1
        Me.butterworth.Text = "Butterworth"
        Me.butterworth.UseVisualStyleBackColor = True
        '
        'paneldibuja
        '
        Me.paneldibuja.AutoScroll = True
        Me.paneldibuja.Controls.Add(Me.dibujoactivado)
        Me.paneldibuja.Controls.Add(Me.borrar_ultima)
        Me.paneldibuja.Controls.Add(Me.borrar)
        Me.paneldibuja.Controls.Add(Me.borrar_todo)
        Me.paneldibuja.Controls.Add(Me.Button2)
        Me.paneldibuja.Controls.Add(Me.Panel5)
        Me.paneldibuja.Controls.Add(Me.dibujahumano)
        Me.paneldibuja.Controls.Add(Me.medirdistancia)
        Me.paneldibuja.Controls.Add(Me.dibujasuperficie)
        Me.paneldibuja.Controls.Add(Me.Panel2)
        Me.paneldibuja.Controls.Add(Me.Button4)
        Me.paneldibuja.Controls.Add(Me.Label5)
        Me.paneldibuja.Controls.Add(Me.blocdenotas)
        Me.paneldibuja.Location = New System.Drawing.Point(713, 0)
        Me.paneldibuja.Name = "paneldibuja"
        Me.paneldibuja.Size = New System.Drawing.Size(219, 223)
        Me.paneldibuja.TabIndex = 1
        '
        'medirdistancia
        '
        Me.medirdistancia.BackColor = System.Drawing.Color.Silver
    End Sub
End Class
