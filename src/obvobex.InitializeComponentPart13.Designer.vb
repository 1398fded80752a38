Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.NumericUpDown56.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown56.TabIndex = 902
        '
        'ComboBox23
        '
        Me.ComboBox23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox23.Location = New System.Drawing.Point(179, 259)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox23.TabIndex = 1074
        Me.ComboBox23.Tag = "10"
        Me.ComboBox23.Text = "LAB-218a"
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown57.DecimalPlaces = 2
        Me.NumericUpDown57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown57.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown57.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown57.Location = New System.Drawing.Point(93, 73)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown57.TabIndex = 901
        '
        'ComboBox24
        '
        Me.ComboBox24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox24.Location = New System.Drawing.Point(179, 231)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox24.TabIndex = 1073
        Me.ComboBox24.Tag = "9"
        Me.ComboBox24.Text = "LAB-218a"
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown58.DecimalPlaces = 2
        Me.NumericUpDown58.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown58.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown58.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown58.Location = New System.Drawing.Point(93, 48)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown58.TabIndex = 900
        '
        'ComboBox25
        '
        Me.ComboBox25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox25.Location = New System.Drawing.Point(179, 202)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox25.TabIndex = 1072
        Me.ComboBox25.Tag = "8"
        Me.ComboBox25.Text = "LAB-218a"
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown59.DecimalPlaces = 2
        Me.NumericUpDown59.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown59.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown59.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown59.Location = New System.Drawing.Point(93, 22)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown59.TabIndex = 899
        '
        'ComboBox26
        '
        Me.ComboBox26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox26.Location = New System.Drawing.Point(179, 176)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox26.TabIndex = 1071
        Me.ComboBox26.Tag = "7"
        Me.ComboBox26.Text = "LAB-218a"
        '
        'ComboBox27
        '
        Me.ComboBox27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox27.Location = New System.Drawing.Point(179, 150)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox27.TabIndex = 1070
        Me.ComboBox27.Tag = "6"
        Me.ComboBox27.Text = "LAB-218a"
        '
        'ComboBox28
        '
        Me.ComboBox28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox28.Location = New System.Drawing.Point(179, 124)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox28.TabIndex = 1069
        Me.ComboBox28.Tag = "5"
        Me.ComboBox28.Text = "LAB-218a"
        '
        'ComboBox29
        '
        Me.ComboBox29.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox29.Location = New System.Drawing.Point(179, 100)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox29.TabIndex = 1068
        Me.ComboBox29.Tag = "4"
        Me.ComboBox29.Text = "LAB-218a"
        '
        'ComboBox30
        '
        Me.ComboBox30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox30.Location = New System.Drawing.Point(179, 74)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox30.TabIndex = 1067
        Me.ComboBox30.Tag = "3"
        Me.ComboBox30.Text = "LAB-218a"
        '
        'ComboBox31
        '
        Me.ComboBox31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox31.Location = New System.Drawing.Point(179, 48)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox31.TabIndex = 1066
        Me.ComboBox31.Tag = "2"
        Me.ComboBox31.Text = "LAB-218a"
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown60.DecimalPlaces = 2
        Me.NumericUpDown60.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown60.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown60.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown60.Location = New System.Drawing.Point(93, 260)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown60.TabIndex = 922
        '
        'NumericUpDown61
        '
        Me.NumericUpDown61.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown61.DecimalPlaces = 2
        Me.NumericUpDown61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown61.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown61.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown61.Location = New System.Drawing.Point(93, 231)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown61.TabIndex = 921
        '
        'NumericUpDown62
        '
        Me.NumericUpDown62.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown62.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown62.Location = New System.Drawing.Point(6, 423)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown62.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown62.TabIndex = 1033
        '
        'NumericUpDown63
        '
        Me.NumericUpDown63.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown63.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown63.Location = New System.Drawing.Point(6, 394)
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown63.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown63.TabIndex = 1032
        '
        'NumericUpDown64
        '
        Me.NumericUpDown64.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown64.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown64.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown64.Location = New System.Drawing.Point(6, 366)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown64.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown64.TabIndex = 1031
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.ForeColor = System.Drawing.Color.Green
        Me.Label115.Location = New System.Drawing.Point(100, 8)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(53, 13)
        Me.Label115.TabIndex = 928
        Me.Label115.Text = "Delay(ms)"
        '
        'NumericUpDown65
        '
        Me.NumericUpDown65.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown65.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown65.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown65.Location = New System.Drawing.Point(6, 340)
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown65.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown65.TabIndex = 1030
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label116.Location = New System.Drawing.Point(199, 9)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(42, 13)
        Me.Label116.TabIndex = 930
        Me.Label116.Text = "Modelo"
        '
        'NumericUpDown66
        '
        Me.NumericUpDown66.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown66.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown66.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown66.Location = New System.Drawing.Point(6, 315)
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown66.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown66.TabIndex = 1029
        '
        'NumericUpDown67
        '
        Me.NumericUpDown67.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown67.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown67.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown67.Location = New System.Drawing.Point(6, 23)
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown67.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown67.TabIndex = 941
        '
        'NumericUpDown68
        '
        Me.NumericUpDown68.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown68.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown68.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown68.Location = New System.Drawing.Point(6, 289)
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown68.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.NumericUpDown68.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown68.TabIndex = 1028
        '
        'NumericUpDown69
        '
        Me.NumericUpDown69.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown69.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown69.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown69.Location = New System.Drawing.Point(6, 49)
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown69.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown69.Name = "NumericUpDown69"
        Me.NumericUpDown69.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown69.TabIndex = 943
        '
        'NumericUpDown70
        '
        Me.NumericUpDown70.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown70.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown70.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown70.Location = New System.Drawing.Point(6, 74)
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown70.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.NumericUpDown70.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown70.TabIndex = 944
        '
        'NumericUpDown71
        '
        Me.NumericUpDown71.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown71.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown71.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown71.Location = New System.Drawing.Point(6, 100)
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown71.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown71.TabIndex = 945
        '
        'NumericUpDown72
        '
        Me.NumericUpDown72.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown72.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown72.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown72.Location = New System.Drawing.Point(6, 126)
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown72.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.NumericUpDown72.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown72.TabIndex = 946
        '
        'NumericUpDown73
        '
        Me.NumericUpDown73.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown73.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown73.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown73.Location = New System.Drawing.Point(6, 152)
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown73.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown73.Name = "NumericUpDown73"
        Me.NumericUpDown73.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown73.TabIndex = 947
        '
        'NumericUpDown74
        '
        Me.NumericUpDown74.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown74.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown74.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown74.Location = New System.Drawing.Point(6, 177)
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown74.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown74.Name = "NumericUpDown74"
        Me.NumericUpDown74.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown74.TabIndex = 948
        '
        'NumericUpDown75
        '
        Me.NumericUpDown75.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown75.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown75.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown75.Location = New System.Drawing.Point(6, 203)
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown75.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown75.Name = "NumericUpDown75"
        Me.NumericUpDown75.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown75.TabIndex = 949
        '
        'NumericUpDown76
        '
        Me.NumericUpDown76.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown76.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown76.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown76.Location = New System.Drawing.Point(6, 231)
        Me.NumericUpDown76.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown76.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown76.Name = "NumericUpDown76"
        Me.NumericUpDown76.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown76.TabIndex = 950
        '
        'NumericUpDown77
        '
        Me.NumericUpDown77.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown77.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown77.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown77.Location = New System.Drawing.Point(6, 260)
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown77.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown77.Name = "NumericUpDown77"
        Me.NumericUpDown77.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown77.TabIndex = 951
        '
        'ComboBox32
        '
        Me.ComboBox32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox32.Location = New System.Drawing.Point(179, 22)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox32.TabIndex = 982
        Me.ComboBox32.Tag = "1"
        Me.ComboBox32.Text = "LAB-218a"
        '
        'NumericUpDown78
        '
        Me.NumericUpDown78.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown78.DecimalPlaces = 2
        Me.NumericUpDown78.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown78.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown78.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown78.Location = New System.Drawing.Point(93, 340)
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown78.TabIndex = 1006
        '
        'NumericUpDown79
        '
        Me.NumericUpDown79.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown79.DecimalPlaces = 2
        Me.NumericUpDown79.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown79.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown79.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown79.Location = New System.Drawing.Point(93, 368)
        Me.NumericUpDown79.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown79.Name = "NumericUpDown79"
        Me.NumericUpDown79.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown79.TabIndex = 1007
        '
        'NumericUpDown80
        '
        Me.NumericUpDown80.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown80.DecimalPlaces = 2
        Me.NumericUpDown80.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown80.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown80.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown80.Location = New System.Drawing.Point(93, 315)
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown80.Name = "NumericUpDown80"
        Me.NumericUpDown80.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown80.TabIndex = 1005
        '
        'NumericUpDown81
        '
        Me.NumericUpDown81.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown81.DecimalPlaces = 2
        Me.NumericUpDown81.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown81.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown81.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown81.Location = New System.Drawing.Point(93, 394)
        Me.NumericUpDown81.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown81.Name = "NumericUpDown81"
        Me.NumericUpDown81.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown81.TabIndex = 1018
        '
        'NumericUpDown82
        '
        Me.NumericUpDown82.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown82.DecimalPlaces = 2
        Me.NumericUpDown82.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown82.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown82.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown82.Location = New System.Drawing.Point(93, 289)
        Me.NumericUpDown82.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown82.Name = "NumericUpDown82"
        Me.NumericUpDown82.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown82.TabIndex = 1004
        '
        'NumericUpDown83
        '
        Me.NumericUpDown83.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown83.DecimalPlaces = 2
        Me.NumericUpDown83.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown83.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown83.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown83.Location = New System.Drawing.Point(93, 423)
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown83.Name = "NumericUpDown83"
        Me.NumericUpDown83.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown83.TabIndex = 1019
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(3, 9)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(91, 22)
        Me.Label117.TabIndex = 1058
        Me.Label117.Text = "Speakers"
        '
        'Button28
        '
        Me.Button28.Image = My.Resources.Resources.mute2
        Me.Button28.Location = New System.Drawing.Point(64, 487)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(20, 20)
        Me.Button28.TabIndex = 1039
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Image = My.Resources.Resources.mute2
        Me.Button30.Location = New System.Drawing.Point(64, 460)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(20, 20)
        Me.Button30.TabIndex = 1038
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Image = My.Resources.Resources.mute2
        Me.Button32.Location = New System.Drawing.Point(64, 431)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(20, 20)
        Me.Button32.TabIndex = 1037
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Image = My.Resources.Resources.mute2
        Me.Button33.Location = New System.Drawing.Point(64, 404)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(20, 20)
        Me.Button33.TabIndex = 1036
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Image = My.Resources.Resources.mute2
        Me.Button34.Location = New System.Drawing.Point(64, 379)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(20, 20)
        Me.Button34.TabIndex = 1035
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Image = My.Resources.Resources.mute2
        Me.Button35.Location = New System.Drawing.Point(64, 353)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(20, 20)
        Me.Button35.TabIndex = 1034
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Image = My.Resources.Resources.desactivada
        Me.Button36.Location = New System.Drawing.Point(87, 487)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(17, 20)
        Me.Button36.TabIndex = 1027
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Image = My.Resources.Resources.desactivada
        Me.Button37.Location = New System.Drawing.Point(87, 459)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(17, 20)
        Me.Button37.TabIndex = 1026
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Image = My.Resources.Resources.desactivada
        Me.Button38.Location = New System.Drawing.Point(87, 431)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(17, 20)
        Me.Button38.TabIndex = 1025
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(4, 112)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(34, 22)
        Me.Button39.TabIndex = 890
        Me.Button39.Text = "2"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Image = My.Resources.Resources.desactivada
        Me.Button40.Location = New System.Drawing.Point(87, 404)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(17, 20)
        Me.Button40.TabIndex = 1024
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Image = My.Resources.Resources.desactivada
        Me.Button41.Location = New System.Drawing.Point(87, 379)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(17, 20)
        Me.Button41.TabIndex = 1023
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Image = My.Resources.Resources.desactivada
        Me.Button42.Location = New System.Drawing.Point(87, 353)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(17, 20)
        Me.Button42.TabIndex = 1022
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(4, 162)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(34, 22)
        Me.Button43.TabIndex = 889
        Me.Button43.Text = "4"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Image = My.Resources.Resources.mute2
        Me.Button44.Location = New System.Drawing.Point(64, 324)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(20, 20)
        Me.Button44.TabIndex = 961
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Image = My.Resources.Resources.mute2
        Me.Button45.Location = New System.Drawing.Point(64, 297)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(20, 20)
        Me.Button45.TabIndex = 960
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Image = My.Resources.Resources.mute2
        Me.Button46.Location = New System.Drawing.Point(64, 268)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(20, 20)
        Me.Button46.TabIndex = 959
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(4, 188)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(34, 22)
        Me.Button47.TabIndex = 888
        Me.Button47.Text = "5"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Image = My.Resources.Resources.mute2
        Me.Button48.Location = New System.Drawing.Point(64, 241)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(20, 20)
        Me.Button48.TabIndex = 958
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Image = My.Resources.Resources.mute2
        Me.Button49.Location = New System.Drawing.Point(64, 216)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(20, 20)
        Me.Button49.TabIndex = 957
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Image = My.Resources.Resources.mute2
        Me.Button50.Location = New System.Drawing.Point(64, 190)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(20, 20)
        Me.Button50.TabIndex = 956
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.Location = New System.Drawing.Point(4, 214)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(34, 22)
        Me.Button51.TabIndex = 887
        Me.Button51.Text = "6"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Image = My.Resources.Resources.mute2
        Me.Button52.Location = New System.Drawing.Point(64, 164)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(20, 20)
        Me.Button52.TabIndex = 955
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Image = My.Resources.Resources.mute2
        Me.Button53.Location = New System.Drawing.Point(64, 137)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(20, 20)
        Me.Button53.TabIndex = 954
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Image = My.Resources.Resources.mute2
        Me.Button54.Location = New System.Drawing.Point(64, 112)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(20, 20)
        Me.Button54.TabIndex = 953
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.Location = New System.Drawing.Point(4, 241)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(34, 22)
        Me.Button55.TabIndex = 886
        Me.Button55.Text = "7"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Image = My.Resources.Resources.mute2
        Me.Button56.Location = New System.Drawing.Point(64, 86)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(20, 20)
        Me.Button56.TabIndex = 952
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Image = My.Resources.Resources.desactivada
        Me.Button57.Location = New System.Drawing.Point(87, 324)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(17, 20)
        Me.Button57.TabIndex = 940
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Image = My.Resources.Resources.desactivada
        Me.Button58.Location = New System.Drawing.Point(87, 296)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(17, 20)
        Me.Button58.TabIndex = 939
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.Location = New System.Drawing.Point(4, 268)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(34, 22)
        Me.Button59.TabIndex = 885
        Me.Button59.Text = "8"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Image = My.Resources.Resources.desactivada
        Me.Button60.Location = New System.Drawing.Point(87, 268)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(17, 20)
        Me.Button60.TabIndex = 938
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Image = My.Resources.Resources.desactivada
        Me.Button61.Location = New System.Drawing.Point(87, 241)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(17, 20)
        Me.Button61.TabIndex = 937
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Image = My.Resources.Resources.desactivada
        Me.Button62.Location = New System.Drawing.Point(87, 216)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(17, 20)
        Me.Button62.TabIndex = 936
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.Location = New System.Drawing.Point(4, 137)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(34, 22)
        Me.Button63.TabIndex = 884
        Me.Button63.Text = "3"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Image = My.Resources.Resources.desactivada
        Me.Button64.Location = New System.Drawing.Point(87, 190)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(17, 20)
        Me.Button64.TabIndex = 935
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Image = My.Resources.Resources.desactivada
        Me.Button65.Location = New System.Drawing.Point(87, 164)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(17, 20)
        Me.Button65.TabIndex = 934
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Image = My.Resources.Resources.desactivada
        Me.Button66.Location = New System.Drawing.Point(87, 137)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(17, 20)
        Me.Button66.TabIndex = 933
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.Location = New System.Drawing.Point(4, 86)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(34, 22)
        Me.Button67.TabIndex = 876
        Me.Button67.Text = "1"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Image = My.Resources.Resources.desactivada
        Me.Button68.Location = New System.Drawing.Point(87, 112)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(17, 20)
        Me.Button68.TabIndex = 932
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Image = My.Resources.Resources.desactivada
        Me.Button69.Location = New System.Drawing.Point(87, 86)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(17, 20)
        Me.Button69.TabIndex = 931
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.ForeColor = System.Drawing.Color.Red
        Me.Label118.Location = New System.Drawing.Point(6, 71)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(19, 13)
        Me.Label118.TabIndex = 925
        Me.Label118.Text = "Nº"
        '
        'Button70
        '
        Me.Button70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.Location = New System.Drawing.Point(4, 324)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(34, 22)
        Me.Button70.TabIndex = 918
        Me.Button70.Text = "10"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.Location = New System.Drawing.Point(4, 404)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(34, 22)
        Me.Button71.TabIndex = 997
        Me.Button71.Text = "13"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.Location = New System.Drawing.Point(4, 458)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(34, 22)
        Me.Button72.TabIndex = 1013
        Me.Button72.Text = "15"
        Me.Button72.UseVisualStyleBackColor = True
        '
    End Sub
 End Class
