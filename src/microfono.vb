''' <summary>
''' Builds the drawing points of a microphone on a stand from a base point (x, y). actualizarp
''' derives the legs, mast, boom, mic body, circle bounds and diaphragm in order, then shifts
''' everything by one fixed offset.
''' </summary>
Public Class microfono
    Public x, y As Double
    Public p1 As New punto
    Public p2 As New punto
    Public p3 As New punto
    Public p4 As New punto
    Public pr As New punto
    Public p5 As New punto
    Public p6 As New punto
    Public p7 As New punto
    Public diafragma As New punto
    Public p1p2 As Double = 0.3
    Public p2p3 As Double = 0.3
    Public p2p4 As Double = 0.75
    Public p4p5 As Double = 0.8
    Public p4p6 As Double = 0.1
    Public p4p7 As Double = 0.1
    Public largo_del_mic As Double = 0.3
    Public angulo1 As Double = 20
    Public angulo2 As Double = 70
    Public punto1_circulo1 As New punto
    Public punto2_circulo1 As New punto
    Public diametro_circulo1 As Double = 0.1
    Public punto1_circulo2 As New punto
    Public punto2_circulo2 As New punto
    Public diametro_circulo2 As Double = 0.075
    Public estado As Boolean
    Public lugarnumerox As Integer = 2
    Public lugarnumeroy As Integer = -7
    Public color As Color

    ''' <summary>
    ''' Each point is built from an earlier one, so the order of steps matters. With angulo1 20 and
    ''' p1p2 0.3, p2 lies about 0.282 left of and 0.103 above p1, and p3 lies about 0.564 left of p1
    ''' at the same height.
    ''' </summary>
    Sub actualizarp()
        p1.x = x
        p1.y = y
        p2.x = p1.x - Math.Cos(radian(angulo1)) * p1p2
        p2.y = p1.y + Math.Sin(radian(angulo1)) * p1p2
        p3.x = p1.x - 2 * Math.Cos(radian(angulo1)) * p1p2
        p3.y = p1.y
        p4.x = p2.x
        p4.y = p2.y + p2p4
        ' The two corners bound a circle of diametro_circulo1 centred on p4.
        punto1_circulo1.x = p4.x - diametro_circulo1 / 2
        punto1_circulo1.y = p4.y + diametro_circulo1 / 2
        punto2_circulo1.x = p4.x + diametro_circulo1 / 2
        punto2_circulo1.y = p4.y - diametro_circulo1 / 2
        ' The boom rises at angulo2. With 70 degrees and length 0.8, p5 sits about 0.274 left of
        ' and 0.752 above p4.
        p5.x = p4.x - Math.Cos(radian(angulo2)) * p4p5
        p5.y = p4.y + Math.Sin(radian(angulo2)) * p4p5
        ' p6 and p7 are the mic ends, each half of largo_del_mic from p5.
        p6.x = p5.x + largo_del_mic / 2
        p6.y = p5.y
        p7.x = p5.x - largo_del_mic / 2
        p7.y = p5.y
        ' The second circle lies just left of p7, and the diaphragm sits at its centre.
        punto1_circulo2.x = p7.x - diametro_circulo2
        punto1_circulo2.y = p7.y + diametro_circulo2 / 2
        punto2_circulo2.x = p7.x
        punto2_circulo2.y = p7.y - diametro_circulo2 / 2
        diafragma.x = p7.x - diametro_circulo2 / 2
        diafragma.y = p7.y
        ' The shift is added to x and subtracted from y for every computed point, after all points
        ' are derived, so the shape keeps its proportions. pr is not moved.
        Dim desp_x, desp_y As Double
        desp_x = 0.7399999999999984
        desp_y = 1.5999999999999996
        p1.x += desp_x
        p1.y -= desp_y
        p2.x += desp_x
        p2.y -= desp_y
        p3.x += desp_x
        p3.y -= desp_y
        p4.x += desp_x
        p4.y -= desp_y
        p5.x += desp_x
        p5.y -= desp_y
        p6.x += desp_x
        p6.y -= desp_y
        p7.x += desp_x
        p7.y -= desp_y
        diafragma.x += desp_x
        diafragma.y -= desp_y
        punto1_circulo1.x += desp_x
        punto1_circulo1.y -= desp_y
        punto1_circulo2.x += desp_x
        punto1_circulo2.y -= desp_y
        punto2_circulo1.x += desp_x
        punto2_circulo1.y -= desp_y
        punto2_circulo2.x += desp_x
        punto2_circulo2.y -= desp_y
    End Sub
    ''' <summary>
    ''' Converts degrees to radians. For example, 20 degrees gives about 0.349.
    ''' </summary>
    Function radian(ByVal angulo As Double)
        radian = angulo * Math.PI / 180
    End Function
End Class
