Partial Class crearcaja
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents boton250 As System.Windows.Forms.Button
    Friend WithEvents boton500 As System.Windows.Forms.Button
    Friend WithEvents boton1k As System.Windows.Forms.Button
    Friend WithEvents boton2k As System.Windows.Forms.Button
    Friend WithEvents boton4k As System.Windows.Forms.Button
    Friend WithEvents boton8k As System.Windows.Forms.Button
    Friend WithEvents boton16k As System.Windows.Forms.Button
    Friend WithEvents angulo2 As System.Windows.Forms.Label
    Friend WithEvents nivel2 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents indicador As System.Windows.Forms.Label
    Friend WithEvents nivelfrec As System.Windows.Forms.Label
    Friend WithEvents frec As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents imagen4k As System.Windows.Forms.PictureBox
    Friend WithEvents imagen1k As System.Windows.Forms.PictureBox
    Friend WithEvents imagen250 As System.Windows.Forms.PictureBox
    Friend WithEvents imagen16k As System.Windows.Forms.PictureBox
    Friend WithEvents imagen8k As System.Windows.Forms.PictureBox
    Friend WithEvents imagen2k As System.Windows.Forms.PictureBox
    Friend WithEvents imagen500 As System.Windows.Forms.PictureBox
    Friend WithEvents reseteardireccionalidadpresente As System.Windows.Forms.Button
    Friend WithEvents reseteardireccionalidadtotal As System.Windows.Forms.Button
    Friend WithEvents resetearrespuestadefrecuencia As System.Windows.Forms.Button
    Friend WithEvents reseteartodo As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBoxnadafrecuencia As System.Windows.Forms.PictureBox
    Private WithEvents PictureBoxnadaangulo As System.Windows.Forms.PictureBox
    Public WithEvents Labelcentralangulo As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cajanombre As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
