<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Control_de_audiencia
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.numero = New System.Windows.Forms.Label()
        Me.aEstado = New System.Windows.Forms.CheckBox()
        Me.etiquetaxinicial = New System.Windows.Forms.Label()
        Me.xinicial = New System.Windows.Forms.NumericUpDown()
        Me.etiquetayinicial = New System.Windows.Forms.Label()
        Me.yinicial = New System.Windows.Forms.NumericUpDown()
        Me.etiquetaxfinal = New System.Windows.Forms.Label()
        Me.xfinal = New System.Windows.Forms.NumericUpDown()
        Me.etiquetayfinal = New System.Windows.Forms.Label()
        Me.yfinal = New System.Windows.Forms.NumericUpDown()
        Me.panel = New System.Windows.Forms.Panel()
        CType(Me.xinicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yinicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xfinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yfinal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'numero
        '
        Me.numero.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numero.Location = New System.Drawing.Point(6, 20)
        Me.numero.Name = "numero"
        Me.numero.Size = New System.Drawing.Size(32, 22)
        Me.numero.TabIndex = 0
        Me.numero.Text = "0"
        '
        'aEstado
        '
        Me.aEstado.AutoSize = True
        Me.aEstado.Location = New System.Drawing.Point(44, 30)
        Me.aEstado.Name = "aEstado"
        Me.aEstado.Size = New System.Drawing.Size(56, 17)
        Me.aEstado.TabIndex = 1
        Me.aEstado.Text = "Active"
        Me.aEstado.UseVisualStyleBackColor = True
        '
        'etiquetaxinicial
        '
        Me.etiquetaxinicial.AutoSize = True
        Me.etiquetaxinicial.Location = New System.Drawing.Point(120, 8)
        Me.etiquetaxinicial.Name = "etiquetaxinicial"
        Me.etiquetaxinicial.Size = New System.Drawing.Size(42, 13)
        Me.etiquetaxinicial.TabIndex = 2
        Me.etiquetaxinicial.Text = "Start X:"
        '
        'xinicial
        '
        Me.xinicial.BackColor = System.Drawing.SystemColors.Window
        Me.xinicial.DecimalPlaces = 2
        Me.xinicial.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xinicial.ForeColor = System.Drawing.Color.Black
        Me.xinicial.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.xinicial.Location = New System.Drawing.Point(120, 26)
        Me.xinicial.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.xinicial.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.xinicial.Name = "xinicial"
        Me.xinicial.Size = New System.Drawing.Size(99, 26)
        Me.xinicial.TabIndex = 3
        '
        'etiquetayinicial
        '
        Me.etiquetayinicial.AutoSize = True
        Me.etiquetayinicial.Location = New System.Drawing.Point(230, 8)
        Me.etiquetayinicial.Name = "etiquetayinicial"
        Me.etiquetayinicial.Size = New System.Drawing.Size(42, 13)
        Me.etiquetayinicial.TabIndex = 4
        Me.etiquetayinicial.Text = "Start Y:"
        '
        'yinicial
        '
        Me.yinicial.BackColor = System.Drawing.SystemColors.Window
        Me.yinicial.DecimalPlaces = 2
        Me.yinicial.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yinicial.ForeColor = System.Drawing.Color.Black
        Me.yinicial.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.yinicial.Location = New System.Drawing.Point(230, 26)
        Me.yinicial.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.yinicial.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.yinicial.Name = "yinicial"
        Me.yinicial.Size = New System.Drawing.Size(99, 26)
        Me.yinicial.TabIndex = 5
        '
        'etiquetaxfinal
        '
        Me.etiquetaxfinal.AutoSize = True
        Me.etiquetaxfinal.Location = New System.Drawing.Point(340, 8)
        Me.etiquetaxfinal.Name = "etiquetaxfinal"
        Me.etiquetaxfinal.Size = New System.Drawing.Size(39, 13)
        Me.etiquetaxfinal.TabIndex = 6
        Me.etiquetaxfinal.Text = "End X:"
        '
        'xfinal
        '
        Me.xfinal.BackColor = System.Drawing.SystemColors.Window
        Me.xfinal.DecimalPlaces = 2
        Me.xfinal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xfinal.ForeColor = System.Drawing.Color.Black
        Me.xfinal.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.xfinal.Location = New System.Drawing.Point(340, 26)
        Me.xfinal.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.xfinal.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.xfinal.Name = "xfinal"
        Me.xfinal.Size = New System.Drawing.Size(99, 26)
        Me.xfinal.TabIndex = 7
        '
        'etiquetayfinal
        '
        Me.etiquetayfinal.AutoSize = True
        Me.etiquetayfinal.Location = New System.Drawing.Point(450, 8)
        Me.etiquetayfinal.Name = "etiquetayfinal"
        Me.etiquetayfinal.Size = New System.Drawing.Size(39, 13)
        Me.etiquetayfinal.TabIndex = 8
        Me.etiquetayfinal.Text = "End Y:"
        '
        'yfinal
        '
        Me.yfinal.BackColor = System.Drawing.SystemColors.Window
        Me.yfinal.DecimalPlaces = 2
        Me.yfinal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yfinal.ForeColor = System.Drawing.Color.Black
        Me.yfinal.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.yfinal.Location = New System.Drawing.Point(450, 26)
        Me.yfinal.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.yfinal.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.yfinal.Name = "yfinal"
        Me.yfinal.Size = New System.Drawing.Size(99, 26)
        Me.yfinal.TabIndex = 9
        '
        'panel
        '
        Me.panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel.Controls.Add(Me.numero)
        Me.panel.Controls.Add(Me.aEstado)
        Me.panel.Controls.Add(Me.etiquetaxinicial)
        Me.panel.Controls.Add(Me.xinicial)
        Me.panel.Controls.Add(Me.etiquetayinicial)
        Me.panel.Controls.Add(Me.yinicial)
        Me.panel.Controls.Add(Me.etiquetaxfinal)
        Me.panel.Controls.Add(Me.xfinal)
        Me.panel.Controls.Add(Me.etiquetayfinal)
        Me.panel.Controls.Add(Me.yfinal)
        Me.panel.Location = New System.Drawing.Point(0, 0)
        Me.panel.Name = "panel"
        Me.panel.Size = New System.Drawing.Size(562, 60)
        Me.panel.TabIndex = 0
        '
        'Control_de_audiencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.panel)
        Me.Name = "Control_de_audiencia"
        Me.Size = New System.Drawing.Size(570, 66)
        CType(Me.xinicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yinicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xfinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yfinal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel.ResumeLayout(False)
        Me.panel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents numero As System.Windows.Forms.Label
    Friend WithEvents aEstado As System.Windows.Forms.CheckBox
    Friend WithEvents etiquetaxinicial As System.Windows.Forms.Label
    Friend WithEvents xinicial As System.Windows.Forms.NumericUpDown
    Friend WithEvents etiquetayinicial As System.Windows.Forms.Label
    Friend WithEvents yinicial As System.Windows.Forms.NumericUpDown
    Friend WithEvents etiquetaxfinal As System.Windows.Forms.Label
    Friend WithEvents xfinal As System.Windows.Forms.NumericUpDown
    Friend WithEvents etiquetayfinal As System.Windows.Forms.Label
    Friend WithEvents yfinal As System.Windows.Forms.NumericUpDown
    Friend WithEvents panel As System.Windows.Forms.Panel
End Class
