Partial Class obvobex
    Inherits System.Windows.Forms.Form
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        CType(Me.gain6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelcreararray.SuspendLayout()
        CType(Me.angulacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numerodeclusters_creararray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelinstalacion.SuspendLayout()
        CType(Me.barrax_instalacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_instalacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.recipiente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelcrossover.SuspendLayout()
        CType(Me.frecorte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.paneldibuja.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.NumericUpDown92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown91, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.x1_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y2_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.x1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelopciones.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.presicionvelocidad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_vista_aerea.SuspendLayout()
        CType(Me.barrax_aereo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_aereo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.altura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vista_aerea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelproyecto.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respfrecuencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabprincipal.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rejilla_frecuencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rejilla_db, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'botongenerar
        '
        Me.botongenerar.BackColor = System.Drawing.SystemColors.Control
        Me.botongenerar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.botongenerar.ForeColor = System.Drawing.Color.Black
        Me.botongenerar.Location = New System.Drawing.Point(946, 123)
        Me.botongenerar.Name = "botongenerar"
        Me.botongenerar.Size = New System.Drawing.Size(203, 26)
        Me.botongenerar.TabIndex = 1
        Me.botongenerar.Text = "Generar "
        Me.botongenerar.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(988, 160)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 16)
        Me.Label25.TabIndex = 85
        Me.Label25.Text = "Frecuencia (Hz)"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 250)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(937, 10)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 104
        Me.ProgressBar1.UseWaitCursor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(990, 297)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 16)
        Me.Label29.TabIndex = 105
        Me.Label29.Text = "---- Instantaneo ----"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(986, 352)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(114, 16)
        Me.Label30.TabIndex = 106
        Me.Label30.Text = "------ Memoria ------"
        '
        'cajafrecuencia
        '
        Me.cajafrecuencia.BackColor = System.Drawing.Color.White
        Me.cajafrecuencia.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajafrecuencia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cajafrecuencia.Location = New System.Drawing.Point(991, 180)
        Me.cajafrecuencia.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.cajafrecuencia.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.cajafrecuencia.Name = "cajafrecuencia"
        Me.cajafrecuencia.Size = New System.Drawing.Size(103, 26)
        Me.cajafrecuencia.TabIndex = 111
        Me.cajafrecuencia.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Abrir Archivo G.P.A. Elipsis"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(990, 213)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 16)
        Me.Label14.TabIndex = 205
        Me.Label14.Text = "Ancho de Banda:"
        '
        'anchobanda
        '
        Me.anchobanda.BackColor = System.Drawing.Color.White
        Me.anchobanda.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anchobanda.ForeColor = System.Drawing.Color.Blue
        Me.anchobanda.FormattingEnabled = True
        Me.anchobanda.Items.AddRange(New Object() {"0", "1/6 Oct.", "1/3 Oct.", "1/2 Oct.", "1 Oct.", "2 Oct.", "Wideband"})
        Me.anchobanda.Location = New System.Drawing.Point(991, 233)
        Me.anchobanda.Name = "anchobanda"
        Me.anchobanda.Size = New System.Drawing.Size(105, 26)
        Me.anchobanda.TabIndex = 206
        Me.anchobanda.Text = "0"
        '
        'npsfinmediato
        '
        Me.npsfinmediato.AutoSize = True
        Me.npsfinmediato.BackColor = System.Drawing.Color.Red
        Me.npsfinmediato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato.Location = New System.Drawing.Point(184, 413)
        Me.npsfinmediato.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato.Name = "npsfinmediato"
        Me.npsfinmediato.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato.TabIndex = 217
        Me.npsfinmediato.Text = "-"
        '
        'frecinmediata
        '
        Me.frecinmediata.AutoSize = True
        Me.frecinmediata.BackColor = System.Drawing.Color.LightGray
        Me.frecinmediata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frecinmediata.Location = New System.Drawing.Point(72, 413)
        Me.frecinmediata.MinimumSize = New System.Drawing.Size(65, 0)
        Me.frecinmediata.Name = "frecinmediata"
        Me.frecinmediata.Size = New System.Drawing.Size(65, 15)
        Me.frecinmediata.TabIndex = 218
        Me.frecinmediata.Text = "-"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 412)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 15)
        Me.Label16.TabIndex = 219
        Me.Label16.Text = "Frecuencia:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(143, 413)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 15)
        Me.Label17.TabIndex = 220
        Me.Label17.Text = "Mic 1:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(240, 413)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 15)
        Me.Label21.TabIndex = 354
        Me.Label21.Text = "Mic 2:"
        '
        'npsfinmediato2
        '
        Me.npsfinmediato2.AutoSize = True
        Me.npsfinmediato2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.npsfinmediato2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato2.Location = New System.Drawing.Point(281, 413)
        Me.npsfinmediato2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato2.Name = "npsfinmediato2"
        Me.npsfinmediato2.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato2.TabIndex = 351
        Me.npsfinmediato2.Text = "-"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(337, 413)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 15)
        Me.Label31.TabIndex = 358
        Me.Label31.Text = "Mic 3:"
        '
        'npsfinmediato3
        '
        Me.npsfinmediato3.AutoSize = True
        Me.npsfinmediato3.BackColor = System.Drawing.Color.CornflowerBlue
        Me.npsfinmediato3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato3.Location = New System.Drawing.Point(378, 413)
        Me.npsfinmediato3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato3.Name = "npsfinmediato3"
        Me.npsfinmediato3.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato3.TabIndex = 355
        Me.npsfinmediato3.Text = "-"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(540, 413)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(40, 15)
        Me.Label63.TabIndex = 475
        Me.Label63.Text = "Mic 5:"
        '
        'npsfinmediato5
        '
        Me.npsfinmediato5.AutoSize = True
        Me.npsfinmediato5.BackColor = System.Drawing.Color.Goldenrod
        Me.npsfinmediato5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato5.Location = New System.Drawing.Point(586, 413)
        Me.npsfinmediato5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato5.Name = "npsfinmediato5"
        Me.npsfinmediato5.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato5.TabIndex = 474
        Me.npsfinmediato5.Text = "-"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(434, 413)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(40, 15)
        Me.Label69.TabIndex = 477
        Me.Label69.Text = "Mic 4:"
        '
        'npsfinmediato4
        '
        Me.npsfinmediato4.AutoSize = True
        Me.npsfinmediato4.BackColor = System.Drawing.Color.MediumOrchid
        Me.npsfinmediato4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato4.Location = New System.Drawing.Point(475, 413)
        Me.npsfinmediato4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato4.Name = "npsfinmediato4"
        Me.npsfinmediato4.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato4.TabIndex = 476
        Me.npsfinmediato4.Text = "-"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(1010, 504)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(40, 15)
        Me.Label68.TabIndex = 487
        Me.Label68.Text = "Mic 9:"
        Me.Label68.Visible = False
        '
        'npsfinmediato9
        '
        Me.npsfinmediato9.AutoSize = True
        Me.npsfinmediato9.BackColor = System.Drawing.Color.White
        Me.npsfinmediato9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato9.Location = New System.Drawing.Point(1051, 504)
        Me.npsfinmediato9.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato9.Name = "npsfinmediato9"
        Me.npsfinmediato9.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato9.TabIndex = 486
        Me.npsfinmediato9.Text = "-"
        Me.npsfinmediato9.Visible = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(1009, 532)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(47, 15)
        Me.Label71.TabIndex = 485
        Me.Label71.Text = "Mic 10:"
        Me.Label71.Visible = False
        '
        'npsfinmediato10
        '
        Me.npsfinmediato10.AutoSize = True
        Me.npsfinmediato10.BackColor = System.Drawing.Color.Lime
        Me.npsfinmediato10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato10.Location = New System.Drawing.Point(1055, 532)
        Me.npsfinmediato10.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato10.Name = "npsfinmediato10"
        Me.npsfinmediato10.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato10.TabIndex = 484
        Me.npsfinmediato10.Text = "-"
        Me.npsfinmediato10.Visible = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(849, 413)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(40, 15)
        Me.Label73.TabIndex = 483
        Me.Label73.Text = "Mic 8:"
        '
        'npsfinmediato8
        '
        Me.npsfinmediato8.AutoSize = True
        Me.npsfinmediato8.BackColor = System.Drawing.Color.CadetBlue
        Me.npsfinmediato8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato8.Location = New System.Drawing.Point(890, 413)
        Me.npsfinmediato8.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato8.Name = "npsfinmediato8"
        Me.npsfinmediato8.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato8.TabIndex = 482
        Me.npsfinmediato8.Text = "-"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(752, 413)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 15)
        Me.Label75.TabIndex = 481
        Me.Label75.Text = "Mic 7:"
        '
        'npsfinmediato7
        '
        Me.npsfinmediato7.AutoSize = True
        Me.npsfinmediato7.BackColor = System.Drawing.Color.Fuchsia
        Me.npsfinmediato7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato7.Location = New System.Drawing.Point(793, 413)
        Me.npsfinmediato7.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato7.Name = "npsfinmediato7"
        Me.npsfinmediato7.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato7.TabIndex = 480
        Me.npsfinmediato7.Text = "-"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(655, 413)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(40, 15)
        Me.Label77.TabIndex = 479
        Me.Label77.Text = "Mic 6:"
        '
        'npsfinmediato6
        '
        Me.npsfinmediato6.AutoSize = True
        Me.npsfinmediato6.BackColor = System.Drawing.Color.Pink
        Me.npsfinmediato6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato6.Location = New System.Drawing.Point(696, 413)
        Me.npsfinmediato6.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato6.Name = "npsfinmediato6"
        Me.npsfinmediato6.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato6.TabIndex = 478
        Me.npsfinmediato6.Text = "-"
        '
        'xinmediato
        '
        Me.xinmediato.AccessibleDescription = """hola"""
        Me.xinmediato.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.xinmediato.BackColor = System.Drawing.Color.White
        Me.xinmediato.Location = New System.Drawing.Point(985, 275)
        Me.xinmediato.Name = "xinmediato"
        Me.xinmediato.Size = New System.Drawing.Size(57, 20)
        Me.xinmediato.TabIndex = 463
        '
        'yinmediato
        '
        Me.yinmediato.AccessibleDescription = """hola"""
        Me.yinmediato.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.yinmediato.BackColor = System.Drawing.Color.White
        Me.yinmediato.Location = New System.Drawing.Point(1048, 275)
        Me.yinmediato.Name = "yinmediato"
        Me.yinmediato.Size = New System.Drawing.Size(57, 20)
        Me.yinmediato.TabIndex = 501
        '
        'ymemoria
        '
        Me.ymemoria.AccessibleDescription = """hola"""
        Me.ymemoria.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.ymemoria.BackColor = System.Drawing.Color.White
        Me.ymemoria.Location = New System.Drawing.Point(1048, 329)
        Me.ymemoria.Name = "ymemoria"
        Me.ymemoria.Size = New System.Drawing.Size(57, 20)
        Me.ymemoria.TabIndex = 503
        '
        'xmemoria
        '
        Me.xmemoria.AccessibleDescription = """hola"""
        Me.xmemoria.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.xmemoria.BackColor = System.Drawing.Color.White
        Me.xmemoria.Location = New System.Drawing.Point(985, 329)
        Me.xmemoria.Name = "xmemoria"
        Me.xmemoria.Size = New System.Drawing.Size(57, 20)
        Me.xmemoria.TabIndex = 502
        '
        'acercade
        '
        Me.acercade.BackColor = System.Drawing.Color.LightGray
        Me.acercade.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.acercade.ForeColor = System.Drawing.Color.Black
        Me.acercade.Location = New System.Drawing.Point(7, 231)
        Me.acercade.Name = "acercade"
        Me.acercade.Size = New System.Drawing.Size(231, 46)
        Me.acercade.TabIndex = 527
        Me.acercade.Text = "Créditos"
        Me.acercade.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.LightGray
        Me.Button29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(7, 118)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(231, 46)
        Me.Button29.TabIndex = 528
        Me.Button29.Text = "Guardar"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.LightGray
        Me.Button31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Black
        Me.Button31.Location = New System.Drawing.Point(7, 61)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(231, 46)
        Me.Button31.TabIndex = 529
        Me.Button31.Text = "Abrir "
        Me.Button31.UseVisualStyleBackColor = False
        '
        'panelmicrofonos
        '
        Me.panelmicrofonos.AutoScroll = True
        Me.panelmicrofonos.BackColor = System.Drawing.SystemColors.Control
        Me.panelmicrofonos.Controls.Add(Me.Label170)
        Me.panelmicrofonos.Controls.Add(Me.Label171)
        Me.panelmicrofonos.Controls.Add(Me.TextBox1)
        Me.panelmicrofonos.Controls.Add(Me.Button10)
        Me.panelmicrofonos.Controls.Add(Me.Button9)
        Me.panelmicrofonos.Controls.Add(Me.Button8)
        Me.panelmicrofonos.Controls.Add(Me.Button7)
        Me.panelmicrofonos.Controls.Add(Me.Label1)
        Me.panelmicrofonos.Controls.Add(Me.my10)
        Me.panelmicrofonos.Controls.Add(Me.mx10)
        Me.panelmicrofonos.Controls.Add(Me.my9)
        Me.panelmicrofonos.Controls.Add(Me.mx9)
        Me.panelmicrofonos.Controls.Add(Me.my8)
        Me.panelmicrofonos.Controls.Add(Me.mx8)
        Me.panelmicrofonos.Controls.Add(Me.my7)
        Me.panelmicrofonos.Controls.Add(Me.mx7)
        Me.panelmicrofonos.Controls.Add(Me.my6)
        Me.panelmicrofonos.Controls.Add(Me.mx6)
        Me.panelmicrofonos.Controls.Add(Me.my5)
        Me.panelmicrofonos.Controls.Add(Me.mx5)
        Me.panelmicrofonos.Controls.Add(Me.my4)
        Me.panelmicrofonos.Controls.Add(Me.mx4)
        Me.panelmicrofonos.Controls.Add(Me.my3)
        Me.panelmicrofonos.Controls.Add(Me.mx3)
        Me.panelmicrofonos.Controls.Add(Me.my2)
        Me.panelmicrofonos.Controls.Add(Me.mx2)
        Me.panelmicrofonos.Controls.Add(Me.my1)
        Me.panelmicrofonos.Controls.Add(Me.mx1)
        Me.panelmicrofonos.Controls.Add(Me.borramic10)
        Me.panelmicrofonos.Controls.Add(Me.borramic9)
        Me.panelmicrofonos.Controls.Add(Me.borramic8)
        Me.panelmicrofonos.Controls.Add(Me.borramic5)
        Me.panelmicrofonos.Controls.Add(Me.borramic6)
        Me.panelmicrofonos.Controls.Add(Me.borramic7)
        Me.panelmicrofonos.Controls.Add(Me.borramic4)
        Me.panelmicrofonos.Controls.Add(Me.borramic1)
        Me.panelmicrofonos.Controls.Add(Me.borramic2)
        Me.panelmicrofonos.Controls.Add(Me.borramic3)
        Me.panelmicrofonos.Controls.Add(Me.check_mic10)
        Me.panelmicrofonos.Controls.Add(Me.mico10)
        Me.panelmicrofonos.Controls.Add(Me.check_mic9)
        Me.panelmicrofonos.Controls.Add(Me.mico9)
        Me.panelmicrofonos.Controls.Add(Me.check_mic8)
        Me.panelmicrofonos.Controls.Add(Me.check_mic7)
        Me.panelmicrofonos.Controls.Add(Me.check_mic6)
        Me.panelmicrofonos.Controls.Add(Me.check_mic5)
        Me.panelmicrofonos.Controls.Add(Me.check_mic4)
        Me.panelmicrofonos.Controls.Add(Me.mico7)
        Me.panelmicrofonos.Controls.Add(Me.mico8)
        Me.panelmicrofonos.Controls.Add(Me.mico4)
        Me.panelmicrofonos.Controls.Add(Me.mico5)
        Me.panelmicrofonos.Controls.Add(Me.mico6)
        Me.panelmicrofonos.Controls.Add(Me.mico1)
        Me.panelmicrofonos.Controls.Add(Me.mico2)
        Me.panelmicrofonos.Controls.Add(Me.mico3)
        Me.panelmicrofonos.Controls.Add(Me.check_mic1)
        Me.panelmicrofonos.Controls.Add(Me.check_mic2)
        Me.panelmicrofonos.Controls.Add(Me.check_mic3)
        Me.panelmicrofonos.Location = New System.Drawing.Point(3, 3)
        Me.panelmicrofonos.Name = "panelmicrofonos"
        Me.panelmicrofonos.Size = New System.Drawing.Size(397, 215)
        Me.panelmicrofonos.TabIndex = 532
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label170.Location = New System.Drawing.Point(116, 36)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(14, 13)
        Me.Label170.TabIndex = 930
        Me.Label170.Text = "X"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label171.Location = New System.Drawing.Point(220, 35)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(14, 13)
        Me.Label171.TabIndex = 931
        Me.Label171.Text = "Y"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(43, 706)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(282, 125)
        Me.TextBox1.TabIndex = 575
        Me.TextBox1.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(189, 630)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 574
        Me.Button10.Text = "factor zoom"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(57, 656)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 573
        Me.Button9.Text = "arriba"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(153, 661)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 572
        Me.Button8.Text = "rango dina"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(46, 630)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 571
        Me.Button7.Text = "abajo"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 22)
        Me.Label1.TabIndex = 570
        Me.Label1.Text = "Mics location"
        '
        'my10
        '
        Me.my10.DecimalPlaces = 2
        Me.my10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my10.Location = New System.Drawing.Point(183, 291)
        Me.my10.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my10.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my10.Name = "my10"
        Me.my10.Size = New System.Drawing.Size(103, 26)
        Me.my10.TabIndex = 551
        Me.my10.Tag = "0"
        Me.my10.Visible = False
        '
        'mx10
        '
        Me.mx10.DecimalPlaces = 2
        Me.mx10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx10.Location = New System.Drawing.Point(74, 291)
        Me.mx10.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx10.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx10.Name = "mx10"
        Me.mx10.Size = New System.Drawing.Size(103, 26)
        Me.mx10.TabIndex = 550
        Me.mx10.Tag = "0"
        Me.mx10.Visible = False
        '
        'my9
        '
        Me.my9.DecimalPlaces = 2
        Me.my9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my9.Location = New System.Drawing.Point(183, 265)
        Me.my9.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my9.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my9.Name = "my9"
        Me.my9.Size = New System.Drawing.Size(103, 26)
        Me.my9.TabIndex = 549
        Me.my9.Tag = "9"
        Me.my9.Visible = False
        '
        'mx9
        '
        Me.mx9.DecimalPlaces = 2
        Me.mx9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx9.Location = New System.Drawing.Point(74, 265)
        Me.mx9.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx9.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx9.Name = "mx9"
        Me.mx9.Size = New System.Drawing.Size(103, 26)
        Me.mx9.TabIndex = 548
        Me.mx9.Tag = "9"
        Me.mx9.Visible = False
        '
        'my8
        '
        Me.my8.DecimalPlaces = 2
        Me.my8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my8.Location = New System.Drawing.Point(183, 237)
        Me.my8.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my8.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my8.Name = "my8"
        Me.my8.Size = New System.Drawing.Size(103, 26)
        Me.my8.TabIndex = 547
        Me.my8.Tag = "8"
        '
        'mx8
        '
        Me.mx8.DecimalPlaces = 2
        Me.mx8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx8.Location = New System.Drawing.Point(74, 237)
        Me.mx8.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx8.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx8.Name = "mx8"
        Me.mx8.Size = New System.Drawing.Size(103, 26)
        Me.mx8.TabIndex = 546
        Me.mx8.Tag = "8"
        '
        'my7
        '
        Me.my7.DecimalPlaces = 2
        Me.my7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my7.Location = New System.Drawing.Point(183, 212)
        Me.my7.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my7.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my7.Name = "my7"
        Me.my7.Size = New System.Drawing.Size(103, 26)
        Me.my7.TabIndex = 545
        Me.my7.Tag = "7"
        '
        'mx7
        '
        Me.mx7.DecimalPlaces = 2
        Me.mx7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx7.Location = New System.Drawing.Point(74, 212)
        Me.mx7.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx7.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx7.Name = "mx7"
        Me.mx7.Size = New System.Drawing.Size(103, 26)
        Me.mx7.TabIndex = 544
        Me.mx7.Tag = "7"
        '
        'my6
        '
        Me.my6.DecimalPlaces = 2
        Me.my6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my6.Location = New System.Drawing.Point(183, 184)
        Me.my6.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my6.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my6.Name = "my6"
        Me.my6.Size = New System.Drawing.Size(103, 26)
        Me.my6.TabIndex = 543
        Me.my6.Tag = "6"
        '
        'mx6
        '
        Me.mx6.DecimalPlaces = 2
        Me.mx6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx6.Location = New System.Drawing.Point(74, 184)
        Me.mx6.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx6.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx6.Name = "mx6"
        Me.mx6.Size = New System.Drawing.Size(103, 26)
        Me.mx6.TabIndex = 542
        Me.mx6.Tag = "6"
        '
        'my5
        '
        Me.my5.DecimalPlaces = 2
        Me.my5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my5.Location = New System.Drawing.Point(183, 158)
        Me.my5.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my5.Name = "my5"
        Me.my5.Size = New System.Drawing.Size(103, 26)
        Me.my5.TabIndex = 541
        Me.my5.Tag = "5"
        '
        'mx5
        '
        Me.mx5.DecimalPlaces = 2
        Me.mx5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx5.Location = New System.Drawing.Point(74, 158)
        Me.mx5.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
    End Sub
End Class
