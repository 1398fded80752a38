<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class crossover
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
        Me.linkwitz = New System.Windows.Forms.RadioButton
        Me.butterworth = New System.Windows.Forms.RadioButton
        Me.bessel = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.orden4 = New System.Windows.Forms.RadioButton
        Me.orden1 = New System.Windows.Forms.RadioButton
        Me.orden3 = New System.Windows.Forms.RadioButton
        Me.orden2 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.frecorte = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.frecorte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'linkwitz
        '
        Me.linkwitz.AutoSize = True
        Me.linkwitz.Checked = True
        Me.linkwitz.Location = New System.Drawing.Point(14, 15)
        Me.linkwitz.Name = "linkwitz"
        Me.linkwitz.Size = New System.Drawing.Size(89, 17)
        Me.linkwitz.TabIndex = 0
        Me.linkwitz.TabStop = True
        Me.linkwitz.Text = "Linkwitz-Riley"
        Me.linkwitz.UseVisualStyleBackColor = True
        '
        'butterworth
        '
        Me.butterworth.AutoSize = True
        Me.butterworth.Location = New System.Drawing.Point(14, 38)
        Me.butterworth.Name = "butterworth"
        Me.butterworth.Size = New System.Drawing.Size(79, 17)
        Me.butterworth.TabIndex = 1
        Me.butterworth.Text = "Butterworth"
        Me.butterworth.UseVisualStyleBackColor = True
        '
        'bessel
        '
        Me.bessel.AutoSize = True
        Me.bessel.Location = New System.Drawing.Point(14, 61)
        Me.bessel.Name = "bessel"
        Me.bessel.Size = New System.Drawing.Size(56, 17)
        Me.bessel.TabIndex = 2
        Me.bessel.Text = "Bessel"
        Me.bessel.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GrayText
        Me.Panel1.Controls.Add(Me.linkwitz)
        Me.Panel1.Controls.Add(Me.bessel)
        Me.Panel1.Controls.Add(Me.butterworth)
        Me.Panel1.Location = New System.Drawing.Point(27, 111)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(128, 93)
        Me.Panel1.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GrayText
        Me.Panel2.Controls.Add(Me.orden4)
        Me.Panel2.Controls.Add(Me.orden1)
        Me.Panel2.Controls.Add(Me.orden3)
        Me.Panel2.Controls.Add(Me.orden2)
        Me.Panel2.Location = New System.Drawing.Point(184, 111)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(128, 131)
        Me.Panel2.TabIndex = 4
        '
        'orden4
        '
        Me.orden4.AutoSize = True
        Me.orden4.Checked = True
        Me.orden4.Location = New System.Drawing.Point(14, 84)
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
        Me.orden1.Location = New System.Drawing.Point(14, 15)
        Me.orden1.Name = "orden1"
        Me.orden1.Size = New System.Drawing.Size(70, 17)
        Me.orden1.TabIndex = 0
        Me.orden1.Text = "1er orden"
        Me.orden1.UseVisualStyleBackColor = True
        '
        'orden3
        '
        Me.orden3.AutoSize = True
        Me.orden3.Location = New System.Drawing.Point(14, 61)
        Me.orden3.Name = "orden3"
        Me.orden3.Size = New System.Drawing.Size(70, 17)
        Me.orden3.TabIndex = 2
        Me.orden3.Text = "3er orden"
        Me.orden3.UseVisualStyleBackColor = True
        '
        'orden2
        '
        Me.orden2.AutoSize = True
        Me.orden2.Location = New System.Drawing.Point(14, 38)
        Me.orden2.Name = "orden2"
        Me.orden2.Size = New System.Drawing.Size(73, 17)
        Me.orden2.TabIndex = 1
        Me.orden2.Text = "2do orden"
        Me.orden2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 19)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Tipo de filtro:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(209, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 19)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Orden :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(25, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(286, 22)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Características del Crossover"
        '
        'frecorte
        '
        Me.frecorte.Location = New System.Drawing.Point(192, 49)
        Me.frecorte.Name = "frecorte"
        Me.frecorte.Size = New System.Drawing.Size(120, 20)
        Me.frecorte.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(169, 19)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Frecuencia de Corte:"
        '
        'crossover
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(358, 265)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.frecorte)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "crossover"
        Me.Text = "crossover"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.frecorte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents linkwitz As System.Windows.Forms.RadioButton
    Friend WithEvents butterworth As System.Windows.Forms.RadioButton
    Friend WithEvents bessel As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents orden4 As System.Windows.Forms.RadioButton
    Friend WithEvents orden1 As System.Windows.Forms.RadioButton
    Friend WithEvents orden3 As System.Windows.Forms.RadioButton
    Friend WithEvents orden2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents frecorte As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
