' Paints a sound-level map of the room into PictureBox1 and then redraws the grid and the drawn
' objects on top of it. The generator turns each block of pixels into room coordinates and works
' out level and phase for every active speaker and subwoofer at several frequencies around the
' chosen one. It adds the sources as phasors per frequency, averages the resulting levels and
' colours the block from that average. All inputs come from shared form state: the zoom and
' offsets, `vel`, `lineArray`, `subbajo`, the crossover fields, `minimonps` and the colour tables.
' The map is painted first and the grid and `DIBUJADOR` overlay afterwards, so the overlay stays
' visible; the pen-colour helper is called around `DIBUJADOR` for that reason.
Imports System.Windows.Forms.Control
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads the centre frequency from `cajafrecuencia` with `Val`, so text that is not numeric
    ''' gives 0. Reads the bandwidth from `anchobanda`. Paints every `vel`-sized block of the
    ''' current PictureBox1 image, then triggers the grid and overlay redraw. `cuantos` is only
    ''' copied into a local that nothing else reads.
    ''' </summary>
    Private Sub GENERADORrespaldo(ByVal cuantos As Integer)

        borrar_campo()

        Dim amplitud_resultante As Single
        Dim i, j, u As Integer
        Dim modulo As Double
        Dim gr As System.Drawing.Graphics
        Dim valor_r As Double
        Dim primerdist, segundadist As Double
        Dim imagen As Bitmap
        Dim chanel, limiteinferior_altavoz, numeroperfil As Integer

        Dim vector As punto = New punto

        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 1
        ' One `PerformStep` per row block with step `vel` makes the bar advance by about `Height`
        ' in all, so it ends near `Maximum` whatever `vel` is.
        ProgressBar1.Maximum = PictureBox1.Height
        ProgressBar1.Value = 1
        ProgressBar1.Step = 1 * vel

        Dim a(20) As Double
        Dim amplitud_parcial As Double = 0.00000000001

        For i = 1 To 20
            a(i) = 1
        Next i


        ' Painting goes straight into the bitmap the PictureBox already holds, through a Graphics
        ' made from it; the same bitmap is assigned back at the end.
        imagen = PictureBox1.Image
        gr = Graphics.FromImage(imagen)
        Dim colorimagen As Color
        colorimagen = Color.White
        Dim lapizimagen As New Pen(colorimagen, 1)

        Dim cuanto_sobrepasa(20), aux_sobrepasa(20) As Double

        numeroperfil = cuantos
        chanel = 1
        limiteinferior_altavoz = 1

        Dim amplitud_real As Double = 0
        Dim amplitud_imaginaria As Double = 0
        Dim centro_areita As Boolean
        centro_areita = False
        u = 0

        Dim frecuencia_real As Double

        frecuencia_real = Val(cajafrecuencia.Text)

        Dim aux_0_5(20), areatotal_filas(20), areatotal_columnas(20) As Double

        Dim cuantas_bandas As Integer

        Dim inf_central, sup_central As Integer

        ' `cuantas_bandas` is the number of steps taken on each side of the centre, and the band
        ' loop reads indices 0 to 2·n, that is 2n+1 frequencies. For "1/3 Oct." that is 5 values
        ' and for "1 Oct." 13 values. Any unrecognised text gives 0, so only the centre frequency
        ' is used.
        If anchobanda.Text = "1/6 Oct." Then
            cuantas_bandas = 1 ' en realidad debera ser 1/6 *3...pero para ser general lo dejo en 1
        ElseIf anchobanda.Text = "1/3 Oct." Then
            cuantas_bandas = 2
        ElseIf anchobanda.Text = "1/2 Oct." Then
            cuantas_bandas = 3
        ElseIf anchobanda.Text = "1 Oct." Then
            cuantas_bandas = 6
        ElseIf anchobanda.Text = "2 Oct." Then
            cuantas_bandas = 12
        ElseIf anchobanda.Text = "Wideband" Then
            cuantas_bandas = 7
        Else
            cuantas_bandas = 0
        End If


        frecuencia_real = Val(cajafrecuencia.Text)

        Dim frecuencia_entera, indice As Integer
        Dim relacionbanda As Single
        Dim frecuencia_banda() As Single
        Dim auxlimiteinferior, auxlimitesuperior, auxsub, auxsub1, auxsub2, auxsub3, freq As Double
        Dim respuestamagnitud1, respuestamagnitud2 As Double
        Dim frec_sup_OBVOBEX, frec_inf_OBVOBEX, banda_OBVOBEX As Integer

        frecuencia_entera = frecuencia_real

        'INICIALIZO LAS VARIABLES

        'matriz dinamica para almacenar las frecuencias de las bandas
        ReDim frecuencia_banda(24)

        ' Twelve steps of this ratio multiply by about 2, so index 23 is one octave above the
        ' centre and index 24 one octave below. Odd indices step upward and even indices step
        ' downward, alternately. For 1000 Hz, index 1 ≈ 1059.5, index 2 ≈ 943.9 and index 23 ≈
        ' 2000.
        relacionbanda = 1.0594631

        frecuencia_banda(0) = frecuencia_real

        frecuencia_banda(1) = (frecuencia_real * relacionbanda)
        frecuencia_banda(2) = frecuencia_real / relacionbanda

        frecuencia_banda(3) = (frecuencia_real * (relacionbanda ^ 2))
        frecuencia_banda(4) = frecuencia_real / (relacionbanda ^ 2)

        frecuencia_banda(5) = (frecuencia_real * (relacionbanda ^ 3))
        frecuencia_banda(6) = frecuencia_real / (relacionbanda ^ 3)

        frecuencia_banda(7) = (frecuencia_real * (relacionbanda ^ 4))
        frecuencia_banda(8) = frecuencia_real / (relacionbanda ^ 4)

        frecuencia_banda(9) = (frecuencia_real * (relacionbanda ^ 5))
        frecuencia_banda(10) = frecuencia_real / (relacionbanda ^ 5)

        frecuencia_banda(11) = (frecuencia_real * (relacionbanda ^ 6))
        frecuencia_banda(12) = frecuencia_real / (relacionbanda ^ 6)

        frecuencia_banda(13) = (frecuencia_real * (relacionbanda ^ 7))
        frecuencia_banda(14) = frecuencia_real / (relacionbanda ^ 7)

        frecuencia_banda(15) = (frecuencia_real * (relacionbanda ^ 8))
        frecuencia_banda(16) = frecuencia_real / (relacionbanda ^ 8)

        frecuencia_banda(17) = (frecuencia_real * (relacionbanda ^ 9))
        frecuencia_banda(18) = frecuencia_real / (relacionbanda ^ 9)

        frecuencia_banda(19) = (frecuencia_real * (relacionbanda ^ 10))
        frecuencia_banda(20) = frecuencia_real / (relacionbanda ^ 10)

        frecuencia_banda(21) = (frecuencia_real * (relacionbanda ^ 11))
        frecuencia_banda(22) = frecuencia_real / (relacionbanda ^ 11)

        frecuencia_banda(23) = (frecuencia_real * (relacionbanda ^ 12))
        frecuencia_banda(24) = frecuencia_real / (relacionbanda ^ 12)

        If anchobanda.Text = "Wideband" Then
            ' For "Wideband" this fixed list replaces the stepped frequencies, and with
            ' `cuantas_bandas` = 7 only indices 0 to 14 are read. Repeated values, such as the two
            ' 5000 entries, are each counted in the average.
            frecuencia_banda(0) = 40
            frecuencia_banda(1) = 80
            frecuencia_banda(2) = 100
            frecuencia_banda(3) = 125
            frecuencia_banda(4) = 160
            frecuencia_banda(5) = 200
            frecuencia_banda(6) = 250
            frecuencia_banda(7) = 315
            frecuencia_banda(8) = 400
            frecuencia_banda(9) = 630
            frecuencia_banda(10) = 800
            frecuencia_banda(11) = 5000
            frecuencia_banda(12) = 5000
            frecuencia_banda(13) = 80
            frecuencia_banda(14) = 100
            frecuencia_banda(15) = 2500
            frecuencia_banda(16) = 3150
            frecuencia_banda(17) = 4000
            frecuencia_banda(18) = 5000
            frecuencia_banda(19) = 5000
            frecuencia_banda(20) = 5000
            frecuencia_banda(21) = 6300
            frecuencia_banda(22) = 8000
            frecuencia_banda(23) = 10000
            frecuencia_banda(24) = 12500
        End If


        ' `amplitud_resultante` collects the rounded levels of all frequencies for one pixel
        ' block. It is cleared after each block is coloured.
        Dim amplitud_renglon_final(20) As Single
        amplitud_resultante = 0
        ''''''bucle inicio del generador
        ''VELOCIDAD SONORA: 340 M/S

        For j = 0 To PictureBox1.Height - 1 Step vel
            ProgressBar1.PerformStep()
            ' Rows and columns advance by `vel` pixels. Only the top-left pixel of each block is
            ' computed, and the drawing step below fills the rest of the block.
            For u = 0 To PictureBox1.Width - 1 Step vel
                'POSICION EN EL PIXEL

                For indice = 0 To cuantas_bandas * 2
                    ' Each pass handles one frequency. The complex sum is rebuilt for it from
                    ' scratch, and only its rounded level is kept.
                    frecuencia_real = frecuencia_banda(indice)

                    ' Pixels become room units at 10 pixels per unit. Y is measured up from the
                    ' bottom edge, and zoom and the left/bottom offsets are then applied. With
                    ' Height 500, j = 100, u = 250, zoom 2 and zero offsets, the point is X =
                    ' 12.5, Y = 20.
                    vector.X = u / 10
                    vector.Y = (PictureBox1.Height - j) / 10
                    '
                    vector.X = (vector.X / factorzoom) + xizquierdo
                    vector.Y = (vector.Y / factorzoom) + yabajo
                    ' The third-octave bracket is (lower, upper], so a value exactly on a centre
                    ' such as 100 falls in 80-100. A frequency outside 20-20000 takes the nearest
                    ' end bracket.
                    If (frecuencia_real <= 25) Then
                        '1/3 de Octava, 20,34 - 24,59...
                        frec_sup_OBVOBEX = 25
                        frec_inf_OBVOBEX = 20
                        ' Any frequency under 20, including 0 from empty text, also lands in this
                        ' bracket. The interpolation below then uses weights outside 0..1, so the
                        ' table values are extrapolated rather than blended; the same holds above
                        ' 20000 in the last bracket.
                        banda_OBVOBEX = 1
                    ElseIf (frecuencia_real > 25 And frecuencia_real <= 31) Then
                        '1/3 de Octava, 24,59 - 31,01
                        frec_sup_OBVOBEX = 31
                        frec_inf_OBVOBEX = 25
                        banda_OBVOBEX = 2
                    ElseIf (frecuencia_real > 31 And frecuencia_real <= 40) Then
                        '1/3 de Octava, 31,08 - 39,12
                        frec_sup_OBVOBEX = 40
                        frec_inf_OBVOBEX = 31
                        banda_OBVOBEX = 3
                    ElseIf (frecuencia_real > 40 And frecuencia_real <= 50) Then
                        '1/3 de Octava, 39,12 - 49,26
                        frec_sup_OBVOBEX = 50
                        frec_inf_OBVOBEX = 40
                        banda_OBVOBEX = 4

                    ElseIf (frecuencia_real > 50 And frecuencia_real <= 63) Then
                        '1/3 de Octava, 49,26 - 62,02
                        frec_sup_OBVOBEX = 63
                        frec_inf_OBVOBEX = 50
                        banda_OBVOBEX = 5

                    ElseIf (frecuencia_real > 63 And frecuencia_real <= 80) Then
                        '1/3 de Octava, 62,02 - 78,12 
                        frec_sup_OBVOBEX = 80
                        frec_inf_OBVOBEX = 63
                        banda_OBVOBEX = 6

                    ElseIf (frecuencia_real > 80 And frecuencia_real <= 100) Then
                        '1/3 de Octava, 78,12 - 98,42
                        frec_sup_OBVOBEX = 100
                        frec_inf_OBVOBEX = 80
                        banda_OBVOBEX = 7

                    ElseIf (frecuencia_real > 100 And frecuencia_real <= 125) Then
                        '1/3 de Octava, 98,42 - 124,03 
                        frec_sup_OBVOBEX = 125
                        frec_inf_OBVOBEX = 100
                        banda_OBVOBEX = 8

                    ElseIf (frecuencia_real > 125 And frecuencia_real <= 160) Then
                        '1/3 de Octava, 124,03 - 156,25 
                        frec_sup_OBVOBEX = 160
                        frec_inf_OBVOBEX = 125
                        banda_OBVOBEX = 9

                    ElseIf (frecuencia_real > 160 And frecuencia_real <= 200) Then
                        '1/3 de Octava:
                        frec_sup_OBVOBEX = 200
                        frec_inf_OBVOBEX = 160
                        banda_OBVOBEX = 10

                    ElseIf (frecuencia_real > 200 And frecuencia_real <= 250) Then
                        '1/3 de Octava:
                        frec_sup_OBVOBEX = 250
                        frec_inf_OBVOBEX = 200
                        banda_OBVOBEX = 11

                    ElseIf (frecuencia_real > 250 And frecuencia_real <= 315) Then
                        '1/3 de Octava:
                        frec_sup_OBVOBEX = 315
                        frec_inf_OBVOBEX = 250
                        banda_OBVOBEX = 12

                    ElseIf (frecuencia_real > 315 And frecuencia_real <= 400) Then
                        '1/3 Octava:
                        frec_sup_OBVOBEX = 400
                        frec_inf_OBVOBEX = 315
                        banda_OBVOBEX = 13
                    ElseIf (frecuencia_real > 400 And frecuencia_real <= 500) Then
                        '1/3 Octava:
                        frec_sup_OBVOBEX = 500
                        frec_inf_OBVOBEX = 400
                        banda_OBVOBEX = 14
                    ElseIf (frecuencia_real > 500 And frecuencia_real <= 630) Then
                        '1/3 de Octava:
                        frec_sup_OBVOBEX = 630
                        frec_inf_OBVOBEX = 500
                        banda_OBVOBEX = 15
                    ElseIf (frecuencia_real > 630 And frecuencia_real <= 800) Then
                        '1/3 de Octava:
                        frec_sup_OBVOBEX = 800
                        frec_inf_OBVOBEX = 630
                        banda_OBVOBEX = 16
                    ElseIf (frecuencia_real > 800 And frecuencia_real <= 1000) Then
                        '1/3 de Octava:
                        frec_sup_OBVOBEX = 1000
                        frec_inf_OBVOBEX = 800
                        banda_OBVOBEX = 17
                    ElseIf (frecuencia_real > 1000 And frecuencia_real <= 1250) Then
                        '1/3 de Octava:
                        frec_sup_OBVOBEX = 1250
                        frec_inf_OBVOBEX = 1000
                        banda_OBVOBEX = 18
                    ElseIf (frecuencia_real > 1250 And frecuencia_real <= 1600) Then
                        '1/3 de Octava:
                        frec_sup_OBVOBEX = 1600
                        frec_inf_OBVOBEX = 1250
                        banda_OBVOBEX = 19
                    ElseIf (frecuencia_real > 1600 And frecuencia_real <= 2000) Then
                        '1/3 de Octava:
                        frec_sup_OBVOBEX = 2000
                        frec_inf_OBVOBEX = 1600
                        banda_OBVOBEX = 20
                    ElseIf (frecuencia_real > 2000 And frecuencia_real <= 2500) Then
                        '1/3 de Octava, 2000,27 - 2519,84 
                        frec_sup_OBVOBEX = 2500
                        frec_inf_OBVOBEX = 2000
                        banda_OBVOBEX = 21
                    ElseIf (frecuencia_real > 2500 And frecuencia_real <= 3150) Then
                        '1/3 de Octava, 2519,84 - 3174,80
                        frec_sup_OBVOBEX = 3150
                        frec_inf_OBVOBEX = 2500
                        banda_OBVOBEX = 22
                    ElseIf (frecuencia_real > 3150 And frecuencia_real <= 4000) Then
                        '1/3 de Octava, 3174,80 - 4038,54
                        frec_sup_OBVOBEX = 4000
                        frec_inf_OBVOBEX = 3150
                        banda_OBVOBEX = 23
                    ElseIf (frecuencia_real > 4000 And frecuencia_real <= 5000) Then
                        '1/3 de Octava, 4000 - 5004,31
                        frec_sup_OBVOBEX = 5000
                        frec_inf_OBVOBEX = 4000
                        banda_OBVOBEX = 24
                    ElseIf (frecuencia_real > 5000 And frecuencia_real <= 6300) Then
                        '1/3 de Octava, 5004,31 - 6350,40
                        frec_sup_OBVOBEX = 6300
                        frec_inf_OBVOBEX = 5000
                        banda_OBVOBEX = 25
                    ElseIf (frecuencia_real > 6300 And frecuencia_real <= 8000) Then
                        '1/3 de Octava, 6350,40 - 8076,99
                        frec_sup_OBVOBEX = 8000
                        frec_inf_OBVOBEX = 6300
                        banda_OBVOBEX = 26
                    ElseIf (frecuencia_real > 8000 And frecuencia_real <= 10000) Then
                        '1/3 de Octava, 8000 - 10079,19
                        frec_sup_OBVOBEX = 10000
                        frec_inf_OBVOBEX = 8000
                        banda_OBVOBEX = 27
                    ElseIf (frecuencia_real > 10000 And frecuencia_real <= 12500) Then
                        '1/3 de Octava, 10079,19 - 12601,58
                        frec_sup_OBVOBEX = 12500
                        frec_inf_OBVOBEX = 10000
                        banda_OBVOBEX = 28
                    ElseIf (frecuencia_real > 12500 And frecuencia_real <= 16000) Then
                        '1/3 de Octava, 12675,76 - 15976,08
                        frec_sup_OBVOBEX = 16000
                        frec_inf_OBVOBEX = 12500
                        banda_OBVOBEX = 29
                    ElseIf (frecuencia_real > 16000) Then
                        '1/3 de Octava, 16151,98 - 20299,09
                        frec_sup_OBVOBEX = 20000
                        frec_inf_OBVOBEX = 16000
                        banda_OBVOBEX = 30
                    End If
                    ' Table entry `banda` is the value at the lower edge of the bracket and entry
                    ' `banda`+1 the value at the upper edge. The two names are assigned in that
                    ' crossed order and the interpolation relies on it.
                    sup_central = banda_OBVOBEX
                    inf_central = banda_OBVOBEX + 1
                    respuestamagnitud2 = frec_inf_OBVOBEX
                    respuestamagnitud1 = frec_sup_OBVOBEX
                    freq = frecuencia_real


                    'Reduccion de frecuencia: 8/2/2008. 
                    ' por primera vez se realizara un proceso de interpolacion lineal del tercio de banda de octava

                    For jr_cajas = 1 To numeromaximodesubbajos
                        ' Linear interpolation in frequency between the two table entries. For 90
                        ' Hz in 80–100: ((90−80)·r(8) + (100−90)·r(7)) / 20, the mean of the two.
                        ' At exactly 100 Hz only r(8) counts.
                        subbajo(jr_cajas).reduccion_frecuencia = ((freq - respuestamagnitud2) * subbajo(jr_cajas).reductor.reduccion(1, inf_central, 0) + (respuestamagnitud1 - freq) * subbajo(jr_cajas).reductor.reduccion(1, sup_central, 0)) / (respuestamagnitud1 - respuestamagnitud2)
                    Next jr_cajas

                    For jr_cajas = 1 To lineArray.numero_de_subbajos
                        ' Same interpolation for the subwoofers of `lineArray`, taking the values
                        ' from the `modelSub.respuesta` table instead.
                        lineArray.subbajo(jr_cajas).reduccion_frecuencia = ((freq - respuestamagnitud2) * lineArray.modelSub.respuesta(inf_central) + (respuestamagnitud1 - freq) * lineArray.modelSub.respuesta(sup_central)) / (respuestamagnitud1 - respuestamagnitud2)
                    Next jr_cajas

                    'Distancia del Pixel al Speaker/s
                    For chanel = 1 To arrayelipsis.numeromaximodealtavoces
                        If lineArray.speaker(chanel).estado = True Then
                            ' Straight-line distance in room units from the speaker's `p(0)` to
                            ' the pixel point. Any source closer than 0.5 units marks the block to
                            ' be painted black, which shows where the sources stand.
                            lineArray.speaker(chanel).distancia = Math.Sqrt(((lineArray.speaker(chanel).imagen.p(0).X - vector.X) ^ 2) + (lineArray.speaker(chanel).imagen.p(0).Y - vector.Y) ^ 2)

                            'indica si el centro de la caja esta colocado dentro del area de pintado
                            If lineArray.speaker(chanel).distancia < 0.5 Then
                                centro_areita = True
                            End If

                        End If
                    Next chanel

                    For jr_cajas = 1 To numeromaximodesubbajos
                        If subbajo(jr_cajas).estado = True Then
                            subbajo(jr_cajas).distancia = Math.Sqrt(((subbajo(jr_cajas).imagen.ubicacion.X - vector.X) ^ 2) + (subbajo(jr_cajas).imagen.ubicacion.Y - vector.Y) ^ 2)
                            If subbajo(jr_cajas).distancia < 0.5 Then
                                centro_areita = True
                            End If

                        End If
                    Next jr_cajas

                    For jr_cajas = 1 To lineArray.numero_de_subbajos
                        lineArray.subbajo(jr_cajas).distancia = Math.Sqrt(((lineArray.subbajo(jr_cajas).imagen.ubicacion.X - vector.X) ^ 2) + (lineArray.subbajo(jr_cajas).imagen.ubicacion.Y - vector.Y) ^ 2)
                        If lineArray.subbajo(jr_cajas).distancia < 0.5 Then
                            centro_areita = True
                        End If
                    Next jr_cajas

                    'FILTRO INVERSO:

                    For t = 1 To lineArray.speaker(1).reductor.numero_de_frecuencias - 1
                        ' Overrides the bracket with the pair of `frecuenciaISO` entries that
                        ' encloses the frequency, again lower-exclusive and upper-inclusive. If no
                        ' pair encloses it, the bracket from the fixed chain above stays in place.
                        If frecuencia_real > frecuenciaISO(t) And frecuencia_real <= frecuenciaISO(t + 1) Then
                            frec_sup_OBVOBEX = frecuenciaISO(t + 1)
                            frec_inf_OBVOBEX = frecuenciaISO(t)
                            banda_OBVOBEX = t
                        End If
                    Next t
                    sup_central = banda_OBVOBEX
                    inf_central = banda_OBVOBEX + 1
                    respuestamagnitud2 = frec_inf_OBVOBEX
                    respuestamagnitud1 = frec_sup_OBVOBEX
                    freq = frecuencia_real

                    'CORRECTO... ESTE ES EL CALCULO DE LA INTERPOLACION LINEAL ENTRE LOS PUNTOS:
                    'MODIFICADO EL 13 DE JUNIO PARA PERMITIR EL CALCULO DE LA INTERPOLACION LINEAL DE CADA SPEAKER, ENTRE TERCIOS...

                    For chanel = 1 To lineArray.numero_de_speakers

                        'Movimiento por el pixel
                        primerdist = vector.x - lineArray.speaker(chanel).imagen.p(0).X
                        segundadist = vector.y - lineArray.speaker(chanel).imagen.p(0).Y

                        'CÁLCULO DE ANGULOS
                        If (primerdist < 0 And segundadist > 0) Then
                            ' The chain maps the offset to an angle in [0, 2π) measured
                            ' counter-clockwise from +X. For an offset of (−1, 1) this gives π −
                            ' π/4 = 3π/4, that is 135°. A pixel exactly on the speaker gets 0.
                            lineArray.speaker(chanel).angulo = Math.PI - (Math.Atan(Math.Abs(segundadist / primerdist)))
                        ElseIf (primerdist > 0 And segundadist > 0) Then
                            lineArray.speaker(chanel).angulo = Math.Atan(Math.Abs(segundadist / primerdist))
                        ElseIf (primerdist > 0 And segundadist < 0) Then
                            lineArray.speaker(chanel).angulo = (2 * Math.PI) - (Math.Atan(Math.Abs(segundadist / primerdist)))
                        ElseIf (primerdist < 0 And segundadist < 0) Then
                            lineArray.speaker(chanel).angulo = Math.PI + (Math.Atan(Math.Abs(segundadist / primerdist)))
                        ElseIf (primerdist = 0 And segundadist > 0) Then
                            lineArray.speaker(chanel).angulo = Math.PI / 2
                        ElseIf (primerdist = 0 And segundadist < 0) Then
                            lineArray.speaker(chanel).angulo = 3 * Math.PI / 2
                        ElseIf (primerdist > 0 And segundadist = 0) Then
                            lineArray.speaker(chanel).angulo = 0
                        ElseIf (primerdist < 0 And segundadist = 0) Then
                            lineArray.speaker(chanel).angulo = Math.PI
                        ElseIf (primerdist = 0 And segundadist = 0) Then
                            lineArray.speaker(chanel).angulo = 0
                        End If

                        'acá se calcula con cada altavoz
                        lineArray.speaker(chanel).angulo = lineArray.speaker(chanel).angulo * 180 / Math.PI + lineArray.speaker(chanel).imagen.rotacion
                        ' The speaker's rotation is added in degrees, and each of these checks
                        ' corrects the angle by a single turn. The result lands in 0..360 only
                        ' while the rotation stays within one turn.
                        If lineArray.speaker(chanel).angulo > 360 Then
                            lineArray.speaker(chanel).angulo = lineArray.speaker(chanel).angulo - 360
                        End If
                        If lineArray.speaker(chanel).angulo < 0 Then
                            lineArray.speaker(chanel).angulo = 360 + lineArray.speaker(chanel).angulo
                        End If

                        ' The polar pattern is tabulated every 5°, so the index is the sector
                        ' number. For 37° the index is 7 and the sector runs from 35° to 40°; the
                        ' pattern table must also hold column index+1.
                        lineArray.speaker(chanel).indicepolar = Math.Truncate(lineArray.speaker(chanel).angulo / 5)

                        auxlimiteinferior = lineArray.speaker(chanel).indicepolar * 5
                        auxlimitesuperior = auxlimiteinferior + 5

                        'CALCULO DEL PATRON POLAR:

                        auxsub2 = lineArray.model.patron(banda_OBVOBEX, lineArray.speaker(chanel).indicepolar)
                        ' The four corners for bilinear interpolation are the two frequency rows
                        ' (`banda`, `banda`+1) crossed with the two angle columns (index,
                        ' index+1).
                        auxsub1 = lineArray.model.patron(banda_OBVOBEX + 1, lineArray.speaker(chanel).indicepolar)
                        auxsub = lineArray.model.patron(banda_OBVOBEX, lineArray.speaker(chanel).indicepolar + 1)
                        auxsub3 = lineArray.model.patron(banda_OBVOBEX + 1, lineArray.speaker(chanel).indicepolar + 1)


                        ' Blends across frequency with the same weights as above, then across
                        ' angle. In a 35–40 sector at 37°, the index-7 column weighs (40−37) = 3
                        ' and the index-8 column (37−35) = 2. The next line divides by 5 and by
                        ' the bracket width.
                        lineArray.speaker(chanel).reduccion_angulo = ((freq - respuestamagnitud2) * auxsub1 + (respuestamagnitud1 - freq) * auxsub2) * (auxlimitesuperior - lineArray.speaker(chanel).angulo) + ((freq - respuestamagnitud2) * auxsub3 + (respuestamagnitud1 - freq) * auxsub) * (lineArray.speaker(chanel).angulo - auxlimiteinferior)
                        lineArray.speaker(chanel).reduccion_angulo = lineArray.speaker(chanel).reduccion_angulo / ((respuestamagnitud1 - respuestamagnitud2) * (auxlimitesuperior - auxlimiteinferior))

                    Next chanel

                    For chanel = 1 To arrayelipsis.numeromaximodealtavoces
                        If frecuencia_real < fdecorterealsuperior Then

                            ' Speakers are attenuated below `fdecorterealsuperior` by `pendiente`
                            ' dB per octave. With `pendiente` = 12, a cutoff of 100 and 50 Hz,
                            ' log2(100/50) = 1, so the result is −12 dB. At or above the cutoff
                            ' nothing is taken off.
                            lineArray.speaker(chanel).reduccion_crossover = -(Me.pendiente * Math.Log(fdecorterealsuperior / frecuencia_real) / Math.Log(2))
                        Else

                            lineArray.speaker(chanel).reduccion_crossover = 0
                        End If

                    Next

                    For jr_cajas = 1 To numeromaximodesubbajos
                        If frecuencia_real > fdecorterealinferior Then

                            ' Mirror rule for subwoofers: `pendiente` dB per octave above
                            ' `fdecorterealinferior`. With 12 and a cutoff of 80, 160 Hz gives −12
                            ' dB.
                            subbajo(jr_cajas).reduccion_crossover = -(Me.pendiente * Math.Log(frecuencia_real / fdecorterealinferior) / Math.Log(2))
                        Else

                            subbajo(jr_cajas).reduccion_crossover = 0
                        End If

                    Next jr_cajas

                    'Magnitud para caja 1
                    For chanel = 1 To arrayelipsis.numeromaximodealtavoces
                        If lineArray.speaker(chanel).estado = True Then

                            If lineArray.speaker(chanel).distancia = 0 Then
                                ' A pixel exactly on a source gets a fixed large amplitude instead
                                ' of a value from the formula, whose −log10(0) term has no finite
                                ' value.
                                lineArray.speaker(chanel).amplitud = 10 ^ 5
                            Else
                                ' Amplitude = 10^(L/20) / d, with L the sum in dB of maximum SPL,
                                ' gain, polar and crossover reductions and master gain. This is an
                                ' inverse-distance fall-off, −6 dB per doubling of distance. With
                                ' L = 100 and d = 10 the result is 10^(5−1) = 10^4, i.e. 80 dB.
                                lineArray.speaker(chanel).amplitud = 10 ^ ((lineArray.speaker(chanel).max_spl + lineArray.speaker(chanel).gain + lineArray.speaker(chanel).reduccion_angulo + lineArray.speaker(chanel).reduccion_crossover + lineArray.gain_master) / 20 - Math.Log10(lineArray.speaker(chanel).distancia))
                                ' `mute` works as a plain multiplier on the linear amplitude.
                                lineArray.speaker(chanel).amplitud = lineArray.speaker(chanel).amplitud * lineArray.speaker(chanel).mute
                            End If
                        End If
                    Next chanel

                    For jr_cajas = 1 To numeromaximodesubbajos

                        If subbajo(jr_cajas).estado = True Then
                            If subbajo(jr_cajas).distancia = 0 Then
                                subbajo(jr_cajas).amplitud = 100000
                            Else
                                subbajo(jr_cajas).amplitud = 10 ^ ((subbajo(jr_cajas).max_spl + subbajo(jr_cajas).gain + subbajo(jr_cajas).reduccion_frecuencia + subbajo(jr_cajas).reduccion_crossover + subbajo(jr_cajas).gain_master) / 20 - Math.Log10(subbajo(jr_cajas).distancia))
                                subbajo(jr_cajas).amplitud = subbajo(jr_cajas).amplitud * subbajo(jr_cajas).mute
                            End If
                        End If
                    Next jr_cajas

                    For jr_cajas = 1 To lineArray.numero_de_subbajos
                        If lineArray.subbajo(jr_cajas).distancia = 0 Then
                            lineArray.subbajo(jr_cajas).amplitud = 100000
                        Else
                            ' `lineArray` subwoofers take their maximum SPL from the shared
                            ' `modelSub` and have no `mute` factor.
                            lineArray.subbajo(jr_cajas).amplitud = 10 ^ ((lineArray.modelSub.maxSpl + lineArray.subbajo(jr_cajas).gain + lineArray.subbajo(jr_cajas).reduccion_frecuencia + lineArray.subbajo(jr_cajas).reduccion_crossover + lineArray.gain_master) / 20 - Math.Log10(lineArray.subbajo(jr_cajas).distancia))
                        End If
                    Next jr_cajas

                    For chanel = 1 To arrayelipsis.numeromaximodealtavoces
                        If lineArray.speaker(chanel).estado = True Then

                            ' The delay in milliseconds becomes extra path length at 340 m/s.
                            ' Dividing the total path by the wavelength 340/f and multiplying by
                            ' 2π gives the phase. At 340 Hz the wavelength is 1, so 2.5 units with
                            ' no delay gives 5π.
                            lineArray.speaker(chanel).angulodefase = (lineArray.speaker(chanel).distancia + 340 * (lineArray.speaker(chanel).delay + lineArray.delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia_real)
                            If frecuencia_real > 1000 Then
                                ' Dividing by f/1000 cancels the frequency term, so above 1 kHz
                                ' the speaker phase is computed as if the frequency were 1000 Hz.
                                ' The subwoofer phases below have no such limit.
                                lineArray.speaker(chanel).angulodefase = lineArray.speaker(chanel).angulodefase / (frecuencia_real / 1000)
                            End If
                            ' `polaridad` is added to the phase in radians.
                            lineArray.speaker(chanel).angulodefase = lineArray.speaker(chanel).angulodefase + lineArray.speaker(chanel).polaridad
                        End If
                    Next chanel

                    For jr_cajas = 1 To numeromaximodesubbajos
                        If subbajo(jr_cajas).estado = True Then

                            subbajo(jr_cajas).angulodefase = subbajo(jr_cajas).polaridad + (subbajo(jr_cajas).distancia + 340 * (subbajo(jr_cajas).delay + subbajo(jr_cajas).delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia_real)

                        End If
                    Next jr_cajas

                    For jr_cajas = 1 To lineArray.numero_de_subbajos
                        If lineArray.subbajo(jr_cajas).estado = True Then

                            lineArray.subbajo(jr_cajas).angulodefase = lineArray.subbajo(jr_cajas).polaridad + (lineArray.subbajo(jr_cajas).distancia + 340 * (lineArray.subbajo(jr_cajas).delay + lineArray.subbajo(jr_cajas).delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia_real)

                        End If
                    Next jr_cajas

                    If lineArray.estado = True Then
                        For chanel = 1 To lineArray.numero_de_speakers
                            ' Sources are added as phasors, amplitude·(cos φ, sin φ), so they
                            ' reinforce or cancel by phase. The sum of the `lineArray` speakers is
                            ' skipped entirely when `lineArray.estado` is off.
                            amplitud_real = amplitud_real + lineArray.speaker(chanel).amplitud * Math.Cos(lineArray.speaker(chanel).angulodefase)
                            amplitud_imaginaria = amplitud_imaginaria + lineArray.speaker(chanel).amplitud * Math.Sin(lineArray.speaker(chanel).angulodefase)
                        Next chanel
                    End If

                    For jr_cajas = 1 To numeromaximodesubbajos
                        If subbajo(jr_cajas).estado Then
                            amplitud_real = amplitud_real + subbajo(jr_cajas).amplitud * Math.Cos(subbajo(jr_cajas).angulodefase)
                            amplitud_imaginaria = amplitud_imaginaria + subbajo(jr_cajas).amplitud * Math.Sin(subbajo(jr_cajas).angulodefase)
                        End If
                    Next jr_cajas

                    For jr_cajas = 1 To lineArray.numero_de_subbajos
                        amplitud_real = amplitud_real + lineArray.subbajo(jr_cajas).amplitud * Math.Cos(lineArray.subbajo(jr_cajas).angulodefase)
                        amplitud_imaginaria = amplitud_imaginaria + lineArray.subbajo(jr_cajas).amplitud * Math.Sin(lineArray.subbajo(jr_cajas).angulodefase)
                    Next jr_cajas

                    'calculo el modulo del vector resultante
                    modulo = Math.Sqrt(amplitud_imaginaria ^ 2 + amplitud_real ^ 2)
                    ' Level in dB of the summed phasor. A zero sum gives negative infinity here,
                    ' and the colour rules below send that to their lowest case.
                    valor_r = 20 * Math.Log10(modulo)

                    valor_r = valor_r - minimonps

                    'NUEVO 20-02-2018. DISMINUYE EL ERROR DE APROXIMACIÓN!
                    valor_r = Math.Round(10 * valor_r)

                    ' After subtracting `minimonps` the level is stored in tenths of a dB,
                    ' rounded. For example, 23.74 dB above the floor becomes 237.
                    amplitud_resultante = amplitud_resultante + valor_r

                    ' Cleared per frequency: phasors are added coherently within one frequency,
                    ' while different frequencies are only averaged afterwards as dB values.
                    amplitud_imaginaria = 0
                    amplitud_real = 0
                Next indice 'este es el de las frecuencias por bandas

                Dim base As Double
                ' Plain mean of the 2n+1 per-frequency values in tenths of a dB. For 1/3 octave,
                ' the values 237, 240, 229, 231 and 233 average to 234.
                valor_r = amplitud_resultante / (2 * cuantas_bandas + 1)
                amplitud_resultante = 0
                ' On the default palette, values from 0 up to 400 tenths (40 dB above `minimonps`)
                ' index `colornps`. Anything below 0 takes `colornpscero`, and 400 or more takes
                ' `colorpotente`. A source-centre block is always black.
                If colores_cambiados = False Then
                    If centro_areita = True Then
                        lapizimagen.Color = Color.Black
                    ElseIf valor_r < 400 And valor_r >= 0 Then
                        lapizimagen.Color = colornps(valor_r)
                    ElseIf valor_r < 0 Then
                        lapizimagen.Color = colornpscero
                    Else
                        lapizimagen.Color = colorpotente
                    End If
                Else
                    ' On the alternate palette each colour covers 50 tenths, i.e. 5 dB, clamped to
                    ' entries 1–9. 237 gives Truncate(4.74) + 1 = 5, and any negative value gives
                    ' 1.
                    base = Math.Truncate(valor_r / 50) + 1
                    If base > 9 Then
                        base = 9
                    End If
                    If base < 1 Then
                        base = 1
                    End If
                    lapizimagen.Color = colorescambiados(base)
                End If

                For w = 1 To vel Step 1
                    For z = 1 To vel Step 1
                        ' Each line starts at the block's top-left pixel and ends at (u+z, j+w−1).
                        ' Together the vel×vel lines cover the block the scan skipped. With `vel`
                        ' = 1 a single line from (u, j) to (u+1, j) is drawn.
                        gr.DrawLine(lapizimagen, u, j, (u + 1 + z - 1), (j + w - 1))
                    Next z
                Next w

                amplitud_imaginaria = 0
                amplitud_real = 0
                ' The source-centre flag is set inside the frequency loop. It is cleared here, so
                ' it only colours the block where it was raised.
                centro_areita = False

            Next u
        Next j

        gr.DrawImage(imagen, 0, 0)
        ' The Graphics and pen are released before the bitmap is reassigned, so the PictureBox
        ' shows the painted pixels.
        gr.Dispose()
        lapizimagen.Dispose()
        PictureBox1.Image = imagen
        ' The grid and objects are drawn after the map so that the map does not cover them.
        If grilladibujada = True Then
            dibujargrilla()
        End If
        ' With colour type 2 the overlay is drawn in white. The pens are then put back to black
        ' for later drawing.
        If tipo_de_color_obvobex = 2 Then
            seleccionar_colores_dibujo(1)
            DIBUJADOR()
            seleccionar_colores_dibujo(2)
        Else
            DIBUJADOR()
        End If

    End Sub

    ''' <summary>
    ''' Sets every overlay pen, the text brush, `color_dibujos` and the `lineArray` pen together: 1
    ''' gives white and 2 gives black. Any other value leaves all of them unchanged.
    ''' </summary>
    Public Sub seleccionar_colores_dibujo(ByVal indicador As Integer)
        'poner indicador=1 para color blanco, o poner indicador=2 para color negro
        If indicador = 1 Then
            lapiz_array.Color = Color.White
            lapiz_sub.Color = Color.White
            lapiz_superficies.Color = Color.White
            lapiz_lineas.Color = Color.White
            lapiz_humanos.Color = Color.White
            lapiz_microfonos.Color = Color.White
            lapiz_cuadradito_seleccion.Color = Color.White
            pinta_color_texto = Brushes.White

            color_dibujos = Color.White
            ' The `lineArray` pen is included so the array is drawn in the same colour as the
            ' other objects.
            lineArray.lapiz.Color = Color.White


        ElseIf indicador = 2 Then
            lapiz_array.Color = Color.Black
            lapiz_sub.Color = Color.Black
            lapiz_superficies.Color = Color.Black
            lapiz_lineas.Color = Color.Black
            lapiz_humanos.Color = Color.Black
            lapiz_microfonos.Color = Color.Black
            lapiz_cuadradito_seleccion.Color = Color.Black
            pinta_color_texto = Brushes.Black

            color_dibujos = Color.Black
            lineArray.lapiz.Color = Color.Black

        End If
    End Sub

    ''' <summary>
    ''' Fills `reduccion_frecuencia_bajos` entries 1 to 31 with fixed per-band values. Entry 7 is 0
    ''' and entry 8 onward is flat.
    ''' </summary>
    Private Sub configurador_reduccionfrecuencia_subbajos()

        reduccion_frecuencia_bajos(1) = -22.54
        reduccion_frecuencia_bajos(2) = -17.49
        reduccion_frecuencia_bajos(3) = -11.39
        reduccion_frecuencia_bajos(4) = -5.68
        reduccion_frecuencia_bajos(5) = -2.13
        reduccion_frecuencia_bajos(6) = -0.07
        reduccion_frecuencia_bajos(7) = 0
        reduccion_frecuencia_bajos(8) = -1.83

        ' Entries 9 to 31 repeat entry 8's value, so every band above 8 gets the same reduction.
        For i = 9 To 31
            reduccion_frecuencia_bajos(i) = -1.83
        Next i

    End Sub

    ''' <summary>
    ''' Rebuilds the view in a fixed order: clear, run `GENERADOR_respuesta`, then draw the overlay,
    ''' so the overlay is painted last and ends up on top.
    ''' </summary>
    Public Sub variacion_respuesta_frecuencia()
        borrar_campo()

        GENERADOR_respuesta()


        DIBUJADOR()


    End Sub


End Class
