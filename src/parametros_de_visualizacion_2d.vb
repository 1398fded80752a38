''' <summary>
''' Maps world coordinates to picturebox pixels and zooms a window about an anchor point. ordenada
''' and absisa scale by factor_de_zoom_inicial times factorzoom, and absisa flips y so larger values
''' sit higher. Callers set x_inmediato and y_inmediato, then call zoomin or zoomout with the
''' picturebox height. Each call steps ancho, rederives factorzoom and alto, keeps the anchor on its
''' pixel and clamps the window inside the limits.
''' </summary>
Public Class parametros_de_visualizacion_2d
    Public x_inmediato, y_inmediato, factor_de_zoom_inicial, anchomaximo, anchominimo, altomaximo, altominimo As Double
    Public xmaximo, xminimo As Double
    Public ymaximo, yminimo As Double
    Public ancho_inicial, alto_inicial As Double
    Public xizquierdo_inicial, xderecho_inicial, yabajo_inicial, yarriba_inicial As Double
    Public xizquierdo, xderecho, yabajo, yarriba, ancho, alto, factorzoom, cantidad_de_variacion_de_ancho_asociada_a_zoom As Double
    Public xizquierdo__, yabajo__, xinicio, yinicio As Double
    ''' <summary>
    ''' Pixel column for world x: after New the scale is 10*10 = 100, so x 2.5 gives 100*(2.5-2) =
    ''' 50.
    ''' </summary>
    Public Function ordenada(ByVal x As Double)
        x = factorzoom * factor_de_zoom_inicial * (x - xizquierdo)
        Return x
    End Function
    ''' <summary>
    ''' Pixel row counted from the top: with height 500 and yabajo 0, y 1 gives 500-100 = 400.
    ''' </summary>
    Public Function absisa(ByVal y As Double, ByVal height_de_picturebox As Integer)
        y = height_de_picturebox - factor_de_zoom_inicial * factorzoom * (y - yabajo)
        Return y
    End Function
    Public Sub zoomin(ByVal picturebox_height As Integer)
        Dim x, y, anchoa, aaltoa As Double
        x = x_inmediato
        y = y_inmediato
        ' The anchor's pixel position is taken at the old scale, so the new window can put the
        ' anchor back on the same pixel.
        anchoa = (x - xizquierdo) * factor_de_zoom_inicial * factorzoom
        aaltoa = picturebox_height - (y - yabajo) * factorzoom * factor_de_zoom_inicial

        ' Shrinking stops once ancho reaches anchominimo; from the default 3 with step 1 the width
        ' goes 3, 2, 1.
        If ancho > anchominimo Then
            ancho = ancho - cantidad_de_variacion_de_ancho_asociada_a_zoom
            ' Zoom is the ratio of the starting width to the current width, and alto follows it,
            ' so alto/ancho stays 50/30.
            factorzoom = ancho_inicial / ancho
            alto = alto_inicial / factorzoom

            ' Example: anchor x 3.5, xizquierdo 2 and scale 100 give anchoa 150; at width 2 the
            ' scale is 150, so xizquierdo becomes 3.5-1 = 2.5.
            xizquierdo = x - anchoa / (factor_de_zoom_inicial * factorzoom)
            xderecho = xizquierdo + ancho
            yabajo = y - (picturebox_height - aaltoa) / (factor_de_zoom_inicial * factorzoom)
            yarriba = yabajo + alto
            ' These checks slide the window without resizing it; when both checks on one axis
            ' apply, the later one decides.
            If xizquierdo < xminimo Then
                xizquierdo = xminimo
                xderecho = xminimo + ancho
            End If
            If xderecho > xmaximo Then
                xderecho = xmaximo
                xizquierdo = xmaximo - ancho
            End If
            If yabajo < yminimo Then
                yabajo = yminimo
                yarriba = yabajo + alto
            End If
            If yarriba > ymaximo Then
                yarriba = ymaximo
                yabajo = ymaximo - alto
            End If
        End If
    End Sub

    Public Sub zoomout(ByVal picturebox_height As Integer)
        Dim x, y, anchoa, aaltoa As Double
        x = x_inmediato
        y = y_inmediato
        anchoa = (x - xizquierdo) * factor_de_zoom_inicial * factorzoom
        aaltoa = picturebox_height - (y - yabajo) * factorzoom * factor_de_zoom_inicial

        ' Growth stops only when ancho equals anchomaximo exactly; with step 1 from an integer
        ' width, it lands on 150.
        If ancho <> anchomaximo Then
            ancho = ancho + cantidad_de_variacion_de_ancho_asociada_a_zoom
            factorzoom = ancho_inicial / ancho
            alto = alto_inicial / factorzoom

            xizquierdo = x - anchoa / (factor_de_zoom_inicial * factorzoom)
            xderecho = xizquierdo + ancho
            yabajo = y - (picturebox_height - aaltoa) / (factor_de_zoom_inicial * factorzoom)
            yarriba = yabajo + alto

            If xizquierdo < xminimo Then
                xizquierdo = xminimo
                xderecho = xminimo + ancho
            End If
            If xderecho > xmaximo Then
                xderecho = xmaximo
                xizquierdo = xmaximo - ancho
            End If
            If yabajo < yminimo Then
                yabajo = yminimo
                yarriba = yabajo + alto
            End If
            If yarriba > ymaximo Then
                yarriba = ymaximo
                yabajo = ymaximo - alto
            End If
        End If
    End Sub

    Public Sub New()
        factor_de_zoom_inicial = 10
        anchomaximo = 150
        anchominimo = 1
        altomaximo = 90
        altominimo = 15

        xmaximo = 150
        xminimo = -50

        ymaximo = 90
        yminimo = -50


        ancho_inicial = 30
        alto_inicial = 50
        xizquierdo_inicial = 0
        xderecho_inicial = xizquierdo_inicial + ancho_inicial
        yabajo_inicial = 0
        yarriba_inicial = yabajo_inicial + alto_inicial

        xizquierdo = xizquierdo_inicial
        xderecho = xizquierdo_inicial + ancho_inicial
        yabajo = yabajo_inicial
        yarriba = yabajo_inicial + alto_inicial

        ancho = ancho_inicial
        alto = alto_inicial
        factorzoom = ancho_inicial / ancho

        cantidad_de_variacion_de_ancho_asociada_a_zoom = 1


        ' Replaces the window set above with a 3 by 5 view, x 2 to 5 and y 0 to 5. factorzoom
        ' becomes 30/3 = 10, which is 100 pixels per unit.
        ancho = 3
        xizquierdo = 2
        xderecho = xizquierdo + ancho
        alto = 5
        yabajo = 0
        yarriba = yabajo + alto
        factorzoom = ancho_inicial / ancho

    End Sub

End Class
