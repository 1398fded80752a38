''' <summary>
''' Places a rotated outline and seven reference points around a centre x, y. actualizarp first
''' copies the outline from model.imagen, so model must be assigned beforehand, and that copy
''' replaces any rectangle built by setDimensiones. It then sets p1 from the centre and every other
''' point from p1, each at a fixed distance and angle turned by rotacion.
''' </summary>
Public Class subbajo
    Public nombre As String = "sub"
    Public imagen As figura2d
    Public alto, profundidad As Double
    Public x, y As Double ' coordenadas del centro de la figura
    Public p1, p2, p3, p4, pr As New punto
    Public p5, p6 As New punto
    Public rotacion As Double
    Public rotacionmostrable As Single
    Public estado As Boolean
    Public model As ModeloDeSub
    ''' <summary>
    ''' Distances used by actualizarp: each p1p* is measured from p1 to another point, and xypr from
    ''' the centre to p1.
    ''' </summary>
    Public p1p2 As Double = 0.779
    Public p1p3 As Double = 0.9593961643
    Public p1p4 As Double = 0.56
    Public p1p5 As Double = 0.7
    Public p1p6 As Double = 0.8964373932
    Public p1pr As Double = 0.8277928485
    Public xypr As Double = 0.8277928485
    ''' <summary>
    ''' Angles in degrees for the same offsets; angulop1p2 and angulop1p5 are 0, which matches the
    ''' 360 that actualizarp uses for p2 and p5.
    ''' </summary>
    Public anguloxyp1 As Double = 160.229778
    Public angulop1p2 As Double = 0
    Public angulop1p3 As Double = 324.28876228
    Public angulop1p4 As Double = 270
    Public angulop1p5 As Double = 0
    Public angulop1p6 As Double = 321.3401918
    Public angulop1pr As Double = 340.2297781
    Public gain_master As Double
    Public delay_master As Double
    Public polaridad As Double
    Public mute As Integer = 1
    Public gain As Double
    Public delay As Double
    Public distancia, amplitud, angulodefase
    Public reduccion_crossover As Double
    Public reductor As reductor_polar
    Public reduccion_frecuencia As Double ' recordar que no la recalculo, ésta debe ser recalculada en la clase clavefm
    Public lugarnumerox As Integer = 4
    Public lugarnumeroy As Integer = 4
    Public max_spl As Double = 130

    ''' <summary>
    ''' Copies the counts, anchor indices, vertices and line endpoints one by one from model.imagen;
    ''' the loops start at 1, so index 0 is left as it was.
    ''' </summary>
    Public Sub autoCopiaImagenDesdeModelo()
        Dim ea As Integer
        Dim ea2 As Integer
        imagen.Numero_de_puntos = model.imagen.Numero_de_puntos
        imagen.numero_de_lineas = model.imagen.numero_de_lineas
        imagen.numeroDePuntoAnclajeInferior = model.imagen.numeroDePuntoAnclajeInferior
        imagen.numeroDePuntoAnclajeSuperior = model.imagen.numeroDePuntoAnclajeSuperior
        For ea = 1 To model.imagen.Numero_de_puntos

            imagen.vertice(ea).X = model.imagen.vertice(ea).X
            imagen.vertice(ea).Y = model.imagen.vertice(ea).Y
        Next
        For ea2 = 1 To model.imagen.numero_de_lineas

            imagen.par_de_puntos(ea2).Numero_1 = model.imagen.par_de_puntos(ea2).Numero_1
            imagen.par_de_puntos(ea2).Numero_2 = model.imagen.par_de_puntos(ea2).Numero_2
        Next

    End Sub
    Public Sub actualizarp()
        autoCopiaImagenDesdeModelo()

        imagen.actualizar_puntos()
        ' Angles pass through radian before Cos and Sin, and subtracting rotacion turns every
        ' offset by the same amount, so the layout of the points keeps its shape.
        p1.x = x + xypr * Math.Cos(radian(anguloxyp1 - rotacion))
        p1.y = y + xypr * Math.Sin(radian(anguloxyp1 - rotacion))
        ' Example: with rotacion 90, 360 - 90 = 270 degrees, so p2 lands at p1.x, p1.y - 0.779.
        p2.x = p1.x + p1p2 * Math.Cos(radian(360 - rotacion))
        p2.y = p1.y + p1p2 * Math.Sin(radian(360 - rotacion))
        p3.x = p1.x + p1p3 * Math.Cos(radian(angulop1p3 - rotacion))
        p3.y = p1.y + p1p3 * Math.Sin(radian(angulop1p3 - rotacion))
        p4.x = p1.x + p1p4 * Math.Cos(radian(angulop1p4 - rotacion))
        p4.y = p1.y + p1p4 * Math.Sin(radian(angulop1p4 - rotacion))
        pr.x = p1.x + p1pr * Math.Cos(radian(angulop1pr - rotacion))
        pr.y = p1.y + p1pr * Math.Sin(radian(angulop1pr - rotacion))
        p5.x = p1.x + p1p5 * Math.Cos(radian(360 - rotacion))
        p5.y = p1.y + p1p5 * Math.Sin(radian(360 - rotacion))
        p6.x = p1.x + p1p6 * Math.Cos(radian(angulop1p6 - rotacion))
        p6.y = p1.y + p1p6 * Math.Sin(radian(angulop1p6 - rotacion))


    End Sub

    ''' <summary>
    ''' Converts degrees to radians, e.g. radian(180) = π and radian(90) ≈ 1.5708.
    ''' </summary>
    Public Function radian(ByVal angulo As Double)
        radian = angulo * Math.PI / 180

    End Function
    ''' <summary>
    ''' Creates the outline and reductor objects; model is not created here.
    ''' </summary>
    Public Sub New()
        imagen = New figura2d
        reductor = New reductor_polar

    End Sub
    ''' <summary>
    ''' Builds a closed rectangle whose right edge lies on x = 0 and which extends left by
    ''' profundidad; alto 2 and profundidad 1 give vertices (0,1), (-1,1), (-1,-1), (0,-1), joined
    ''' 1-2, 2-3, 3-4, 4-1.
    ''' </summary>
    Public Sub setDimensiones(ByVal alto_ As Double, ByVal profundidad_ As Double)
        alto = alto_
        profundidad = profundidad_
        imagen.Numero_de_puntos = 4
        imagen.vertice(1).X = 0 : imagen.vertice(1).Y = alto / 2
        imagen.vertice(2).X = -profundidad : imagen.vertice(2).Y = alto / 2
        imagen.vertice(3).X = -profundidad : imagen.vertice(3).Y = -alto / 2
        imagen.vertice(4).X = 0 : imagen.vertice(4).Y = -alto / 2

        imagen.par_de_puntos(1).Numero_1 = 1 : imagen.par_de_puntos(1).Numero_2 = 2
        imagen.par_de_puntos(2).Numero_1 = 2 : imagen.par_de_puntos(2).Numero_2 = 3
        imagen.par_de_puntos(3).Numero_1 = 3 : imagen.par_de_puntos(3).Numero_2 = 4
        imagen.par_de_puntos(4).Numero_1 = 4 : imagen.par_de_puntos(4).Numero_2 = 1


    End Sub

End Class
