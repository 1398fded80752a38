<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dibuja
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dibujoactivado = New System.Windows.Forms.Button
        Me.borrar_ultima = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.numerodelineas = New System.Windows.Forms.Label
        Me.x1 = New System.Windows.Forms.NumericUpDown
        Me.y1 = New System.Windows.Forms.NumericUpDown
        Me.y2 = New System.Windows.Forms.NumericUpDown
        Me.x2 = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ingresalinea = New System.Windows.Forms.Button
        Me.borrar = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.borrar_todo = New System.Windows.Forms.Button
        Me.dibujahumano = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.x1_superficie = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.y1_superficie = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.y2_superficie = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.x2_superficie = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.dibujasuperficie = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        CType(Me.x1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.x1_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y2_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dibujoactivado
        '
        Me.dibujoactivado.BackColor = System.Drawing.Color.DarkGray
        Me.dibujoactivado.Location = New System.Drawing.Point(12, 12)
        Me.dibujoactivado.Name = "dibujoactivado"
        Me.dibujoactivado.Size = New System.Drawing.Size(75, 23)
        Me.dibujoactivado.TabIndex = 0
        Me.dibujoactivado.Text = "Dibuja linea"
        Me.dibujoactivado.UseVisualStyleBackColor = False
        '
        'borrar_ultima
        '
        Me.borrar_ultima.Location = New System.Drawing.Point(12, 41)
        Me.borrar_ultima.Name = "borrar_ultima"
        Me.borrar_ultima.Size = New System.Drawing.Size(75, 23)
        Me.borrar_ultima.TabIndex = 1
        Me.borrar_ultima.Text = "Borrar última"
        Me.borrar_ultima.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(130, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Número de lineas:"
        Me.Label1.Visible = False
        '
        'numerodelineas
        '
        Me.numerodelineas.AutoSize = True
        Me.numerodelineas.Location = New System.Drawing.Point(225, 22)
        Me.numerodelineas.Name = "numerodelineas"
        Me.numerodelineas.Size = New System.Drawing.Size(10, 13)
        Me.numerodelineas.TabIndex = 3
        Me.numerodelineas.Text = "-"
        Me.numerodelineas.Visible = False
        '
        'x1
        '
        Me.x1.Location = New System.Drawing.Point(3, 41)
        Me.x1.Name = "x1"
        Me.x1.Size = New System.Drawing.Size(54, 20)
        Me.x1.TabIndex = 4
        '
        'y1
        '
        Me.y1.Location = New System.Drawing.Point(63, 41)
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(54, 20)
        Me.y1.TabIndex = 5
        '
        'y2
        '
        Me.y2.Location = New System.Drawing.Point(184, 41)
        Me.y2.Name = "y2"
        Me.y2.Size = New System.Drawing.Size(54, 20)
        Me.y2.TabIndex = 6
        '
        'x2
        '
        Me.x2.Location = New System.Drawing.Point(124, 41)
        Me.x2.Name = "x2"
        Me.x2.Size = New System.Drawing.Size(54, 20)
        Me.x2.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(187, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Ingresar linea por coordenadas:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(200, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "y2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "x1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(142, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "x2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(78, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "y1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel1.Controls.Add(Me.ingresalinea)
        Me.Panel1.Controls.Add(Me.x1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.y1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.y2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.x2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(12, 128)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(258, 99)
        Me.Panel1.TabIndex = 13
        '
        'ingresalinea
        '
        Me.ingresalinea.BackColor = System.Drawing.Color.DarkGreen
        Me.ingresalinea.Location = New System.Drawing.Point(3, 66)
        Me.ingresalinea.Name = "ingresalinea"
        Me.ingresalinea.Size = New System.Drawing.Size(235, 26)
        Me.ingresalinea.TabIndex = 14
        Me.ingresalinea.Text = "Linea desde (x1,y1) a (x2,y2)"
        Me.ingresalinea.UseVisualStyleBackColor = False
        '
        'borrar
        '
        Me.borrar.BackColor = System.Drawing.Color.DarkGray
        Me.borrar.Location = New System.Drawing.Point(12, 70)
        Me.borrar.Name = "borrar"
        Me.borrar.Size = New System.Drawing.Size(75, 23)
        Me.borrar.TabIndex = 14
        Me.borrar.Text = "Borrar"
        Me.borrar.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkGray
        Me.Button1.Location = New System.Drawing.Point(197, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "distancia"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'borrar_todo
        '
        Me.borrar_todo.BackColor = System.Drawing.Color.DarkGray
        Me.borrar_todo.Location = New System.Drawing.Point(12, 99)
        Me.borrar_todo.Name = "borrar_todo"
        Me.borrar_todo.Size = New System.Drawing.Size(123, 23)
        Me.borrar_todo.TabIndex = 16
        Me.borrar_todo.Text = "Borrar todas las lineas"
        Me.borrar_todo.UseVisualStyleBackColor = False
        '
        'dibujahumano
        '
        Me.dibujahumano.BackColor = System.Drawing.Color.DarkGray
        Me.dibujahumano.Location = New System.Drawing.Point(11, 233)
        Me.dibujahumano.Name = "dibujahumano"
        Me.dibujahumano.Size = New System.Drawing.Size(260, 25)
        Me.dibujahumano.TabIndex = 17
        Me.dibujahumano.Text = "Dibuja  humano"
        Me.dibujahumano.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.x1_superficie)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.y1_superficie)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.y2_superficie)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.x2_superficie)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Location = New System.Drawing.Point(13, 309)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(258, 99)
        Me.Panel2.TabIndex = 15
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkGreen
        Me.Button3.Location = New System.Drawing.Point(3, 66)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(235, 26)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Superficie de público desde (x1,y1) a (x2,y2)"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'x1_superficie
        '
        Me.x1_superficie.DecimalPlaces = 3
        Me.x1_superficie.Location = New System.Drawing.Point(3, 41)
        Me.x1_superficie.Name = "x1_superficie"
        Me.x1_superficie.Size = New System.Drawing.Size(54, 20)
        Me.x1_superficie.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(78, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "y1"
        '
        'y1_superficie
        '
        Me.y1_superficie.DecimalPlaces = 3
        Me.y1_superficie.Location = New System.Drawing.Point(63, 41)
        Me.y1_superficie.Name = "y1_superficie"
        Me.y1_superficie.Size = New System.Drawing.Size(54, 20)
        Me.y1_superficie.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(142, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "x2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(215, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Ingresar superficie por coordenadas:"
        '
        'y2_superficie
        '
        Me.y2_superficie.DecimalPlaces = 3
        Me.y2_superficie.Location = New System.Drawing.Point(183, 41)
        Me.y2_superficie.Name = "y2_superficie"
        Me.y2_superficie.Size = New System.Drawing.Size(54, 20)
        Me.y2_superficie.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "x1"
        '
        'x2_superficie
        '
        Me.x2_superficie.DecimalPlaces = 3
        Me.x2_superficie.Location = New System.Drawing.Point(124, 41)
        Me.x2_superficie.Name = "x2_superficie"
        Me.x2_superficie.Size = New System.Drawing.Size(54, 20)
        Me.x2_superficie.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(200, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "y2"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkGray
        Me.Button2.Location = New System.Drawing.Point(136, 99)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(134, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Borrar todos los humanos"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'dibujasuperficie
        '
        Me.dibujasuperficie.BackColor = System.Drawing.Color.DarkGray
        Me.dibujasuperficie.Location = New System.Drawing.Point(12, 278)
        Me.dibujasuperficie.Name = "dibujasuperficie"
        Me.dibujasuperficie.Size = New System.Drawing.Size(260, 25)
        Me.dibujasuperficie.TabIndex = 19
        Me.dibujasuperficie.Text = "Dibuja superficie"
        Me.dibujasuperficie.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DarkGray
        Me.Button4.Location = New System.Drawing.Point(11, 414)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(261, 21)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Eliminar Superficie"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'dibuja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(283, 460)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.dibujasuperficie)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.dibujahumano)
        Me.Controls.Add(Me.borrar_todo)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.borrar)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.numerodelineas)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.borrar_ultima)
        Me.Controls.Add(Me.dibujoactivado)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dibuja"
        Me.ShowIcon = False
        Me.Text = "dibuja"
        Me.TopMost = True
        CType(Me.x1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.y1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.y2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.x1_superficie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.y1_superficie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.y2_superficie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x2_superficie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dibujoactivado As System.Windows.Forms.Button
    Friend WithEvents borrar_ultima As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numerodelineas As System.Windows.Forms.Label
    Friend WithEvents x1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents y1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents y2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents x2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ingresalinea As System.Windows.Forms.Button
    Friend WithEvents borrar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents borrar_todo As System.Windows.Forms.Button
    Friend WithEvents dibujahumano As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents x1_superficie As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents y1_superficie As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents y2_superficie As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents x2_superficie As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents dibujasuperficie As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class
