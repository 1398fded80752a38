''' <summary>
''' A listener drawn on the field as a standing adult whose feet rest on (x, y), in metres.
''' configura_puntos places the figure's points from x and y.
''' </summary>
Public Class humano
    Public estado As Boolean
    Public x, y As Double
    Public distancia As Double
    Public ubicacion, pene, pie2 As New punto
    Public cuello As New punto
    Public corazon As New punto
    ''' <summary>
    ''' Top-left corner of the box of the head's circle.
    ''' </summary>
    Public ubicacion_cabeza As New punto
    Public radio_cabeza As Double = 0.15
    Public mano1, mano2 As New punto

    Public Sub configura_puntos()
        ' Feet 0.4 m apart on the floor, hips at 0.9 m, neck at 1.45 m. The head is 0.3 m across,
        ' so its centre sits at 1.6 m, the listening height of superficie.alto_del_publico.
        ubicacion.x = x - 0.2
        ubicacion.y = y
        pie2.x = x + 0.2
        pie2.y = y
        pene.x = x
        pene.y = y + 0.9
        cuello.x = x
        cuello.y = y + 1.45
        corazon.x = x
        corazon.y = y + 1.25
        ubicacion_cabeza.x = x - radio_cabeza
        ubicacion_cabeza.y = cuello.y + 2 * radio_cabeza
        ' The arms are one line through the shoulders, from hand to hand.
        mano1.x = x - 0.4
        mano1.y = y + 1.35
        mano2.x = x + 0.4
        mano2.y = y + 1.35
    End Sub
End Class
