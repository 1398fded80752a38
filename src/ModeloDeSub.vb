''' <summary>
''' Describes one sub-bass model, with pattern, response and level tables like the line-array model.
''' generaImagenSimple builds its rectangular side outline, which linearray copies into its sub
''' slots and stacks above the speakers.
''' </summary>
Public Class ModeloDeSub
    Public numeroDeModelo As Integer = 0
    Public name As String = ""
    Public patron(31, 72) As Double
    Public respuesta(31) As Double
    Public imagen As figura2d
    Public maxSpl As Double = 100

    Public alto As Double = 1
    Public profundidad As Double = 1
    Public trasero As Double = 0.5
    Sub New()

    End Sub

    ''' <summary>
    ''' Unlike the line-array outline, this rectangle is centred on the origin. With alto 1 and
    ''' profundidad 1 it spans (0,0.5) to (-1,-0.5). For that reason linearray places each sub half
    ''' a height below its top edge.
    ''' </summary>
    Sub generaImagenSimple()
        imagen.numero_de_puntos = 4

        imagen.numero_de_lineas = 4

        imagen.vertice(1).X = 0
        imagen.vertice(1).Y = alto / 2

        imagen.vertice(2).X = -profundidad
        imagen.vertice(2).Y = alto / 2

        imagen.vertice(3).X = -profundidad
        imagen.vertice(3).Y = -alto / 2

        imagen.vertice(4).X = 0
        imagen.vertice(4).Y = -alto / 2

        ' The edges close the loop 1-2-3-4-1.
        imagen.par_de_puntos(1).numero_1 = 1
        imagen.par_de_puntos(1).numero_2 = 2
        imagen.par_de_puntos(2).numero_1 = 2
        imagen.par_de_puntos(2).numero_2 = 3
        imagen.par_de_puntos(3).numero_1 = 3
        imagen.par_de_puntos(3).numero_2 = 4
        imagen.par_de_puntos(4).numero_1 = 4
        imagen.par_de_puntos(4).numero_2 = 1

        imagen.numeroDePuntoAnclajeSuperior = 1
        imagen.numeroDePuntoAnclajeInferior = 4

    End Sub
End Class
