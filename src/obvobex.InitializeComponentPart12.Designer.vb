Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown17.TabIndex = 966
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown18.DecimalPlaces = 2
        Me.NumericUpDown18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown18.Location = New System.Drawing.Point(3, 100)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown18.TabIndex = 965
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown19.DecimalPlaces = 2
        Me.NumericUpDown19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown19.Location = New System.Drawing.Point(3, 74)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown19.TabIndex = 964
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown20.DecimalPlaces = 2
        Me.NumericUpDown20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown20.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown20.Location = New System.Drawing.Point(3, 49)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown20.TabIndex = 963
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown21.DecimalPlaces = 2
        Me.NumericUpDown21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown21.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(3, 23)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown21.TabIndex = 962
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown22.DecimalPlaces = 2
        Me.NumericUpDown22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown22.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown22.Location = New System.Drawing.Point(3, 261)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown22.TabIndex = 971
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown23.DecimalPlaces = 2
        Me.NumericUpDown23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown23.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown23.Location = New System.Drawing.Point(3, 232)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown23.TabIndex = 970
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown24.DecimalPlaces = 2
        Me.NumericUpDown24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown24.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown24.Location = New System.Drawing.Point(102, 395)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown24.TabIndex = 1050
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown25.DecimalPlaces = 2
        Me.NumericUpDown25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown25.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown25.Location = New System.Drawing.Point(102, 178)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown25.TabIndex = 978
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown26.DecimalPlaces = 2
        Me.NumericUpDown26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown26.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown26.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown26.Location = New System.Drawing.Point(102, 424)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown26.TabIndex = 1051
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown27.DecimalPlaces = 2
        Me.NumericUpDown27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown27.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown27.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown27.Location = New System.Drawing.Point(102, 206)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown27.TabIndex = 979
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown28.DecimalPlaces = 2
        Me.NumericUpDown28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown28.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown28.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown28.Location = New System.Drawing.Point(102, 290)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown28.TabIndex = 1046
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown29.DecimalPlaces = 2
        Me.NumericUpDown29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown29.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown29.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown29.Location = New System.Drawing.Point(102, 153)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown29.TabIndex = 977
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown30.DecimalPlaces = 2
        Me.NumericUpDown30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown30.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown30.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown30.Location = New System.Drawing.Point(102, 316)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown30.TabIndex = 1047
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown31.DecimalPlaces = 2
        Me.NumericUpDown31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown31.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown31.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown31.Location = New System.Drawing.Point(102, 127)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown31.TabIndex = 976
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown32.DecimalPlaces = 2
        Me.NumericUpDown32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown32.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown32.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown32.Location = New System.Drawing.Point(102, 369)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown32.TabIndex = 1049
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown33.DecimalPlaces = 2
        Me.NumericUpDown33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown33.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown33.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown33.Location = New System.Drawing.Point(102, 100)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown33.TabIndex = 975
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown34.DecimalPlaces = 2
        Me.NumericUpDown34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown34.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown34.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown34.Location = New System.Drawing.Point(102, 341)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown34.TabIndex = 1048
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown35.DecimalPlaces = 2
        Me.NumericUpDown35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown35.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown35.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown35.Location = New System.Drawing.Point(102, 74)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown35.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown35.TabIndex = 974
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown36.DecimalPlaces = 2
        Me.NumericUpDown36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown36.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown36.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown36.Location = New System.Drawing.Point(3, 395)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown36.TabIndex = 1044
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown37.DecimalPlaces = 2
        Me.NumericUpDown37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown37.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown37.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown37.Location = New System.Drawing.Point(102, 49)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown37.TabIndex = 973
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown38.DecimalPlaces = 2
        Me.NumericUpDown38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown38.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown38.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown38.Location = New System.Drawing.Point(3, 424)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown38.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown38.TabIndex = 1045
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown39.DecimalPlaces = 2
        Me.NumericUpDown39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown39.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown39.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown39.Location = New System.Drawing.Point(102, 23)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown39.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown39.TabIndex = 972
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown40.DecimalPlaces = 2
        Me.NumericUpDown40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown40.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown40.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown40.Location = New System.Drawing.Point(3, 290)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown40.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown40.TabIndex = 1040
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown41.DecimalPlaces = 2
        Me.NumericUpDown41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown41.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown41.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown41.Location = New System.Drawing.Point(102, 261)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown41.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown41.TabIndex = 981
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown42.DecimalPlaces = 2
        Me.NumericUpDown42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown42.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown42.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown42.Location = New System.Drawing.Point(3, 316)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown42.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown42.TabIndex = 1041
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown43.DecimalPlaces = 2
        Me.NumericUpDown43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown43.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown43.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown43.Location = New System.Drawing.Point(102, 232)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown43.TabIndex = 980
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown44.DecimalPlaces = 2
        Me.NumericUpDown44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown44.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown44.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown44.Location = New System.Drawing.Point(3, 369)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown44.TabIndex = 1043
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown45.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown45.Location = New System.Drawing.Point(198, 369)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown45.TabIndex = 1003
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown46.DecimalPlaces = 2
        Me.NumericUpDown46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown46.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown46.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown46.Location = New System.Drawing.Point(3, 341)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown46.TabIndex = 1042
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown47.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown47.Location = New System.Drawing.Point(198, 341)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown47.TabIndex = 1002
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown48.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown48.Location = New System.Drawing.Point(198, 316)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown48.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown48.TabIndex = 1001
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown49.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown49.Location = New System.Drawing.Point(198, 290)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown49.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown49.TabIndex = 1000
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown50.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown50.Location = New System.Drawing.Point(198, 425)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown50.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown50.TabIndex = 1017
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown51.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown51.Location = New System.Drawing.Point(198, 395)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown51.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(60, 26)
        Me.NumericUpDown51.TabIndex = 1016
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.ComboBox17)
        Me.TabPage12.Controls.Add(Me.Label114)
        Me.TabPage12.Controls.Add(Me.ComboBox18)
        Me.TabPage12.Controls.Add(Me.NumericUpDown52)
        Me.TabPage12.Controls.Add(Me.ComboBox19)
        Me.TabPage12.Controls.Add(Me.NumericUpDown53)
        Me.TabPage12.Controls.Add(Me.ComboBox20)
        Me.TabPage12.Controls.Add(Me.NumericUpDown54)
        Me.TabPage12.Controls.Add(Me.ComboBox21)
        Me.TabPage12.Controls.Add(Me.NumericUpDown55)
        Me.TabPage12.Controls.Add(Me.ComboBox22)
        Me.TabPage12.Controls.Add(Me.NumericUpDown56)
        Me.TabPage12.Controls.Add(Me.ComboBox23)
        Me.TabPage12.Controls.Add(Me.NumericUpDown57)
        Me.TabPage12.Controls.Add(Me.ComboBox24)
        Me.TabPage12.Controls.Add(Me.NumericUpDown58)
        Me.TabPage12.Controls.Add(Me.ComboBox25)
        Me.TabPage12.Controls.Add(Me.NumericUpDown59)
        Me.TabPage12.Controls.Add(Me.ComboBox26)
        Me.TabPage12.Controls.Add(Me.ComboBox27)
        Me.TabPage12.Controls.Add(Me.ComboBox28)
        Me.TabPage12.Controls.Add(Me.ComboBox29)
        Me.TabPage12.Controls.Add(Me.ComboBox30)
        Me.TabPage12.Controls.Add(Me.ComboBox31)
        Me.TabPage12.Controls.Add(Me.NumericUpDown60)
        Me.TabPage12.Controls.Add(Me.NumericUpDown61)
        Me.TabPage12.Controls.Add(Me.NumericUpDown62)
        Me.TabPage12.Controls.Add(Me.NumericUpDown63)
        Me.TabPage12.Controls.Add(Me.NumericUpDown64)
        Me.TabPage12.Controls.Add(Me.Label115)
        Me.TabPage12.Controls.Add(Me.NumericUpDown65)
        Me.TabPage12.Controls.Add(Me.Label116)
        Me.TabPage12.Controls.Add(Me.NumericUpDown66)
        Me.TabPage12.Controls.Add(Me.NumericUpDown67)
        Me.TabPage12.Controls.Add(Me.NumericUpDown68)
        Me.TabPage12.Controls.Add(Me.NumericUpDown69)
        Me.TabPage12.Controls.Add(Me.NumericUpDown70)
        Me.TabPage12.Controls.Add(Me.NumericUpDown71)
        Me.TabPage12.Controls.Add(Me.NumericUpDown72)
        Me.TabPage12.Controls.Add(Me.NumericUpDown73)
        Me.TabPage12.Controls.Add(Me.NumericUpDown74)
        Me.TabPage12.Controls.Add(Me.NumericUpDown75)
        Me.TabPage12.Controls.Add(Me.NumericUpDown76)
        Me.TabPage12.Controls.Add(Me.NumericUpDown77)
        Me.TabPage12.Controls.Add(Me.ComboBox32)
        Me.TabPage12.Controls.Add(Me.NumericUpDown78)
        Me.TabPage12.Controls.Add(Me.NumericUpDown79)
        Me.TabPage12.Controls.Add(Me.NumericUpDown80)
        Me.TabPage12.Controls.Add(Me.NumericUpDown81)
        Me.TabPage12.Controls.Add(Me.NumericUpDown82)
        Me.TabPage12.Controls.Add(Me.NumericUpDown83)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(280, 508)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Procesamiento"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'ComboBox17
        '
        Me.ComboBox17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox17.Location = New System.Drawing.Point(179, 422)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox17.TabIndex = 1080
        Me.ComboBox17.Tag = "16"
        Me.ComboBox17.Text = "LAB-218a"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.ForeColor = System.Drawing.Color.Green
        Me.Label114.Location = New System.Drawing.Point(18, 8)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(51, 13)
        Me.Label114.TabIndex = 942
        Me.Label114.Text = "Gain (dB)"
        '
        'ComboBox18
        '
        Me.ComboBox18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox18.Location = New System.Drawing.Point(179, 395)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox18.TabIndex = 1079
        Me.ComboBox18.Tag = "15"
        Me.ComboBox18.Text = "LAB-218a"
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown52.DecimalPlaces = 2
        Me.NumericUpDown52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown52.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown52.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown52.Location = New System.Drawing.Point(93, 177)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown52.TabIndex = 905
        '
        'ComboBox19
        '
        Me.ComboBox19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox19.Location = New System.Drawing.Point(179, 366)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox19.TabIndex = 1078
        Me.ComboBox19.Tag = "14"
        Me.ComboBox19.Text = "LAB-218a"
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown53.DecimalPlaces = 2
        Me.NumericUpDown53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown53.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown53.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown53.Location = New System.Drawing.Point(93, 205)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown53.TabIndex = 906
        '
        'ComboBox20
        '
        Me.ComboBox20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox20.Location = New System.Drawing.Point(179, 340)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox20.TabIndex = 1077
        Me.ComboBox20.Tag = "13"
        Me.ComboBox20.Text = "LAB-218a"
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown54.DecimalPlaces = 2
        Me.NumericUpDown54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown54.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown54.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown54.Location = New System.Drawing.Point(93, 152)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown54.TabIndex = 904
        '
        'ComboBox21
        '
        Me.ComboBox21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox21.Location = New System.Drawing.Point(179, 313)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox21.TabIndex = 1076
        Me.ComboBox21.Tag = "12"
        Me.ComboBox21.Text = "LAB-218a"
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown55.DecimalPlaces = 2
        Me.NumericUpDown55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown55.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown55.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown55.Location = New System.Drawing.Point(93, 126)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(80, 26)
        Me.NumericUpDown55.TabIndex = 903
        '
        'ComboBox22
        '
        Me.ComboBox22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.ComboBox22.Location = New System.Drawing.Point(179, 287)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox22.TabIndex = 1075
        Me.ComboBox22.Tag = "11"
        Me.ComboBox22.Text = "LAB-218a"
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown56.DecimalPlaces = 2
        Me.NumericUpDown56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown56.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown56.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown56.Location = New System.Drawing.Point(93, 99)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
    End Sub

End Class
