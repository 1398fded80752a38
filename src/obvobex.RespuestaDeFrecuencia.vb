' Draws a frequency-response plot and tracks the mouse over it. GENERADOR_respuesta renders the
' axes, an optional grid and one curve per active microphone into a new bitmap shown in
' respfrecuencia. It gets each point from calculaSplEn, which sums every active source as a phasor
' at one frequency and one point. calculaSplEn writes its intermediate values (distance, angle,
' reductions, amplitude, phase) into the shared lineArray and subbajo records and resets the
' distancias flag, so each call overwrites the previous call's values. The mouse handler either
' pans the view and redraws, or shows the frequency and level under the cursor and fills the
' per-microphone readouts through GENERADOR_npsInmediato.
Imports system.Math

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'RESPUESTA DE FRECUENCIA
    'frec=f*2(x1-x0)
    '(f=frecuenciadereferencia, x0=pixelreferencia, x1=pixelactual)

    Private Sub GENERADOR_respuesta()
        ' Rebuilds the whole plot on each call and then replaces the control's image. The vertical
        ' mapping is linear in dB, y = Height - (dB - nivel_db_abajo) / factorzoom_db. The label
        ' loop uses its inverse, so labels and curves agree. The horizontal mapping is
        ' logarithmic: pixel x is frecuencia_izquierda * raiz_n_de_2 ^ x.
        Dim lista_espacios#() = New Double(20) {}, c1!, py%, py1%, px%, px1%
        Dim bmp2 As Bitmap
        Dim g As Graphics
        Dim fonti As Font
        Dim f1 As Double
        Dim no_db As Double = 0.00000000001
        Dim error_relativo!()
        ReDim error_relativo(750)
        Dim texto_comentarios, npsenfrecuencia70v1, npsenfrecuencia70v5, npsenfrecuencia140v1, npsenfrecuencia140v5 As String
        npsenfrecuencia70v5 = ""
        npsenfrecuencia70v1 = "2000"
        npsenfrecuencia140v1 = "-5000"
        npsenfrecuencia140v5 = ""
        texto_comentarios = ""


        'hago el bitmap:
        bmp2 = New Bitmap(respfrecuencia.Width, respfrecuencia.Height)
        g = Graphics.FromImage(bmp2)

        'Graficar las grillas de la respuesta en frecuencia de todo el sistema
        Dim PN As Pen, PN5 As Pen, SeparacionRejillaVertical!
        PN = New Pen(Color.Black, 0.0!)
        PN5 = New Pen(Color.LightGray, 0.0!)
        g.FillRectangle(Brushes.White, 0, 0, respfrecuencia.Width, respfrecuencia.Height)

        fonti = New Font("arial", 9)
        'DB
        Dim nivel_db!
        ' Ticks and labels sit every 20 pixels, and each label is the dB level of that row.
        ' Example: Height 300, factorzoom_db 0.5, nivel_db_abajo 40 and y = 20 give 280 × 0.5 + 40
        ' = 180 dB.
        For y As Integer = 20 To respfrecuencia.Height - 10 Step 20
            g.DrawLine(PN5, 50, y, 60, y)
            nivel_db = (respfrecuencia.Height - y) * factorzoom_db + nivel_db_abajo
            nivel_db = Math.Round(nivel_db)
            g.DrawString(nivel_db & " dB", fonti, Brushes.Black, 2, y - 7)
        Next

        Dim frecuencia_eje_x_rejilla!

        'Frecuencia = frecuencia_izquierda*raiz_n_de_2^indice_x
        For x As Integer = 70 To respfrecuencia.Width Step 100
            g.DrawLine(PN5, x, respfrecuencia.Height - 30, x, respfrecuencia.Height - 20)
            ' Uses the same pixel-to-frequency mapping as the curve, so a label at pixel x names
            ' the frequency of the curve point in that column.
            frecuencia_eje_x_rejilla = frecuencia_izquierda * raiz_n_de_2 ^ x
            frecuencia_eje_x_rejilla = Math.Round(frecuencia_eje_x_rejilla)

            ' Values above 1100 Hz are shown in kHz rounded to one decimal. For example, 2345 Hz
            ' becomes Round(23.45) / 10 = 2.3 kHz.
            If frecuencia_eje_x_rejilla > 1100 Then
                frecuencia_eje_x_rejilla = Math.Round(frecuencia_eje_x_rejilla / 1000 * 10) / 10
                g.DrawString(frecuencia_eje_x_rejilla & " kHz", fonti, Brushes.Black, x - 7, respfrecuencia.Height - 15)
            Else
                g.DrawString(frecuencia_eje_x_rejilla & " Hz", fonti, Brushes.Black, x - 7, respfrecuencia.Height - 15)
            End If


        Next

        ' The full-length grid lines use the tick positions above (every 20 px vertically, every
        ' 100 px from x = 70), so they line up with the labels.
        If dibujar_rejillas_respuesta_de_frecuencia = True Then
            For y As Integer = 20 To respfrecuencia.Height - 10 Step 20
                g.DrawLine(PN5, 60, y, respfrecuencia.Width, y)
            Next
            For x As Integer = 70 To respfrecuencia.Width Step 100
                g.DrawLine(PN5, x, respfrecuencia.Height - 15, x, 0)
            Next
        End If


        'GENERAR LA RESPUESTA DE FRECUENCIA
        'El eje x graficado desde la izquierda de la pantalla se llama frecuencia_izquierda
        'El otro extremo se llama frecuencia_derecha
        '2^octavas = (frecuencia_derecha/frecuencia_izquierda)

        px = 1
        px1 = 1

        Dim verificadordecorte As Boolean, pos1!, pos2!
        pos1 = 0.0#
        pos2 = 0.0#
        verificadordecorte = False

        'Hacer la respuesta de frecuencia de cada microfono

        Dim vectorSplReal!(), vectorSplImg!(), arreglodeangulos#()

        Dim color1 As Color

        ReDim arreglodeangulos(20)
        ReDim vectorSplReal(20)
        ReDim vectorSplImg(20)


        color1 = Color.Blue
        ' This is the ratio between neighbouring frequencies in arreglo_mic. Index 2k-1 holds the
        ' base frequency multiplied by this ratio to the power k, and index 2k holds it divided by
        ' the same power.
        SeparacionRejillaVertical = 1.0293022 'Constante que multiplica la separación de los dB

        Dim arreglo_mic!()
        ReDim arreglo_mic(8)
        Dim indice_ciclos_extras As Integer = 0
        Dim splsuma_real! = 0
        Dim splsuma_real_final As Double
        Dim punto_actual As PointF

        Dim ciclos_extras As Integer

        PN.Width = 3

        ' Microphones are indexed 1 to 10. Each active one gets its own pen colour and a curve
        ' with one point per pixel column.
        For jjmic = 1 To 10
            If mic(jjmic).estado = True Then
                PN.Color = mic(jjmic).color
                For x As Integer = 0 To respfrecuencia.Width - 2
                    arreglo_mic(0) = frecuencia_izquierda * raiz_n_de_2 ^ x
                    arreglo_mic(1) = arreglo_mic(0) * SeparacionRejillaVertical
                    arreglo_mic(2) = arreglo_mic(0) / SeparacionRejillaVertical
                    arreglo_mic(3) = arreglo_mic(0) * SeparacionRejillaVertical ^ 2
                    arreglo_mic(4) = arreglo_mic(0) / SeparacionRejillaVertical ^ 2
                    arreglo_mic(5) = arreglo_mic(0) * SeparacionRejillaVertical ^ 3
                    arreglo_mic(6) = arreglo_mic(0) / SeparacionRejillaVertical ^ 3
                    arreglo_mic(7) = arreglo_mic(0) * SeparacionRejillaVertical ^ 4
                    arreglo_mic(8) = arreglo_mic(0) / SeparacionRejillaVertical ^ 4
                    ' ciclos_extras is never assigned here, so it is 0 and this runs once for
                    ' arreglo_mic(0). Raising it averages arreglo_mic(0..2*ciclos_extras), so it must
                    ' stay at 4 or below.
                    For indice_ciclos_extras = 0 To 2 * ciclos_extras
                        'Calculo del campo por cada punto de las frecuencias dadas por arreglo_mic()
                        f1 = arreglo_mic(indice_ciclos_extras)

                        punto_actual.X = mic(jjmic).diafragma.x
                        punto_actual.Y = mic(jjmic).diafragma.y

                        ' Returns the summed pressure magnitude of all sources at f1 and the
                        ' microphone's diaphragm position. The call also overwrites the shared
                        ' per-source fields.
                        c1 = calculaSplEn(f1, punto_actual)
                        splsuma_real += c1
                        pos1 = 0.0#
                        pos2 = 0.0#
                    Next
                    ' Points at or above 16000 Hz are not drawn.
                    If f1 < 16000 = True Then

                        'Calculo del SPL Total (Sumatoria en promedio)
                        splsuma_real = splsuma_real / (2 * ciclos_extras + 1)
                        ' A zero or negative magnitude maps to 0 dB, which the clamp below raises
                        ' to 0.1. Otherwise the level is 20·log10 of the magnitude; for example,
                        ' 1000 gives 60 dB.
                        If c1 <= 0.0 Then
                            splsuma_real_final = 0.0#
                        Else
                            splsuma_real_final = 20 * Log10(splsuma_real)
                        End If

                        ' Clamping to 0.1–200 dB keeps the pixel row computed next within a
                        ' bounded range.
                        If splsuma_real_final > 200 Then splsuma_real_final = 200
                        If splsuma_real_final <= 0.0 Then splsuma_real_final = 0.1

                        ' py is an Integer, so the Double result is rounded to the nearest pixel.
                        ' Example: Height 300, level 90 dB, nivel_db_abajo 40 and factorzoom_db
                        ' 0.5 give 300 − 100 = 200.
                        py = RespFrecuencia.Height - (splsuma_real_final - nivel_db_abajo) / factorzoom_db

                        ' The first column has no previous point, so py1 takes py and the first
                        ' segment collapses to a dot. Later segments join the previous column's
                        ' height py1 to this column's height.
                        If x = 0 Then py1 = CInt(py)
                        g.DrawLine(PN, CInt(x - 1), py1, CInt(x), CInt(py))
                    End If

                    ' The sum is reset for each column so the next column's average starts from
                    ' zero. py1 then carries this column's height into the next segment.
                    splsuma_real = 0.0
                    py1 = py
                    pos2 = 0.0#
                    pos1 = 0.0#
                    verificadordecorte = False
                Next
            End If
        Next


        g.DrawImage(bmp2, 0, 0)
        ' The old image is disposed only after the new bitmap is assigned, so the control never
        ' holds a disposed image.
        Dim imagen_anterior As Image = RespFrecuencia.Image
        RespFrecuencia.Image = bmp2
        If imagen_anterior IsNot Nothing Then imagen_anterior.Dispose()
        ' The Graphics object, pens and font are released here. bmp2 is kept because the control
        ' now displays it.
        g.Dispose()
        PN.Dispose()
        PN5.Dispose()
        fonti.Dispose()

    End Sub
    ''' <summary>
    ''' Returns the magnitude of the phasor sum of the line-array speakers, the line-array subbajos
    ''' and the active subbajos at frequency f1 and point puntoactual. Each source's dB level
    ''' combines model SPL, gains and frequency, angle and crossover reductions. That level is
    ''' turned into a linear amplitude with inverse-distance decay, and its phase comes from path
    ''' length plus delay over wavelength. No return type is declared, so the Double comes back as
    ''' an Object.
    ''' </summary>
    Private Function calculaSplEn(ByVal f1 As Double, ByVal puntoactual As PointF)
        Dim RutaDirecta As Double
        Dim RutaBiIndireccional_Real As Double
        Dim RutaBiIndireccional_Imaginaria As Double
        Dim RutaBiIndireccionalAmbiente1_Real As Double
        Dim SplTotalReal As Double
        Dim SplTotalImaginaria As Double
        Dim splsuma As Double
        Dim angulo_temp_i, angulo_temp_i1 As Double
        ' distancias is a shared flag. It is cleared here and set true when any active line-array
        ' speaker or active subbajo lies within 0.5 units of the point.
        distancias = False

        Dim bf As Integer

        Dim numero_menosuno As Double, numero_de_banda As Double, numero_masuno As Double
        Dim f_sup As Double, f_inf As Double, a As Double, z As Double, u As Double

        ' Below 20 Hz the first band is used and above 16000 Hz the last, so a and z always
        ' differ.
        If f1 <= 25 Then
            f_sup = 25
            f_inf = 20
            numero_de_banda = 1
        ElseIf f1 > 25 And f1 <= 31 Then
            f_sup = 31
            f_inf = 25
            numero_de_banda = 2
        ElseIf f1 > 31 And f1 <= 40 Then
            f_sup = 40
            f_inf = 31
            numero_de_banda = 3
        ElseIf f1 > 40 And f1 <= 50 Then
            f_sup = 50
            f_inf = 40
            numero_de_banda = 4
        ElseIf f1 > 50 And f1 <= 63 Then
            f_sup = 63
            f_inf = 50
            numero_de_banda = 5
        ElseIf f1 > 63 And f1 <= 80 Then
            f_sup = 80
            f_inf = 63
            numero_de_banda = 6
        ElseIf f1 > 80 And f1 <= 100 Then
            f_sup = 100
            f_inf = 80
            numero_de_banda = 7
        ElseIf f1 > 100 And f1 <= 125 Then
            f_sup = 125
            f_inf = 100
            numero_de_banda = 8
        ElseIf f1 > 125 And f1 <= 160 Then
            f_sup = 160
            f_inf = 125
            numero_de_banda = 9
        ElseIf f1 > 160 And f1 <= 200 Then
            f_sup = 200
            f_inf = 160
            numero_de_banda = 10
        ElseIf f1 > 200 And f1 <= 250 Then
            f_sup = 250
            f_inf = 200
            numero_de_banda = 11
        ElseIf f1 > 250 And f1 <= 315 Then
            f_sup = 315
            f_inf = 250
            numero_de_banda = 12
        ElseIf f1 > 315 And f1 <= 400 Then
            f_sup = 400
            f_inf = 315
            numero_de_banda = 13
        ElseIf f1 > 400 And f1 <= 500 Then
            f_sup = 500
            f_inf = 400
            numero_de_banda = 14
        ElseIf f1 > 500 And f1 <= 630 Then
            f_sup = 630
            f_inf = 500
            numero_de_banda = 15
        ElseIf f1 > 630 And f1 <= 800 Then
            f_sup = 800
            f_inf = 630
            numero_de_banda = 16
        ElseIf f1 > 800 And f1 <= 1000 Then
            f_sup = 1000
            f_inf = 800
            numero_de_banda = 17
        ElseIf f1 > 1000 And f1 <= 1250 Then
            f_sup = 1250
            f_inf = 1000
            numero_de_banda = 18
        ElseIf f1 > 1250 And f1 <= 1600 Then
            f_sup = 1600
            f_inf = 1250
            numero_de_banda = 19
        ElseIf f1 > 1600 And f1 <= 2000 Then
            f_sup = 2000
            f_inf = 1600
            numero_de_banda = 20
        ElseIf f1 > 2000 And f1 <= 2500 Then
            f_sup = 2500
            f_inf = 2000
            numero_de_banda = 21
        ElseIf f1 > 2500 And f1 <= 3150 Then
            f_sup = 3150
            f_inf = 2500
            numero_de_banda = 22
        ElseIf f1 > 3150 And f1 <= 4000 Then
            f_sup = 4000
            f_inf = 3150
            numero_de_banda = 23
        ElseIf f1 > 4000 And f1 <= 5000 Then
            f_sup = 5000
            f_inf = 4000
            numero_de_banda = 24
        ElseIf f1 > 5000 And f1 <= 6300 Then
            f_sup = 6300
            f_inf = 5000
            numero_de_banda = 25
        ElseIf f1 > 6300 And f1 <= 8000 Then
            f_sup = 8000
            f_inf = 6300
            numero_de_banda = 26
        ElseIf f1 > 8000 And f1 <= 10000 Then
            f_sup = 10000
            f_inf = 8000
            numero_de_banda = 27
        ElseIf f1 > 10000 And f1 <= 12500 Then
            f_sup = 12500
            f_inf = 10000
            numero_de_banda = 28
        ElseIf f1 > 12500 And f1 <= 16000 Then
            f_sup = 16000
            f_inf = 12500
            numero_de_banda = 29
        ElseIf f1 > 16000 Then
            f_sup = 20000
            f_inf = 16000
            numero_de_banda = 30
        End If

        ' Interpolates the model response linearly between band numero_de_banda and the next band.
        ' Example: f1 = 1120 lies in band 18 (1000–1250), so the result is (120·R(19) + 130·R(18))
        ' / 250, and the nearer band edge weighs more.
        numero_menosuno = numero_de_banda
        numero_masuno = numero_de_banda + 1
        a = f_inf
        z = f_sup
        u = f1

        ' Every subbajo up to numeromaximodesubbajos is updated, active or not. The line-array
        ' subbajos below use modelSub instead of model.
        For I_subbajo = 1 To numeromaximodesubbajos
            subbajo(I_subbajo).reduccion_frecuencia = ((u - a) * subbajo(I_subbajo).model.respuesta(numero_masuno) + (z - u) * subbajo(I_subbajo).model.respuesta(numero_menosuno)) / (z - a)
        Next

        For I_speaker = 1 To lineArray.numero_de_speakers
            lineArray.speaker(I_speaker).reduccion_frecuencia = ((u - a) * lineArray.model.respuesta(numero_masuno) + (z - u) * lineArray.model.respuesta(numero_menosuno)) / (z - a)
        Next

        For I_subbajo = 1 To lineArray.numero_de_subbajos
            lineArray.subbajo(I_subbajo).reduccion_frecuencia = ((u - a) * lineArray.modelSub.respuesta(numero_masuno) + (z - u) * lineArray.modelSub.respuesta(numero_menosuno)) / (z - a)
        Next

        'Calcular la distancia de cada fuente al punto
        For nn As Integer = 1 To arrayelipsis.numeromaximodealtavoces
            If lineArray.speaker(nn).estado = True Then
                ' Distances are Euclidean in the coordinates' own units. Speakers measure from
                ' imagen.p(0), standalone subbajos from imagen.ubicacion and line-array subbajos
                ' from imagen.p(1).
                lineArray.speaker(nn).distancia = System.Math.Sqrt((lineArray.speaker(nn).imagen.p(0).X - puntoactual.X) ^ 2 + (lineArray.speaker(nn).imagen.p(0).Y - puntoactual.Y) ^ 2)
                If lineArray.speaker(nn).distancia < 0.5 Then distancias = True
            End If
        Next
        For nn As Integer = 1 To numeromaximodesubbajos
            If subbajo(nn).estado = True Then
                subbajo(nn).distancia = System.Math.Sqrt((subbajo(nn).imagen.ubicacion.x - puntoactual.X) ^ 2 + (subbajo(nn).imagen.ubicacion.y - puntoactual.Y) ^ 2)
                If subbajo(nn).distancia < 0.5 Then distancias = True
            End If
        Next
        For nn As Integer = 1 To lineArray.numero_de_subbajos
            lineArray.subbajo(nn).distancia = System.Math.Sqrt((lineArray.subbajo(nn).imagen.p(1).X - puntoactual.X) ^ 2 + (lineArray.subbajo(nn).imagen.p(1).Y - puntoactual.Y) ^ 2)
        Next

        ' Repeats the band search against Constantes.frecuenciaISO, with the table length taken
        ' from speaker 1's reductor. Where f1 lies in (ISO(bf), ISO(bf+1)], these bounds replace
        ' the fixed table's choice; otherwise the earlier values stand.
        For bf = 1 To lineArray.speaker(1).reductor.numero_de_frecuencias - 1
            If f1 > Constantes.frecuenciaISO(bf) And f1 <= Constantes.frecuenciaISO(bf + 1) Then
                f_sup = Constantes.frecuenciaISO(bf + 1)
                f_inf = Constantes.frecuenciaISO(bf)
                numero_de_banda = bf
            End If
        Next

        ' Above 16000 Hz the band is forced to 30, whatever the ISO search found.
        If f1 > 16000 Then numero_de_banda = 30

        numero_menosuno = numero_de_banda
        numero_masuno = numero_de_banda + 1
        a = f_inf
        z = f_sup
        u = f1


        For I_speaker = 1 To lineArray.numero_de_speakers

            Dim dx As Double = puntoactual.X - lineArray.speaker(I_speaker).imagen.p(0).X
            Dim dy As Double = puntoactual.Y - lineArray.speaker(I_speaker).imagen.p(0).Y

            ' The quadrant cases map the direction from the speaker to the point into 0..2π,
            ' measured from +X toward +Y. The axis cases are handled separately, so dy/dx is never
            ' evaluated with dx = 0. Example: dx = −1 and dy = 1 give π − π/4 = 3π/4. A coincident
            ' point gives 0.
            If dx < 0 And dy > 0 Then
                lineArray.speaker(I_speaker).angulo = (PI - Math.Atan(Math.Abs(dy / dx)))
            ElseIf dx > 0 And dy > 0 Then
                lineArray.speaker(I_speaker).angulo = (Math.Atan(Math.Abs(dy / dx)))
            ElseIf dx > 0 And dy < 0 Then
                lineArray.speaker(I_speaker).angulo = (2 * PI - Math.Atan(Math.Abs(dy / dx)))
            ElseIf dx < 0 And dy < 0 Then
                lineArray.speaker(I_speaker).angulo = (PI + Math.Atan(Math.Abs(dy / dx)))
            ElseIf dx = 0 And dy > 0 Then
                lineArray.speaker(I_speaker).angulo = (PI / 2)
            ElseIf dx = 0 And dy < 0 Then
                lineArray.speaker(I_speaker).angulo = (PI * 3 / 2)
            ElseIf dx > 0 And dy = 0 Then
                lineArray.speaker(I_speaker).angulo = (0)
            ElseIf dx < 0 And dy = 0 Then
                lineArray.speaker(I_speaker).angulo = (PI)
            ElseIf dx = 0 And dy = 0 Then
                lineArray.speaker(I_speaker).angulo = (0)
            End If

            ' Converts to degrees and adds the speaker's rotation. Each check below corrects by
            ' one turn only, so the result ends in range only when rotacion stays within one turn
            ' either way.
            lineArray.speaker(I_speaker).angulo = (lineArray.speaker(I_speaker).angulo * 180 / PI) + lineArray.speaker(I_speaker).imagen.rotacion


            If lineArray.speaker(I_speaker).angulo > 360 Then lineArray.speaker(I_speaker).angulo -= 360
            If lineArray.speaker(I_speaker).angulo < 0 Then lineArray.speaker(I_speaker).angulo = 360 + (lineArray.speaker(I_speaker).angulo)

            ' patron columns are 5° apart. indicepolar selects the lower column, and the angle is
            ' interpolated between it and the next column. Example: 47° gives index 9 with bounds
            ' 45° and 50°.
            lineArray.speaker(I_speaker).indicepolar = CInt(System.Math.Truncate(lineArray.speaker(I_speaker).angulo / 5))
            angulo_temp_i = lineArray.speaker(I_speaker).indicepolar * 5
            angulo_temp_i1 = angulo_temp_i + 5

            'Intervalos de 5 grados
            RutaDirecta = lineArray.model.patron(numero_de_banda, lineArray.speaker(I_speaker).indicepolar)

            RutaBiIndireccional_Real = lineArray.model.patron(numero_masuno, lineArray.speaker(I_speaker).indicepolar)

            RutaBiIndireccional_Imaginaria = lineArray.model.patron(numero_de_banda, lineArray.speaker(I_speaker).indicepolar + 1)

            RutaBiIndireccionalAmbiente1_Real = lineArray.model.patron(numero_masuno, lineArray.speaker(I_speaker).indicepolar + 1)

            ' Bilinear interpolation over band and angle. Each band pair is weighted as in the
            ' frequency step, and then each column is weighted by the angle's distance to the
            ' opposite 5° edge. At 47°, column 9 gets weight 3 and column 10 gets weight 2. The
            ' division below by (z − a)·5 normalises the weights.
            lineArray.speaker(I_speaker).reduccion_angulo = ((u - a) * RutaBiIndireccional_Real + (z - u) * RutaDirecta) * (angulo_temp_i1 - lineArray.speaker(I_speaker).angulo) + ((u - a) * RutaBiIndireccionalAmbiente1_Real + (z - u) * RutaBiIndireccional_Imaginaria) * (lineArray.speaker(I_speaker).angulo - angulo_temp_i)

            lineArray.speaker(I_speaker).reduccion_angulo = lineArray.speaker(I_speaker).reduccion_angulo / ((z - a) * (angulo_temp_i1 - angulo_temp_i))
        Next

        For I_speaker = 1 To arrayelipsis.numeromaximodealtavoces
            If f1 < fdecorterealsuperior Then
                ' Speakers are cut below fdecorterealsuperior by pendiente dB per octave, since
                ' log(fc/f1)/log(2) counts octaves. Example: pendiente 12, fc 100 and f1 50 give
                ' −12 dB.
                lineArray.speaker(I_speaker).reduccion_crossover = -(pendiente * Log(fdecorterealsuperior / f1) / Log(2))
            Else
                lineArray.speaker(I_speaker).reduccion_crossover = 0
            End If
        Next

        ' Subbajos are cut above fdecorterealinferior in the same way. Line-array subbajos get no
        ' crossover value here, so their amplitude uses whatever reduccion_crossover already
        ' holds.
        For I_subbajo = 1 To numeromaximodesubbajos

            If f1 > fdecorterealinferior Then
                subbajo(I_subbajo).reduccion_crossover = -(pendiente * Log(f1 / fdecorterealinferior) / Log(2))
            Else
                subbajo(I_subbajo).reduccion_crossover = 0
            End If
        Next

        For I_speaker = 1 To arrayelipsis.numeromaximodealtavoces

            If lineArray.speaker(I_speaker).estado = True Then

                ' A distance of zero would make Log10 infinite, so a fixed amplitude of 100000 is
                ' used instead.
                If lineArray.speaker(I_speaker).distancia = 0 Then
                    lineArray.speaker(I_speaker).amplitud = 100000
                Else
                    ' Converts the summed dB level to a linear amplitude divided by distance,
                    ' 10^(L/20)/d, which loses 6 dB per doubling of distance. Example: L = 100 dB
                    ' and d = 10 give 10^5 / 10 = 10^4, which is 80 dB. The mute factor then
                    ' scales the amplitude, and 0 silences the source.
                    lineArray.speaker(I_speaker).amplitud = 10 ^ ((lineArray.model.maxSpl + lineArray.speaker(I_speaker).gain + lineArray.speaker(I_speaker).reduccion_frecuencia + lineArray.speaker(I_speaker).reduccion_angulo + lineArray.speaker(I_speaker).reduccion_crossover + lineArray.gain_master) / 20 - Log10(lineArray.speaker(I_speaker).distancia))
                    lineArray.speaker(I_speaker).amplitud = lineArray.speaker(I_speaker).amplitud * lineArray.speaker(I_speaker).mute
                End If
            End If
        Next


        For I_subbajo = 1 To numeromaximodesubbajos
            If subbajo(I_subbajo).estado = True Then
                If subbajo(I_subbajo).distancia = 0 Then
                    subbajo(I_subbajo).amplitud = 100000
                Else
                    subbajo(I_subbajo).amplitud = 10 ^ ((subbajo(I_subbajo).max_spl + subbajo(I_subbajo).gain + subbajo(I_subbajo).reduccion_frecuencia + subbajo(I_subbajo).reduccion_crossover + subbajo(I_subbajo).gain_master) / 20 - Log10(subbajo(I_subbajo).distancia))
                    subbajo(I_subbajo).amplitud = subbajo(I_subbajo).amplitud * subbajo(I_subbajo).mute
                End If
            End If
        Next
        ' Line-array subbajos are computed without an estado check and without mute.
        For I_subbajo = 1 To lineArray.numero_de_subbajos
            If lineArray.subbajo(I_subbajo).distancia = 0 Then
                lineArray.subbajo(I_subbajo).amplitud = 100000
            Else
                lineArray.subbajo(I_subbajo).amplitud = 10 ^ ((lineArray.modelSub.maxSpl + lineArray.subbajo(I_subbajo).gain + lineArray.subbajo(I_subbajo).reduccion_frecuencia + lineArray.subbajo(I_subbajo).reduccion_crossover + lineArray.subbajo(I_subbajo).gain_master) / 20 - Log10(lineArray.subbajo(I_subbajo).distancia))
            End If
        Next

        'Calcular ángulodefase
        If lineArray.estado = True Then

            ' Phases are computed for every speaker up to numero_de_speakers, but only active
            ' speakers are summed below.
            For I_speaker = 1 To lineArray.numero_de_speakers
                ' Phase in radians. A delay in ms times 340/1000 adds path length at speed 340,
                ' and the total path divided by the wavelength 340/f1, times 2π, gives the phase.
                ' Example: distance 3.4, no delay and f1 100 give a wavelength of 3.4 and a phase
                ' of 2π.
                lineArray.speaker(I_speaker).angulodefase = (lineArray.speaker(I_speaker).distancia + 340 * (lineArray.speaker(I_speaker).delay + lineArray.delay_master) / 1000) * 2 * PI / (340 / f1)
                ' Above 1000 Hz, dividing by f1/1000 cancels the frequency factor, so speaker
                ' phase is computed as if at 1000 Hz. polaridad is then added directly as a phase
                ' offset.
                If f1 > 1000 Then lineArray.speaker(I_speaker).angulodefase = lineArray.speaker(I_speaker).angulodefase / (f1 / 1000)
                lineArray.speaker(I_speaker).angulodefase += lineArray.speaker(I_speaker).polaridad

            Next

            For I_subbajo = 1 To lineArray.numero_de_subbajos
                ' Uses the same phase formula without the 1000 Hz limit, with polaridad added
                ' first.
                lineArray.subbajo(I_subbajo).angulodefase = lineArray.subbajo(I_subbajo).polaridad + (lineArray.subbajo(I_subbajo).distancia + 340 * (lineArray.subbajo(I_subbajo).delay + lineArray.subbajo(I_subbajo).delay_master) / 1000) * 2 * 3.141592653589793 / (340 / f1)
            Next
        End If


        For I_subbajo = 1 To numeromaximodesubbajos
            If subbajo(I_subbajo).estado = True Then
                subbajo(I_subbajo).angulodefase = subbajo(I_subbajo).polaridad + (subbajo(I_subbajo).distancia + 340 * (subbajo(I_subbajo).delay + subbajo(I_subbajo).delay_master) / 1000) * 2 * 3.141592653589793 / (340 / f1)
            End If
        Next

        'Suma de los vectores de todas las fuentes (superposición)
        If lineArray.estado = True Then
            ' Each source adds amplitude·(cos φ, sin φ), so the sum is coherent. Two equal
            ' amplitudes in phase double the magnitude (+6 dB), and opposite phases cancel.
            For I_speaker = 1 To lineArray.numero_de_speakers
                If lineArray.speaker(I_speaker).estado = True Then
                    SplTotalReal = SplTotalReal + (lineArray.speaker(I_speaker).amplitud * Cos(lineArray.speaker(I_speaker).angulodefase))
                    SplTotalImaginaria = SplTotalImaginaria + (lineArray.speaker(I_speaker).amplitud * Sin(lineArray.speaker(I_speaker).angulodefase))
                End If
            Next

            For I_subbajo = 1 To lineArray.numero_de_subbajos
                SplTotalReal = SplTotalReal + (lineArray.subbajo(I_subbajo).amplitud * Cos(lineArray.subbajo(I_subbajo).angulodefase))
                SplTotalImaginaria = SplTotalImaginaria + (lineArray.subbajo(I_subbajo).amplitud * Sin(lineArray.subbajo(I_subbajo).angulodefase))
            Next
        End If

        For I_subbajo = 1 To numeromaximodesubbajos
            If subbajo(I_subbajo).estado = True Then
                SplTotalReal = SplTotalReal + (subbajo(I_subbajo).amplitud * Cos(subbajo(I_subbajo).angulodefase))
                SplTotalImaginaria = SplTotalImaginaria + (subbajo(I_subbajo).amplitud * Sin(subbajo(I_subbajo).angulodefase))
            End If
        Next

        ' Magnitude of the summed phasor. It is zero when contributions cancel or no source is
        ' active, and callers then show 0 dB.
        splsuma = SplTotalImaginaria ^ 2 + SplTotalReal ^ 2
        splsuma = Math.Sqrt(splsuma)


        Return splsuma
    End Function
    ''' <summary>
    ''' When the grid flag is set, draws a dark-gray grid directly onto the image already shown in
    ''' respfrecuencia. That image must exist and be a Bitmap, because it is drawn on in place.
    ''' Lines span PictureBox1's width and height, and vertical lines start at x = 50 every 100 px.
    ''' </summary>
    Public Sub dibujar_grilla_frecuencia()

        Dim bmp As Bitmap, color1 As Color, y As Integer, g As Graphics, x As Integer
        bmp = respfrecuencia.Image
        g = Graphics.FromImage(bmp)
        ' color1 is never assigned, but the pen colour is set to DarkGray before anything is
        ' drawn.
        Dim PN As New Pen(color1, 0.0!)


        If dibujar_rejillas_respuesta_de_frecuencia = True Then
            PN.Color = Color.DarkGray
            For y = 20 To respfrecuencia.Height - 10 Step 20
                g.DrawLine(PN, 0, y, PictureBox1.Width, y)
            Next
            For x = 50 To respfrecuencia.Width - 50 Step 100
                g.DrawLine(PN, x, 0, x, PictureBox1.Height)
            Next
        End If

        g.DrawImage(bmp, 0, 0)
        respfrecuencia.Image = bmp

    End Sub
    ''' <summary>
    ''' A left-button drag pans the view and redraws it. Otherwise the pointer position is read out
    ''' as frequency and level.
    ''' </summary>
    Private Sub respfrecuencia_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles respfrecuencia.MouseMove
        'Generar la función de moverse por la frecuencia
        If Control.MouseButtons = MouseButtons.Left Then
            respfrecuencia.Cursor = Cursors.Hand
            ' During a drag the readout shows the horizontal pixel offset from the anchor
            ' memoria_frecuencia_x.
            frecinmediata.Text = e.X - memoria_frecuencia_x 'px
            ' The left frequency moves linearly in hertz, 1 Hz per pixel against the drag,
            ' starting from the anchor comparacion_frecuencia_x. Example: with the anchor at 100
            ' Hz, a drag of 30 px to the right gives 70 Hz.
            frecuencia_izquierda = comparacion_frecuencia_x - e.X + memoria_frecuencia_x
            ' The lower limit is 20 Hz, and the right edge is set octavas octaves above the left.
            ' If that would pass 20480 Hz, the right edge is pinned at 20480 and the left is moved
            ' back; with octavas = 10 that gives 20 and 20480.
            If frecuencia_izquierda < 20 Then frecuencia_izquierda = 20
            frecuencia_derecha = frecuencia_izquierda * 2 ^ octavas
            If frecuencia_derecha > 20480 Then
                frecuencia_izquierda = 20480 / 2 ^ octavas
                frecuencia_derecha = 20480
            End If

            ' A vertical drag moves the bottom level by half a dB per pixel. Dragging up 20 px
            ' lowers nivel_db_abajo by 10 dB from its anchor.
            nivel_db_abajo = comparacion_frecuencia_y - (memoria_frecuencia_y - e.Y) / 2
            If nivel_db_abajo < 0 Then
                nivel_db_abajo = 0
            End If
            ' The top level is the bottom plus rango_dinamico_db and is capped at 193. When the
            ' cap applies, the bottom is lowered to keep the span.
            nivel_db_arriba = nivel_db_abajo + rango_dinamico_db
            If nivel_db_arriba > 193 Then
                nivel_db_arriba = 193
                nivel_db_abajo = 193 - rango_dinamico_db
            End If

            ' The whole plot is redrawn on every move event while dragging.
            GENERADOR_respuesta()
        Else
            'En la posición del mouse, mostrar la frecuencia y el nivel
            respfrecuencia.Cursor = Cursors.Cross
            ' Uses the same pixel-to-frequency and pixel-to-dB mappings as the plot, so the
            ' readout matches the curve point and the grid level under the pointer.
            frecuencia_ahora = Math.Round(frecuencia_izquierda * raiz_n_de_2 ^ e.X)
            frecinmediata.Text = frecuencia_ahora & " Hz."

            nivel_ahora_db = ((respfrecuencia.Height - e.Y) * factorzoom_db) + nivel_db_abajo

            GENERADOR_npsInmediato(frecuencia_ahora, 1)
        End If

    End Sub
    ''' <summary>
    ''' For each active microphone, computes the level at one frequency and writes it, rounded to
    ''' whole dB, into that microphone's nps_inmediato label. Frequencies above 20000 Hz blank all
    ''' ten labels instead. The method goes through calculaSplEn, so it also overwrites the shared
    ''' per-source fields.
    ''' </summary>
    Private Sub GENERADOR_npsInmediato(ByVal frecuencia, ByVal numero_de_microfono)
        Dim c1!, f1#
        Dim bmp2 As Bitmap
        Dim g As Graphics
        Dim jj As Integer
        Dim x As Integer
        Dim error_relativo!()
        Dim texto_comentarios, npsenfrecuencia70v1, npsenfrecuencia70v5, npsenfrecuencia140v1, npsenfrecuencia140v5 As String

        If frecuencia > 20000 Then
            For jj = 1 To 10
                nps_inmediato(jj).Text = ""
            Next
            Exit Sub
        End If
        Dim py%, py1%
        Dim no_db As Double = 0.00000000001

        ReDim error_relativo(750)
        npsenfrecuencia70v5 = ""
        npsenfrecuencia70v1 = "2000"
        npsenfrecuencia140v1 = "-5000"
        npsenfrecuencia140v5 = ""
        texto_comentarios = ""


        ' Graphics.FromImage below throws if respfrecuencia has no image yet, so
        ' GENERADOR_respuesta must have drawn one before this runs.
        bmp2 = RespFrecuencia.Image

        py = 1
        py1 = 1

        Dim pos1! = 0, pos2! = 0, verificadordecorte As Boolean
        verificadordecorte = False

        Dim vectorSplReal!(), vectorSplImg!(), arreglodeangulos#()
        ReDim arreglodeangulos(20)
        ReDim vectorSplReal(20)
        ReDim vectorSplImg(20)

        g = Graphics.FromImage(bmp2)

        Dim color1 As Color

        color1 = Color.Blue
        Dim PN1 As New Pen(color1, 0.0!)

        Dim SeparacionRejillaVertical!
        SeparacionRejillaVertical = 1.0293022 'Constante que multiplica la separación de los dB

        Dim arreglo_mic!()
        ReDim arreglo_mic(8)
        Dim indice_ciclos_extras As Integer = 0
        Dim splsuma_real! = 0
        Dim splsuma_real_final As Double
        Dim punto_actual As PointF

        For jjmic = 1 To 10

            If mic(jjmic).estado = True Then
                PN1.Color = mic(jjmic).color
                arreglo_mic(0) = frecuencia_izquierda * raiz_n_de_2 ^ x
                arreglo_mic(1) = arreglo_mic(0) * SeparacionRejillaVertical
                arreglo_mic(2) = arreglo_mic(0) / SeparacionRejillaVertical
                arreglo_mic(3) = arreglo_mic(0) * SeparacionRejillaVertical ^ 2
                arreglo_mic(4) = arreglo_mic(0) / SeparacionRejillaVertical ^ 2
                arreglo_mic(5) = arreglo_mic(0) * SeparacionRejillaVertical ^ 3
                arreglo_mic(6) = arreglo_mic(0) / SeparacionRejillaVertical ^ 3
                arreglo_mic(7) = arreglo_mic(0) * SeparacionRejillaVertical ^ 4
                arreglo_mic(8) = arreglo_mic(0) / SeparacionRejillaVertical ^ 4

                'Calculo del campo en la frecuencia dada
                f1 = frecuencia

                punto_actual.X = mic(jjmic).diafragma.x
                punto_actual.Y = mic(jjmic).diafragma.y
                c1 = calculaSplEn(f1, punto_actual)
                splsuma_real += c1
                pos1 = 0.0#
                pos2 = 0.0#

                'Calculo del SPL Total
                If c1 <= 0.0 Then
                    splsuma_real_final = 0.0#
                Else
                    splsuma_real_final = 20 * Log10(splsuma_real)
                End If
                splsuma_real = 0.0

                If splsuma_real_final > 200 Then splsuma_real_final = 200
                If splsuma_real_final <= 0.0 Then splsuma_real_final = 0

                nps_inmediato(jjmic).Text = Math.Round(splsuma_real_final)

                pos2 = 0.0#
                pos1 = 0.0#
                verificadordecorte = False
            End If
        Next jjmic
        g.Dispose()
        PN1.Dispose()
    End Sub

End Class
