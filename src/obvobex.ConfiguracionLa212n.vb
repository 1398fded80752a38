Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the la212n model record: name, weight, outline, angle steps, maximum level and the
    ''' per-frequency level-drop tables. Each field is simply overwritten, so calling this again
    ''' writes the same values. The only reads are of values set earlier in this method: vertex 0's
    ''' y, and each table's own first half.
    ''' </summary>
    Private Sub zzz_configuracion_la212n()
        ' The same k drives every mirror loop below. Each For resets it, so no value carries over
        ' from one frequency to the next.
        Dim k As Integer

        ' Name
        la212n.name = "LA-212n"

        ' Reductor para Uni/Bidireccional construido en Enero del 2008
        la212n.reductor.correccion_guia_de_onda = True

        ' Peso
        la212n.peso = 47.0

        '  Imagen
        la212n.imagen.numero_de_puntos = 8
        ' Eight lines match the eight point pairs filled below, stored at indexes 1 to 8 (index 0
        ' of par_de_puntos is not set here).
        la212n.imagen.numero_de_lineas = 8

        ' Vertices are set out of index order (6 and 7 before 5 and 8). Only the index matters,
        ' except that vertex 5 reads vertex 0, so vertex 0 must already be set.
        la212n.imagen.vertice(0).x = 0
        ' Vertex 0 sits on the x = 0 line between vertex 1 (y = 0) and vertex 2 (y = -0.334). Its
        ' y of -0.172 is 0.005 below the midpoint, -0.167. Pair 8 draws from vertex 5 to it, and
        ' pair 1 names it at both ends.
        la212n.imagen.vertice(0).y = -0.172

        la212n.imagen.vertice(1).x = 0
        ' Vertex 1 is the origin. Pairs 5 and 7 both end here, so the top line and the upper-left
        ' slant meet at (0, 0). Moving this vertex moves both lines.
        la212n.imagen.vertice(1).y = 0

        la212n.imagen.vertice(2).x = 0
        ' Vertex 2 shares its y of -0.334 with vertex 4, and that is what keeps pair 3 horizontal.
        ' Changing one of them without the other tilts that line.
        la212n.imagen.vertice(2).y = -0.334

        la212n.imagen.vertice(3).x = 0.24
        ' Vertex 3 takes its x from vertex 4 and its y from vertex 1. Vertices 1, 3, 4 and 2
        ' therefore form a rectangle 0.24 wide and 0.334 tall.
        la212n.imagen.vertice(3).y = 0

        la212n.imagen.vertice(4).x = 0.24
        la212n.imagen.vertice(4).y = -0.334

        la212n.imagen.vertice(6).x = -0.355
        ' Vertices 6 and 7 share x = -0.355, the smallest x of any vertex set here. The edge
        ' between them (pair 6) is 0.24 long, from -0.052 down to -0.292.
        la212n.imagen.vertice(6).y = -0.052

        la212n.imagen.vertice(7).x = -0.355
        ' The left part narrows from a height of 0.334 at x = 0 to 0.24 at x = -0.355. The upper
        ' slant (6 to 1) accounts for 0.052 of that change and the lower slant (2 to 7) for 0.042,
        ' and 0.052 + 0.042 = 0.334 - 0.24.
        la212n.imagen.vertice(7).y = -0.292

        ' An x of 100 lies far to the right of the outline, whose other x values run only from
        ' -0.355 to 0.24. Because of this, pair 8 reaches well past the drawn shape.
        la212n.imagen.vertice(5).x = 100
        ' This copies vertex 0's y (-0.172), so it has to stay after vertex 0 is set. Moving it
        ' above would copy whatever y the vertex held before.
        la212n.imagen.vertice(5).y = la212n.imagen.vertice(0).y
        la212n.imagen.vertice(8).x = 0
        ' Vertex 8 lies on x = 0, 0.0285 below vertex 2 (-0.3625 against -0.334), and so below the
        ' lowest y of the outline.
        la212n.imagen.vertice(8).y = -0.3625
        ' 0-- 0
        la212n.imagen.par_de_puntos(1).numero_1 = 0
        ' With both ends set to vertex 0, pair 1 has zero length, at (0, -0.172).
        la212n.imagen.par_de_puntos(1).numero_2 = 0
        ' 3-- 4
        la212n.imagen.par_de_puntos(2).numero_1 = 3
        ' Vertices 3 and 4 both have x = 0.24, so this line is vertical, from y = 0 down to y =
        ' -0.334.
        la212n.imagen.par_de_puntos(2).numero_2 = 4
        ' 4-- 2
        la212n.imagen.par_de_puntos(3).numero_1 = 4
        ' Vertices 4 and 2 both have y = -0.334, so this is a horizontal line from x = 0.24 to x =
        ' 0.
        la212n.imagen.par_de_puntos(3).numero_2 = 2
        ' 2 -- 7
        la212n.imagen.par_de_puntos(4).numero_1 = 2
        ' A slanted line from (0, -0.334) to (-0.355, -0.292).
        la212n.imagen.par_de_puntos(4).numero_2 = 7
        ' 1 -- 3
        la212n.imagen.par_de_puntos(5).numero_1 = 1
        ' Vertices 1 and 3 both have y = 0, so this is the top line, from x = 0 to x = 0.24.
        la212n.imagen.par_de_puntos(5).numero_2 = 3
        ' 7 -- 6
        la212n.imagen.par_de_puntos(6).numero_1 = 7
        ' Vertices 7 and 6 both have x = -0.355, so this is vertical, from y = -0.292 up to y =
        ' -0.052.
        la212n.imagen.par_de_puntos(6).numero_2 = 6
        ' 6 -- 1
        la212n.imagen.par_de_puntos(7).numero_1 = 6
        ' A slanted line from (-0.355, -0.052) to (0, 0). Together with the lines above, it closes
        ' the outline made of vertices 1, 3, 4, 2, 7 and 6.
        la212n.imagen.par_de_puntos(7).numero_2 = 1
        ' 5 -- 0
        la212n.imagen.par_de_puntos(8).numero_1 = 5
        ' Vertex 5 shares vertex 0's y of -0.172, so this line is horizontal at that height.
        la212n.imagen.par_de_puntos(8).numero_2 = 0

        ' Angulamientos
        la212n.numero_de_angulamientos = 6

        ' Entries 1 to 6 are the six counted by numero_de_angulamientos: 0 to 7.5 in steps of 1.5.
        ' The list starts at index 1, not 0.
        la212n.angulamiento(1) = 0
        ' Each of entries 2 to 6 is the one before plus 1.5, so entry i holds 1.5 × (i - 1). For
        ' entry 4 that is 1.5 × 3 = 4.5.
        la212n.angulamiento(2) = 1.5
        la212n.angulamiento(3) = 3
        la212n.angulamiento(4) = 4.5
        la212n.angulamiento(5) = 6
        ' Entry 6 and entry 16 both hold 7.5, so both runs end on the same value.
        la212n.angulamiento(6) = 7.5

        ' This second run, 3 to 7.5 in steps of 0.5, sits at indexes 7 to 16, past the count of 6
        ' set above. The array must still reach index 16 for these writes.
        la212n.angulamiento(7) = 3
        ' Entry n, for n from 7 to 16, holds 3 + 0.5 × (n - 7). Entry 12 gives 3 + 0.5 × 5 = 5.5.
        la212n.angulamiento(8) = 3.5
        la212n.angulamiento(9) = 4
        la212n.angulamiento(10) = 4.5
        ' Every third entry of this run repeats a value of the first run: entries 7, 10, 13 and 16
        ' hold 3, 4.5, 6 and 7.5, the same as entries 3, 4, 5 and 6.
        la212n.angulamiento(11) = 5
        la212n.angulamiento(12) = 5.5
        la212n.angulamiento(13) = 6
        la212n.angulamiento(14) = 6.5
        la212n.angulamiento(15) = 7
        la212n.angulamiento(16) = 7.5

        ' Maximum SPL
        la212n.max_spl = 136

        ' Reducctor
        la212n.reductor.numero_de_frecuencias = 26
        ' The same flag was set to True near the top of the method, and nothing in between changes
        ' it. Either assignment on its own leaves it True when the method returns.
        la212n.reductor.correccion_guia_de_onda = True

        ' Layout of reduccion: the first index is always 1, the second is the frequency (2 to 26
        ' here), and the third is the angle index from 0 to 72. For each frequency, indexes 0 to
        ' 36 are typed in and 37 to 72 are filled by the mirror loop that follows, so the third
        ' dimension must reach at least 72. All values are level drops, and only the 0 for
        ' frequency 23 at index 0 is not negative.
        la212n.reductor.reduccion(1, 2, 0) = -13.52586
        ' Row 2 starts at -13.52586. Index 1 is only 0.073 lower, and across the row the values
        ' drop by about 5.1 in total.
        la212n.reductor.reduccion(1, 2, 1) = -13.59886
        la212n.reductor.reduccion(1, 2, 2) = -13.64123
        la212n.reductor.reduccion(1, 2, 3) = -13.78241
        la212n.reductor.reduccion(1, 2, 4) = -13.84129
        la212n.reductor.reduccion(1, 2, 5) = -13.98854
        la212n.reductor.reduccion(1, 2, 6) = -14.08509
        la212n.reductor.reduccion(1, 2, 7) = -14.24439
        la212n.reductor.reduccion(1, 2, 8) = -14.51533
        ' Index 9 sits 0.08035 above index 8. This is one of several places in row 2 where the
        ' value rises instead of falling (indexes 13, 19, 30 and 34 do the same), and the mirror
        ' copies each of these bumps as it stands.
        la212n.reductor.reduccion(1, 2, 9) = -14.43498
        la212n.reductor.reduccion(1, 2, 10) = -14.7195
        la212n.reductor.reduccion(1, 2, 11) = -15.0153
        la212n.reductor.reduccion(1, 2, 12) = -15.37318
        la212n.reductor.reduccion(1, 2, 13) = -15.34245
        la212n.reductor.reduccion(1, 2, 14) = -15.79904
        la212n.reductor.reduccion(1, 2, 15) = -15.87337
        la212n.reductor.reduccion(1, 2, 16) = -16.1609
        la212n.reductor.reduccion(1, 2, 17) = -16.28933
        la212n.reductor.reduccion(1, 2, 18) = -16.43263
        la212n.reductor.reduccion(1, 2, 19) = -16.40751
        la212n.reductor.reduccion(1, 2, 20) = -16.82491
        la212n.reductor.reduccion(1, 2, 21) = -16.99111
        la212n.reductor.reduccion(1, 2, 22) = -17.18491
        la212n.reductor.reduccion(1, 2, 23) = -17.47145
        la212n.reductor.reduccion(1, 2, 24) = -17.55267
        la212n.reductor.reduccion(1, 2, 25) = -17.66945
        la212n.reductor.reduccion(1, 2, 26) = -17.79184
        la212n.reductor.reduccion(1, 2, 27) = -17.96174
        la212n.reductor.reduccion(1, 2, 28) = -18.09393
        la212n.reductor.reduccion(1, 2, 29) = -18.31884
        la212n.reductor.reduccion(1, 2, 30) = -18.29863
        la212n.reductor.reduccion(1, 2, 31) = -18.37918
        la212n.reductor.reduccion(1, 2, 32) = -18.42583
        la212n.reductor.reduccion(1, 2, 33) = -18.53808
        la212n.reductor.reduccion(1, 2, 34) = -18.53151
        ' Index 35 (-18.64889) is lower than the centre (-18.61645) and is the lowest value in row
        ' 2. After the mirror, that value appears at both 35 and 37, on either side of a slightly
        ' higher centre.
        la212n.reductor.reduccion(1, 2, 35) = -18.64889
        la212n.reductor.reduccion(1, 2, 36) = -18.61645
        ' Mirrors this frequency's row about index 36: slot 36 + k gets slot 36 - k, for k from 1
        ' to 36. Index 36 is the centre and is never rewritten. The loop reads only indexes 0 to
        ' 35 of this same frequency, so it must stay after all 37 assignments above it. Otherwise
        ' indexes 37 to 72 would copy whatever was stored there before.
        For k = 1 To 36
            ' For example, k = 1 puts index 35's -18.64889 into index 37, and k = 36 puts index
            ' 0's -13.52586 into index 72.
            la212n.reductor.reduccion(1, 2, 36 + k) = la212n.reductor.reduccion(1, 2, 36 - k)
        Next

        ' Row 3 starts at -11.58544, 1.94042 above row 2's first value. Its centre is -17.77175.
        la212n.reductor.reduccion(1, 3, 0) = -11.58544
        la212n.reductor.reduccion(1, 3, 1) = -11.68712
        ' Index 2 (-11.66965) is slightly above index 1 (-11.68712), so row 3 does not fall at
        ' every step either.
        la212n.reductor.reduccion(1, 3, 2) = -11.66965
        la212n.reductor.reduccion(1, 3, 3) = -11.77286
        la212n.reductor.reduccion(1, 3, 4) = -11.9524
        la212n.reductor.reduccion(1, 3, 5) = -12.18609
        la212n.reductor.reduccion(1, 3, 6) = -12.26106
        la212n.reductor.reduccion(1, 3, 7) = -12.53423
        la212n.reductor.reduccion(1, 3, 8) = -12.89448
        la212n.reductor.reduccion(1, 3, 9) = -13.0227
        la212n.reductor.reduccion(1, 3, 10) = -13.537
        la212n.reductor.reduccion(1, 3, 11) = -13.71856
        la212n.reductor.reduccion(1, 3, 12) = -14.14958
        la212n.reductor.reduccion(1, 3, 13) = -14.53003
        la212n.reductor.reduccion(1, 3, 14) = -14.80714
        la212n.reductor.reduccion(1, 3, 15) = -15.00055
        la212n.reductor.reduccion(1, 3, 16) = -15.34891
        la212n.reductor.reduccion(1, 3, 17) = -15.46849
        la212n.reductor.reduccion(1, 3, 18) = -15.81863
        la212n.reductor.reduccion(1, 3, 19) = -15.97089
        la212n.reductor.reduccion(1, 3, 20) = -16.32518
        la212n.reductor.reduccion(1, 3, 21) = -16.49479
        la212n.reductor.reduccion(1, 3, 22) = -16.6974
        la212n.reductor.reduccion(1, 3, 23) = -16.73763
        la212n.reductor.reduccion(1, 3, 24) = -17.07519
        la212n.reductor.reduccion(1, 3, 25) = -17.12389
        la212n.reductor.reduccion(1, 3, 26) = -17.31737
        la212n.reductor.reduccion(1, 3, 27) = -17.54103
        la212n.reductor.reduccion(1, 3, 28) = -17.70977
        ' After -17.70977 at index 28, the row climbs 0.18573 to -17.52404 at index 29. From there
        ' to the centre it stays between about -17.52 and -17.78, and its lowest value is
        ' -17.77983 at index 35.
        la212n.reductor.reduccion(1, 3, 29) = -17.52404
        la212n.reductor.reduccion(1, 3, 30) = -17.54185
        la212n.reductor.reduccion(1, 3, 31) = -17.58745
        la212n.reductor.reduccion(1, 3, 32) = -17.69815
        la212n.reductor.reduccion(1, 3, 33) = -17.59995
        la212n.reductor.reduccion(1, 3, 34) = -17.61049
        la212n.reductor.reduccion(1, 3, 35) = -17.77983
        la212n.reductor.reduccion(1, 3, 36) = -17.77175
        ' Same mirror for frequency 3. k = 4 puts index 32's -17.69815 into index 40.
        For k = 1 To 36
            ' The loop reads only indexes 35 down to 0 and writes only indexes 37 up to 72. No
            ' write lands on an index the loop reads later, so the order of k does not change the
            ' result. Afterwards reduccion(1, 3, 36 + k) equals reduccion(1, 3, 36 - k) for every
            ' k from 0 to 36.
            la212n.reductor.reduccion(1, 3, 36 + k) = la212n.reductor.reduccion(1, 3, 36 - k)
        Next

        ' Row 4 starts at -9.0595. Its centre, -19.1691 at index 36, is also its lowest value, so
        ' after the mirror that lowest value appears only once, in the middle.
        la212n.reductor.reduccion(1, 4, 0) = -9.0595
        la212n.reductor.reduccion(1, 4, 1) = -9.3324
        la212n.reductor.reduccion(1, 4, 2) = -9.3651
        la212n.reductor.reduccion(1, 4, 3) = -9.3672
        la212n.reductor.reduccion(1, 4, 4) = -9.5999
        la212n.reductor.reduccion(1, 4, 5) = -9.8476
        la212n.reductor.reduccion(1, 4, 6) = -9.96896
        la212n.reductor.reduccion(1, 4, 7) = -10.25316
        la212n.reductor.reduccion(1, 4, 8) = -10.65783
        la212n.reductor.reduccion(1, 4, 9) = -10.93815
        la212n.reductor.reduccion(1, 4, 10) = -11.47769
        ' From index 10 (-11.47769) to index 20 (-16.21866) the row falls about 0.474 per step on
        ' average. Over the first ten steps it falls about 0.242 per step.
        la212n.reductor.reduccion(1, 4, 11) = -11.95185
        la212n.reductor.reduccion(1, 4, 12) = -12.42739
        la212n.reductor.reduccion(1, 4, 13) = -13.00233
        la212n.reductor.reduccion(1, 4, 14) = -13.39909
        la212n.reductor.reduccion(1, 4, 15) = -13.7878
        la212n.reductor.reduccion(1, 4, 16) = -14.41391
        la212n.reductor.reduccion(1, 4, 17) = -14.77306
        la212n.reductor.reduccion(1, 4, 18) = -15.29978
        la212n.reductor.reduccion(1, 4, 19) = -15.70258
        la212n.reductor.reduccion(1, 4, 20) = -16.21866
        la212n.reductor.reduccion(1, 4, 21) = -16.75443
        la212n.reductor.reduccion(1, 4, 22) = -17.06308
        la212n.reductor.reduccion(1, 4, 23) = -17.45402
        la212n.reductor.reduccion(1, 4, 24) = -17.86554
        la212n.reductor.reduccion(1, 4, 25) = -18.04968
        la212n.reductor.reduccion(1, 4, 26) = -18.37206
        la212n.reductor.reduccion(1, 4, 27) = -18.6682
        la212n.reductor.reduccion(1, 4, 28) = -18.86036
        ' Index 29 (-18.80274) sits above index 28 (-18.86036). From here to the centre all values
        ' stay within 0.36636 of each other, with small rises at 31 and 34.
        la212n.reductor.reduccion(1, 4, 29) = -18.80274
        la212n.reductor.reduccion(1, 4, 30) = -18.91328
        la212n.reductor.reduccion(1, 4, 31) = -18.87673
        la212n.reductor.reduccion(1, 4, 32) = -18.9732
        la212n.reductor.reduccion(1, 4, 33) = -18.99733
        la212n.reductor.reduccion(1, 4, 34) = -18.95009
        la212n.reductor.reduccion(1, 4, 35) = -19.12182
        la212n.reductor.reduccion(1, 4, 36) = -19.1691

        ' Same mirror for frequency 4. k = 10 puts index 26's -18.37206 into index 46.
        For k = 1 To 36
            ' For row 4, index 64 receives index 8's -10.65783 and index 72 receives -9.0595. The
            ' two ends of the finished row then match exactly.
            la212n.reductor.reduccion(1, 4, 36 + k) = la212n.reductor.reduccion(1, 4, 36 - k)
        Next

        ' Row 5 starts at -6.7942, 2.2653 above row 4's start, and falls to -16.25056 at the
        ' centre.
        la212n.reductor.reduccion(1, 5, 0) = -6.7942
        la212n.reductor.reduccion(1, 5, 1) = -7.0669
        ' Index 2 (-7.0679) is only 0.001 below index 1 (-7.0669), a nearly flat step at the start
        ' of the row.
        la212n.reductor.reduccion(1, 5, 2) = -7.0679
        la212n.reductor.reduccion(1, 5, 3) = -7.1693
        la212n.reductor.reduccion(1, 5, 4) = -7.3145
        la212n.reductor.reduccion(1, 5, 5) = -7.5948
        la212n.reductor.reduccion(1, 5, 6) = -7.6432
        la212n.reductor.reduccion(1, 5, 7) = -8.0084
        la212n.reductor.reduccion(1, 5, 8) = -8.3366
        la212n.reductor.reduccion(1, 5, 9) = -8.6813
        la212n.reductor.reduccion(1, 5, 10) = -9.1702
        la212n.reductor.reduccion(1, 5, 11) = -9.5633
        la212n.reductor.reduccion(1, 5, 12) = -9.99509
        la212n.reductor.reduccion(1, 5, 13) = -10.44257
        la212n.reductor.reduccion(1, 5, 14) = -10.77393
        la212n.reductor.reduccion(1, 5, 15) = -11.19972
        la212n.reductor.reduccion(1, 5, 16) = -11.69295
        la212n.reductor.reduccion(1, 5, 17) = -12.09063
        la212n.reductor.reduccion(1, 5, 18) = -12.44761
        la212n.reductor.reduccion(1, 5, 19) = -12.87076
        la212n.reductor.reduccion(1, 5, 20) = -13.32966
        la212n.reductor.reduccion(1, 5, 21) = -13.78983
        la212n.reductor.reduccion(1, 5, 22) = -14.23159
        la212n.reductor.reduccion(1, 5, 23) = -14.5124
        la212n.reductor.reduccion(1, 5, 24) = -14.93175
        la212n.reductor.reduccion(1, 5, 25) = -15.18566
        la212n.reductor.reduccion(1, 5, 26) = -15.38453
        la212n.reductor.reduccion(1, 5, 27) = -15.70679
        la212n.reductor.reduccion(1, 5, 28) = -15.94662
        la212n.reductor.reduccion(1, 5, 29) = -15.96221
        la212n.reductor.reduccion(1, 5, 30) = -15.96048
        la212n.reductor.reduccion(1, 5, 31) = -15.98342
        la212n.reductor.reduccion(1, 5, 32) = -16.07484
        la212n.reductor.reduccion(1, 5, 33) = -16.06275
        ' Index 34 (-16.24512) is within 0.00544 of the centre, and index 35 (-16.16234) lies
        ' above both of them. The lowest value, -16.25056, therefore stays at index 36 alone.
        la212n.reductor.reduccion(1, 5, 34) = -16.24512
        la212n.reductor.reduccion(1, 5, 35) = -16.16234
        la212n.reductor.reduccion(1, 5, 36) = -16.25056
        ' Same mirror for frequency 5. k = 36 puts index 0's -6.7942 into index 72.
        For k = 1 To 36
            ' For row 5, index 70 receives index 2's -7.0679 and index 71 receives index 1's
            ' -7.0669.
            la212n.reductor.reduccion(1, 5, 36 + k) = la212n.reductor.reduccion(1, 5, 36 - k)
        Next

        ' Row 6 starts at -5.7469 and falls 14.73999 to its lowest value, -20.48689 at index 28.
        ' It then recovers slightly toward the centre.
        la212n.reductor.reduccion(1, 6, 0) = -5.7469
        la212n.reductor.reduccion(1, 6, 1) = -6.0133
        la212n.reductor.reduccion(1, 6, 2) = -6.0836
        la212n.reductor.reduccion(1, 6, 3) = -6.2156
        la212n.reductor.reduccion(1, 6, 4) = -6.4155
        la212n.reductor.reduccion(1, 6, 5) = -6.6609
        la212n.reductor.reduccion(1, 6, 6) = -6.805
        la212n.reductor.reduccion(1, 6, 7) = -7.2044
        la212n.reductor.reduccion(1, 6, 8) = -7.6672
        la212n.reductor.reduccion(1, 6, 9) = -8.0279
        la212n.reductor.reduccion(1, 6, 10) = -8.6443
        la212n.reductor.reduccion(1, 6, 11) = -9.276
        la212n.reductor.reduccion(1, 6, 12) = -9.807
        la212n.reductor.reduccion(1, 6, 13) = -10.48492
        la212n.reductor.reduccion(1, 6, 14) = -10.92552
        la212n.reductor.reduccion(1, 6, 15) = -11.55146
        ' From index 16 (-12.41701) to index 24 (-18.65032) the row falls 6.23331 in eight steps,
        ' a steeper stretch than its first sixteen steps.
        la212n.reductor.reduccion(1, 6, 16) = -12.41701
        la212n.reductor.reduccion(1, 6, 17) = -13.11715
        la212n.reductor.reduccion(1, 6, 18) = -13.70384
        la212n.reductor.reduccion(1, 6, 19) = -14.53076
        la212n.reductor.reduccion(1, 6, 20) = -15.31344
        la212n.reductor.reduccion(1, 6, 21) = -16.23537
        la212n.reductor.reduccion(1, 6, 22) = -17.05501
        la212n.reductor.reduccion(1, 6, 23) = -17.81704
        la212n.reductor.reduccion(1, 6, 24) = -18.65032
        la212n.reductor.reduccion(1, 6, 25) = -19.17509
        la212n.reductor.reduccion(1, 6, 26) = -19.76704
        la212n.reductor.reduccion(1, 6, 27) = -20.16945
        la212n.reductor.reduccion(1, 6, 28) = -20.48689
        la212n.reductor.reduccion(1, 6, 29) = -20.45201
        la212n.reductor.reduccion(1, 6, 30) = -20.41701
        la212n.reductor.reduccion(1, 6, 31) = -20.31282
        la212n.reductor.reduccion(1, 6, 32) = -20.30992
        la212n.reductor.reduccion(1, 6, 33) = -20.1342
        ' Within indexes 29 to 36, index 34 (-19.8668) is the highest value. The tail of row 6
        ' rises from -20.48689 at 28 to -19.8668 at 34, then falls again to -20.03574 at 36.
        la212n.reductor.reduccion(1, 6, 34) = -19.8668
        la212n.reductor.reduccion(1, 6, 35) = -20.04689
        la212n.reductor.reduccion(1, 6, 36) = -20.03574
        ' Same mirror for frequency 6. k = 2 puts index 34's -19.8668 into index 38.
        For k = 1 To 36
            ' In row 6 the lowest value also lands at index 44 (36 + 8). The finished row has two
            ' minima, at 28 and 44, around a centre that is 0.45115 higher.
            la212n.reductor.reduccion(1, 6, 36 + k) = la212n.reductor.reduccion(1, 6, 36 - k)
        Next

        ' Row 7 starts at -5.2047, 0.5422 above row 6's start, and reaches its lowest value,
        ' -18.05988, at index 29.
        la212n.reductor.reduccion(1, 7, 0) = -5.2047
        la212n.reductor.reduccion(1, 7, 1) = -5.3532
        la212n.reductor.reduccion(1, 7, 2) = -5.4194
        la212n.reductor.reduccion(1, 7, 3) = -5.5142
        la212n.reductor.reduccion(1, 7, 4) = -5.6729
        la212n.reductor.reduccion(1, 7, 5) = -5.9116
        la212n.reductor.reduccion(1, 7, 6) = -5.9976
        la212n.reductor.reduccion(1, 7, 7) = -6.2856
        la212n.reductor.reduccion(1, 7, 8) = -6.6292
        la212n.reductor.reduccion(1, 7, 9) = -6.8486
        la212n.reductor.reduccion(1, 7, 10) = -7.3289
        la212n.reductor.reduccion(1, 7, 11) = -7.7743
        la212n.reductor.reduccion(1, 7, 12) = -8.1339
        la212n.reductor.reduccion(1, 7, 13) = -8.5918
        la212n.reductor.reduccion(1, 7, 14) = -8.8314
        la212n.reductor.reduccion(1, 7, 15) = -9.2263
        ' The step from index 15 to 16 is 0.6678. Every later step up to index 24 lies between 0.5
        ' and 0.9, for example 0.8677 from 23 to 24.
        la212n.reductor.reduccion(1, 7, 16) = -9.8941
        la212n.reductor.reduccion(1, 7, 17) = -10.42331
        la212n.reductor.reduccion(1, 7, 18) = -10.97469
        la212n.reductor.reduccion(1, 7, 19) = -11.58806
        la212n.reductor.reduccion(1, 7, 20) = -12.35784
        la212n.reductor.reduccion(1, 7, 21) = -13.12903
        la212n.reductor.reduccion(1, 7, 22) = -13.91015
        la212n.reductor.reduccion(1, 7, 23) = -14.64101
        la212n.reductor.reduccion(1, 7, 24) = -15.50871
        la212n.reductor.reduccion(1, 7, 25) = -16.20292
        la212n.reductor.reduccion(1, 7, 26) = -16.90096
        la212n.reductor.reduccion(1, 7, 27) = -17.49728
        la212n.reductor.reduccion(1, 7, 28) = -17.96616
        la212n.reductor.reduccion(1, 7, 29) = -18.05988
        la212n.reductor.reduccion(1, 7, 30) = -18.02773
        la212n.reductor.reduccion(1, 7, 31) = -17.98536
        la212n.reductor.reduccion(1, 7, 32) = -17.94279
        la212n.reductor.reduccion(1, 7, 33) = -17.68926
        la212n.reductor.reduccion(1, 7, 34) = -17.66586
        la212n.reductor.reduccion(1, 7, 35) = -17.63447
        ' The centre, -17.58391, is 0.47597 above the minimum at index 29. Every index from 30 to
        ' 36 is higher than the one before it.
        la212n.reductor.reduccion(1, 7, 36) = -17.58391
        ' Same mirror for frequency 7. k = 7 puts index 29's -18.05988 into index 43.
        For k = 1 To 36
            ' Row 7 ends with -5.2047 at index 72 and its lowest value at both 29 and 43. The
            ' centre is the highest point between those two indexes.
            la212n.reductor.reduccion(1, 7, 36 + k) = la212n.reductor.reduccion(1, 7, 36 - k)
        Next

        ' Row 8 starts at -5.2977, 0.093 lower than row 7's start, even though the starts of rows
        ' 5, 6 and 7 rise one after another.
        la212n.reductor.reduccion(1, 8, 0) = -5.2977
        la212n.reductor.reduccion(1, 8, 1) = -5.4341
        la212n.reductor.reduccion(1, 8, 2) = -5.5069
        la212n.reductor.reduccion(1, 8, 3) = -5.6398
        la212n.reductor.reduccion(1, 8, 4) = -5.8324
        la212n.reductor.reduccion(1, 8, 5) = -6.0479
        la212n.reductor.reduccion(1, 8, 6) = -6.2884
        la212n.reductor.reduccion(1, 8, 7) = -6.559
        la212n.reductor.reduccion(1, 8, 8) = -6.8998
        la212n.reductor.reduccion(1, 8, 9) = -7.1621
        la212n.reductor.reduccion(1, 8, 10) = -7.6007
        la212n.reductor.reduccion(1, 8, 11) = -7.9441
        la212n.reductor.reduccion(1, 8, 12) = -8.287
        la212n.reductor.reduccion(1, 8, 13) = -8.6446
        ' Index 14 (-8.7585) is only 0.1139 below index 13. The steps on either side are 0.3576
        ' and 0.2701, so this one is flatter.
        la212n.reductor.reduccion(1, 8, 14) = -8.7585
        la212n.reductor.reduccion(1, 8, 15) = -9.0286
        la212n.reductor.reduccion(1, 8, 16) = -9.4462
        la212n.reductor.reduccion(1, 8, 17) = -9.8215
        la212n.reductor.reduccion(1, 8, 18) = -10.24194
        la212n.reductor.reduccion(1, 8, 19) = -10.72731
        la212n.reductor.reduccion(1, 8, 20) = -11.34319
        la212n.reductor.reduccion(1, 8, 21) = -11.93275
        la212n.reductor.reduccion(1, 8, 22) = -12.64655
        la212n.reductor.reduccion(1, 8, 23) = -13.39909
        la212n.reductor.reduccion(1, 8, 24) = -14.34024
        la212n.reductor.reduccion(1, 8, 25) = -15.07537
        la212n.reductor.reduccion(1, 8, 26) = -15.97002
        la212n.reductor.reduccion(1, 8, 27) = -16.68263
        la212n.reductor.reduccion(1, 8, 28) = -17.22814
        la212n.reductor.reduccion(1, 8, 29) = -17.49684
        la212n.reductor.reduccion(1, 8, 30) = -17.55998
        la212n.reductor.reduccion(1, 8, 31) = -17.48556
        la212n.reductor.reduccion(1, 8, 32) = -17.30592
        la212n.reductor.reduccion(1, 8, 33) = -17.07846
        la212n.reductor.reduccion(1, 8, 34) = -17.09692
        ' Index 35 (-16.93865) is the highest value among indexes 29 to 36. It is 0.62133 above
        ' the row's lowest value at index 30.
        la212n.reductor.reduccion(1, 8, 35) = -16.93865
        la212n.reductor.reduccion(1, 8, 36) = -16.99369
        ' Same mirror for frequency 8. k = 6 puts index 30's -17.55998 into index 42.
        For k = 1 To 36
            ' For row 8, index 37 gets the -16.93865 from index 35. The centre, -16.99369,
            ' therefore sits between two slightly higher neighbours.
            la212n.reductor.reduccion(1, 8, 36 + k) = la212n.reductor.reduccion(1, 8, 36 - k)
        Next

        ' Row 9 starts at -5.2809, within 0.0168 of row 8's start, but it falls much further, to
        ' -22.71801 at index 29.
        la212n.reductor.reduccion(1, 9, 0) = -5.2809
        la212n.reductor.reduccion(1, 9, 1) = -5.4424
        la212n.reductor.reduccion(1, 9, 2) = -5.5869
        la212n.reductor.reduccion(1, 9, 3) = -5.7378
        la212n.reductor.reduccion(1, 9, 4) = -6.0365
        la212n.reductor.reduccion(1, 9, 5) = -6.3955
        la212n.reductor.reduccion(1, 9, 6) = -6.7915
        la212n.reductor.reduccion(1, 9, 7) = -7.3395
        la212n.reductor.reduccion(1, 9, 8) = -7.9445
        la212n.reductor.reduccion(1, 9, 9) = -8.4607
        la212n.reductor.reduccion(1, 9, 10) = -9.2475
        la212n.reductor.reduccion(1, 9, 11) = -9.9412
        la212n.reductor.reduccion(1, 9, 12) = -10.5363
        la212n.reductor.reduccion(1, 9, 13) = -11.20975
        la212n.reductor.reduccion(1, 9, 14) = -11.48545
        la212n.reductor.reduccion(1, 9, 15) = -11.8438
        la212n.reductor.reduccion(1, 9, 16) = -12.148
        la212n.reductor.reduccion(1, 9, 17) = -12.3384
        la212n.reductor.reduccion(1, 9, 18) = -12.5764
        la212n.reductor.reduccion(1, 9, 19) = -12.77173
        la212n.reductor.reduccion(1, 9, 20) = -13.12403
        la212n.reductor.reduccion(1, 9, 21) = -13.59094
        la212n.reductor.reduccion(1, 9, 22) = -14.16367
        la212n.reductor.reduccion(1, 9, 23) = -14.90484
        la212n.reductor.reduccion(1, 9, 24) = -15.96308
        ' From index 24 (-15.96308) to index 28 (-21.75946) the row falls 5.79638 in four steps.
        ' Each of those steps is larger than any step before index 24, the largest of which is
        ' 0.7868.
        la212n.reductor.reduccion(1, 9, 25) = -17.14784
        la212n.reductor.reduccion(1, 9, 26) = -18.51979
        la212n.reductor.reduccion(1, 9, 27) = -19.9525
        la212n.reductor.reduccion(1, 9, 28) = -21.75946
        la212n.reductor.reduccion(1, 9, 29) = -22.71801
        la212n.reductor.reduccion(1, 9, 30) = -22.65983
        la212n.reductor.reduccion(1, 9, 31) = -22.21043
        ' After the minimum the row rises again. Index 32 is 1.36308 above index 31, and the
        ' centre ends 3.74427 above the minimum.
        la212n.reductor.reduccion(1, 9, 32) = -20.84735
        la212n.reductor.reduccion(1, 9, 33) = -19.948
        la212n.reductor.reduccion(1, 9, 34) = -19.29321
        la212n.reductor.reduccion(1, 9, 35) = -18.92055
        la212n.reductor.reduccion(1, 9, 36) = -18.97374
        ' Same mirror for frequency 9. k = 7 puts index 29's -22.71801 into index 43.
        For k = 1 To 36
            ' Afterwards row 9 holds -22.71801 at 29 and 43. It also holds -18.92055, its highest
            ' value after index 24, at both 35 and 37.
            la212n.reductor.reduccion(1, 9, 36 + k) = la212n.reductor.reduccion(1, 9, 36 - k)
        Next

        ' Row 10 starts at -3.4425, 1.8384 above row 9's start. Its deepest values come only
        ' around index 31.
        la212n.reductor.reduccion(1, 10, 0) = -3.4425
        la212n.reductor.reduccion(1, 10, 1) = -3.6079
        la212n.reductor.reduccion(1, 10, 2) = -3.6983
        la212n.reductor.reduccion(1, 10, 3) = -3.8414
        la212n.reductor.reduccion(1, 10, 4) = -4.155
        la212n.reductor.reduccion(1, 10, 5) = -4.5078
        la212n.reductor.reduccion(1, 10, 6) = -4.918
        la212n.reductor.reduccion(1, 10, 7) = -5.4563
        la212n.reductor.reduccion(1, 10, 8) = -6.0684
        la212n.reductor.reduccion(1, 10, 9) = -6.6612
        la212n.reductor.reduccion(1, 10, 10) = -7.4706
        la212n.reductor.reduccion(1, 10, 11) = -8.3503
        la212n.reductor.reduccion(1, 10, 12) = -9.2303
        la212n.reductor.reduccion(1, 10, 13) = -10.26485
        la212n.reductor.reduccion(1, 10, 14) = -11.1792
        la212n.reductor.reduccion(1, 10, 15) = -12.07621
        la212n.reductor.reduccion(1, 10, 16) = -13.15723
        la212n.reductor.reduccion(1, 10, 17) = -13.96164
        la212n.reductor.reduccion(1, 10, 18) = -14.46922
        ' Indexes 19 to 23 form a flat stretch between -14.73835 and -15.11617. Within it, index
        ' 21 (-14.78667) is slightly above index 20.
        la212n.reductor.reduccion(1, 10, 19) = -14.73835
        la212n.reductor.reduccion(1, 10, 20) = -14.81778
        la212n.reductor.reduccion(1, 10, 21) = -14.78667
        la212n.reductor.reduccion(1, 10, 22) = -14.87572
        la212n.reductor.reduccion(1, 10, 23) = -15.11617
        la212n.reductor.reduccion(1, 10, 24) = -15.64639
        la212n.reductor.reduccion(1, 10, 25) = -16.3659
        la212n.reductor.reduccion(1, 10, 26) = -17.45671
        la212n.reductor.reduccion(1, 10, 27) = -18.86186
        la212n.reductor.reduccion(1, 10, 28) = -20.5894
        la212n.reductor.reduccion(1, 10, 29) = -22.41891
        la212n.reductor.reduccion(1, 10, 30) = -23.75076
        ' Index 31 (-24.7135) is the lowest value in row 10. The centre, -21.59644, is 3.11706
        ' above it.
        la212n.reductor.reduccion(1, 10, 31) = -24.7135
        la212n.reductor.reduccion(1, 10, 32) = -24.05284
        la212n.reductor.reduccion(1, 10, 33) = -22.86592
        la212n.reductor.reduccion(1, 10, 34) = -22.20373
        la212n.reductor.reduccion(1, 10, 35) = -21.86553
        la212n.reductor.reduccion(1, 10, 36) = -21.59644
        ' Same mirror for frequency 10. k = 5 puts index 31's -24.7135 into index 41.
        For k = 1 To 36
            ' For row 10, index 55 receives index 17's -13.96164 and index 72 receives -3.4425.
            la212n.reductor.reduccion(1, 10, 36 + k) = la212n.reductor.reduccion(1, 10, 36 - k)
        Next

        ' At -1.7769, row 11's first value is the highest start among rows 2 to 19. Its lowest
        ' value, -25.25384 at index 31, is 23.47694 below that start.
        la212n.reductor.reduccion(1, 11, 0) = -1.7769
        la212n.reductor.reduccion(1, 11, 1) = -2.1776
        la212n.reductor.reduccion(1, 11, 2) = -2.2838
        la212n.reductor.reduccion(1, 11, 3) = -2.4102
        la212n.reductor.reduccion(1, 11, 4) = -2.7247
        la212n.reductor.reduccion(1, 11, 5) = -3.1351
        la212n.reductor.reduccion(1, 11, 6) = -3.4722
        la212n.reductor.reduccion(1, 11, 7) = -4.0014
        la212n.reductor.reduccion(1, 11, 8) = -4.6332
        la212n.reductor.reduccion(1, 11, 9) = -5.0874
        la212n.reductor.reduccion(1, 11, 10) = -5.7764
        la212n.reductor.reduccion(1, 11, 11) = -6.4531
        la212n.reductor.reduccion(1, 11, 12) = -7.057
        la212n.reductor.reduccion(1, 11, 13) = -7.8081
        la212n.reductor.reduccion(1, 11, 14) = -8.2898
        la212n.reductor.reduccion(1, 11, 15) = -9.0936
        la212n.reductor.reduccion(1, 11, 16) = -10.47754
        la212n.reductor.reduccion(1, 11, 17) = -11.66912
        la212n.reductor.reduccion(1, 11, 18) = -12.62763
        ' From index 15 (-9.0936) to index 16 (-10.47754) the row drops 1.38394. It keeps falling
        ' until it levels off near -15.4 to -15.7 at indexes 22 to 24.
        la212n.reductor.reduccion(1, 11, 19) = -13.70384
        la212n.reductor.reduccion(1, 11, 20) = -14.63654
        la212n.reductor.reduccion(1, 11, 21) = -15.20948
        la212n.reductor.reduccion(1, 11, 22) = -15.40158
        la212n.reductor.reduccion(1, 11, 23) = -15.4513
        la212n.reductor.reduccion(1, 11, 24) = -15.69922
        la212n.reductor.reduccion(1, 11, 25) = -16.36911
        la212n.reductor.reduccion(1, 11, 26) = -17.26585
        la212n.reductor.reduccion(1, 11, 27) = -18.56859
        la212n.reductor.reduccion(1, 11, 28) = -20.35222
        la212n.reductor.reduccion(1, 11, 29) = -22.30234
        la212n.reductor.reduccion(1, 11, 30) = -24.01833
        la212n.reductor.reduccion(1, 11, 31) = -25.25384
        la212n.reductor.reduccion(1, 11, 32) = -24.90642
        la212n.reductor.reduccion(1, 11, 33) = -23.27776
        la212n.reductor.reduccion(1, 11, 34) = -22.36159
        la212n.reductor.reduccion(1, 11, 35) = -21.69109
        ' The centre, -21.42351, is 3.83033 above the minimum at index 31. Row 11 therefore has a
        ' raised middle between minima at 31 and, after the mirror, 41.
        la212n.reductor.reduccion(1, 11, 36) = -21.42351
        ' Same mirror for frequency 11. k = 5 puts index 31's -25.25384 into index 41.
        For k = 1 To 36
            ' Row 11 ends with -1.7769 at index 72, and index 53 holds index 19's -13.70384.
            la212n.reductor.reduccion(1, 11, 36 + k) = la212n.reductor.reduccion(1, 11, 36 - k)
        Next

        ' Row 12 starts at -3.2491 and has two troughs: a shallow one at index 22 (-18.19472) and
        ' the row's lowest value at index 32 (-25.109).
        la212n.reductor.reduccion(1, 12, 0) = -3.2491
        la212n.reductor.reduccion(1, 12, 1) = -3.572
        la212n.reductor.reduccion(1, 12, 2) = -3.7294
        la212n.reductor.reduccion(1, 12, 3) = -4.121
        la212n.reductor.reduccion(1, 12, 4) = -4.602
        la212n.reductor.reduccion(1, 12, 5) = -5.2362
        la212n.reductor.reduccion(1, 12, 6) = -5.9002
        la212n.reductor.reduccion(1, 12, 7) = -6.8059
        la212n.reductor.reduccion(1, 12, 8) = -7.7221
        la212n.reductor.reduccion(1, 12, 9) = -8.5847
        la212n.reductor.reduccion(1, 12, 10) = -9.4434
        la212n.reductor.reduccion(1, 12, 11) = -10.27161
        la212n.reductor.reduccion(1, 12, 12) = -11.01041
        la212n.reductor.reduccion(1, 12, 13) = -11.79645
        la212n.reductor.reduccion(1, 12, 14) = -12.26956
        la212n.reductor.reduccion(1, 12, 15) = -13.21707
        la212n.reductor.reduccion(1, 12, 16) = -13.73398
        la212n.reductor.reduccion(1, 12, 17) = -14.45682
        la212n.reductor.reduccion(1, 12, 18) = -15.28292
        la212n.reductor.reduccion(1, 12, 19) = -16.08497
        la212n.reductor.reduccion(1, 12, 20) = -17.06946
        la212n.reductor.reduccion(1, 12, 21) = -17.77554
        la212n.reductor.reduccion(1, 12, 22) = -18.19472
        la212n.reductor.reduccion(1, 12, 23) = -18.08989
        la212n.reductor.reduccion(1, 12, 24) = -17.76534
        ' Index 25 (-17.43528) is the local high between the two troughs, 0.75944 above index 22.
        la212n.reductor.reduccion(1, 12, 25) = -17.43528
        la212n.reductor.reduccion(1, 12, 26) = -17.52311
        la212n.reductor.reduccion(1, 12, 27) = -18.0967
        la212n.reductor.reduccion(1, 12, 28) = -19.27102
        la212n.reductor.reduccion(1, 12, 29) = -20.75668
        la212n.reductor.reduccion(1, 12, 30) = -22.6875
        la212n.reductor.reduccion(1, 12, 31) = -24.78371
        la212n.reductor.reduccion(1, 12, 32) = -25.109
        la212n.reductor.reduccion(1, 12, 33) = -23.99025
        la212n.reductor.reduccion(1, 12, 34) = -22.33173
        la212n.reductor.reduccion(1, 12, 35) = -21.35764
        ' The centre, -20.8627, is 4.2463 above the minimum at index 32.
        la212n.reductor.reduccion(1, 12, 36) = -20.8627
        ' Same mirror for frequency 12. k = 4 puts index 32's -25.109 into index 40.
        For k = 1 To 36
            ' After the mirror, row 12 also has the shallow trough at index 50 (copied from 22)
            ' and the local high at index 47 (copied from 25).
            la212n.reductor.reduccion(1, 12, 36 + k) = la212n.reductor.reduccion(1, 12, 36 - k)
        Next

        ' Row 13 starts at -7.1816, 3.9325 below row 12's start. It reaches -34.96039 at index 31,
        ' making it the first row here whose values pass -30.
        la212n.reductor.reduccion(1, 13, 0) = -7.1816
        la212n.reductor.reduccion(1, 13, 1) = -7.4481
        la212n.reductor.reduccion(1, 13, 2) = -7.6776
        la212n.reductor.reduccion(1, 13, 3) = -8.1911
        la212n.reductor.reduccion(1, 13, 4) = -8.7117
        la212n.reductor.reduccion(1, 13, 5) = -9.6342
        la212n.reductor.reduccion(1, 13, 6) = -10.58657
        la212n.reductor.reduccion(1, 13, 7) = -11.9825
        la212n.reductor.reduccion(1, 13, 8) = -13.28114
        la212n.reductor.reduccion(1, 13, 9) = -14.58978
        la212n.reductor.reduccion(1, 13, 10) = -15.80925
        la212n.reductor.reduccion(1, 13, 11) = -17.07253
        la212n.reductor.reduccion(1, 13, 12) = -18.22082
        la212n.reductor.reduccion(1, 13, 13) = -19.29504
        la212n.reductor.reduccion(1, 13, 14) = -20.08194
        la212n.reductor.reduccion(1, 13, 15) = -21.26617
        la212n.reductor.reduccion(1, 13, 16) = -22.4354
        la212n.reductor.reduccion(1, 13, 17) = -23.57795
        la212n.reductor.reduccion(1, 13, 18) = -24.36433
        la212n.reductor.reduccion(1, 13, 19) = -25.61149
        la212n.reductor.reduccion(1, 13, 20) = -26.89477
        la212n.reductor.reduccion(1, 13, 21) = -28.65075
        la212n.reductor.reduccion(1, 13, 22) = -29.9947
        la212n.reductor.reduccion(1, 13, 23) = -31.13313
        la212n.reductor.reduccion(1, 13, 24) = -32.18778
        ' Between indexes 24 and 30 the row moves up and down within 1.5122, from -31.13986 to
        ' -32.65206, instead of falling steadily.
        la212n.reductor.reduccion(1, 13, 25) = -31.7956
        la212n.reductor.reduccion(1, 13, 26) = -32.65206
        la212n.reductor.reduccion(1, 13, 27) = -32.5223
        la212n.reductor.reduccion(1, 13, 28) = -31.2573
        la212n.reductor.reduccion(1, 13, 29) = -31.13986
        la212n.reductor.reduccion(1, 13, 30) = -32.5529
        la212n.reductor.reduccion(1, 13, 31) = -34.96039
        la212n.reductor.reduccion(1, 13, 32) = -34.21865
        la212n.reductor.reduccion(1, 13, 33) = -31.11115
        la212n.reductor.reduccion(1, 13, 34) = -29.49157
        la212n.reductor.reduccion(1, 13, 35) = -29.11272
        ' The centre, -29.14286, is 5.81753 above the minimum at index 31.
        la212n.reductor.reduccion(1, 13, 36) = -29.14286
        ' Same mirror for frequency 13. k = 5 puts index 31's -34.96039 into index 41.
        For k = 1 To 36
            ' For row 13, index 60 takes index 12's -18.22082 and index 72 takes -7.1816.
            la212n.reductor.reduccion(1, 13, 36 + k) = la212n.reductor.reduccion(1, 13, 36 - k)
        Next

        ' Row 14 starts at -9.4655. Unlike rows 6 to 13, its lowest value is at the centre:
        ' -36.85802 at index 36.
        la212n.reductor.reduccion(1, 14, 0) = -9.4655
        la212n.reductor.reduccion(1, 14, 1) = -9.7631
        la212n.reductor.reduccion(1, 14, 2) = -10.10615
        la212n.reductor.reduccion(1, 14, 3) = -10.5159
        la212n.reductor.reduccion(1, 14, 4) = -11.21928
        la212n.reductor.reduccion(1, 14, 5) = -12.18665
        la212n.reductor.reduccion(1, 14, 6) = -13.25634
        la212n.reductor.reduccion(1, 14, 7) = -14.84899
        la212n.reductor.reduccion(1, 14, 8) = -16.46947
        la212n.reductor.reduccion(1, 14, 9) = -18.07261
        la212n.reductor.reduccion(1, 14, 10) = -19.66999
        la212n.reductor.reduccion(1, 14, 11) = -21.19798
        la212n.reductor.reduccion(1, 14, 12) = -22.37473
        ' Index 13 (-22.9368) is a small dip. Index 14 is 0.26254 higher, and then the fall
        ' resumes.
        la212n.reductor.reduccion(1, 14, 13) = -22.9368
        la212n.reductor.reduccion(1, 14, 14) = -22.67426
        la212n.reductor.reduccion(1, 14, 15) = -22.80653
        la212n.reductor.reduccion(1, 14, 16) = -23.16451
        la212n.reductor.reduccion(1, 14, 17) = -23.49217
        la212n.reductor.reduccion(1, 14, 18) = -23.94377
        la212n.reductor.reduccion(1, 14, 19) = -24.44434
        la212n.reductor.reduccion(1, 14, 20) = -25.33384
        la212n.reductor.reduccion(1, 14, 21) = -26.61408
        la212n.reductor.reduccion(1, 14, 22) = -28.13934
        la212n.reductor.reduccion(1, 14, 23) = -29.49377
        la212n.reductor.reduccion(1, 14, 24) = -30.6025
        la212n.reductor.reduccion(1, 14, 25) = -31.14773
        la212n.reductor.reduccion(1, 14, 26) = -32.5311
        la212n.reductor.reduccion(1, 14, 27) = -33.89611
        la212n.reductor.reduccion(1, 14, 28) = -35.65618
        ' After -35.65618 at index 28, the row rises unevenly to -32.79914 at index 32. It then
        ' falls to the centre.
        la212n.reductor.reduccion(1, 14, 29) = -34.3708
        la212n.reductor.reduccion(1, 14, 30) = -33.20502
        la212n.reductor.reduccion(1, 14, 31) = -33.70297
        la212n.reductor.reduccion(1, 14, 32) = -32.79914
        la212n.reductor.reduccion(1, 14, 33) = -34.77837
        la212n.reductor.reduccion(1, 14, 34) = -35.74105
        la212n.reductor.reduccion(1, 14, 35) = -36.61798
        la212n.reductor.reduccion(1, 14, 36) = -36.85802
        ' Same mirror for frequency 14. k = 8 puts index 28's -35.65618 into index 44.
        For k = 1 To 36
            ' The lowest value of row 14 sits at index 36, which the mirror never rewrites. So
            ' after this loop that value appears only once.
            la212n.reductor.reduccion(1, 14, 36 + k) = la212n.reductor.reduccion(1, 14, 36 - k)
        Next

        ' Row 15 starts at -8.6663, with index 1 nearly the same (-8.6791). It then falls fast to
        ' a deep dip of -28.86246 at index 9.
        la212n.reductor.reduccion(1, 15, 0) = -8.6663
        la212n.reductor.reduccion(1, 15, 1) = -8.6791
        la212n.reductor.reduccion(1, 15, 2) = -9.0181
        la212n.reductor.reduccion(1, 15, 3) = -9.7623
        la212n.reductor.reduccion(1, 15, 4) = -11.19722
        la212n.reductor.reduccion(1, 15, 5) = -12.84529
        la212n.reductor.reduccion(1, 15, 6) = -15.33277
        la212n.reductor.reduccion(1, 15, 7) = -18.79818
        la212n.reductor.reduccion(1, 15, 8) = -23.16898
        la212n.reductor.reduccion(1, 15, 9) = -28.86246
        ' Index 10 (-27.25146) is already 1.611 above the dip. The row keeps rising to -23.15829
        ' at index 13 before it falls again.
        la212n.reductor.reduccion(1, 15, 10) = -27.25146
        la212n.reductor.reduccion(1, 15, 11) = -24.76532
        la212n.reductor.reduccion(1, 15, 12) = -23.78814
        la212n.reductor.reduccion(1, 15, 13) = -23.15829
        la212n.reductor.reduccion(1, 15, 14) = -23.24544
        la212n.reductor.reduccion(1, 15, 15) = -23.85124
        la212n.reductor.reduccion(1, 15, 16) = -24.79488
        la212n.reductor.reduccion(1, 15, 17) = -25.20847
        la212n.reductor.reduccion(1, 15, 18) = -26.39398
        la212n.reductor.reduccion(1, 15, 19) = -27.0992
        la212n.reductor.reduccion(1, 15, 20) = -27.97699
        la212n.reductor.reduccion(1, 15, 21) = -28.46243
        la212n.reductor.reduccion(1, 15, 22) = -28.92137
        la212n.reductor.reduccion(1, 15, 23) = -29.76456
        la212n.reductor.reduccion(1, 15, 24) = -30.9071
        la212n.reductor.reduccion(1, 15, 25) = -32.33688
        la212n.reductor.reduccion(1, 15, 26) = -32.91419
        la212n.reductor.reduccion(1, 15, 27) = -33.92173
        la212n.reductor.reduccion(1, 15, 28) = -33.9351
        la212n.reductor.reduccion(1, 15, 29) = -33.12493
        la212n.reductor.reduccion(1, 15, 30) = -32.26279
        la212n.reductor.reduccion(1, 15, 31) = -31.94255
        la212n.reductor.reduccion(1, 15, 32) = -33.63118
        la212n.reductor.reduccion(1, 15, 33) = -35.40569
        la212n.reductor.reduccion(1, 15, 34) = -36.51819
        ' Index 35 (-36.64207) is row 15's lowest value, 0.60708 below the centre.
        la212n.reductor.reduccion(1, 15, 35) = -36.64207
        la212n.reductor.reduccion(1, 15, 36) = -36.03499
        ' Same mirror for frequency 15. k = 27 puts index 9's -28.86246 into index 63.
        For k = 1 To 36
            ' For row 15, the lowest value lands at 35 and 37, and the early dip lands at 9 and
            ' 63.
            la212n.reductor.reduccion(1, 15, 36 + k) = la212n.reductor.reduccion(1, 15, 36 - k)
        Next

        ' Row 16 starts at -7.6509 and reaches its lowest value well before the centre, at index
        ' 20 (-38.28655).
        la212n.reductor.reduccion(1, 16, 0) = -7.6509
        la212n.reductor.reduccion(1, 16, 1) = -8.4896
        la212n.reductor.reduccion(1, 16, 2) = -9.6476
        la212n.reductor.reduccion(1, 16, 3) = -12.26333
        la212n.reductor.reduccion(1, 16, 4) = -13.41783
        la212n.reductor.reduccion(1, 16, 5) = -14.5957
        la212n.reductor.reduccion(1, 16, 6) = -16.15931
        la212n.reductor.reduccion(1, 16, 7) = -18.41354
        la212n.reductor.reduccion(1, 16, 8) = -20.31043
        la212n.reductor.reduccion(1, 16, 9) = -21.9789
        la212n.reductor.reduccion(1, 16, 10) = -23.28024
        la212n.reductor.reduccion(1, 16, 11) = -24.10802
        la212n.reductor.reduccion(1, 16, 12) = -24.89552
        la212n.reductor.reduccion(1, 16, 13) = -25.86555
        la212n.reductor.reduccion(1, 16, 14) = -26.25028
        la212n.reductor.reduccion(1, 16, 15) = -27.51191
        la212n.reductor.reduccion(1, 16, 16) = -29.40611
        la212n.reductor.reduccion(1, 16, 17) = -31.84503
        la212n.reductor.reduccion(1, 16, 18) = -34.02181
        ' The step from index 18 (-34.02181) to index 19 (-37.65369) is 3.63188, the largest
        ' single step in this row.
        la212n.reductor.reduccion(1, 16, 19) = -37.65369
        la212n.reductor.reduccion(1, 16, 20) = -38.28655
        la212n.reductor.reduccion(1, 16, 21) = -37.74441
        la212n.reductor.reduccion(1, 16, 22) = -36.32505
        la212n.reductor.reduccion(1, 16, 23) = -35.64356
        la212n.reductor.reduccion(1, 16, 24) = -34.42066
        la212n.reductor.reduccion(1, 16, 25) = -34.52124
        la212n.reductor.reduccion(1, 16, 26) = -34.37612
        la212n.reductor.reduccion(1, 16, 27) = -33.68057
        la212n.reductor.reduccion(1, 16, 28) = -33.36056
        la212n.reductor.reduccion(1, 16, 29) = -32.95072
        la212n.reductor.reduccion(1, 16, 30) = -31.7093
        la212n.reductor.reduccion(1, 16, 31) = -32.41754
        la212n.reductor.reduccion(1, 16, 32) = -30.97338
        la212n.reductor.reduccion(1, 16, 33) = -29.59209
        la212n.reductor.reduccion(1, 16, 34) = -29.42652
        la212n.reductor.reduccion(1, 16, 35) = -28.79343
        ' From the minimum the row climbs, with small reversals, to -28.15895 at the centre, which
        ' is 10.1276 higher.
        la212n.reductor.reduccion(1, 16, 36) = -28.15895
        ' Same mirror for frequency 16. k = 16 puts index 20's -38.28655 into index 52.
        For k = 1 To 36
            ' Row 16 ends with its minimum at indexes 20 and 52. Every value from index 21 to 51
            ' other than the centre is lower than the centre, so the centre is the highest point
            ' between the two minima.
            la212n.reductor.reduccion(1, 16, 36 + k) = la212n.reductor.reduccion(1, 16, 36 - k)
        Next

        ' Row 17 starts at -8.1406 and falls to -24.69487 at index 10, then levels off for a few
        ' indexes.
        la212n.reductor.reduccion(1, 17, 0) = -8.1406
        la212n.reductor.reduccion(1, 17, 1) = -9.2132
        la212n.reductor.reduccion(1, 17, 2) = -10.87518
        la212n.reductor.reduccion(1, 17, 3) = -11.97209
        la212n.reductor.reduccion(1, 17, 4) = -13.05986
        la212n.reductor.reduccion(1, 17, 5) = -14.44298
        la212n.reductor.reduccion(1, 17, 6) = -16.82381
        la212n.reductor.reduccion(1, 17, 7) = -19.26093
        la212n.reductor.reduccion(1, 17, 8) = -20.98387
        la212n.reductor.reduccion(1, 17, 9) = -23.43326
        la212n.reductor.reduccion(1, 17, 10) = -24.69487
        ' Index 11 (-24.00469) is 0.69018 above index 10, and index 12 rises a little further
        ' before the row drops again.
        la212n.reductor.reduccion(1, 17, 11) = -24.00469
        la212n.reductor.reduccion(1, 17, 12) = -23.93347
        la212n.reductor.reduccion(1, 17, 13) = -24.2804
        la212n.reductor.reduccion(1, 17, 14) = -25.15407
        la212n.reductor.reduccion(1, 17, 15) = -25.92259
        la212n.reductor.reduccion(1, 17, 16) = -27.80097
        la212n.reductor.reduccion(1, 17, 17) = -29.88151
        la212n.reductor.reduccion(1, 17, 18) = -31.61186
        la212n.reductor.reduccion(1, 17, 19) = -32.67339
        la212n.reductor.reduccion(1, 17, 20) = -32.82781
        la212n.reductor.reduccion(1, 17, 21) = -34.55804
        la212n.reductor.reduccion(1, 17, 22) = -35.03551
        la212n.reductor.reduccion(1, 17, 23) = -35.07894
        la212n.reductor.reduccion(1, 17, 24) = -36.13812
        la212n.reductor.reduccion(1, 17, 25) = -37.02159
        la212n.reductor.reduccion(1, 17, 26) = -37.05102
        la212n.reductor.reduccion(1, 17, 27) = -38.12757
        la212n.reductor.reduccion(1, 17, 28) = -38.30042
        la212n.reductor.reduccion(1, 17, 29) = -37.60098
        la212n.reductor.reduccion(1, 17, 30) = -37.10658
        la212n.reductor.reduccion(1, 17, 31) = -35.1183
        la212n.reductor.reduccion(1, 17, 32) = -36.31908
        la212n.reductor.reduccion(1, 17, 33) = -36.34014
        ' Index 34 (-39.34546) is the lowest value in row 17. It is 3.00532 below index 33 and
        ' 2.54299 below the centre.
        la212n.reductor.reduccion(1, 17, 34) = -39.34546
        la212n.reductor.reduccion(1, 17, 35) = -38.15029
        la212n.reductor.reduccion(1, 17, 36) = -36.80247
        ' Same mirror for frequency 17. k = 2 puts index 34's -39.34546 into index 38.
        For k = 1 To 36
            ' After this loop, row 17's minimum appears at 34 and 38, with only indexes 35 to 37
            ' between them.
            la212n.reductor.reduccion(1, 17, 36 + k) = la212n.reductor.reduccion(1, 17, 36 - k)
        Next

        ' Row 18 starts at -11.93329. It drops 15.03553 in seven steps to an early dip of
        ' -26.96882 at index 7.
        la212n.reductor.reduccion(1, 18, 0) = -11.93329
        la212n.reductor.reduccion(1, 18, 1) = -13.13905
        la212n.reductor.reduccion(1, 18, 2) = -15.59056
        la212n.reductor.reduccion(1, 18, 3) = -18.37666
        la212n.reductor.reduccion(1, 18, 4) = -19.03538
        la212n.reductor.reduccion(1, 18, 5) = -22.3006
        la212n.reductor.reduccion(1, 18, 6) = -26.44634
        la212n.reductor.reduccion(1, 18, 7) = -26.96882
        la212n.reductor.reduccion(1, 18, 8) = -25.34322
        ' Index 9 (-24.64633) is the highest value after that dip, 2.32249 above index 7.
        la212n.reductor.reduccion(1, 18, 9) = -24.64633
        la212n.reductor.reduccion(1, 18, 10) = -25.59794
        la212n.reductor.reduccion(1, 18, 11) = -27.2603
        la212n.reductor.reduccion(1, 18, 12) = -29.01244
        la212n.reductor.reduccion(1, 18, 13) = -31.01384
        la212n.reductor.reduccion(1, 18, 14) = -32.21878
        la212n.reductor.reduccion(1, 18, 15) = -33.84929
        la212n.reductor.reduccion(1, 18, 16) = -33.38211
        la212n.reductor.reduccion(1, 18, 17) = -34.76541
        la212n.reductor.reduccion(1, 18, 18) = -35.79432
        la212n.reductor.reduccion(1, 18, 19) = -36.12002
        la212n.reductor.reduccion(1, 18, 20) = -37.19818
        la212n.reductor.reduccion(1, 18, 21) = -38.4007
        la212n.reductor.reduccion(1, 18, 22) = -38.57477
        la212n.reductor.reduccion(1, 18, 23) = -39.11444
        la212n.reductor.reduccion(1, 18, 24) = -38.88306
        la212n.reductor.reduccion(1, 18, 25) = -40.39747
        la212n.reductor.reduccion(1, 18, 26) = -40.75222
        la212n.reductor.reduccion(1, 18, 27) = -42.04296
        la212n.reductor.reduccion(1, 18, 28) = -42.46839
        la212n.reductor.reduccion(1, 18, 29) = -43.53699
        la212n.reductor.reduccion(1, 18, 30) = -42.65542
        la212n.reductor.reduccion(1, 18, 31) = -41.70237
        ' Index 32 (-44.02565) is row 18's lowest value. Every value from index 26 to 36 lies
        ' between -40.75222 and -44.02565.
        la212n.reductor.reduccion(1, 18, 32) = -44.02565
        la212n.reductor.reduccion(1, 18, 33) = -42.31372
        la212n.reductor.reduccion(1, 18, 34) = -42.81542
        la212n.reductor.reduccion(1, 18, 35) = -42.34664
        la212n.reductor.reduccion(1, 18, 36) = -41.83713
        ' Same mirror for frequency 18. k = 4 puts index 32's -44.02565 into index 40.
        For k = 1 To 36
            ' Row 18 then holds -26.96882 at both 7 and 65, and its minimum at both 32 and 40.
            la212n.reductor.reduccion(1, 18, 36 + k) = la212n.reductor.reduccion(1, 18, 36 - k)
        Next

        ' Row 19 starts at -7.0825 and falls 10.69089 in its first three steps, to -17.77339 at
        ' index 3.
        la212n.reductor.reduccion(1, 19, 0) = -7.0825
        la212n.reductor.reduccion(1, 19, 1) = -8.5836
        la212n.reductor.reduccion(1, 19, 2) = -12.4563
        la212n.reductor.reduccion(1, 19, 3) = -17.77339
        ' Index 4 (-17.76527) is almost the same as index 3, only 0.00812 higher.
        la212n.reductor.reduccion(1, 19, 4) = -17.76527
        la212n.reductor.reduccion(1, 19, 5) = -20.45399
        la212n.reductor.reduccion(1, 19, 6) = -22.85945
        la212n.reductor.reduccion(1, 19, 7) = -23.45066
        la212n.reductor.reduccion(1, 19, 8) = -21.51885
        la212n.reductor.reduccion(1, 19, 9) = -22.08533
        la212n.reductor.reduccion(1, 19, 10) = -22.05653
        la212n.reductor.reduccion(1, 19, 11) = -21.4209
        la212n.reductor.reduccion(1, 19, 12) = -21.30995
        la212n.reductor.reduccion(1, 19, 13) = -21.8978
        la212n.reductor.reduccion(1, 19, 14) = -24.30318
        la212n.reductor.reduccion(1, 19, 15) = -28.81494
        la212n.reductor.reduccion(1, 19, 16) = -30.70078
        la212n.reductor.reduccion(1, 19, 17) = -29.91305
        la212n.reductor.reduccion(1, 19, 18) = -30.47747
        la212n.reductor.reduccion(1, 19, 19) = -31.59228
        la212n.reductor.reduccion(1, 19, 20) = -32.7989
        la212n.reductor.reduccion(1, 19, 21) = -34.55863
        la212n.reductor.reduccion(1, 19, 22) = -36.49575
        la212n.reductor.reduccion(1, 19, 23) = -40.96753
        la212n.reductor.reduccion(1, 19, 24) = -40.07484
        la212n.reductor.reduccion(1, 19, 25) = -41.0581
        la212n.reductor.reduccion(1, 19, 26) = -41.04975
        la212n.reductor.reduccion(1, 19, 27) = -40.74919
        ' Index 28 (-41.97106) is row 19's lowest value, 1.00353 below the value at index 23.
        la212n.reductor.reduccion(1, 19, 28) = -41.97106
        la212n.reductor.reduccion(1, 19, 29) = -40.55004
        la212n.reductor.reduccion(1, 19, 30) = -39.98759
        la212n.reductor.reduccion(1, 19, 31) = -38.36158
        la212n.reductor.reduccion(1, 19, 32) = -39.79517
        la212n.reductor.reduccion(1, 19, 33) = -39.4458
        la212n.reductor.reduccion(1, 19, 34) = -40.41361
        la212n.reductor.reduccion(1, 19, 35) = -40.14089
        la212n.reductor.reduccion(1, 19, 36) = -39.44737
        ' Same mirror for frequency 19. k = 13 puts index 23's -40.96753 into index 49.
        For k = 1 To 36
            ' After the mirror, row 19's minimum sits at 28 and 44, and indexes 3 and 69 both hold
            ' -17.77339.
            la212n.reductor.reduccion(1, 19, 36 + k) = la212n.reductor.reduccion(1, 19, 36 - k)
        Next

        ' Row 20 starts at -1.0852, the highest start of rows 2 to 22. By index 2 (-10.41095) it
        ' is already 9.32575 lower.
        la212n.reductor.reduccion(1, 20, 0) = -1.0852
        la212n.reductor.reduccion(1, 20, 1) = -2.9724
        la212n.reductor.reduccion(1, 20, 2) = -10.41095
        la212n.reductor.reduccion(1, 20, 3) = -17.86247
        la212n.reductor.reduccion(1, 20, 4) = -17.23984
        la212n.reductor.reduccion(1, 20, 5) = -17.71666
        la212n.reductor.reduccion(1, 20, 6) = -16.52191
        la212n.reductor.reduccion(1, 20, 7) = -17.17823
        la212n.reductor.reduccion(1, 20, 8) = -19.91432
        la212n.reductor.reduccion(1, 20, 9) = -22.88808
        ' From the dip at index 9 (-22.88808) the row climbs 5.50545 to index 12 (-17.38263)
        ' before it falls again.
        la212n.reductor.reduccion(1, 20, 10) = -21.11702
        la212n.reductor.reduccion(1, 20, 11) = -18.50858
        la212n.reductor.reduccion(1, 20, 12) = -17.38263
        la212n.reductor.reduccion(1, 20, 13) = -18.8425
        la212n.reductor.reduccion(1, 20, 14) = -22.4421
        la212n.reductor.reduccion(1, 20, 15) = -24.63718
        la212n.reductor.reduccion(1, 20, 16) = -25.81069
        la212n.reductor.reduccion(1, 20, 17) = -28.15197
        la212n.reductor.reduccion(1, 20, 18) = -29.40664
        la212n.reductor.reduccion(1, 20, 19) = -30.27979
        la212n.reductor.reduccion(1, 20, 20) = -32.06112
        la212n.reductor.reduccion(1, 20, 21) = -33.74774
        la212n.reductor.reduccion(1, 20, 22) = -33.19609
        la212n.reductor.reduccion(1, 20, 23) = -35.44957
        la212n.reductor.reduccion(1, 20, 24) = -35.16668
        la212n.reductor.reduccion(1, 20, 25) = -35.6302
        la212n.reductor.reduccion(1, 20, 26) = -36.12713
        la212n.reductor.reduccion(1, 20, 27) = -37.21822
        la212n.reductor.reduccion(1, 20, 28) = -37.18319
        la212n.reductor.reduccion(1, 20, 29) = -38.64284
        la212n.reductor.reduccion(1, 20, 30) = -40.58957
        la212n.reductor.reduccion(1, 20, 31) = -38.75334
        la212n.reductor.reduccion(1, 20, 32) = -38.04445
        la212n.reductor.reduccion(1, 20, 33) = -38.96951
        la212n.reductor.reduccion(1, 20, 34) = -40.11388
        ' Index 35 (-41.41081) is the lowest value in row 20. The centre, -37.11661, is 4.2942
        ' above it.
        la212n.reductor.reduccion(1, 20, 35) = -41.41081
        la212n.reductor.reduccion(1, 20, 36) = -37.11661
        ' Same mirror for frequency 20. k = 36 puts index 0's -1.0852 into index 72.
        For k = 1 To 36
            ' For row 20, index 37 takes the minimum from index 35 and index 45 takes index 27's
            ' -37.21822.
            la212n.reductor.reduccion(1, 20, 36 + k) = la212n.reductor.reduccion(1, 20, 36 - k)
        Next

        ' Row 21 starts at -5.9195. Index 2 (-19.17269) is 13.25319 lower, and indexes 2 to 4 stay
        ' between -19.17269 and -19.65191.
        la212n.reductor.reduccion(1, 21, 0) = -5.9195
        la212n.reductor.reduccion(1, 21, 1) = -9.7428
        la212n.reductor.reduccion(1, 21, 2) = -19.17269
        la212n.reductor.reduccion(1, 21, 3) = -19.65191
        la212n.reductor.reduccion(1, 21, 4) = -19.24272
        la212n.reductor.reduccion(1, 21, 5) = -20.63582
        la212n.reductor.reduccion(1, 21, 6) = -22.24844
        la212n.reductor.reduccion(1, 21, 7) = -23.88391
        la212n.reductor.reduccion(1, 21, 8) = -24.84786
        la212n.reductor.reduccion(1, 21, 9) = -27.21193
        la212n.reductor.reduccion(1, 21, 10) = -25.92234
        ' Index 11 (-22.19909) is 3.72325 above index 10, and index 12 is almost the same. From
        ' index 13 the row falls again.
        la212n.reductor.reduccion(1, 21, 11) = -22.19909
        la212n.reductor.reduccion(1, 21, 12) = -22.22189
        la212n.reductor.reduccion(1, 21, 13) = -24.63606
        la212n.reductor.reduccion(1, 21, 14) = -27.86391
        la212n.reductor.reduccion(1, 21, 15) = -30.91061
        la212n.reductor.reduccion(1, 21, 16) = -30.74621
        la212n.reductor.reduccion(1, 21, 17) = -30.62475
        la212n.reductor.reduccion(1, 21, 18) = -32.70612
        la212n.reductor.reduccion(1, 21, 19) = -36.21072
        la212n.reductor.reduccion(1, 21, 20) = -35.07532
        la212n.reductor.reduccion(1, 21, 21) = -34.54523
        la212n.reductor.reduccion(1, 21, 22) = -36.66153
        la212n.reductor.reduccion(1, 21, 23) = -38.96286
        la212n.reductor.reduccion(1, 21, 24) = -40.5236
        la212n.reductor.reduccion(1, 21, 25) = -41.48712
        la212n.reductor.reduccion(1, 21, 26) = -43.37672
        la212n.reductor.reduccion(1, 21, 27) = -42.7915
        la212n.reductor.reduccion(1, 21, 28) = -44.11103
        la212n.reductor.reduccion(1, 21, 29) = -45.30003
        la212n.reductor.reduccion(1, 21, 30) = -43.65339
        la212n.reductor.reduccion(1, 21, 31) = -42.67543
        la212n.reductor.reduccion(1, 21, 32) = -41.97758
        la212n.reductor.reduccion(1, 21, 33) = -42.98883
        la212n.reductor.reduccion(1, 21, 34) = -43.6762
        la212n.reductor.reduccion(1, 21, 35) = -43.85722
        ' The centre, -41.04697, is 4.25306 above the minimum at index 29.
        la212n.reductor.reduccion(1, 21, 36) = -41.04697
        ' Same mirror for frequency 21. k = 7 puts index 29's -45.30003 into index 43.
        For k = 1 To 36
            ' Row 21 ends with -19.17269 at indexes 2 and 70, and with -5.9195 at indexes 0 and
            ' 72.
            la212n.reductor.reduccion(1, 21, 36 + k) = la212n.reductor.reduccion(1, 21, 36 - k)
        Next

        ' Row 22 starts at -3.7785. Index 2 (-17.30012) is 0.94888 lower than index 3, so the row
        ' dips early and then rises briefly.
        la212n.reductor.reduccion(1, 22, 0) = -3.7785
        la212n.reductor.reduccion(1, 22, 1) = -7.1106
        la212n.reductor.reduccion(1, 22, 2) = -17.30012
        la212n.reductor.reduccion(1, 22, 3) = -16.35124
        la212n.reductor.reduccion(1, 22, 4) = -16.51388
        la212n.reductor.reduccion(1, 22, 5) = -17.68299
        la212n.reductor.reduccion(1, 22, 6) = -19.45623
        la212n.reductor.reduccion(1, 22, 7) = -22.7979
        la212n.reductor.reduccion(1, 22, 8) = -24.02878
        la212n.reductor.reduccion(1, 22, 9) = -23.62797
        ' Index 10 (-26.03173) is a local low. Indexes 11 and 12 climb to -22.25426 before the row
        ' falls again.
        la212n.reductor.reduccion(1, 22, 10) = -26.03173
        la212n.reductor.reduccion(1, 22, 11) = -23.83634
        la212n.reductor.reduccion(1, 22, 12) = -22.25426
        la212n.reductor.reduccion(1, 22, 13) = -22.36548
        la212n.reductor.reduccion(1, 22, 14) = -25.11105
        la212n.reductor.reduccion(1, 22, 15) = -28.82588
        la212n.reductor.reduccion(1, 22, 16) = -30.34781
        la212n.reductor.reduccion(1, 22, 17) = -32.37969
        la212n.reductor.reduccion(1, 22, 18) = -34.96759
        la212n.reductor.reduccion(1, 22, 19) = -35.75838
        la212n.reductor.reduccion(1, 22, 20) = -37.19209
        la212n.reductor.reduccion(1, 22, 21) = -37.8305
        la212n.reductor.reduccion(1, 22, 22) = -38.21159
        la212n.reductor.reduccion(1, 22, 23) = -39.16386
        la212n.reductor.reduccion(1, 22, 24) = -40.36786
        la212n.reductor.reduccion(1, 22, 25) = -39.59097
        la212n.reductor.reduccion(1, 22, 26) = -40.91263
        la212n.reductor.reduccion(1, 22, 27) = -41.95116
        la212n.reductor.reduccion(1, 22, 28) = -41.50808
        la212n.reductor.reduccion(1, 22, 29) = -42.37389
        la212n.reductor.reduccion(1, 22, 30) = -43.66772
        la212n.reductor.reduccion(1, 22, 31) = -43.54753
        la212n.reductor.reduccion(1, 22, 32) = -43.84029
        la212n.reductor.reduccion(1, 22, 33) = -44.86334
        la212n.reductor.reduccion(1, 22, 34) = -43.97456
        ' Index 35 (-44.95453) is the lowest value in row 22, 1.29233 below the centre.
        la212n.reductor.reduccion(1, 22, 35) = -44.95453
        la212n.reductor.reduccion(1, 22, 36) = -43.6622
        ' Same mirror for frequency 22. k = 3 puts index 33's -44.86334 into index 39.
        For k = 1 To 36
            ' Row 22 ends with -44.95453 at indexes 35 and 37, one on each side of the centre.
            la212n.reductor.reduccion(1, 22, 36 + k) = la212n.reductor.reduccion(1, 22, 36 - k)
        Next

        ' Because index 0 of row 23 is 0, the mirror also puts 0 at index 72. These are the only
        ' zeros in the finished row.
        la212n.reductor.reduccion(1, 23, 0) = 0
        la212n.reductor.reduccion(1, 23, 1) = -6.6898
        la212n.reductor.reduccion(1, 23, 2) = -12.75853
        ' Index 3 (-9.9451) is 2.81343 above index 2. The early part of row 23 swings between
        ' higher and lower values instead of falling steadily.
        la212n.reductor.reduccion(1, 23, 3) = -9.9451
        la212n.reductor.reduccion(1, 23, 4) = -14.28003
        la212n.reductor.reduccion(1, 23, 5) = -17.19573
        la212n.reductor.reduccion(1, 23, 6) = -18.42557
        la212n.reductor.reduccion(1, 23, 7) = -17.28706
        la212n.reductor.reduccion(1, 23, 8) = -21.91994
        ' Indexes 8 to 11 swing by more than 4 at each step: -21.91994, -17.38449, -21.51459,
        ' -17.23237.
        la212n.reductor.reduccion(1, 23, 9) = -17.38449
        la212n.reductor.reduccion(1, 23, 10) = -21.51459
        la212n.reductor.reduccion(1, 23, 11) = -17.23237
        la212n.reductor.reduccion(1, 23, 12) = -16.40506
        la212n.reductor.reduccion(1, 23, 13) = -19.22048
        la212n.reductor.reduccion(1, 23, 14) = -21.78962
        la212n.reductor.reduccion(1, 23, 15) = -26.73223
        la212n.reductor.reduccion(1, 23, 16) = -28.51839
        la212n.reductor.reduccion(1, 23, 17) = -30.3006
        la212n.reductor.reduccion(1, 23, 18) = -31.26498
        la212n.reductor.reduccion(1, 23, 19) = -32.03739
        la212n.reductor.reduccion(1, 23, 20) = -34.51518
        la212n.reductor.reduccion(1, 23, 21) = -35.62721
        la212n.reductor.reduccion(1, 23, 22) = -36.45011
        la212n.reductor.reduccion(1, 23, 23) = -37.49092
        la212n.reductor.reduccion(1, 23, 24) = -36.96002
        la212n.reductor.reduccion(1, 23, 25) = -38.46121
        la212n.reductor.reduccion(1, 23, 26) = -39.29565
        la212n.reductor.reduccion(1, 23, 27) = -41.31626
        la212n.reductor.reduccion(1, 23, 28) = -41.0974
        la212n.reductor.reduccion(1, 23, 29) = -41.35695
        la212n.reductor.reduccion(1, 23, 30) = -41.78179
        la212n.reductor.reduccion(1, 23, 31) = -43.12553
        la212n.reductor.reduccion(1, 23, 32) = -42.14687
        la212n.reductor.reduccion(1, 23, 33) = -43.0631
        la212n.reductor.reduccion(1, 23, 34) = -43.67679
        la212n.reductor.reduccion(1, 23, 35) = -44.66184
        ' Index 36 (-45.7042) is row 23's lowest value, so the deepest point stays at the centre
        ' and appears only once.
        la212n.reductor.reduccion(1, 23, 36) = -45.7042
        ' Same mirror for frequency 23. k = 35 puts index 1's -6.6898 into index 71.
        For k = 1 To 36
            ' After this loop, row 23 runs from 0 at both ends to -45.7042 in the middle, a range
            ' of 45.7042.
            la212n.reductor.reduccion(1, 23, 36 + k) = la212n.reductor.reduccion(1, 23, 36 - k)
        Next

        ' Row 24 starts at -7.2361. Index 1 (-14.64622) is 7.41012 lower, and it is also lower
        ' than index 2 (-12.90484).
        la212n.reductor.reduccion(1, 24, 0) = -7.2361
        la212n.reductor.reduccion(1, 24, 1) = -14.64622
        la212n.reductor.reduccion(1, 24, 2) = -12.90484
        la212n.reductor.reduccion(1, 24, 3) = -17.5561
        la212n.reductor.reduccion(1, 24, 4) = -17.83576
        la212n.reductor.reduccion(1, 24, 5) = -19.78281
        la212n.reductor.reduccion(1, 24, 6) = -20.76084
        la212n.reductor.reduccion(1, 24, 7) = -23.25326
        la212n.reductor.reduccion(1, 24, 8) = -23.01493
        la212n.reductor.reduccion(1, 24, 9) = -24.13381
        la212n.reductor.reduccion(1, 24, 10) = -25.74764
        la212n.reductor.reduccion(1, 24, 11) = -25.95513
        la212n.reductor.reduccion(1, 24, 12) = -26.05072
        la212n.reductor.reduccion(1, 24, 13) = -26.04757
        la212n.reductor.reduccion(1, 24, 14) = -27.73067
        la212n.reductor.reduccion(1, 24, 15) = -30.44673
        la212n.reductor.reduccion(1, 24, 16) = -32.43839
        la212n.reductor.reduccion(1, 24, 17) = -34.23824
        la212n.reductor.reduccion(1, 24, 18) = -35.80054
        la212n.reductor.reduccion(1, 24, 19) = -37.09493
        la212n.reductor.reduccion(1, 24, 20) = -38.33593
        la212n.reductor.reduccion(1, 24, 21) = -40.57364
        la212n.reductor.reduccion(1, 24, 22) = -42.42875
        la212n.reductor.reduccion(1, 24, 23) = -43.0501
        la212n.reductor.reduccion(1, 24, 24) = -42.5493
        la212n.reductor.reduccion(1, 24, 25) = -43.41818
        la212n.reductor.reduccion(1, 24, 26) = -44.32746
        la212n.reductor.reduccion(1, 24, 27) = -45.86873
        la212n.reductor.reduccion(1, 24, 28) = -46.92828
        la212n.reductor.reduccion(1, 24, 29) = -45.98683
        la212n.reductor.reduccion(1, 24, 30) = -46.08009
        la212n.reductor.reduccion(1, 24, 31) = -48.3001
        la212n.reductor.reduccion(1, 24, 32) = -48.15559
        la212n.reductor.reduccion(1, 24, 33) = -47.54909
        ' Indexes 34, 35 and 36 hold the three lowest values of row 24: -49.167, -49.7684 and
        ' -50.43844.
        la212n.reductor.reduccion(1, 24, 34) = -49.167
        la212n.reductor.reduccion(1, 24, 35) = -49.7684
        ' At -50.43844, the centre is row 24's lowest value. It is also lower than the centre of
        ' any of rows 2 to 23.
        la212n.reductor.reduccion(1, 24, 36) = -50.43844
        ' Same mirror for frequency 24. k = 35 puts index 1's -14.64622 into index 71.
        For k = 1 To 36
            ' Row 24 ends with its lowest value once, at 36, and its three lowest values spread
            ' over indexes 34 to 38.
            la212n.reductor.reduccion(1, 24, 36 + k) = la212n.reductor.reduccion(1, 24, 36 - k)
        Next

        ' Row 25 starts at -11.24342 and falls 9.25157 to index 5 (-20.49499). Index 6 is then
        ' 0.60845 higher.
        la212n.reductor.reduccion(1, 25, 0) = -11.24342
        la212n.reductor.reduccion(1, 25, 1) = -11.90119
        la212n.reductor.reduccion(1, 25, 2) = -12.71011
        la212n.reductor.reduccion(1, 25, 3) = -13.16351
        la212n.reductor.reduccion(1, 25, 4) = -17.12885
        la212n.reductor.reduccion(1, 25, 5) = -20.49499
        la212n.reductor.reduccion(1, 25, 6) = -19.88654
        la212n.reductor.reduccion(1, 25, 7) = -20.32063
        la212n.reductor.reduccion(1, 25, 8) = -20.39293
        la212n.reductor.reduccion(1, 25, 9) = -22.93734
        la212n.reductor.reduccion(1, 25, 10) = -25.17407
        la212n.reductor.reduccion(1, 25, 11) = -25.87545
        la212n.reductor.reduccion(1, 25, 12) = -28.18781
        la212n.reductor.reduccion(1, 25, 13) = -31.04529
        la212n.reductor.reduccion(1, 25, 14) = -32.48668
        la212n.reductor.reduccion(1, 25, 15) = -32.17554
        la212n.reductor.reduccion(1, 25, 16) = -34.56646
        la212n.reductor.reduccion(1, 25, 17) = -37.319
        la212n.reductor.reduccion(1, 25, 18) = -38.99658
        la212n.reductor.reduccion(1, 25, 19) = -40.05395
        la212n.reductor.reduccion(1, 25, 20) = -42.62566
        la212n.reductor.reduccion(1, 25, 21) = -43.08896
        la212n.reductor.reduccion(1, 25, 22) = -43.20017
        la212n.reductor.reduccion(1, 25, 23) = -46.276
        la212n.reductor.reduccion(1, 25, 24) = -47.68384
        la212n.reductor.reduccion(1, 25, 25) = -46.80603
        la212n.reductor.reduccion(1, 25, 26) = -47.40551
        la212n.reductor.reduccion(1, 25, 27) = -47.34785
        la212n.reductor.reduccion(1, 25, 28) = -49.74278
        la212n.reductor.reduccion(1, 25, 29) = -50.08871
        la212n.reductor.reduccion(1, 25, 30) = -49.64424
        la212n.reductor.reduccion(1, 25, 31) = -49.29333
        la212n.reductor.reduccion(1, 25, 32) = -49.66152
        la212n.reductor.reduccion(1, 25, 33) = -48.60467
        ' Index 34 (-52.78249) is the lowest value in row 25. It is 4.17782 below index 33 and
        ' 3.64636 below the centre.
        la212n.reductor.reduccion(1, 25, 34) = -52.78249
        la212n.reductor.reduccion(1, 25, 35) = -50.81985
        la212n.reductor.reduccion(1, 25, 36) = -49.13613
        ' Same mirror for frequency 25. k = 2 puts index 34's -52.78249 into index 38.
        For k = 1 To 36
            ' Row 25 ends with -52.78249 at 34 and 38, and the centre, -49.13613, between them.
            la212n.reductor.reduccion(1, 25, 36 + k) = la212n.reductor.reduccion(1, 25, 36 - k)
        Next

        ' Row 26 starts at -13.44049, and index 1 is 9.16197 lower. No other row here has a larger
        ' first step.
        la212n.reductor.reduccion(1, 26, 0) = -13.44049
        la212n.reductor.reduccion(1, 26, 1) = -22.60246
        la212n.reductor.reduccion(1, 26, 2) = -19.52642
        la212n.reductor.reduccion(1, 26, 3) = -21.49625
        ' Index 4 (-37.47422) is a single deep dip: index 5 is 14.23601 higher.
        la212n.reductor.reduccion(1, 26, 4) = -37.47422
        la212n.reductor.reduccion(1, 26, 5) = -23.23821
        la212n.reductor.reduccion(1, 26, 6) = -26.56046
        la212n.reductor.reduccion(1, 26, 7) = -27.29688
        la212n.reductor.reduccion(1, 26, 8) = -29.46501
        la212n.reductor.reduccion(1, 26, 9) = -33.60753
        la212n.reductor.reduccion(1, 26, 10) = -24.7024
        la212n.reductor.reduccion(1, 26, 11) = -26.11384
        ' Index 12 and index 16 both hold -36.0956. After the mirror, that value appears four
        ' times, at 12, 16, 56 and 60.
        la212n.reductor.reduccion(1, 26, 12) = -36.0956
        la212n.reductor.reduccion(1, 26, 13) = -38.67565
        la212n.reductor.reduccion(1, 26, 14) = -37.19093
        la212n.reductor.reduccion(1, 26, 15) = -32.19339
        la212n.reductor.reduccion(1, 26, 16) = -36.0956
        la212n.reductor.reduccion(1, 26, 17) = -40.71276
        la212n.reductor.reduccion(1, 26, 18) = -44.38847
        la212n.reductor.reduccion(1, 26, 19) = -46.74279
        ' Index 20 (-53.20614) is followed by a rise of 8.50193 to index 21.
        la212n.reductor.reduccion(1, 26, 20) = -53.20614
        la212n.reductor.reduccion(1, 26, 21) = -44.70421
        la212n.reductor.reduccion(1, 26, 22) = -45.969
        la212n.reductor.reduccion(1, 26, 23) = -48.20613
        la212n.reductor.reduccion(1, 26, 24) = -55.92251
        la212n.reductor.reduccion(1, 26, 25) = -53.21366
        la212n.reductor.reduccion(1, 26, 26) = -52.61117
        la212n.reductor.reduccion(1, 26, 27) = -58.49069
        la212n.reductor.reduccion(1, 26, 28) = -55.05582
        la212n.reductor.reduccion(1, 26, 29) = -52.51468
        la212n.reductor.reduccion(1, 26, 30) = -56.50866
        la212n.reductor.reduccion(1, 26, 31) = -52.26859
        la212n.reductor.reduccion(1, 26, 32) = -54.91582
        la212n.reductor.reduccion(1, 26, 33) = -58.51508
        la212n.reductor.reduccion(1, 26, 34) = -55.45106
        la212n.reductor.reduccion(1, 26, 35) = -58.04024
        ' Index 36 (-59.27885) is the lowest value in this row and in every row set here. It is
        ' 0.76377 below index 33, the next lowest in row 26.
        la212n.reductor.reduccion(1, 26, 36) = -59.27885
        ' Same mirror for frequency 26, the highest frequency index filled, which matches
        ' numero_de_frecuencias. k = 32 puts index 4's -37.47422 into index 68.
        For k = 1 To 36
            ' Once this last loop has run, all 73 entries, 0 to 72, of every row from 2 to 26 have
            ' been written, and each row reads the same from either end toward index 36.
            la212n.reductor.reduccion(1, 26, 36 + k) = la212n.reductor.reduccion(1, 26, 36 - k)
        Next

    End Sub
End Class
