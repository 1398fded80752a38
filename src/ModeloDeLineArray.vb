''' <summary>
''' Describes one line-array cabinet model: a 31 by 72 pattern table, a 31-entry response, a maximum
''' level and a list of splay angles. generaImagenSimple builds the cabinet's four-vertex side
''' outline, which linearray copies into every active speaker.
''' </summary>
Public Class ModeloDeLineArray
    Public numeroDeModelo As Integer = 0
    Public name As String = ""
    Public patron(31, 72) As Double
    Public respuesta(31) As Double
    Public imagen As figura2d
    Public maxSpl As Double
    Public angulamiento(50) As Double
    Public numero_de_angulamientos As Integer = 5

    Public alto As Double = 1
    Public profundidad As Double = 1
    Public trasero As Double = 0.5

    ''' <summary>
    ''' Angle slots are used from index 1, so index 0 stays at zero.
    ''' </summary>
    Sub New()
        numero_de_angulamientos = 5
        angulamiento(1) = 0
        angulamiento(2) = 1
        angulamiento(3) = 2
        angulamiento(4) = 3
        angulamiento(5) = 4
        angulamiento(6) = 5
    End Sub

    ''' <summary>
    ''' The outline hangs from the origin. With the defaults (alto 1, profundidad 1, trasero 0.5)
    ''' the points are (0,0), (-1,-0.25), (-1,-0.75) and (0,-1), so the rear face is centred on the
    ''' front height.
    ''' </summary>
    Sub generaImagenSimple()
        imagen.numero_de_puntos = 4

        imagen.numero_de_lineas = 4

        imagen.vertice(1).X = 0
        imagen.vertice(1).Y = 0

        imagen.vertice(2).X = -profundidad
        imagen.vertice(2).Y = -(alto - trasero) / 2

        imagen.vertice(3).X = -profundidad
        imagen.vertice(3).Y = -(alto - trasero) / 2 - trasero

        imagen.vertice(4).X = 0
        imagen.vertice(4).Y = -alto

        ' The four pairs close the loop 1-2-3-4-1.
        imagen.par_de_puntos(1).numero_1 = 1
        imagen.par_de_puntos(1).numero_2 = 2
        imagen.par_de_puntos(2).numero_1 = 2
        imagen.par_de_puntos(2).numero_2 = 3
        imagen.par_de_puntos(3).numero_1 = 3
        imagen.par_de_puntos(3).numero_2 = 4
        imagen.par_de_puntos(4).numero_1 = 4
        imagen.par_de_puntos(4).numero_2 = 1

        ' Vertex 4 is the bottom anchor where linearray hangs the next cabinet.
        imagen.numeroDePuntoAnclajeSuperior = 1
        imagen.numeroDePuntoAnclajeInferior = 4

    End Sub
End Class
