' Part of the obvobex form that keeps a frequency box on fixed nominal steps, clears and labels
' the drawing surfaces, places microphones from buttons or per-axis controls, and redraws the
' measuring line, the grid, the lines and the surfaces onto PictureBox1's bitmap. Positions are
' kept in world units and turned into pixels by ordenada for x and absisa for y. The drawing
' routines share the mouse state (xapreta, xahora, yapreta, yahora, linea_utilitaria) and the mode
' flags (borrando, dibujando, dibujando_superficie, midiendo) to decide colours and previews. Each
' microphone change ends with variacion_respuesta_frecuencia. The drawing routines draw into
' whatever bitmap PictureBox1 already holds, such as the white one borrar_campo installs.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form







#Region "controles_dibujo_inteligente"
    '*************************************************************************************************
    '*************************************************************************************************
    'CONTROL DE CAMBIOS DE FRECUENCIA
    '**************************************************************************************************
    '**************************************************************************************************



    Private Sub cajafrecuencia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cajafrecuencia.ValueChanged
        ' Upward snap to the nominal one-third-octave series from 20 to 20000: a value one above a
        ' step jumps to the next step, e.g. stepping up from 20 gives 21, which becomes 25. Values
        ' typed between steps, such as 22, match no rule and are kept.
        If cajafrecuencia.Value = 21 Then cajafrecuencia.Value = 25
        If cajafrecuencia.Value = 26 Then cajafrecuencia.Value = 31
        If cajafrecuencia.Value = 32 Then cajafrecuencia.Value = 40
        If cajafrecuencia.Value = 41 Then cajafrecuencia.Value = 50
        If cajafrecuencia.Value = 51 Then cajafrecuencia.Value = 63
        If cajafrecuencia.Value = 64 Then cajafrecuencia.Value = 80
        If cajafrecuencia.Value = 81 Then cajafrecuencia.Value = 100
        If cajafrecuencia.Value = 101 Then cajafrecuencia.Value = 125
        If cajafrecuencia.Value = 126 Then cajafrecuencia.Value = 160
        If cajafrecuencia.Value = 161 Then cajafrecuencia.Value = 200
        If cajafrecuencia.Value = 201 Then cajafrecuencia.Value = 250
        If cajafrecuencia.Value = 251 Then cajafrecuencia.Value = 315
        If cajafrecuencia.Value = 316 Then cajafrecuencia.Value = 400
        If cajafrecuencia.Value = 401 Then cajafrecuencia.Value = 500
        If cajafrecuencia.Value = 501 Then cajafrecuencia.Value = 630
        If cajafrecuencia.Value = 631 Then cajafrecuencia.Value = 800
        If cajafrecuencia.Value = 801 Then cajafrecuencia.Value = 1000
        If cajafrecuencia.Value = 1001 Then cajafrecuencia.Value = 1250
        If cajafrecuencia.Value = 1251 Then cajafrecuencia.Value = 1600
        If cajafrecuencia.Value = 1601 Then cajafrecuencia.Value = 2000
        If cajafrecuencia.Value = 2001 Then cajafrecuencia.Value = 2500
        If cajafrecuencia.Value = 2501 Then cajafrecuencia.Value = 3150
        If cajafrecuencia.Value = 3151 Then cajafrecuencia.Value = 4000
        If cajafrecuencia.Value = 4001 Then cajafrecuencia.Value = 5000
        If cajafrecuencia.Value = 5001 Then cajafrecuencia.Value = 6300
        If cajafrecuencia.Value = 6301 Then cajafrecuencia.Value = 8000
        If cajafrecuencia.Value = 8001 Then cajafrecuencia.Value = 10000
        If cajafrecuencia.Value = 10001 Then cajafrecuencia.Value = 12500
        If cajafrecuencia.Value = 12501 Then cajafrecuencia.Value = 16000
        If cajafrecuencia.Value = 16001 Then cajafrecuencia.Value = 20000
        ' Downward snap: a value one below a step falls to the previous step, e.g. stepping down
        ' from 25 gives 24, which becomes 20. No target value of either block equals any trigger
        ' value, so a value that has just been snapped is never snapped again.
        contracambio: If cajafrecuencia.Value = 24 Then cajafrecuencia.Value = 20
        If cajafrecuencia.Value = 30 Then cajafrecuencia.Value = 25
        If cajafrecuencia.Value = 39 Then cajafrecuencia.Value = 31
        If cajafrecuencia.Value = 49 Then cajafrecuencia.Value = 40
        If cajafrecuencia.Value = 62 Then cajafrecuencia.Value = 50
        If cajafrecuencia.Value = 79 Then cajafrecuencia.Value = 63
        If cajafrecuencia.Value = 99 Then cajafrecuencia.Value = 80
        If cajafrecuencia.Value = 124 Then cajafrecuencia.Value = 100
        If cajafrecuencia.Value = 159 Then cajafrecuencia.Value = 125
        If cajafrecuencia.Value = 199 Then cajafrecuencia.Value = 160
        If cajafrecuencia.Value = 249 Then cajafrecuencia.Value = 200
        If cajafrecuencia.Value = 314 Then cajafrecuencia.Value = 250
        If cajafrecuencia.Value = 399 Then cajafrecuencia.Value = 315
        If cajafrecuencia.Value = 499 Then cajafrecuencia.Value = 400
        If cajafrecuencia.Value = 629 Then cajafrecuencia.Value = 500
        If cajafrecuencia.Value = 799 Then cajafrecuencia.Value = 630
        If cajafrecuencia.Value = 999 Then cajafrecuencia.Value = 800
        If cajafrecuencia.Value = 1249 Then cajafrecuencia.Value = 1000
        If cajafrecuencia.Value = 1599 Then cajafrecuencia.Value = 1250
        If cajafrecuencia.Value = 1999 Then cajafrecuencia.Value = 1600
        If cajafrecuencia.Value = 2499 Then cajafrecuencia.Value = 2000
        If cajafrecuencia.Value = 3149 Then cajafrecuencia.Value = 2500
        If cajafrecuencia.Value = 3999 Then cajafrecuencia.Value = 3150
        If cajafrecuencia.Value = 4999 Then cajafrecuencia.Value = 4000
        If cajafrecuencia.Value = 6299 Then cajafrecuencia.Value = 5000
        If cajafrecuencia.Value = 7999 Then cajafrecuencia.Value = 6300
        If cajafrecuencia.Value = 9999 Then cajafrecuencia.Value = 8000
        If cajafrecuencia.Value = 12499 Then cajafrecuencia.Value = 10000
        If cajafrecuencia.Value = 15999 Then cajafrecuencia.Value = 12500
        If cajafrecuencia.Value = 19999 Then cajafrecuencia.Value = 16000
        '*************************************************************************************************
        '*************************************************************************************************
        'FIN CONTROL DE CAMBIOS DE FRECUENCIA
        '**************************************************************************************************
        '**************************************************************************************************
    End Sub
    ''' <summary>
    ''' Converts degrees to radians, e.g. 90 gives about 1.5708. With no return type declared, the
    ''' Double comes back as Object.
    ''' </summary>
    Public Function radian(ByVal angulo As Double)
        Return angulo * Math.PI / 180
    End Function

    Public Sub borrar_campo()
        Dim board As Bitmap
        Dim aa As Graphics
        ' The new bitmap takes PictureBox1's current size and is filled white, so anything drawn
        ' before is dropped.
        board = New Bitmap(PictureBox1.Width(), PictureBox1.Height())
        aa = Graphics.FromImage(board)
        aa.FillRectangle(Brushes.White, 0, 0, PictureBox1.Width(), PictureBox1.Height())
        aa.DrawImage(board, 0, 0)
        PictureBox1.Image = board
        aa.Dispose()
    End Sub
    Public Sub borrar_instalacion()
        Dim imagenfuente As Image
        Dim boardnuevo As Bitmap
        imagenfuente = bodega.borrador_instalacion.Image
        ' New Bitmap(Image) makes a separate copy, so drawing on PictureBox8 later leaves the
        ' blank template in bodega untouched.
        boardnuevo = New Bitmap(imagenfuente)
        PictureBox8.Image = boardnuevo
    End Sub
    Private Sub maneja_valores_versus_colores_tabla_nps()
        Dim imagen_origen As Image
        Dim borde As Pen
        Dim f As Font
        Dim f2 As Font
        Dim aux As Integer
        Dim aux1 As Integer
        Dim color As Color
        Dim board As Bitmap

        imagen_origen = colores.Image
        If colores_cambiados Then
            imagen_origen = colores.Image
        Else
            imagen_origen = colores.Image
        End If


        ' The labels are drawn on a copy of the current scale image, which is then put back into
        ' colores.
        board = New Bitmap(imagen_origen)
        colores.Image = board
        Dim aa As Graphics
        board = colores.Image
        aa = Graphics.FromImage(board)
        color = Color.Black

        borde = New Pen(color, 0)

        f = New Font("arial", 10)
        f2 = New Font("arial", 7)
        ' aux1 runs 50, 110, ..., 470, which gives eight labels 60 pixels apart. Each label is
        ' written 5 pixels above its mark.
        aux = 1
        aux1 = 50
        Do While aux1 < 500
            ' The label value drops by 6 per row from maximonps. With maximonps = 100 the labels
            ' read 100, 94, ... 58. The number is turned into text by implicit conversion.
            aa.DrawString(maximonps + 6 - (aux * 6), f, Brushes.Black, 0, aux1 - 5)
            aux += 1
            aux1 += 60
        Loop
        aa.DrawString(">124", f2, Brushes.Black, 1, 3)
        aa.DrawImage(board, 0, 0)
        colores.Image = board
    End Sub
    Private Sub dibujamicrofonos()

    End Sub
    ''' <summary>
    ''' One handler for all ten microphone buttons. It looks up which button sent the click and
    ''' places the matching microphone at the position held in xmemoria and ymemoria.
    ''' </summary>
    Private Sub mico10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mico1.Click, mico2.Click, mico3.Click, mico4.Click, mico5.Click, mico6.Click, mico7.Click, mico8.Click, mico9.Click, mico10.Click
        Dim aa As Integer
        aa = 1
        Do While aa <= 10
            ' micro, mic, controlMicsEstado, controlMicsX and controlMicsY are read at indices 1
            ' to 10, so each needs a slot at index 10.
            If sender.Equals(micro(aa)) Then

                mic(aa).estado = True
                ' Val reads the leading number of the text, and gives 0 for text that does not
                ' start with one. The value is scaled by unidad_de_medida and shifted by fixed
                ' offsets before it is stored.
                mic(aa).x = Val(xmemoria.Text) * unidad_de_medida + 0.7399999999999984
                mic(aa).y = Val(ymemoria.Text) * unidad_de_medida - 1.5999999999999996
                controlMicsEstado(aa).Checked = True
                mic(aa).actualizarp()
                ' controles_deshabilitados stays True only while the X and Y controls are written
                ' back. Dividing by unidad_de_medida turns the stored position back into the units
                ' the controls show.
                controles_deshabilitados = True
                controlMicsX(aa).Value = mic(aa).x / unidad_de_medida
                controlMicsY(aa).Value = mic(aa).y / unidad_de_medida
                controles_deshabilitados = False
            End If
            aa += 1
        Loop
        ' The response is recomputed once per click, after the search loop, whether or not a
        ' button matched.
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub mx10_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mx1.ValueChanged, mx2.ValueChanged, mx3.ValueChanged, mx4.ValueChanged, mx5.ValueChanged, mx6.ValueChanged, mx7.ValueChanged, mx8.ValueChanged, mx9.ValueChanged, mx10.ValueChanged
        Dim aa As Integer
        aa = 1
        Do While aa <= 10
            If sender.Equals(controlMicsX(aa)) Then
                ' Controls hold values in display units; multiplying by unidad_de_medida stores
                ' the world coordinate, and actualizarp refreshes the microphone before the
                ' response is recomputed.
                mic(aa).x = Convert.ToSingle(controlMicsX(aa).Value) * unidad_de_medida
                mic(aa).actualizarp()

            End If
            aa += 1
        Loop
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub my_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles my1.ValueChanged, my2.ValueChanged, my3.ValueChanged, my4.ValueChanged, my5.ValueChanged, my6.ValueChanged, my7.ValueChanged, my8.ValueChanged, my9.ValueChanged, my10.ValueChanged
        Dim aa As Integer
        aa = 1
        Do While aa <= 10
            If sender.Equals(controlMicsY(aa)) Then
                ' Y counterpart of the X handler, with the same scaling and refresh order.
                mic(aa).y = Convert.ToSingle(controlMicsY(aa).Value) * unidad_de_medida
                mic(aa).actualizarp()

            End If
            aa += 1
        Loop
        variacion_respuesta_frecuencia()
    End Sub
    Public Sub dibuja_linea_medicion()
        Dim board As Bitmap
        Dim a0 As Graphics
        Dim color As Color
        Dim diferencia_espaciosx As Double
        Dim diferencia_tiempos As Double
        Dim pres As Integer
        Dim pres1 As Integer
        Dim x10 As Integer
        Dim y10 As Integer
        Dim pos() As Point = New Point(2) {}
        Dim lapiz As Pen
        ' Draws over the existing image, which must be a Bitmap, so it works on top of whatever
        ' the other routines have drawn.
        board = PictureBox1.Image
        a0 = Graphics.FromImage(board)
        color = Color.Green

        lapiz = New Pen(color, 2)


        ' The green line is drawn only while the left button is held in measuring mode. It runs
        ' from the stored start point to the cursor.
        If Control.MouseButtons = MouseButtons.Left And midiendo = True Then
            ' ordenada maps x and absisa maps y to pixel coordinates, the same pairing used by
            ' every drawing routine here.
            x10 = ordenada(linea_utilitaria.x1)
            y10 = absisa(linea_utilitaria.y1)
            pres = ordenada(xahora)
            pres1 = absisa(yahora)
            a0.DrawLine(lapiz, x10, y10, pres, pres1)
            ' Euclidean distance in world units, cut toward zero to four decimals, e.g. 1.23456
            ' becomes 1.2345.
            diferencia_espaciosx = Math.Sqrt((yahora - linea_utilitaria.y1) ^ 2 + (xahora - linea_utilitaria.x1) ^ 2)
            diferencia_espaciosx *= 10000
            diferencia_espaciosx = Math.Truncate(diferencia_espaciosx)
            diferencia_espaciosx /= 10000
            ' Dividing by 340, scaling by 10000, truncating and dividing by 10 keeps the quotient
            ' times 1000 to one decimal, e.g. a distance of 3.4 gives 0.01, then 100, then 10.0.
            diferencia_tiempos = diferencia_espaciosx / 340
            diferencia_tiempos *= 10000
            diferencia_tiempos = Math.Truncate(diferencia_tiempos)
            diferencia_tiempos /= 10

        End If

        a0.DrawImage(board, 0, 0)
        PictureBox1.Image = board
        lapiz.Dispose()
        a0.Dispose()
    End Sub
    Public Sub dibuja_lineas()
        Dim board As Bitmap
        Dim a0 As Graphics
        Dim color As Color
        Dim pres As Integer
        Dim pres1 As Integer
        Dim pres2 As Integer
        Dim pres3 As Integer
        Dim aa As Integer
        Dim pos() As Point = New Point(2) {}
        ' lapiz_lineas is a shared pen, so a colour set here carries over to the following lines
        ' and later calls until it is set again.
        board = PictureBox1.Image
        a0 = Graphics.FromImage(board)
        color = Color.White
        ' Walks every slot of linea from 1 to 1000. Only slots whose estado is True are drawn.
        For aa = 1 To 1000
            ' Erase mode for lines (indicador_borrar = 1) with no drag in progress paints the line
            ' at indicedmenor red and the rest in color_dibujos.
            If borrando = True And indicador_borrar = 1 And boton_izquierdo_apretado = False Then

                If aa = indicedmenor Then

                    lapiz_lineas.Color = Color.Red
                Else

                    lapiz_lineas.Color = color_dibujos
                End If

            End If
            If linea(aa).estado = True Then
                pres = Math.Round(ordenada(linea(aa).x1))
                pres1 = Math.Round(absisa(linea(aa).y1))
                pres2 = Math.Round(ordenada(linea(aa).x2))
                pres3 = Math.Round(absisa(linea(aa).y2))
                ' A line whose endpoints round to the same pixel is lengthened by one pixel in y,
                ' so the segment has a nonzero length when drawn.
                If pres = pres2 And pres1 = pres3 Then
                    pres1 += 1

                End If
                If borrando = True And boton_izquierdo_apretado = True Then
                    ' While the erase box is being dragged, a line turns red only if both
                    ' endpoints lie strictly inside it. The box counts only when x grows and y
                    ' shrinks from the press point: pressing at (2,5) and moving to (6,1) selects
                    ' a line from (3,4) to (5,2).
                    If xapreta <> xahora And yapreta <> yahora Then

                        If linea(aa).x1 > xapreta And linea(aa).x1 < xahora And linea(aa).x2 > xapreta And linea(aa).x2 < xahora And linea(aa).y1 < yapreta And linea(aa).y1 > yahora And linea(aa).y2 < yapreta And linea(aa).y2 > yahora Then
                            lapiz_lineas.Color = Color.Red
                        Else

                            lapiz_lineas.Color = color_dibujos
                        End If

                    End If
                End If
                a0.DrawLine(lapiz_lineas, pres, pres1, pres2, pres3)
            End If
        Next
        ' Preview of the line being drawn, from the press point to the cursor, shown while the
        ' left button is held.
        If Control.MouseButtons = MouseButtons.Left And dibujando = True Then
            pres = ordenada(linea_utilitaria.x1)
            pres1 = absisa(linea_utilitaria.y1)
            pres2 = ordenada(xahora)
            pres3 = absisa(yahora)
            a0.DrawLine(lapiz_lineas, pres, pres1, pres2, pres3)
        End If
        a0.DrawImage(board, 0, 0)
        PictureBox1.Image = board
        a0.Dispose()
    End Sub
    Public Sub dibuja_rejilla_campo_sonoro()
        Dim board As Bitmap
        Dim a0 As Graphics
        Dim color As Color
        Dim i As Integer
        Dim pos() As Point = New Point(2) {}
        board = PictureBox1.Image
        a0 = Graphics.FromImage(board)
        color = Color.DarkGray
        Dim rellenar1 As New Pen(color, 0)
        ' Nine vertical lines at x = 50 to 450 and three horizontal lines at y = 50 to 150 pixels.
        ' A pen width of 0 draws one pixel wide.
        For i = 1 To 9

            a0.DrawLine(rellenar1, 50 * i, 0, 50 * i, PictureBox1.Height)
        Next
        For i = 1 To 3

            a0.DrawLine(rellenar1, 0, 50 * i, PictureBox1.Width, 50 * i)
        Next

        a0.DrawImage(board, 0, 0)
        PictureBox1.Image = board
    End Sub

    Public Sub dibuja_superficies()
        Dim board As Bitmap
        Dim a0 As Graphics
        Dim color As Color
        Dim pres As Int32
        Dim pres1 As Int32
        Dim pres2 As Int32
        Dim pres3 As Int32
        Dim aa As Integer
        Dim pos() As Point = New Point(2) {}
        board = PictureBox1.Image
        a0 = Graphics.FromImage(board)
        color = Color.White
        ' Same scheme as dibuja_lineas, applied to the piso surfaces. Erase highlighting here uses
        ' indicador_borrar = 3, and zero-length segments are not lengthened.
        For aa = 1 To numero_maximo_de_superficies
            ' dibujo rojo en la linea indicadora
            If borrando = True And indicador_borrar = 3 And boton_izquierdo_apretado = False Then

                If aa = indicedmenor Then

                    lapiz_superficies.Color = Color.Red
                Else

                    lapiz_superficies.Color = color_dibujos

                End If
            End If
            If piso(aa).estado = True Then

                pres = Math.Round(ordenada(piso(aa).p1.x))
                pres1 = Math.Round(absisa(piso(aa).p1.y))
                pres2 = Math.Round(ordenada(piso(aa).p2.x))
                pres3 = Math.Round(absisa(piso(aa).p2.y))
                If borrando = True And boton_izquierdo_apretado = True Then

                    If xapreta <> xahora And yapreta <> yahora Then
                        ' The same one-direction box test as for lines, checked on both endpoints
                        ' p1 and p2 of the surface.
                        If piso(aa).p1.x > xapreta And piso(aa).p1.x < xahora And piso(aa).p2.x > xapreta And piso(aa).p2.x < xahora And piso(aa).p1.y < yapreta And piso(aa).p1.y > yahora And piso(aa).p2.y < yapreta And piso(aa).p2.y > yahora Then
                            lapiz_superficies.Color = Color.Red
                        Else

                            lapiz_superficies.Color = color_dibujos

                        End If
                    End If
                End If
                a0.DrawLine(lapiz_superficies, pres, pres1, pres2, pres3)

            End If
        Next
        ' When the surface count has reached the maximum, no preview of a new surface is shown.
        ' The segments already drawn stay visible because they went straight into PictureBox1's
        ' own bitmap.
        If numerodesuperficies = numero_maximo_de_superficies Then Exit Sub
        If Control.MouseButtons = MouseButtons.Left And dibujando_superficie = True Then
            pres = ordenada(linea_utilitaria.x1)
            pres1 = absisa(linea_utilitaria.y1)
            pres2 = ordenada(xahora)
            pres3 = absisa(yahora)
            a0.DrawLine(lapiz_superficies, pres, pres1, pres2, pres3)
        End If

        a0.DrawImage(board, 0, 0)
        PictureBox1.Image = board
        a0.Dispose()
    End Sub
#End Region

End Class
