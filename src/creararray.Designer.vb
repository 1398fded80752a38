<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class creararray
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.x = New System.Windows.Forms.NumericUpDown
        Me.y = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.numerodeclusters = New System.Windows.Forms.NumericUpDown
        Me.angulacion = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numerodeclusters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angulacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(112, 148)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Aceptar"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancelar"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Coordenadas del array :"
        '
        'x
        '
        Me.x.DecimalPlaces = 5
        Me.x.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.x.Location = New System.Drawing.Point(15, 25)
        Me.x.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(70, 20)
        Me.x.TabIndex = 4
        Me.x.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'y
        '
        Me.y.DecimalPlaces = 5
        Me.y.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.y.Location = New System.Drawing.Point(88, 25)
        Me.y.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.y.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(70, 20)
        Me.y.TabIndex = 5
        Me.y.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Número de cajas del array :"
        '
        'numerodeclusters
        '
        Me.numerodeclusters.Location = New System.Drawing.Point(165, 64)
        Me.numerodeclusters.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.numerodeclusters.Name = "numerodeclusters"
        Me.numerodeclusters.Size = New System.Drawing.Size(70, 20)
        Me.numerodeclusters.TabIndex = 7
        Me.numerodeclusters.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'angulacion
        '
        Me.angulacion.Location = New System.Drawing.Point(165, 102)
        Me.angulacion.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.angulacion.Name = "angulacion"
        Me.angulacion.Size = New System.Drawing.Size(70, 20)
        Me.angulacion.TabIndex = 9
        Me.angulacion.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Angulación total del array :"
        Me.Label3.Visible = False
        '
        'creararray
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(270, 189)
        Me.Controls.Add(Me.angulacion)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numerodeclusters)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "creararray"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Crear array"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numerodeclusters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.angulacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents x As System.Windows.Forms.NumericUpDown
    Friend WithEvents y As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numerodeclusters As System.Windows.Forms.NumericUpDown
    Friend WithEvents angulacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
