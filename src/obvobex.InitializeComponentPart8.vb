Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'x
        '
        Me.x.DecimalPlaces = 2
        Me.x.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.x.Location = New System.Drawing.Point(21, 72)
        Me.x.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.x.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(97, 26)
        Me.x.TabIndex = 12
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(3, 47)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(139, 15)
        Me.Label78.TabIndex = 11
        Me.Label78.Text = "Coordenadas del array:"
        '
        'panelinstalacion
        '
        Me.panelinstalacion.Controls.Add(Me.pesodelsistema_instalacion)
        Me.panelinstalacion.Controls.Add(Me.longituddelsistema_instalacion)
        Me.panelinstalacion.Controls.Add(Me.numerodecajas_instalacion)
        Me.panelinstalacion.Controls.Add(Me.Label85)
        Me.panelinstalacion.Controls.Add(Me.Label84)
        Me.panelinstalacion.Controls.Add(Me.Label83)
        Me.panelinstalacion.Controls.Add(Me.nombre_array_en_instalacion)
        Me.panelinstalacion.Controls.Add(Me.Label81)
        Me.panelinstalacion.Controls.Add(Me.barrax_instalacion)
        Me.panelinstalacion.Controls.Add(Me.barray_instalacion)
        Me.panelinstalacion.Controls.Add(Me.recipiente)
        Me.panelinstalacion.Location = New System.Drawing.Point(1185, 684)
        Me.panelinstalacion.Name = "panelinstalacion"
        Me.panelinstalacion.Size = New System.Drawing.Size(50, 33)
        Me.panelinstalacion.TabIndex = 587
        Me.panelinstalacion.Visible = False
        '
        'pesodelsistema_instalacion
        '
        Me.pesodelsistema_instalacion.AutoSize = True
        Me.pesodelsistema_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pesodelsistema_instalacion.Location = New System.Drawing.Point(160, 413)
        Me.pesodelsistema_instalacion.Name = "pesodelsistema_instalacion"
        Me.pesodelsistema_instalacion.Size = New System.Drawing.Size(35, 15)
        Me.pesodelsistema_instalacion.TabIndex = 10
        Me.pesodelsistema_instalacion.Text = "0 Kg."
        '
        'longituddelsistema_instalacion
        '
        Me.longituddelsistema_instalacion.AutoSize = True
        Me.longituddelsistema_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.longituddelsistema_instalacion.Location = New System.Drawing.Point(160, 394)
        Me.longituddelsistema_instalacion.Name = "longituddelsistema_instalacion"
        Me.longituddelsistema_instalacion.Size = New System.Drawing.Size(42, 15)
        Me.longituddelsistema_instalacion.TabIndex = 9
        Me.longituddelsistema_instalacion.Text = "0 mts."
        '
        'numerodecajas_instalacion
        '
        Me.numerodecajas_instalacion.AutoSize = True
        Me.numerodecajas_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numerodecajas_instalacion.Location = New System.Drawing.Point(160, 375)
        Me.numerodecajas_instalacion.Name = "numerodecajas_instalacion"
        Me.numerodecajas_instalacion.Size = New System.Drawing.Size(14, 15)
        Me.numerodecajas_instalacion.TabIndex = 8
        Me.numerodecajas_instalacion.Text = "0"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(3, 413)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(150, 15)
        Me.Label85.TabIndex = 7
        Me.Label85.Text = "Peso total del sistema:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(3, 394)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(141, 15)
        Me.Label84.TabIndex = 6
        Me.Label84.Text = "Longitud del sistema:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(3, 375)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(115, 15)
        Me.Label83.TabIndex = 5
        Me.Label83.Text = "Número de cajas:"
        '
        'nombre_array_en_instalacion
        '
        Me.nombre_array_en_instalacion.AutoSize = True
        Me.nombre_array_en_instalacion.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombre_array_en_instalacion.Location = New System.Drawing.Point(3, 22)
        Me.nombre_array_en_instalacion.Name = "nombre_array_en_instalacion"
        Me.nombre_array_en_instalacion.Size = New System.Drawing.Size(173, 19)
        Me.nombre_array_en_instalacion.TabIndex = 4
        Me.nombre_array_en_instalacion.Text = "Elipsis Array LA 212N"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(3, 3)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(113, 19)
        Me.Label81.TabIndex = 3
        Me.Label81.Text = "INSTALACION"
        '
        'barrax_instalacion
        '
        Me.barrax_instalacion.Location = New System.Drawing.Point(60, 340)
        Me.barrax_instalacion.Name = "barrax_instalacion"
        Me.barrax_instalacion.Size = New System.Drawing.Size(215, 31)
        Me.barrax_instalacion.TabIndex = 2
        Me.barrax_instalacion.TabStop = False
        '
        'barray_instalacion
        '
        Me.barray_instalacion.Location = New System.Drawing.Point(3, 44)
        Me.barray_instalacion.Name = "barray_instalacion"
        Me.barray_instalacion.Size = New System.Drawing.Size(57, 296)
        Me.barray_instalacion.TabIndex = 1
        Me.barray_instalacion.TabStop = False
        '
        'recipiente
        '
        Me.recipiente.BackColor = System.Drawing.Color.White
        Me.recipiente.Location = New System.Drawing.Point(60, 44)
        Me.recipiente.Name = "recipiente"
        Me.recipiente.Size = New System.Drawing.Size(215, 296)
        Me.recipiente.TabIndex = 0
        Me.recipiente.TabStop = False
    End Sub
End Class
