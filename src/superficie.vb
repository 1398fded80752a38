''' <summary>
''' Samples the straight line between p1 and p2 into evenly spaced points, each raised by
''' alto_del_publico. actualizar_valores derives the slope m and intercept c, then fills punto from
''' index 0 to numero_de_pasos, along with punto_inicial and punto_final. It needs p1.x to differ
''' from p2.x, or m is not finite.
''' </summary>
Public Class superficie
    Public alto_del_publico As Double = 1.6
    Public p1, p2 As New punto
    Public estado As Boolean
    Public distancia As Double
    Public angulo As Double
    Public numero_de_pasos As Integer
    Public m, c As Double
    Public angulo_maximo As Double
    Public ancho_de_division As Double = 5


    Public numero_maximo_de_puntos As Integer = 1000
    ''' <summary>
    ''' Holds numero_maximo_de_puntos + 1 entries (0 to 1000), so numero_de_pasos must not exceed
    ''' 1000.
    ''' </summary>
    Public punto(numero_maximo_de_puntos) As punto
    Public punto_final As punto
    Public punto_inicial As punto
    Public lapiz As New Pen(Color.Black, 3)
    Public largox As Double
    Public Sub actualizar_valores()
        Dim ea As Integer
        m = (p1.y - p2.y) / (p1.x - p2.x)
        c = p2.y - m * p2.x
        largox = Math.Abs(p2.x - p1.x)
        ' Steps go from p1 toward p2. For example, p1.x = 0 and p2.x = 23 give points at 0,
        ' 5, 10, 15 and 20, with punto_final at 23.
        numero_de_pasos = Math.Truncate(largox / ancho_de_division)
        For ea = 0 To numero_de_pasos

            punto(ea).x = p1.x + ea * ancho_de_division * Math.Sign(p2.x - p1.x)
            ' Example: m = 0.5, c = 1 and x = 10 give y = 5 + 1 + 1.6 = 7.6.
            punto(ea).y = m * (p1.x + ea * ancho_de_division * Math.Sign(p2.x - p1.x)) + c + alto_del_publico
        Next
        punto_final.x = p2.x
        punto_final.y = p2.y + alto_del_publico

        punto_inicial.x = p1.x
        punto_inicial.y = p1.y + alto_del_publico
    End Sub
    Public Sub New()
        Dim y As Integer


        For y = 0 To 1000 Step 1
            punto(y) = New punto
        Next
        punto_final = New punto
        punto_inicial = New punto
    End Sub

End Class
