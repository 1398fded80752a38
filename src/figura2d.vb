''' <summary>
''' Holds a 2D figure's vertices relative to its own origin and produces placed points from them.
''' actualizar_puntos copies vertice into p, rotates each copy by rotacion degrees about origen,
''' then shifts it by ubicacion, so vertice and numero_de_puntos must be set before calling it.
''' Every loop includes index numero_de_puntos itself, so the default of 5 covers six points and the
''' value may not exceed 50.
''' </summary>
Public Class figura2d
    Public x As System.Double
    Public y As System.Double


    Public ubicacion As PointF
    Public vertice(50) As PointF
    Public p(50) As PointF
    Public punto(50) As Point

    Public numero_de_puntos As Integer = 5
    Public par_de_puntos(50) As par_de_numeros

    Public numeroDePuntoAnclajeSuperior As Integer
    Public numeroDePuntoAnclajeInferior As Integer

    Public origen As PointF
    Public rotacion
    Public rotacion_propia As Double
    Public angulo As Double
    Public linea(50) As lineas
    Public numero_de_lineas As Integer = 5
    ''' <summary>
    ''' Fills all 51 slots so linea and par_de_puntos hold objects rather than Nothing, while the
    ''' point arrays start at (0,0).
    ''' </summary>
    Public Sub New()
        origen.X = 0 : origen.Y = 0
        ubicacion = Nothing
        For i As Integer = 0 To 50
            vertice(i) = Nothing
            p(i) = Nothing
            linea(i) = New lineas
            par_de_puntos(i) = New par_de_numeros
            punto(i) = Nothing
        Next i
    End Sub
    Public Sub actualizar_puntos()
        x = ubicacion.X
        y = ubicacion.Y

        For i As Integer = 0 To numero_de_puntos
            p(i).X = vertice(i).X
            p(i).Y = vertice(i).Y
        Next i

        For i As Integer = 0 To numero_de_puntos
            p(i) = rotar(p(i), rotacion)
        Next i

        For i As Integer = 0 To numero_de_puntos
            p(i).X = p(i).X + ubicacion.X
            p(i).Y = p(i).Y + ubicacion.Y
        Next i

    End Sub
    ''' <summary>
    ''' Returns the component-wise maximum of the vertices, starting from (0,0), so it is never
    ''' negative and need not be a vertex: (3,1) and (1,4) give (3,4).
    ''' </summary>
    Public Function getPuntoColgado()
        Dim mp As New PointF
        For i As Integer = 0 To numero_de_puntos
            If vertice(i).X > mp.X Then mp.X = vertice(i).X
            If vertice(i).Y > mp.Y Then mp.Y = vertice(i).Y
        Next i

        Return mp
    End Function
    Public Function rotar(ByVal p As PointF, ByVal angulo_de_rotacion As Double)
        Dim angulo As Double
        Dim nuevo_angulo As Double
        Dim r As Double = distancia_2d(p, origen)

        'si el punto p coincide con el punto origen no es necesario rotar el punto
        If p = origen Then Return p

        ' Points on an axis are handled separately so Atan never divides by a zero X.
        If p.X > 0 And p.Y = 0 Then
            angulo = radian(0)
        ElseIf p.X < 0 And p.Y = 0 Then
            angulo = radian(180)
        ElseIf p.Y > 0 And p.X = 0 Then
            angulo = radian(90)
        ElseIf p.Y < 0 And p.X = 0 Then
            angulo = radian(270)

        ElseIf p.X > 0 And p.Y > 0 Then
            angulo = Math.Atan(Math.Abs(p.Y / p.X))
        ElseIf p.X < 0 And p.Y > 0 Then
            angulo = radian(180) - Math.Atan(Math.Abs(p.Y / p.X))
        ElseIf p.X < 0 And p.Y < 0 Then
            angulo = radian(180) + Math.Atan(Math.Abs(p.Y / p.X))
        ElseIf p.X > 0 And p.Y < 0 Then
            angulo = radian(360) - Math.Atan(Math.Abs(p.Y / p.X))
        End If

        ' Subtracting the rotation lowers the polar angle, so (1,0) rotated 90 degrees ends at
        ' about (0,-1).
        nuevo_angulo = angulo - radian(angulo_de_rotacion)

        Dim nuevo_punto As PointF
        nuevo_punto.X = r * Math.Cos(nuevo_angulo)
        nuevo_punto.Y = r * Math.Sin(nuevo_angulo)


        Return nuevo_punto
    End Function
    Function radian(ByVal angulo As Double)
        Return angulo * Math.PI / 180
    End Function
    Function distancia_2d(ByVal p1 As PointF, ByVal p2 As PointF)
        Dim distancia As Double
        ' Euclidean distance, so (3,4) against origen at (0,0) gives 5.
        distancia = Math.Sqrt((p1.Y - p2.Y) ^ 2 + (p1.X - p2.X) ^ 2)
        Return distancia
    End Function
End Class
