<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bodega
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
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.barrax_aereo_borrador = New System.Windows.Forms.PictureBox()
        Me.barray_aereo_borrador = New System.Windows.Forms.PictureBox()
        Me.borradorcolores2 = New System.Windows.Forms.PictureBox()
        Me.respaldo_db = New System.Windows.Forms.PictureBox()
        Me.respaldofrecuencias = New System.Windows.Forms.PictureBox()
        Me.borradorcolores = New System.Windows.Forms.PictureBox()
        Me.respaldo_resp_frecuencia = New System.Windows.Forms.PictureBox()
        Me.barrayrespaldo = New System.Windows.Forms.PictureBox()
        Me.barraxrespaldo = New System.Windows.Forms.PictureBox()
        Me.memoriavisual = New System.Windows.Forms.PictureBox()
        Me.borra = New System.Windows.Forms.PictureBox()
        Me.muteon = New System.Windows.Forms.Button()
        Me.muteoff = New System.Windows.Forms.Button()
        Me.faseok = New System.Windows.Forms.Button()
        Me.faseinv = New System.Windows.Forms.Button()
        Me.borrador_instalacion = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        CType(Me.barrax_aereo_borrador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_aereo_borrador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borradorcolores2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respaldo_db, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respaldofrecuencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borradorcolores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respaldo_resp_frecuencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoriavisual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borrador_instalacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.Location = New System.Drawing.Point(569, 29)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(152, 117)
        Me.WebBrowser1.TabIndex = 596
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'barrax_aereo_borrador
        '
        Me.barrax_aereo_borrador.Location = New System.Drawing.Point(76, 29)
        Me.barrax_aereo_borrador.Name = "barrax_aereo_borrador"
        Me.barrax_aereo_borrador.Size = New System.Drawing.Size(145, 24)
        Me.barrax_aereo_borrador.TabIndex = 595
        Me.barrax_aereo_borrador.TabStop = False
        '
        'barray_aereo_borrador
        '
        Me.barray_aereo_borrador.Location = New System.Drawing.Point(12, 21)
        Me.barray_aereo_borrador.Name = "barray_aereo_borrador"
        Me.barray_aereo_borrador.Size = New System.Drawing.Size(58, 32)
        Me.barray_aereo_borrador.TabIndex = 594
        Me.barray_aereo_borrador.TabStop = False
        '
        'borradorcolores2
        '
        Me.borradorcolores2.InitialImage = Nothing
        Me.borradorcolores2.Location = New System.Drawing.Point(149, 66)
        Me.borradorcolores2.Name = "borradorcolores2"
        Me.borradorcolores2.Size = New System.Drawing.Size(30, 47)
        Me.borradorcolores2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.borradorcolores2.TabIndex = 572
        Me.borradorcolores2.TabStop = False
        Me.borradorcolores2.Visible = False
        '
        'respaldo_db
        '
        Me.respaldo_db.Image = Global.WindowsApplication1.My.Resources.Resources.db_claro
        Me.respaldo_db.Location = New System.Drawing.Point(187, 85)
        Me.respaldo_db.Name = "respaldo_db"
        Me.respaldo_db.Size = New System.Drawing.Size(22, 32)
        Me.respaldo_db.TabIndex = 571
        Me.respaldo_db.TabStop = False
        '
        'respaldofrecuencias
        '
        Me.respaldofrecuencias.Cursor = System.Windows.Forms.Cursors.Cross
        Me.respaldofrecuencias.Image = Global.WindowsApplication1.My.Resources.Resources.rejillafrecuencias_clara
        Me.respaldofrecuencias.Location = New System.Drawing.Point(156, 119)
        Me.respaldofrecuencias.Name = "respaldofrecuencias"
        Me.respaldofrecuencias.Size = New System.Drawing.Size(48, 17)
        Me.respaldofrecuencias.TabIndex = 570
        Me.respaldofrecuencias.TabStop = False
        '
        'borradorcolores
        '
        Me.borradorcolores.InitialImage = Nothing
        Me.borradorcolores.Location = New System.Drawing.Point(113, 66)
        Me.borradorcolores.Name = "borradorcolores"
        Me.borradorcolores.Size = New System.Drawing.Size(30, 47)
        Me.borradorcolores.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.borradorcolores.TabIndex = 569
        Me.borradorcolores.TabStop = False
        Me.borradorcolores.Visible = False
        '
        'respaldo_resp_frecuencia
        '
        Me.respaldo_resp_frecuencia.Cursor = System.Windows.Forms.Cursors.Cross
        Me.respaldo_resp_frecuencia.Location = New System.Drawing.Point(104, 169)
        Me.respaldo_resp_frecuencia.Name = "respaldo_resp_frecuencia"
        Me.respaldo_resp_frecuencia.Size = New System.Drawing.Size(49, 37)
        Me.respaldo_resp_frecuencia.TabIndex = 566
        Me.respaldo_resp_frecuencia.TabStop = False
        Me.respaldo_resp_frecuencia.Visible = False
        '
        'barrayrespaldo
        '
        Me.barrayrespaldo.Location = New System.Drawing.Point(12, 103)
        Me.barrayrespaldo.Name = "barrayrespaldo"
        Me.barrayrespaldo.Size = New System.Drawing.Size(21, 26)
        Me.barrayrespaldo.TabIndex = 565
        Me.barrayrespaldo.TabStop = False
        '
        'barraxrespaldo
        '
        Me.barraxrespaldo.Location = New System.Drawing.Point(39, 114)
        Me.barraxrespaldo.Name = "barraxrespaldo"
        Me.barraxrespaldo.Size = New System.Drawing.Size(24, 26)
        Me.barraxrespaldo.TabIndex = 564
        Me.barraxrespaldo.TabStop = False
        '
        'memoriavisual
        '
        Me.memoriavisual.Cursor = System.Windows.Forms.Cursors.Cross
        Me.memoriavisual.Location = New System.Drawing.Point(41, 141)
        Me.memoriavisual.Name = "memoriavisual"
        Me.memoriavisual.Size = New System.Drawing.Size(22, 20)
        Me.memoriavisual.TabIndex = 563
        Me.memoriavisual.TabStop = False
        Me.memoriavisual.Visible = False
        '
        'borra
        '
        Me.borra.Cursor = System.Windows.Forms.Cursors.Cross
        Me.borra.Location = New System.Drawing.Point(41, 164)
        Me.borra.Name = "borra"
        Me.borra.Size = New System.Drawing.Size(22, 20)
        Me.borra.TabIndex = 562
        Me.borra.TabStop = False
        Me.borra.Visible = False
        '
        'muteon
        '
        Me.muteon.Image = Global.WindowsApplication1.My.Resources.Resources.mute1
        Me.muteon.Location = New System.Drawing.Point(78, 189)
        Me.muteon.Name = "muteon"
        Me.muteon.Size = New System.Drawing.Size(20, 20)
        Me.muteon.TabIndex = 561
        Me.muteon.UseVisualStyleBackColor = True
        Me.muteon.Visible = False
        '
        'muteoff
        '
        Me.muteoff.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.muteoff.Location = New System.Drawing.Point(58, 189)
        Me.muteoff.Name = "muteoff"
        Me.muteoff.Size = New System.Drawing.Size(20, 20)
        Me.muteoff.TabIndex = 560
        Me.muteoff.UseVisualStyleBackColor = True
        Me.muteoff.Visible = False
        '
        'faseok
        '
        Me.faseok.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.faseok.Location = New System.Drawing.Point(17, 186)
        Me.faseok.Name = "faseok"
        Me.faseok.Size = New System.Drawing.Size(17, 20)
        Me.faseok.TabIndex = 558
        Me.faseok.UseVisualStyleBackColor = True
        Me.faseok.Visible = False
        '
        'faseinv
        '
        Me.faseinv.Image = Global.WindowsApplication1.My.Resources.Resources.activada
        Me.faseinv.Location = New System.Drawing.Point(38, 186)
        Me.faseinv.Name = "faseinv"
        Me.faseinv.Size = New System.Drawing.Size(17, 20)
        Me.faseinv.TabIndex = 559
        Me.faseinv.UseVisualStyleBackColor = True
        Me.faseinv.Visible = False
        '
        'borrador_instalacion
        '
        Me.borrador_instalacion.Image = Global.WindowsApplication1.My.Resources.Resources.fondo_blanco_utilitario_instalacion
        Me.borrador_instalacion.Location = New System.Drawing.Point(17, 228)
        Me.borrador_instalacion.Name = "borrador_instalacion"
        Me.borrador_instalacion.Size = New System.Drawing.Size(100, 50)
        Me.borrador_instalacion.TabIndex = 597
        Me.borrador_instalacion.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(334, 369)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(86, 31)
        Me.PictureBox6.TabIndex = 599
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(324, 29)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(45, 334)
        Me.PictureBox7.TabIndex = 598
        Me.PictureBox7.TabStop = False
        '
        'bodega
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(851, 441)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.borrador_instalacion)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.barrax_aereo_borrador)
        Me.Controls.Add(Me.barray_aereo_borrador)
        Me.Controls.Add(Me.borradorcolores2)
        Me.Controls.Add(Me.respaldo_db)
        Me.Controls.Add(Me.respaldofrecuencias)
        Me.Controls.Add(Me.borradorcolores)
        Me.Controls.Add(Me.respaldo_resp_frecuencia)
        Me.Controls.Add(Me.barrayrespaldo)
        Me.Controls.Add(Me.barraxrespaldo)
        Me.Controls.Add(Me.memoriavisual)
        Me.Controls.Add(Me.borra)
        Me.Controls.Add(Me.muteon)
        Me.Controls.Add(Me.muteoff)
        Me.Controls.Add(Me.faseok)
        Me.Controls.Add(Me.faseinv)
        Me.Name = "bodega"
        Me.Text = "bodega"
        CType(Me.barrax_aereo_borrador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barray_aereo_borrador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borradorcolores2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respaldo_db, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respaldofrecuencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borradorcolores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respaldo_resp_frecuencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoriavisual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borrador_instalacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents respaldo_resp_frecuencia As System.Windows.Forms.PictureBox
    Friend WithEvents barrayrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents barraxrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents memoriavisual As System.Windows.Forms.PictureBox
    Friend WithEvents borra As System.Windows.Forms.PictureBox
    Friend WithEvents muteon As System.Windows.Forms.Button
    Friend WithEvents muteoff As System.Windows.Forms.Button
    Friend WithEvents faseok As System.Windows.Forms.Button
    Friend WithEvents faseinv As System.Windows.Forms.Button
    Friend WithEvents borradorcolores2 As System.Windows.Forms.PictureBox
    Friend WithEvents respaldo_db As System.Windows.Forms.PictureBox
    Friend WithEvents respaldofrecuencias As System.Windows.Forms.PictureBox
    Friend WithEvents borradorcolores As System.Windows.Forms.PictureBox
    Friend WithEvents barray_aereo_borrador As System.Windows.Forms.PictureBox
    Friend WithEvents barrax_aereo_borrador As System.Windows.Forms.PictureBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents borrador_instalacion As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
End Class
