''' <summary>
''' Holds a rotatable rectangle anchored at the point parriba. actualizarp rebuilds corner p1, the
''' adjacent corners p2 and p3, and the point pabajo from angulo, which is in degrees. It must be
''' called again whenever parriba, angulo or any of the lengths change.
''' </summary>
Public Class altavocete
    Public x, y As Object
    Public p1, p2, p3 As PointF
    Public parriba, pabajo As Point
    Public anguloabajo As Double = 49.004172940709
    Public largoabajo As Double = Math.Sqrt((93 ^ 2) + (107 ^ 2))
    Public largoabajo_original As Double = Math.Sqrt((93 ^ 2) + (107 ^ 2))
    Public anguloarriba As Double = 1.8476102659945957
    Public largoarriba As Double = Math.Sqrt((93 ^ 2) + (3 ^ 2))
    Public largoarriba_original As Double = Math.Sqrt((93 ^ 2) + (3 ^ 2))
    Public angulo As Double
    Public estado As Boolean
    Public ancho As Double = 162
    Public alto As Double = 113
    Public ancho_original As Double = 162
    Public alto_original As Double = 113
    Sub actualizarp()
        ' p1 lies largoarriba back from parriba along anguloarriba plus angulo. At angulo 0 that
        ' offset is about (93, 3), so p1 = parriba minus (93, 3).
        p1.X = parriba.X - largoarriba * Math.Cos(radian(anguloarriba + angulo))
        p1.Y = parriba.Y - largoarriba * Math.Sin(radian(anguloarriba + angulo))
        p2.X = p1.X + ancho * Math.Cos(radian(angulo))
        p2.Y = p1.Y + ancho * Math.Sin(radian(angulo))
        p3.X = p1.X - alto * Math.Sin(radian(angulo))
        p3.Y = p1.Y + alto * Math.Cos(radian(angulo))
        ' At angulo 0, largoabajo (about 141.8) at 49 degrees gives an offset of about (93, 107)
        ' from p1.
        pabajo.X = p1.X + largoabajo * Math.Cos(radian(anguloabajo + angulo))
        pabajo.Y = p1.Y + largoabajo * Math.Sin(radian(anguloabajo + angulo))
    End Sub
    Private Function radian(ByVal x As Double)
        radian = x * Math.PI / 180
    End Function
End Class
