' Renders the sound-field view in PictureBox1 by copying its current image into a new bitmap,
' drawing layers on that copy, and swapping the copy in. DIBUJADOR drives each pass in a fixed
' order: axis labels and the optional grid, the line array, floor and audience segments,
' subwoofers, then microphones, so later layers paint over earlier ones. Each helper takes the
' Graphics and hands the same one back. Model points become pixels through ordenada for X and
' absisa for Y. absisa and the axis-label arithmetic read the same factorzoom and yabajo, so
' labels and shapes line up only when those fields are fixed for the whole pass. The mouse-wheel
' handler sends zoom steps to whichever views have their mouse flag set.
Imports System.Math

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Maps a model Y value to a pixel row, flipped so larger Y sits higher on screen. The scale is
    ''' 10 pixels per unit times factorzoom, and yabajo lands on the bottom edge. Example: Height
    ''' 500, factorzoom 2, yabajo 0, y 5 gives 500 - 100 = 400. Math.Round with no mode rounds
    ''' halves to even.
    ''' </summary>
    Function absisa(ByVal y_ As Double)
        y_ = PictureBox1.Height - 10 * factorzoom * (y_ - yabajo)
        absisa = CInt(Math.Round(y_))
    End Function
    Private Sub SCROLLL()

    End Sub
    ''' <summary>
    ''' Each flag is tested on its own, so one wheel step can zoom several views if more than one
    ''' flag is set. The field view zooms in on a positive Delta, while the aerial, frequency,
    ''' dB-grid and installation views zoom in on a negative Delta.
    ''' </summary>
    Private Sub supermousewheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If mouse_campo = True Then
            If e.Delta > 0 Then Call zoomin2()
            If e.Delta < 0 Then Call zoomout2()
        End If
        If mouse_aereo = True Then
            If e.Delta < 0 Then Call zoomin_aereo()
            If e.Delta > 0 Then Call zoomout_aereo()
        End If
        If mouse_frecuencia = True Then
            If e.Delta < 0 Then Call zoomin_frecuencia()
            If e.Delta > 0 Then Call zoomout_frecuencia()
        End If
        If mouse_rejilla_db = True Then
            If e.Delta < 0 Then Call zoomin_rejilla_db()
            If e.Delta > 0 Then Call zoomout_rejilla_db()
        End If
        If mouse_instalacion = True Then
            If e.Delta < 0 Then Call vision.zoomin(PictureBox8.Height)
            If e.Delta > 0 Then Call vision.zoomout(PictureBox8.Height)

            ' Only the installation view is redrawn here, after its zoom changes.
            Call dibujar_line_array_INSTALACION()
        End If

    End Sub
    ''' <summary>
    ''' Draws the axis tick labels, and the full grid when dibujar_rejillas_campo_sonoro is set. The
    ''' left labels invert absisa, so each label shows the model Y at its row.
    ''' </summary>
    Function dibujaRejillas(ByVal campo As Graphics)
        Dim i As Integer
        Dim ejehor, ejever As Single
        Dim lapizdeeje As Pen
        Dim lapizderejilla As Pen
        Dim tipoletra As Font
        lapizdeeje = New Pen(Color.Black, 0)
        lapizderejilla = New Pen(Color.LightGray, 0)
        tipoletra = New Font("arial", 10)
        ' The loop stops at Height - 1, so no label is drawn on the bottom pixel row.
        For i = 50 To PictureBox1.Height - 1 Step 50
            ' Pixel row to value, rounded to one decimal in the chosen unit. Example: Height 500,
            ' i 100, factorzoom 2, yabajo 0, unidad_de_medida 1 gives 400/10 = 40, then /2 = 20,
            ' then a label of "20".
            ejever = (PictureBox1.Height - i) / 10
            ejever = ejever / factorzoom + yabajo
            ejever = ejever / unidad_de_medida
            ejever = ejever * 10
            ejever = Round(ejever)
            ejever = ejever / 10
            campo.DrawString(ejever & letra_de_unidad_de_medida, tipoletra, Brushes.Black, 4, i - 8)
            campo.DrawLine(lapizderejilla, 45, i, 60, i)
        Next
        ' Bottom labels run every 100 pixels from x = 50. The value is i/10/factorzoom +
        ' xizquierdo, scaled and rounded like the left axis.
        For i = 50 To PictureBox1.Width Step 100
            ejehor = i / 10
            ejehor = ejehor / factorzoom + xizquierdo
            ejehor = ejehor / unidad_de_medida
            ejehor = ejehor * 10
            ejehor = Round(ejehor)
            ejehor = ejehor / 10
            campo.DrawString(ejehor & letra_de_unidad_de_medida, tipoletra, Brushes.Black, i - 14, PictureBox1.Height - 17)
            campo.DrawLine(lapizderejilla, i, PictureBox1.Height - 20, i, PictureBox1.Height - 30)
        Next
        If dibujar_rejillas_campo_sonoro Then
            For i = 50 To PictureBox1.Height - 1 Step 50
                campo.DrawLine(lapizderejilla, 45, i, PictureBox1.Width, i)
            Next
            ' Grid lines are spaced 50 pixels on both axes. Vertical lines stop 20 pixels above
            ' the bottom to leave room for the labels.
            For i = 50 To PictureBox1.Width Step 50
                campo.DrawLine(lapizderejilla, i, PictureBox1.Height - 20, i, 0)
            Next
        End If
        lapizdeeje.Dispose()
        lapizderejilla.Dispose()
        tipoletra.Dispose()
        dibujaRejillas = campo
    End Function
    ''' <summary>
    ''' Only entries with estado set are drawn. For each one, actualizarp runs first, then every
    ''' model point p(j) is converted to a screen point punto(j). Each line takes its two endpoints
    ''' from those points by the indices in par_de_puntos, so the points must be converted before
    ''' the lines are built. Indices start at 1.
    ''' </summary>
    Function dibujaSubs(ByVal campo As Graphics)
        Dim i, j As Integer
        Dim tipoletra As Font
        For i = 1 To numeromaximodesubbajos
            If subbajo(i).estado = True Then
                subbajo(i).actualizarp()
                For j = 1 To subbajo(i).imagen.numero_de_puntos
                    subbajo(i).imagen.punto(j).X = ordenada(subbajo(i).imagen.p(j).X)
                    subbajo(i).imagen.punto(j).Y = absisa(subbajo(i).imagen.p(j).Y)
                Next
                For j = 1 To subbajo(i).imagen.numero_de_lineas
                    subbajo(i).imagen.linea(j).p(1) = subbajo(i).imagen.punto(subbajo(i).imagen.par_de_puntos(j).numero_1)
                    subbajo(i).imagen.linea(j).p(2) = subbajo(i).imagen.punto(subbajo(i).imagen.par_de_puntos(j).numero_2)
                Next
                For j = 1 To subbajo(i).imagen.numero_de_lineas
                    campo.DrawLine(lapiz_sub, subbajo(i).imagen.linea(j).p(1), subbajo(i).imagen.linea(j).p(2))
                Next
            End If
        Next

        ' Numbers go in a second pass so no outline covers them. Each number is placed at that
        ' sub's punto(1), which the loop above must already have converted. The font size scales
        ' with factorzoom, which must be positive for the Font constructor to accept it.
        tipoletra = New Font("arial", 5 * factorzoom)
        For i = 1 To numeromaximodesubbajos
            If subbajo(i).estado = True Then
                campo.DrawString(i, tipoletra, pinta_color_texto, subbajo(i).imagen.punto(1).X + subbajo(i).lugarnumerox * factorzoom, subbajo(i).imagen.punto(1).Y + subbajo(i).lugarnumeroy * factorzoom)

            End If
        Next
        tipoletra.Dispose()
        dibujaSubs = campo
    End Function
    ''' <summary>
    ''' Screen points are computed for all 10 mics, whether active or not, but only those with
    ''' estado set are drawn. Index 0 of each array is never used.
    ''' </summary>
    Function dibujaMics(ByVal campo As Graphics)
        Dim num_circulo2(10) As Point
        Dim num_cuerpo_palo_numero(10, 7) As Point
        Dim num_palo(10) As Point, cir2_palo(10) As Rectangle
        Dim num_cir1_palo(10) As Point, cir2_diafragma(10) As Rectangle
        Dim num_diafragma(10) As Point, cir1_diafragma(10) As Point
        Dim tipoletra As Font
        Dim j As Integer

        For j = 1 To 10
            num_cuerpo_palo_numero(j, 1).X = Round(ordenada(mic(j).p1.x))
            num_cuerpo_palo_numero(j, 1).Y = Round(absisa(mic(j).p1.y))

            num_cuerpo_palo_numero(j, 2).X = Round(ordenada(mic(j).p2.x))
            num_cuerpo_palo_numero(j, 2).Y = Round(absisa(mic(j).p2.y))

            num_cuerpo_palo_numero(j, 3).X = Round(ordenada(mic(j).p3.x))
            num_cuerpo_palo_numero(j, 3).Y = Round(absisa(mic(j).p3.y))

            num_cuerpo_palo_numero(j, 4).X = Round(ordenada(mic(j).p4.x))
            num_cuerpo_palo_numero(j, 4).Y = Round(absisa(mic(j).p4.y))

            num_cuerpo_palo_numero(j, 5).X = Round(ordenada(mic(j).p5.x))
            num_cuerpo_palo_numero(j, 5).Y = Round(absisa(mic(j).p5.y))

            num_cuerpo_palo_numero(j, 6).X = Round(ordenada(mic(j).p6.x))
            num_cuerpo_palo_numero(j, 6).Y = Round(absisa(mic(j).p6.y))

            num_cuerpo_palo_numero(j, 7).X = Round(ordenada(mic(j).p7.x))
            num_cuerpo_palo_numero(j, 7).Y = Round(absisa(mic(j).p7.y))

            num_diafragma(j).X = Round(ordenada(mic(j).diafragma.x))
            num_diafragma(j).Y = Round(absisa(mic(j).diafragma.y))

            cir1_diafragma(j).X = Round(ordenada(mic(j).punto1_circulo1.x))
            cir1_diafragma(j).Y = Round(absisa(mic(j).punto1_circulo1.y))
            num_cir1_palo(j).X = Round(ordenada(mic(j).punto2_circulo1.x))
            num_cir1_palo(j).Y = Round(absisa(mic(j).punto2_circulo1.y))

            ' The small circles use the converted point as the top-left corner of their box, so
            ' each circle extends right and down from it. Their size is factorzoom pixels,
            ' truncated by CInt.
            cir2_diafragma(j).X = cir1_diafragma(j).X
            cir2_diafragma(j).Y = cir1_diafragma(j).Y
            cir2_diafragma(j).Width = CInt(1 * factorzoom)
            cir2_diafragma(j).Height = CInt(1 * factorzoom)

            num_palo(j).X = Round(ordenada(mic(j).punto1_circulo2.x))
            num_palo(j).Y = Round(absisa(mic(j).punto1_circulo2.y))
            num_circulo2(j).X = Round(ordenada(mic(j).punto2_circulo2.x))
            num_circulo2(j).Y = Round(absisa(mic(j).punto2_circulo2.y))
            cir2_palo(j).X = num_palo(j).X
            cir2_palo(j).Y = num_palo(j).Y
            cir2_palo(j).Width = CInt(1 * factorzoom)
            cir2_palo(j).Height = CInt(1 * factorzoom)

        Next

        tipoletra = New Font("arial", 5 * factorzoom)
        For j = 1 To 10
            If mic(j).estado Then
                ' Body segments join points 1-2, 2-3, 2-4, 4-5 and 6-7. Point 1 also anchors the
                ' mic's number.
                campo.DrawLine(lapiz_microfonos, num_cuerpo_palo_numero(j, 1).X, num_cuerpo_palo_numero(j, 1).Y, num_cuerpo_palo_numero(j, 2).X, num_cuerpo_palo_numero(j, 2).Y)
                campo.DrawLine(lapiz_microfonos, num_cuerpo_palo_numero(j, 2).X, num_cuerpo_palo_numero(j, 2).Y, num_cuerpo_palo_numero(j, 3).X, num_cuerpo_palo_numero(j, 3).Y)
                campo.DrawLine(lapiz_microfonos, num_cuerpo_palo_numero(j, 2).X, num_cuerpo_palo_numero(j, 2).Y, num_cuerpo_palo_numero(j, 4).X, num_cuerpo_palo_numero(j, 4).Y)
                campo.DrawEllipse(lapiz_microfonos, cir2_diafragma(j))
                campo.DrawLine(lapiz_microfonos, num_cuerpo_palo_numero(j, 4).X, num_cuerpo_palo_numero(j, 4).Y, num_cuerpo_palo_numero(j, 5).X, num_cuerpo_palo_numero(j, 5).Y)
                campo.DrawLine(lapiz_microfonos, num_cuerpo_palo_numero(j, 6).X, num_cuerpo_palo_numero(j, 6).Y, num_cuerpo_palo_numero(j, 7).X, num_cuerpo_palo_numero(j, 7).Y)
                campo.DrawEllipse(lapiz_microfonos, cir2_palo(j))

                campo.DrawString(j, tipoletra, pinta_color_texto, num_cuerpo_palo_numero(j, 1).X + mic(j).lugarnumerox * factorzoom, num_cuerpo_palo_numero(j, 1).Y + mic(j).lugarnumeroy * factorzoom)
            End If

        Next
        tipoletra.Dispose()
        dibujaMics = campo
    End Function
    ''' <summary>
    ''' Speaker points are converted from index 0 but subwoofer points from index 1, so speaker
    ''' images are read as 0-based.
    ''' </summary>
    Function dibujaLineArray(ByVal campo As Graphics)
        Dim j, k As Integer
        If lineArray.estado = True Then
            For j = 1 To lineArray.numero_maximo_de_speakers
                If lineArray.speaker(j).estado = True Then
                    For k = 0 To lineArray.speaker(j).imagen.numero_de_puntos
                        lineArray.speaker(j).imagen.punto(k).X = ordenada(lineArray.speaker(j).imagen.p(k).X)
                        lineArray.speaker(j).imagen.punto(k).Y = absisa(lineArray.speaker(j).imagen.p(k).Y)
                    Next
                    For k = 1 To lineArray.speaker(j).imagen.numero_de_lineas
                        lineArray.speaker(j).imagen.linea(k).p(1) = lineArray.speaker(j).imagen.punto(lineArray.speaker(j).imagen.par_de_puntos(k).numero_1)
                        lineArray.speaker(j).imagen.linea(k).p(2) = lineArray.speaker(j).imagen.punto(lineArray.speaker(j).imagen.par_de_puntos(k).numero_2)
                    Next
                    For k = 1 To lineArray.speaker(j).imagen.numero_de_lineas - 1
                        campo.DrawLine(lapiz_array, lineArray.speaker(j).imagen.linea(k).p(1), lineArray.speaker(j).imagen.linea(k).p(2))
                    Next
                    If dibujar_rayos_array Then
                        k = lineArray.speaker(j).imagen.numero_de_lineas
                        campo.DrawLine(lineArray.lapiz, lineArray.speaker(j).imagen.linea(k).p(1), lineArray.speaker(j).imagen.linea(k).p(2))
                    End If
                End If

            Next
            ' Array subwoofers have no estado check: every index up to numero_de_subbajos is
            ' drawn.
            For j = 1 To lineArray.numero_de_subbajos
                For k = 1 To lineArray.subbajo(j).imagen.numero_de_puntos
                    lineArray.subbajo(j).imagen.punto(k).X = ordenada(lineArray.subbajo(j).imagen.p(k).X)
                    lineArray.subbajo(j).imagen.punto(k).Y = absisa(lineArray.subbajo(j).imagen.p(k).Y)
                Next
                For k = 1 To lineArray.subbajo(j).imagen.numero_de_lineas
                    lineArray.subbajo(j).imagen.linea(k).p(1) = lineArray.subbajo(j).imagen.punto(lineArray.subbajo(j).imagen.par_de_puntos(k).numero_1)
                    lineArray.subbajo(j).imagen.linea(k).p(2) = lineArray.subbajo(j).imagen.punto(lineArray.subbajo(j).imagen.par_de_puntos(k).numero_2)
                Next
                For k = 1 To lineArray.subbajo(j).imagen.numero_de_lineas
                    campo.DrawLine(lapiz_sub, lineArray.subbajo(j).imagen.linea(k).p(1), lineArray.subbajo(j).imagen.linea(k).p(2))
                Next
            Next
        End If
        dibujaLineArray = campo
    End Function
    ''' <summary>
    ''' Draws onto a copy of the image PictureBox1 already shows, so PictureBox1.Image must be set
    ''' before this is called.
    ''' </summary>
    Sub DIBUJADOR()
        Dim campo, campoauxiliar As Graphics
        Dim i As Integer
        Dim ejehor, ejever As Single
        Dim memoria As Bitmap
        memoria = New Bitmap(PictureBox1.Image)
        Dim j, k As Integer
        campo = Graphics.FromImage(memoria)
        campo = dibujaRejillas(campo)
        campo = dibujaLineArray(campo)
        campo = dibujaAudiencias(campo)
        campo = dibujaAudiencias2(campo)
        campo = dibujaSubs(campo)
        campo = dibujaMics(campo)

        campo.DrawImage(memoria, 0, 0)
        campo.Dispose()

        ' The old image is disposed only after the new one is assigned, so the PictureBox never
        ' holds a disposed image.
        Dim imagenanterior As Image = PictureBox1.Image
        PictureBox1.Image = memoria
        imagenanterior.Dispose()
        ' The drawn lines, surfaces and listeners, and the measuring line, go on the shown image,
        ' over the rest, with the eraser's red on the item it would take.
        dibuja_lineas()
        dibuja_superficies()
        dibuja_humanos()
        dibuja_linea_medicion()
    End Sub
    ''' <summary>
    ''' Each active floor refreshes its values before drawing, then draws one segment with its own
    ''' pen.
    ''' </summary>
    Function dibujaAudiencias(ByVal campo As Graphics)
        Dim i As Integer
        For i = 1 To numero_maximo_de_superficies
            If piso(i).estado = True Then
                piso(i).actualizar_valores()
                campo.DrawLine(piso(i).lapiz, ordenada(piso(i).p1.x), absisa(piso(i).p1.y), ordenada(piso(i).p2.x), absisa(piso(i).p2.y))
            End If
        Next
        dibujaAudiencias = campo
    End Function


    ''' <summary>
    ''' Audience segments share the surface count as their loop bound and are drawn with a 3-pixel
    ''' black pen, which is created and disposed on every call.
    ''' </summary>
    Function dibujaAudiencias2(ByVal campo As Graphics)
        Dim i As Integer
        Dim lapiz As New Pen(Brushes.Black, 3)

        For i = 1 To numero_maximo_de_superficies
            If audiencia(i).estado = True Then
                campo.DrawLine(lapiz, ordenada(audiencia(i).p1.X), absisa(audiencia(i).p1.Y), ordenada(audiencia(i).p2.X), absisa(audiencia(i).p2.Y))
            End If
        Next
        lapiz.Dispose()
        dibujaAudiencias2 = campo
    End Function

    ''' <summary>
    ''' Stores a copy of the current view in bodega.memoriavisual. Because DIBUJADOR swaps in a new
    ''' bitmap on each pass, the stored copy stays as it was.
    ''' </summary>
    Public Sub guardaenmemoriautilitaria()
        Dim imagenactual As Image
        Dim imagennueva As Bitmap
        imagenactual = PictureBox1.Image
        imagennueva = New Bitmap(imagenactual)
        bodega.memoriavisual.Image = imagennueva
    End Sub


End Class
