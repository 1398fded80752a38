<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class instalacion
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(instalacion))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.numero_de_clusters = New System.Windows.Forms.Label
        Me.peso_del_sistema = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.caja_bitmap_la_twin = New System.Windows.Forms.PictureBox
        Me.caja_bitmap_la108a = New System.Windows.Forms.PictureBox
        Me.caja_bitmap_la112 = New System.Windows.Forms.PictureBox
        Me.barraxrespaldo = New System.Windows.Forms.PictureBox
        Me.barrayrespaldo = New System.Windows.Forms.PictureBox
        Me.barrax = New System.Windows.Forms.PictureBox
        Me.barray = New System.Windows.Forms.PictureBox
        Me.fondo_instalacion = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.caja_bitmap_la212 = New System.Windows.Forms.PictureBox
        Me.recipiente = New System.Windows.Forms.PictureBox
        CType(Me.caja_bitmap_la_twin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_la108a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_la112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fondo_instalacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_la212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.recipiente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Navy
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(428, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 37)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "INSTALACION"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Navy
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(433, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Elipsis Array LA 212N"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Navy
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label3.Location = New System.Drawing.Point(431, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 19)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Número de Clusters:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Navy
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label4.Location = New System.Drawing.Point(431, 190)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(181, 19)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Peso total del sistema:"
        '
        'numero_de_clusters
        '
        Me.numero_de_clusters.AutoSize = True
        Me.numero_de_clusters.BackColor = System.Drawing.Color.Navy
        Me.numero_de_clusters.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numero_de_clusters.ForeColor = System.Drawing.SystemColors.InfoText
        Me.numero_de_clusters.Location = New System.Drawing.Point(620, 160)
        Me.numero_de_clusters.Name = "numero_de_clusters"
        Me.numero_de_clusters.Size = New System.Drawing.Size(18, 19)
        Me.numero_de_clusters.TabIndex = 9
        Me.numero_de_clusters.Text = "0"
        '
        'peso_del_sistema
        '
        Me.peso_del_sistema.AutoSize = True
        Me.peso_del_sistema.BackColor = System.Drawing.Color.Navy
        Me.peso_del_sistema.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.peso_del_sistema.ForeColor = System.Drawing.SystemColors.InfoText
        Me.peso_del_sistema.Location = New System.Drawing.Point(620, 190)
        Me.peso_del_sistema.Name = "peso_del_sistema"
        Me.peso_del_sistema.Size = New System.Drawing.Size(48, 19)
        Me.peso_del_sistema.TabIndex = 10
        Me.peso_del_sistema.Text = "0 Kg."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(451, 244)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "actualiza rejilla"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(451, 285)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "factor zoom"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'caja_bitmap_la_twin
        '
        Me.caja_bitmap_la_twin.Image = My.Resources.Resources.LA112twin
        Me.caja_bitmap_la_twin.Location = New System.Drawing.Point(358, 449)
        Me.caja_bitmap_la_twin.Name = "caja_bitmap_la_twin"
        Me.caja_bitmap_la_twin.Size = New System.Drawing.Size(229, 185)
        Me.caja_bitmap_la_twin.TabIndex = 19
        Me.caja_bitmap_la_twin.TabStop = False
        Me.caja_bitmap_la_twin.Visible = False
        '
        'caja_bitmap_la108a
        '
        Me.caja_bitmap_la108a.Image = My.Resources.Resources.LA108A
        Me.caja_bitmap_la108a.Location = New System.Drawing.Point(358, 256)
        Me.caja_bitmap_la108a.Name = "caja_bitmap_la108a"
        Me.caja_bitmap_la108a.Size = New System.Drawing.Size(262, 187)
        Me.caja_bitmap_la108a.TabIndex = 18
        Me.caja_bitmap_la108a.TabStop = False
        Me.caja_bitmap_la108a.Visible = False
        '
        'caja_bitmap_la112
        '
        Me.caja_bitmap_la112.Location = New System.Drawing.Point(114, 348)
        Me.caja_bitmap_la112.Name = "caja_bitmap_la112"
        Me.caja_bitmap_la112.Size = New System.Drawing.Size(177, 152)
        Me.caja_bitmap_la112.TabIndex = 17
        Me.caja_bitmap_la112.TabStop = False
        Me.caja_bitmap_la112.Visible = False
        '
        'barraxrespaldo
        '
        Me.barraxrespaldo.Image = My.Resources.Resources.barray_instalacion_clara
        Me.barraxrespaldo.Location = New System.Drawing.Point(407, 506)
        Me.barraxrespaldo.Name = "barraxrespaldo"
        Me.barraxrespaldo.Size = New System.Drawing.Size(180, 31)
        Me.barraxrespaldo.TabIndex = 14
        Me.barraxrespaldo.TabStop = False
        Me.barraxrespaldo.Visible = False
        '
        'barrayrespaldo
        '
        Me.barrayrespaldo.Image = My.Resources.Resources.barrax_instalacion_clara
        Me.barrayrespaldo.Location = New System.Drawing.Point(407, 314)
        Me.barrayrespaldo.Name = "barrayrespaldo"
        Me.barrayrespaldo.Size = New System.Drawing.Size(57, 186)
        Me.barrayrespaldo.TabIndex = 13
        Me.barrayrespaldo.TabStop = False
        Me.barrayrespaldo.Visible = False
        '
        'barrax
        '
        Me.barrax.Image = CType(resources.GetObject("barrax.Image"), System.Drawing.Image)
        Me.barrax.Location = New System.Drawing.Point(66, 570)
        Me.barrax.Name = "barrax"
        Me.barrax.Size = New System.Drawing.Size(336, 31)
        Me.barrax.TabIndex = 12
        Me.barrax.TabStop = False
        '
        'barray
        '
        Me.barray.Image = CType(resources.GetObject("barray.Image"), System.Drawing.Image)
        Me.barray.Location = New System.Drawing.Point(12, 12)
        Me.barray.Name = "barray"
        Me.barray.Size = New System.Drawing.Size(57, 560)
        Me.barray.TabIndex = 11
        Me.barray.TabStop = False
        '
        'fondo_instalacion
        '
        Me.fondo_instalacion.Image = My.Resources.Resources.fondotransparente_instalacion1
        Me.fondo_instalacion.Location = New System.Drawing.Point(665, 12)
        Me.fondo_instalacion.Name = "fondo_instalacion"
        Me.fondo_instalacion.Size = New System.Drawing.Size(215, 296)
        Me.fondo_instalacion.TabIndex = 4
        Me.fondo_instalacion.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(718, 344)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(162, 113)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(718, 463)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(162, 113)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'caja_bitmap_la212
        '
        Me.caja_bitmap_la212.Image = CType(resources.GetObject("caja_bitmap_la212.Image"), System.Drawing.Image)
        Me.caja_bitmap_la212.Location = New System.Drawing.Point(718, 582)
        Me.caja_bitmap_la212.Name = "caja_bitmap_la212"
        Me.caja_bitmap_la212.Size = New System.Drawing.Size(162, 113)
        Me.caja_bitmap_la212.TabIndex = 1
        Me.caja_bitmap_la212.TabStop = False
        Me.caja_bitmap_la212.Visible = False
        '
        'recipiente
        '
        Me.recipiente.BackColor = System.Drawing.Color.White
        Me.recipiente.Image = My.Resources.Resources.logo_elipsis2
        Me.recipiente.Location = New System.Drawing.Point(66, 12)
        Me.recipiente.Name = "recipiente"
        Me.recipiente.Size = New System.Drawing.Size(335, 560)
        Me.recipiente.TabIndex = 0
        Me.recipiente.TabStop = False
        '
        'instalacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(892, 701)
        Me.Controls.Add(Me.caja_bitmap_la_twin)
        Me.Controls.Add(Me.caja_bitmap_la108a)
        Me.Controls.Add(Me.caja_bitmap_la112)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.barraxrespaldo)
        Me.Controls.Add(Me.barrayrespaldo)
        Me.Controls.Add(Me.barrax)
        Me.Controls.Add(Me.barray)
        Me.Controls.Add(Me.peso_del_sistema)
        Me.Controls.Add(Me.numero_de_clusters)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.fondo_instalacion)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.caja_bitmap_la212)
        Me.Controls.Add(Me.recipiente)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "instalacion"
        Me.Text = "Instalación"
        Me.TopMost = True
        CType(Me.caja_bitmap_la_twin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_la108a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_la112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fondo_instalacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_la212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.recipiente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents recipiente As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_la212 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents fondo_instalacion As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numero_de_clusters As System.Windows.Forms.Label
    Friend WithEvents peso_del_sistema As System.Windows.Forms.Label
    Friend WithEvents barray As System.Windows.Forms.PictureBox
    Friend WithEvents barrax As System.Windows.Forms.PictureBox
    Friend WithEvents barrayrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents barraxrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents caja_bitmap_la112 As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_la108a As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_la_twin As System.Windows.Forms.PictureBox
End Class
