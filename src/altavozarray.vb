' Holds one array element's settings: position x, y, points p1 to p6, pr and p_lejos, fixed length
' and angle constants, a table of angle values, and gain, delay, polarity and mute. The
' constructor creates the reductor and both figures, so they are never Nothing after construction.
' actualizarp moves only p1, and radian converts degrees to radians using PI imported here.
Imports System.Math
Public Class altavozarray
    Public name As String = "array"
    Public x, y As Double
    Public peso As Single = 46
    Public largo_vertical As Single = 0.344
    Public modelo As String
    Public imagen As figura2d
    Public imagen_instalacion As figura2d
    ''' <summary>
    ''' angulamiento has indices 0 to 30, so it holds 31 entries; indice_de_angulamiento_actual
    ''' starts at 1.
    ''' </summary>
    Public angulamiento(30) As Single
    Public numero_de_angulamientos As Single = 5
    Public indice_de_angulamiento_actual As Integer = 1
    Public p1, p2, p3, p4, p5, p6, pr, p_lejos As New punto
    Public estado As Boolean
    Public polaridad As Double
    Public mute As Integer = 1
    Public gain, delay As Double
    Public p1p2 As Double = 0.24
    Public p1p3 As Double = 0.419447
    Public p1p4 As Double = 0.344
    Public p1p5 As Double = 0.47328
    Public p1p6 As Double = 0.3563509
    Public p1pr As Double = 0.2097236277
    Public angulop1p2 As Double = 0
    Public angulop1p3 As Double = 304.90250000000003
    Public angulop1p4 As Double = 270
    Public angulop1p5 As Double = 221.40230653
    Public angulop1p6 As Double = 184.99063
    Public angulop1pr As Double = 304.9024956
    Public distancia, amplitud, angulo, angulodefase, reduccion_angulo, reduccion_crossover, reduccion_frecuencia As Double
    Public alfa, beta, indicepolar As Integer
    Public max_spl As Double
    Public reductor As reductor_polar
    Private pp(6) As Point
    Sub New()
        mute = 1
        reductor = New reductor_polar
        imagen = New figura2d
        imagen_instalacion = New figura2d
    End Sub
    Sub actualizarp()
        ' Only p1 follows x and y; p2 to p6, pr and p_lejos are left unchanged here.
        p1.x = x
        p1.y = y
    End Sub
    Function radian(ByVal angulo As Double)
        Return angulo * PI / 180
    End Function
End Class
