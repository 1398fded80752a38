' Handles the mouse over the plotting picture box. Each mouse position is turned into world
' coordinates using the zoom factor and the view's lower-left origin, and the rounded value is
' shown in two text boxes. A left-button drag with no tool active pans the view. While erasing,
' the code finds the line, surface edge or human nearest the cursor and leaves its index and kind
' in shared fields. Redraws always call borrar_campo before DIBUJADOR, and the selection box and
' grid are painted straight into the displayed bitmap.
Imports System.IO.Ports

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Private Sub botongenerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles botongenerar.Click

        decisionnueva()

    End Sub

    Private Sub decisionnueva()

        GENERADOR(1)
    End Sub
    ''' <summary>
    ''' The coordinates were written with a period decimal, which Val reads regardless of culture.
    ''' They reach the x and y controls only while arrayelipsis.estado is False.
    ''' </summary>
    Private Sub PictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        xmemoria.Text = xinmediato.Text
        ymemoria.Text = yinmediato.Text

        If arrayelipsis.estado = False Then
            x.Value = Val(xmemoria.Text)
            y.Value = Val(ymemoria.Text)
        Else

        End If

    End Sub

    Private Sub MOVE_PICTUREBOX1()
        Exit Sub

    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        Dim pend, intercept, distanc, maximadistancia As Double
        Dim lin, sup As Integer
        Dim Pun, Pbovino As New punto

        If MouseButtons = Windows.Forms.MouseButtons.Left Then

            boton_izquierdo_apretado = True


            If dibujando Then
                ' Pixel to world: divide by 10 and flip y, because bitmap rows grow downward, then
                ' apply zoom and origin. With e.X=250, factorzoom=2 and xizquierdo=5, the result
                ' is 25/2+5=17.5.
                Pun.x = e.X / 10
                Pun.y = (PictureBox1.Height - e.Y) / 10

                Pun.x = Pun.x / factorzoom + xizquierdo
                Pun.y = Pun.y / factorzoom + yabajo

                xahora = Pun.x
                yahora = Pun.y

                ' Divides by unidad_de_medida and rounds to two decimals. Replace turns a culture
                ' comma into a period so the text can be read back with Val, for example 17.5
                ' rather than 17,5.
                xinmediato.Text = Replace(Math.Round(Pun.x / unidad_de_medida * 100) / 100, ",", ".")
                yinmediato.Text = Replace(Math.Round(Pun.y / unidad_de_medida * 100) / 100, ",", ".")
            ElseIf dibujando_superficie Then
                Pun.x = e.X / 10
                Pun.y = (PictureBox1.Height - e.Y) / 10

                Pun.x = Pun.x / factorzoom + xizquierdo
                Pun.y = Pun.y / factorzoom + yabajo

                xahora = Pun.x
                yahora = Pun.y

                xinmediato.Text = Replace(Math.Round(Pun.x / unidad_de_medida * 100) / 100, ",", ".")
                yinmediato.Text = Replace(Math.Round(Pun.y / unidad_de_medida * 100) / 100, ",", ".")
            ElseIf midiendo Then
                Pun.x = e.X / 10
                Pun.y = (PictureBox1.Height - e.Y) / 10

                Pun.x = Pun.x / factorzoom + xizquierdo
                Pun.y = Pun.y / factorzoom + yabajo

                xahora = Pun.x
                yahora = Pun.y
                xinmediato.Text = Replace(Math.Round(Pun.x / unidad_de_medida * 100) / 100, ",", ".")
                yinmediato.Text = Replace(Math.Round(Pun.y / unidad_de_medida * 100) / 100, ",", ".")

                'INICIA MOVIMIENTOS CON LA PISTA DE MOUSE APRETADO
            ElseIf borrando = False Then

                PictureBox1.Cursor = Cursors.Hand

                Pun.x = e.X / 10
                Pun.y = (PictureBox1.Height - e.Y) / 10

                ' Uses the saved origin xizquierdo__/yabajo__ rather than the live one, so
                ' subtracting xinicio/yinicio gives the total drag displacement instead of an
                ' amount that builds up on each move.
                Pun.x = Pun.x / factorzoom + xizquierdo__
                Pun.y = Pun.y / factorzoom + yabajo__

                Pun.x = Pun.x - xinicio
                Pun.y = Pun.y - yinicio

                ' The origin moves opposite to the drag so the content follows the cursor, and the
                ' window keeps its width ancho. With xizquierdo__=10, a start at 12 and the cursor
                ' now at 15, the displacement is 3, so xizquierdo becomes 7.
                xizquierdo = xizquierdo__ - Pun.x
                xderecho = xizquierdo + ancho


                yabajo = yabajo__ - Pun.y
                yarriba = yabajo + alto

                ' Clamps keep the window inside the min/max bounds while keeping its size. If
                ' ancho is larger than xmaximo-xminimo, the second clamp runs last and wins.
                If xizquierdo < xminimo Then
                    xizquierdo = xminimo
                    xderecho = xizquierdo + ancho
                End If
                If xderecho > xmaximo Then
                    xderecho = xmaximo
                    xizquierdo = xderecho - ancho
                End If

                If yabajo < yminimo Then
                    yabajo = yminimo
                    yarriba = yabajo + alto
                End If
                If yarriba > ymaximo Then
                    yarriba = ymaximo
                    yabajo = yarriba - alto
                End If
                borrar_campo()
                DIBUJADOR()

            End If
        Else

            ' With no button held, only the cursor and the coordinate readout change.
            PictureBox1.Cursor = Cursors.Cross

            Pun.x = e.X / 10
            Pun.y = (PictureBox1.Height - e.Y) / 10

            Pun.x = Pun.x / factorzoom + xizquierdo
            Pun.y = Pun.y / factorzoom + yabajo

            xahora = Pun.x
            yahora = Pun.y


            xinmediato.Text = Replace(Math.Round(Pun.x / unidad_de_medida * 100) / 100, ",", ".")
            yinmediato.Text = Replace(Math.Round(Pun.y / unidad_de_medida * 100) / 100, ",", ".")


        End If

        ' The starting threshold of 1000 means objects farther away are never chosen, and
        ' indicedmenor/indicador_borrar then keep their earlier values. Kinds are 1 for a line, 3
        ' for a surface and 2 for a human. Because the test is strictly less-than and the loops
        ' run in that order, a tie goes to the earlier kind.
        maximadistancia = 1000
        Dim xbusca, ybusca As Double
        ' Captured before the erase block below recomputes xahora and yahora.
        xbusca = xahora
        ybusca = yahora

        Dim xini, xfin, yini, yfin As Double

        If borrando = True Then
            Pun.x = e.X / 10
            Pun.y = (PictureBox1.Height - e.Y) / 10

            Pun.x = Pun.x / factorzoom + xizquierdo
            Pun.y = Pun.y / factorzoom + yabajo

            xahora = Pun.x
            yahora = Pun.y


            xinmediato.Text = Replace(Math.Round(Pun.x / unidad_de_medida * 100) / 100, ",", ".")
            yinmediato.Text = Replace(Math.Round(Pun.y / unidad_de_medida * 100) / 100, ",", ".")

            ' All 1000 line slots are scanned, and only active ones are measured.
            For lin = 1 To 1000
                If linea(lin).estado = True Then
                    xini = linea(lin).x1
                    xfin = linea(lin).x2
                    yini = linea(lin).y1
                    yfin = linea(lin).y2
                    'hallola perpendicular y encuntnr el punto de interseccion
                    pend = (yfin - yini) / (xfin - xini)

                    ' Distance from the point to the infinite line y=mx+b through the segment, so
                    ' a point beyond an endpoint can still score near zero. For the segment
                    ' (0,0)-(4,4) and the point (0,2), the result is |0-2|/√2 ≈ 1.41.
                    intercept = yfin - (pend * xfin)
                    distanc = Math.Abs((pend * xbusca) - ybusca + intercept) / Math.Sqrt(pend * pend + 1)

                    ' For a vertical segment the slope division gives infinity or NaN, so the
                    ' horizontal gap replaces it.
                    If xfin = xini Then
                        distanc = Math.Abs(xbusca - xini)
                    End If
                    linea(lin).distancia = distanc
                    If distanc < maximadistancia Then
                        maximadistancia = distanc
                        indicedmenor = lin
                        indicador_borrar = 1
                    End If
                End If
            Next lin

            ' Only the p1-p2 edge of each active surface is measured, using the same line formula.
            For sup = 1 To numero_maximo_de_superficies

                If piso(sup).estado = True Then
                    xini = piso(sup).p1.x
                    xfin = piso(sup).p2.x
                    yini = piso(sup).p1.y
                    yfin = piso(sup).p2.y
                    'hallola perpendicular y encuntnr el punto de interseccion
                    pend = (yfin - yini) / (xfin - xini)
                    intercept = yfin - (pend * xfin)
                    distanc = Math.Abs((pend * xbusca) - ybusca + intercept) / Math.Sqrt(pend * pend + 1)
                    If xfin = xini Then
                        distanc = Math.Abs(xbusca - xini)
                    End If
                    linea(sup).distancia = distanc
                    If distanc < maximadistancia Then
                        maximadistancia = distanc
                        indicedmenor = sup
                        indicador_borrar = 3
                    End If
                End If
            Next
            ' Humans are measured by straight-line distance to their corazon point.
            For lin = 1 To numero_maximo_de_humanos

                If humano(lin).estado = True Then
                    xini = humano(lin).corazon.x
                    yini = humano(lin).corazon.y
                    distanc = Math.Sqrt((xini - xbusca) ^ 2 + (yini - ybusca) ^ 2)

                    humano(lin).distancia = distanc
                    If distanc < maximadistancia Then
                        maximadistancia = distanc
                        indicedmenor = lin
                        indicador_borrar = 2
                    End If


                End If

            Next lin


        End If


        ' While any tool is active, every mouse move redraws the whole field.
        If dibujando = True Or borrando = True Or dibujando_superficie = True Or midiendo = True Then
            borrar_campo()
            DIBUJADOR()

        End If

        ' Keeps keyboard input going to the picture box after each move.
        PictureBox1.Focus()

    End Sub


    ''' <summary>
    ''' Outlines the rectangle between the press point (xapreta, yapreta) and the current point,
    ''' converted to pixels by ordenada and absisa. It draws on the picture box's own image, so it
    ''' stays until the field is redrawn.
    ''' </summary>
    Public Sub dibuja_cuadradito_seleccion()

        Dim g As Graphics
        Dim colorfondo As Color
        Dim portada_ As Bitmap

        Dim ordenadaizquierda, ordenadaderecha, abcisaarriba, abcisabajo As Integer

        Dim arregloconvertirabinario(2) As Point


        portada_ = PictureBox1.Image
        g = Graphics.FromImage(portada_)
        colorfondo = Color.White

        ordenadaizquierda = ordenada(xapreta)
        ordenadaderecha = ordenada(xahora)

        abcisaarriba = absisa(yapreta)
        abcisabajo = absisa(yahora)


        g.DrawLine(lapiz_cuadradito_seleccion, ordenadaizquierda, abcisaarriba, ordenadaizquierda, abcisabajo)
        g.DrawLine(lapiz_cuadradito_seleccion, ordenadaizquierda, abcisaarriba, ordenadaderecha, abcisaarriba)
        g.DrawLine(lapiz_cuadradito_seleccion, ordenadaderecha, abcisaarriba, ordenadaderecha, abcisabajo)
        g.DrawLine(lapiz_cuadradito_seleccion, ordenadaizquierda, abcisabajo, ordenadaderecha, abcisabajo)

        g.DrawImage(portada_, 0, 0)
        g.Dispose()

        PictureBox1.Image = portada_

    End Sub

    Private Sub dibujargrilla()
        Dim b, a As Integer

        ' This is the displayed image itself, so the grid is drawn in place.
        Dim bitmapa2 As Bitmap = PictureBox1.Image

        ' Vertical lines every 10 pixels, which is one world unit at zoom 1 given the /10
        ' conversion. The 500×300 bounds are fixed, so SetPixel throws on a smaller image.
        For b = 0 To 499 Step 10

            For a = 0 To 299
                bitmapa2.SetPixel(b, a, Color.Silver)
            Next
        Next

        For b = 0 To 299 Step 10

            For a = 0 To 499
                bitmapa2.SetPixel(a, b, Color.Silver)
            Next
        Next

        PictureBox1.Image = bitmapa2
    End Sub
    Private Sub botoncrearcaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        crearcaja.Visible = True
    End Sub


End Class
