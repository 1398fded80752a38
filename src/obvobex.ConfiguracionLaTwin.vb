' Fills the la_twin design record held by this form with fixed data and reads no input: a name, a
' reducer flag, weight and maximum SPL, two vertex images used for drawing, eight angle values,
' and a large table of reduccion values addressed as (1, row, slot). The single method writes
' everything in source order. A few values are read back from earlier ones: vertices 9 and 10 copy
' vertex 0, and the closing loop reads and rewrites the whole table. That loop subtracts one fixed
' constant per row from slots 0 to 72, so the stored table is the literals below shifted row by
' row. Apart from those copies and the loop's read-and-rewrite, nothing in la_twin is read here.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs straight through with no branches, so its result is set entirely by the literals below.
    ''' Before it runs, la_twin and its reductor, imagen and imagen_instalacion members must already
    ''' exist and accept every index used here: vertex numbers up to 10, point pairs 1 to 11, angle
    ''' slots 1 to 8, and reduccion indices up to (1, 31, 72). Calling it again rewrites slots 0 to
    ''' 71 of every row before the loop subtracts the offsets again, so those slots come out the
    ''' same on each call.
    ''' </summary>
    Private Sub zzz_configuracion_la_twin()
        'Identificación del diseño 
        la_twin.name = "LA-Twin"

        'Tipo de reductor
        la_twin.reductor.correccion_guia_de_onda = True
        ' Stored as the whole number 45; no other value in this method is computed from it, so
        ' changing it affects nothing else written here.
        la_twin.peso = 45

        ' Stored as 130; like peso, it stands alone, and neither the geometry nor the reduccion
        ' table below uses it.
        la_twin.max_spl = 130
        '==================================================================

        'Configuración del imagen de la concha del diseño
        Dim LE, XE, MD_entrada_guia_de_onda As Single
        ' LE is the reference height for both images. Vertex 0 sits at -LE/2 = -0.194, vertex 2 at
        ' -LE = -0.388, and vertices 3 and 4 are centred on -LE/2. Changing LE therefore moves
        ' vertices 0, 2, 3, 4 and 5 of both images, and also vertices 9 and 10 of the first image,
        ' because they copy vertex 0.
        LE = 0.388
        ' XE sets how far the left edge lies from X = 0. Vertices 3 and 4 of both images sit at X
        ' = -XE = -0.468, as do vertices 8 and 10 of the installation image, so all six of these
        ' points move together when XE changes.
        XE = 0.468
        ' This is the vertical gap between vertices 3 and 4. Vertex 3 sits at -(LE - MD)/2 =
        ' -(0.388 - 0.31)/2 = -0.039, and vertex 4 a further MD lower at -0.349. Keeping MD no
        ' larger than LE keeps vertex 3 at or below the Y = 0 of vertex 1; a larger MD would push
        ' it above.
        MD_entrada_guia_de_onda = 0.31

        'Conf. estética de la imagen del driver 
        la_twin.imagen.numero_de_puntos = 5
        la_twin.imagen.numero_de_lineas = 6

        'Puntos auxiliares y radio del la funda
        la_twin.imagen.vertice(0).X = 0 : la_twin.imagen.vertice(0).Y = -LE / 2 'Centro de la entrada al driver
        ' Vertex 1 sits at the origin, and vertex 2 lies straight below it at (0, -0.388);
        ' together they mark the right edge of the outline. Pairs 2 and 10 both join them, and
        ' vertex 0 lies halfway between them at Y = -0.194.
        la_twin.imagen.vertice(1).X = 0 : la_twin.imagen.vertice(1).Y = 0
        la_twin.imagen.vertice(2).X = 0 : la_twin.imagen.vertice(2).Y = -LE
        ' Y = -(0.388 - 0.31)/2 = -0.039, so vertex 3 lies 0.039 below vertex 1 and 0.468 to its
        ' left; pair 3 joins the two.
        la_twin.imagen.vertice(3).X = -XE : la_twin.imagen.vertice(3).Y = -(LE - MD_entrada_guia_de_onda) / 2
        ' Y = -0.039 - 0.31 = -0.349. The midpoint of vertices 3 and 4 is (-0.039 - 0.349)/2 =
        ' -0.194, the height of vertex 0, so the short left edge stays centred on the long right
        ' edge for any LE and MD.
        la_twin.imagen.vertice(4).X = -XE : la_twin.imagen.vertice(4).Y = -(LE - MD_entrada_guia_de_onda) / 2 - MD_entrada_guia_de_onda

        ' X = 100 places this vertex far to the right of every other vertex in this image, whose X
        ' values all lie between -0.468 and 0.08. Its Y repeats -LE/2, so pair 6 from vertex 0 is
        ' exactly horizontal.
        la_twin.imagen.vertice(5).X = 100 : la_twin.imagen.vertice(5).Y = -LE / 2

        'Puntos para el largo roscado de la unidad
        la_twin.imagen.vertice(6).X = 0.08 : la_twin.imagen.vertice(6).Y = -0.349
        ' Vertices 7 and 8 share X = -0.304, so pair 8, which joins them, is a vertical segment
        ' 0.289 long, running from Y = -0.319 up to -0.03. Pairs 7 and 9 link its two ends to
        ' vertices 2 and 1.
        la_twin.imagen.vertice(7).X = -0.304 : la_twin.imagen.vertice(7).Y = -0.03
        la_twin.imagen.vertice(8).X = -0.304 : la_twin.imagen.vertice(8).Y = -0.319

        'Puntos para arandela
        la_twin.imagen.vertice(9).X = 100 : la_twin.imagen.vertice(9).Y = la_twin.imagen.vertice(0).Y
        ' Vertices 9 and 10 read vertex 0 instead of recomputing -LE/2, so they must be assigned
        ' after it; moved above it, they would copy whatever vertex 0 held before. Vertex 10 ends
        ' equal to vertex 0, (0, -0.194), and vertex 9 is (100, -0.194), the same point as vertex
        ' 5.
        la_twin.imagen.vertice(10).X = la_twin.imagen.vertice(0).X : la_twin.imagen.vertice(10).Y = la_twin.imagen.vertice(0).Y

        'Establecer puntos para dibujar los segmentos de esta concha
        la_twin.imagen.par_de_puntos(1).numero_1 = 0 : la_twin.imagen.par_de_puntos(1).numero_2 = 0
        ' Each pair holds two vertex numbers from 0 to 10 and names one segment. Numbering starts
        ' at 1, and pair 1 joins vertex 0 to itself, a segment of zero length. Pairs 2 to 5 form
        ' the closed loop 1-2, 1-3, 3-4, 4-2 around the outline of the shell.
        la_twin.imagen.par_de_puntos(2).numero_1 = 1 : la_twin.imagen.par_de_puntos(2).numero_2 = 2
        ' Joins (0, 0) to (-0.468, -0.039), the upper slanted edge of the outline.
        la_twin.imagen.par_de_puntos(3).numero_1 = 1 : la_twin.imagen.par_de_puntos(3).numero_2 = 3
        ' Joins vertices 3 and 4, which share X = -0.468, giving a vertical left edge exactly MD =
        ' 0.31 long.
        la_twin.imagen.par_de_puntos(4).numero_1 = 3 : la_twin.imagen.par_de_puntos(4).numero_2 = 4
        ' Closes the outline by running from (-0.468, -0.349) back to vertex 2 at (0, -0.388), a
        ' slant of 0.039 in Y, matching the upper edge.
        la_twin.imagen.par_de_puntos(5).numero_1 = 4 : la_twin.imagen.par_de_puntos(5).numero_2 = 2
        ' Runs from vertex 0 to vertex 5, a horizontal line at Y = -0.194 that reaches X = 100.
        la_twin.imagen.par_de_puntos(6).numero_1 = 0 : la_twin.imagen.par_de_puntos(6).numero_2 = 5
        ' Pairs 7 to 9 together with pair 10 form a second closed loop, 2-8-7-1-2, inside the
        ' first: from (0, -0.388) to (-0.304, -0.319), up to (-0.304, -0.03), then on to (0, 0).
        la_twin.imagen.par_de_puntos(7).numero_1 = 2 : la_twin.imagen.par_de_puntos(7).numero_2 = 8
        la_twin.imagen.par_de_puntos(8).numero_1 = 8 : la_twin.imagen.par_de_puntos(8).numero_2 = 7
        la_twin.imagen.par_de_puntos(9).numero_1 = 7 : la_twin.imagen.par_de_puntos(9).numero_2 = 1
        ' Repeats pair 2 (vertex 1 to vertex 2), so the right edge appears twice in the pair list
        ' and closes both loops.
        la_twin.imagen.par_de_puntos(10).numero_1 = 1 : la_twin.imagen.par_de_puntos(10).numero_2 = 2
        ' Joins (100, -0.194) to (0, -0.194), the same two coordinates as pair 6 taken in reverse
        ' order.
        la_twin.imagen.par_de_puntos(11).numero_1 = 9 : la_twin.imagen.par_de_puntos(11).numero_2 = 10

        'Conf. estética de la imagen de las instalación
        la_twin.imagen_instalacion.numero_de_puntos = 10
        ' As with the first image, these counts are literals and are not taken from the vertices
        ' assigned below (0 to 5 and 8 to 10), so they have to be kept in step by hand.
        la_twin.imagen_instalacion.numero_de_lineas = 7

        ' Vertex 0 is assigned twice in a row. The second line replaces Y = -0.172 with -LE/2 =
        ' -0.194, and only that later value remains when the method ends.
        la_twin.imagen_instalacion.vertice(0).X = 0 : la_twin.imagen_instalacion.vertice(0).Y = -0.172
        la_twin.imagen_instalacion.vertice(0).X = 0 : la_twin.imagen_instalacion.vertice(0).Y = -LE / 2

        'Puntos auxiliares y radio del la funda
        la_twin.imagen_instalacion.vertice(1).X = 0 : la_twin.imagen_instalacion.vertice(1).Y = 0
        ' Vertices 1 to 5 use the same formulas as in the first image, so for the current LE, XE
        ' and MD both images hold identical coordinates for them: (0, 0), (0, -0.388), (-0.468,
        ' -0.039), (-0.468, -0.349) and (100, -0.194).
        la_twin.imagen_instalacion.vertice(2).X = 0 : la_twin.imagen_instalacion.vertice(2).Y = -LE
        la_twin.imagen_instalacion.vertice(3).X = -XE : la_twin.imagen_instalacion.vertice(3).Y = -(LE - MD_entrada_guia_de_onda) / 2
        la_twin.imagen_instalacion.vertice(4).X = -XE : la_twin.imagen_instalacion.vertice(4).Y = -(LE - MD_entrada_guia_de_onda) / 2 - MD_entrada_guia_de_onda

        la_twin.imagen_instalacion.vertice(5).X = 100 : la_twin.imagen_instalacion.vertice(5).Y = -LE / 2

        'Puntos del bafle
        la_twin.imagen_instalacion.vertice(8).X = -XE : la_twin.imagen_instalacion.vertice(8).Y = 0.02
        ' Vertices 8 and 9 span X from -0.468 to 0 at Y = 0.02. This horizontal run covers the
        ' full width XE and lies 0.02 above vertex 1.
        la_twin.imagen_instalacion.vertice(9).X = 0 : la_twin.imagen_instalacion.vertice(9).Y = 0.02
        ' Vertex 10 takes its X from XE and its Y from LE, placing it at (-0.468, -0.388), level
        ' with vertex 2 and directly below vertices 3 and 4.
        la_twin.imagen_instalacion.vertice(10).X = -XE : la_twin.imagen_instalacion.vertice(10).Y = -LE

        ' Called only after every vertex of imagen_instalacion has its final value in this method,
        ' and nothing later in the method touches that image. Moved earlier, the call would run
        ' before vertices 8 to 10 and the replaced vertex 0 are set.
        la_twin.imagen_instalacion.actualizar_puntos()
        '==================================================================

        'Número de angulamientos
        la_twin.numero_de_angulamientos = 8

        'Valores de los angulamientos 
        la_twin.angulamiento(1) = 0 * 1
        ' Slot k receives k - 1, so slots 1 to 8 hold 0 to 7, and slot 0 is not written here.
        ' Every product multiplies by 1, so changing that shared factor would scale all eight
        ' values in step.
        la_twin.angulamiento(2) = 1 * 1
        la_twin.angulamiento(3) = 2 * 1
        la_twin.angulamiento(4) = 3 * 1
        la_twin.angulamiento(5) = 4 * 1
        la_twin.angulamiento(6) = 5 * 1
        la_twin.angulamiento(7) = 6 * 1
        ' Slot 8, the last, gets 7; the count set just above is 8, matching the eight slots 1 to 8
        ' written here.
        la_twin.angulamiento(8) = 7 * 1
        '==================================================================

        'Número total de frecuencias =======================================================
        la_twin.reductor.numero_de_frecuencias = 31

        'Tipo de difracción (mismo tipo de medidas que las de la guía)
        la_twin.reductor.correccion_guia_de_onda = True
        '====================================================================================

        'Valores de la reducción
        la_twin.reductor.reduccion(1, 1, 36) = +-1.72  '1000 Hz
        ' The table is addressed as reduccion(1, row, slot), with the first index always 1 in this
        ' method. The first part of each row fills slots 36 to 71, and the part under the next
        ' heading fills slots 0 to 36. Writing +-1.93 applies unary plus to -1.93, so the stored
        ' value is -1.93. The trailing Hz comments only label slots and play no part in the stored
        ' values.
        la_twin.reductor.reduccion(1, 1, 37) = +-1.93  '1118 Hz
        la_twin.reductor.reduccion(1, 1, 38) = +-2.13  '1251 Hz
        la_twin.reductor.reduccion(1, 1, 39) = +-2.68  '1400 Hz
        la_twin.reductor.reduccion(1, 1, 40) = +-2.47  '1567 Hz
        la_twin.reductor.reduccion(1, 1, 41) = +-1.37  '1754 Hz
        ' 0.374 is the first value in this run with no minus sign; after the closing loop
        ' subtracts row 1's 49.59928 it ends at -49.22528.
        la_twin.reductor.reduccion(1, 1, 42) = 0.374  '1963 Hz
        la_twin.reductor.reduccion(1, 1, 43) = 3.99  '2197 Hz
        ' Slot 44 holds 5.09, the largest value in this part of rows 1 to 5. Row 1's offset brings
        ' it to 5.09 - 49.59928 = -44.50928.
        la_twin.reductor.reduccion(1, 1, 44) = 5.09  '2458 Hz
        la_twin.reductor.reduccion(1, 1, 45) = 1.95  '2751 Hz
        la_twin.reductor.reduccion(1, 1, 46) = 0.462  '3079 Hz
        la_twin.reductor.reduccion(1, 1, 47) = 1.91  '3445 Hz
        ' +2.16 is plain unary plus on a positive number, so this entry stays positive, unlike the
        ' +- entries around it.
        la_twin.reductor.reduccion(1, 1, 48) = +2.16  '3854 Hz
        la_twin.reductor.reduccion(1, 1, 49) = 0.31  '4312 Hz
        la_twin.reductor.reduccion(1, 1, 50) = +-0.712  '4825 Hz
        la_twin.reductor.reduccion(1, 1, 51) = +-0.306  '5399 Hz
        la_twin.reductor.reduccion(1, 1, 52) = +-0.333  '6041 Hz
        la_twin.reductor.reduccion(1, 1, 53) = +-1.27  '6759 Hz
        la_twin.reductor.reduccion(1, 1, 54) = +-1.61  '7563 Hz
        la_twin.reductor.reduccion(1, 1, 55) = +-0.845  '8462 Hz
        la_twin.reductor.reduccion(1, 1, 56) = +-0.559  '9470 Hz
        la_twin.reductor.reduccion(1, 1, 57) = +-0.961  '10595 Hz
        la_twin.reductor.reduccion(1, 1, 58) = +-1.45  '11854 Hz
        la_twin.reductor.reduccion(1, 1, 59) = +-2.3  '13263 Hz
        la_twin.reductor.reduccion(1, 1, 60) = +-2.66  '14841 Hz
        la_twin.reductor.reduccion(1, 1, 61) = +-2.11  '16606 Hz
        la_twin.reductor.reduccion(1, 1, 62) = +-1.91  '18580 Hz
        la_twin.reductor.reduccion(1, 1, 63) = +-2.19  '20788 Hz
        la_twin.reductor.reduccion(1, 1, 64) = +-2.5  '23258 Hz
        la_twin.reductor.reduccion(1, 1, 65) = +-2.91  '26014 Hz
        la_twin.reductor.reduccion(1, 1, 66) = +-3.25  '29089 Hz
        la_twin.reductor.reduccion(1, 1, 67) = +-3.86  '32516 Hz
        la_twin.reductor.reduccion(1, 1, 68) = +-3.58  '36330 Hz
        la_twin.reductor.reduccion(1, 1, 69) = +-1.78  '40571 Hz
        la_twin.reductor.reduccion(1, 1, 70) = +-0.574  '45283 Hz
        ' Slot 71 is the highest slot written in any row. Slot 72, which the closing loop also
        ' visits, is never assigned in this method.
        la_twin.reductor.reduccion(1, 1, 71) = +-0.151  '50508 Hz

        'Pliegues de fase de los pliegues
        la_twin.reductor.reduccion(1, 1, 0) = +-1.52 / 1000
        ' Slots 0 to 2 carry no Hz label. 27.5 / 1000 is evaluated in floating point and gives
        ' 0.0275, which row 1's offset turns into 0.0275 - 49.59928 = -49.57178.
        la_twin.reductor.reduccion(1, 1, 1) = +27.5 / 1000
        ' Unary minus is applied before division in Visual Basic, so -610 / 1000 is (-610) / 1000
        ' = -0.61. The / operator always divides in floating point, so integer literals such as
        ' these give fractions such as 0.452 instead of truncating to 0, which the \ operator
        ' would do.
        la_twin.reductor.reduccion(1, 1, 2) = +-610 / 1000
        la_twin.reductor.reduccion(1, 1, 3) = +-2.53  '1238 Hz
        la_twin.reductor.reduccion(1, 1, 4) = +-3.61  '1555 Hz
        la_twin.reductor.reduccion(1, 1, 5) = +-3.47  '1979 Hz
        la_twin.reductor.reduccion(1, 1, 6) = +-3.23  '2478 Hz
        la_twin.reductor.reduccion(1, 1, 7) = +-2.85  '3053 Hz
        la_twin.reductor.reduccion(1, 1, 8) = +-2.5  '3706 Hz
        la_twin.reductor.reduccion(1, 1, 9) = +-2.03  '4438 Hz
        la_twin.reductor.reduccion(1, 1, 10) = +-1.91  '5249 Hz
        la_twin.reductor.reduccion(1, 1, 11) = +-2.53  '6140 Hz
        la_twin.reductor.reduccion(1, 1, 12) = +-2.66  '7110 Hz
        la_twin.reductor.reduccion(1, 1, 13) = +-2.01  '8160 Hz
        la_twin.reductor.reduccion(1, 1, 14) = +-1.44  '9290 Hz
        ' -753 / 1000 = -0.753. Writing a value as a scaled fraction or as a plain decimal stores
        ' the same number, so both styles can be mixed freely in this table.
        la_twin.reductor.reduccion(1, 1, 15) = +-753 / 1000  '10500 Hz
        la_twin.reductor.reduccion(1, 1, 16) = +-578 / 1000  '11790 Hz
        la_twin.reductor.reduccion(1, 1, 17) = +-1.39  '13170 Hz
        la_twin.reductor.reduccion(1, 1, 18) = +-1.6  '14660 Hz
        la_twin.reductor.reduccion(1, 1, 19) = +-745 / 1000  '16280 Hz
        la_twin.reductor.reduccion(1, 1, 20) = +-348 / 1000  '18030 Hz
        la_twin.reductor.reduccion(1, 1, 21) = +-959 / 1000  '19930 Hz
        la_twin.reductor.reduccion(1, 1, 22) = +-680 / 1000  '21990 Hz
        ' Slots 23 to 30 of rows 1 to 5 are written without a minus sign and form the positive run
        ' of this part: 1.35, 2.13, 0.452, 0.494, 4.02, 5.15, 2.48, 0.278. Slot 28's 5.15 is the
        ' largest value in these rows before the loop.
        la_twin.reductor.reduccion(1, 1, 23) = 1.35  '24230 Hz
        la_twin.reductor.reduccion(1, 1, 24) = 2.13  '26660 Hz
        la_twin.reductor.reduccion(1, 1, 25) = 452 / 1000  '29280 Hz
        la_twin.reductor.reduccion(1, 1, 26) = 494 / 1000  '32120 Hz
        la_twin.reductor.reduccion(1, 1, 27) = 4.02  '35200 Hz
        la_twin.reductor.reduccion(1, 1, 28) = 5.15  '38520 Hz
        la_twin.reductor.reduccion(1, 1, 29) = 2.48  '42110 Hz
        la_twin.reductor.reduccion(1, 1, 30) = 0.278  '45990 Hz
        la_twin.reductor.reduccion(1, 1, 31) = +-1.48  '50170 Hz
        la_twin.reductor.reduccion(1, 1, 32) = +-2.46  '54680 Hz
        la_twin.reductor.reduccion(1, 1, 33) = +-2.3  '59550 Hz
        la_twin.reductor.reduccion(1, 1, 34) = +-2.12  '64820 Hz
        la_twin.reductor.reduccion(1, 1, 35) = +-1.93  '70510 Hz
        ' Slot 36 is written a second time here, and this later write is the one kept. In every
        ' row the two writes to slot 36 carry the same number, so the stored value does not depend
        ' on which write comes last.
        la_twin.reductor.reduccion(1, 1, 36) = +-1.72  '76680 Hz

        '==================================================================
        la_twin.reductor.reduccion(1, 2, 36) = +-1.72  '1000 Hz
        ' Rows 2 to 5 repeat row 1's literals slot for slot, so all five rows are identical before
        ' the loop. Afterwards they differ only by their offsets, which step down by 7.97255,
        ' 7.97264 and 7.97264 from row 1 to row 4, and by 8.0284 from row 4 to row 5.
        la_twin.reductor.reduccion(1, 2, 37) = +-1.93  '1118 Hz
        la_twin.reductor.reduccion(1, 2, 38) = +-2.13  '1251 Hz
        la_twin.reductor.reduccion(1, 2, 39) = +-2.68  '1400 Hz
        la_twin.reductor.reduccion(1, 2, 40) = +-2.47  '1567 Hz
        la_twin.reductor.reduccion(1, 2, 41) = +-1.37  '1754 Hz
        la_twin.reductor.reduccion(1, 2, 42) = 0.374  '1963 Hz
        la_twin.reductor.reduccion(1, 2, 43) = 3.99  '2197 Hz
        ' Slot 44 of row 2 holds the same 5.09 as row 1 and ends at 5.09 - 41.62673 = -36.53673.
        la_twin.reductor.reduccion(1, 2, 44) = 5.09  '2458 Hz
        la_twin.reductor.reduccion(1, 2, 45) = 1.95  '2751 Hz
        la_twin.reductor.reduccion(1, 2, 46) = 0.462  '3079 Hz
        la_twin.reductor.reduccion(1, 2, 47) = 1.91  '3445 Hz
        la_twin.reductor.reduccion(1, 2, 48) = +2.16  '3854 Hz
        la_twin.reductor.reduccion(1, 2, 49) = 0.31  '4312 Hz
        la_twin.reductor.reduccion(1, 2, 50) = +-0.712  '4825 Hz
        la_twin.reductor.reduccion(1, 2, 51) = +-0.306  '5399 Hz
        la_twin.reductor.reduccion(1, 2, 52) = +-0.333  '6041 Hz
        la_twin.reductor.reduccion(1, 2, 53) = +-1.27  '6759 Hz
        la_twin.reductor.reduccion(1, 2, 54) = +-1.61  '7563 Hz
        la_twin.reductor.reduccion(1, 2, 55) = +-0.845  '8462 Hz
        la_twin.reductor.reduccion(1, 2, 56) = +-0.559  '9470 Hz
        la_twin.reductor.reduccion(1, 2, 57) = +-0.961  '10595 Hz
        la_twin.reductor.reduccion(1, 2, 58) = +-1.45  '11854 Hz
        la_twin.reductor.reduccion(1, 2, 59) = +-2.3  '13263 Hz
        la_twin.reductor.reduccion(1, 2, 60) = +-2.66  '14841 Hz
        la_twin.reductor.reduccion(1, 2, 61) = +-2.11  '16606 Hz
        la_twin.reductor.reduccion(1, 2, 62) = +-1.91  '18580 Hz
        la_twin.reductor.reduccion(1, 2, 63) = +-2.19  '20788 Hz
        la_twin.reductor.reduccion(1, 2, 64) = +-2.5  '23258 Hz
        la_twin.reductor.reduccion(1, 2, 65) = +-2.91  '26014 Hz
        la_twin.reductor.reduccion(1, 2, 66) = +-3.25  '29089 Hz
        la_twin.reductor.reduccion(1, 2, 67) = +-3.86  '32516 Hz
        la_twin.reductor.reduccion(1, 2, 68) = +-3.58  '36330 Hz
        la_twin.reductor.reduccion(1, 2, 69) = +-1.78  '40571 Hz
        la_twin.reductor.reduccion(1, 2, 70) = +-0.574  '45283 Hz
        la_twin.reductor.reduccion(1, 2, 71) = +-0.151  '50508 Hz

        'Pliegues de fase de los pliegues
        la_twin.reductor.reduccion(1, 2, 0) = +-1.52 / 1000
        ' Same values as the second part of row 1. For example, slot 2 holds -0.61 and ends at
        ' -0.61 - 41.62673 = -42.23673 after the loop.
        la_twin.reductor.reduccion(1, 2, 1) = +27.5 / 1000
        la_twin.reductor.reduccion(1, 2, 2) = +-610 / 1000
        la_twin.reductor.reduccion(1, 2, 3) = +-2.53  '1238 Hz
        la_twin.reductor.reduccion(1, 2, 4) = +-3.61  '1555 Hz
        la_twin.reductor.reduccion(1, 2, 5) = +-3.47  '1979 Hz
        la_twin.reductor.reduccion(1, 2, 6) = +-3.23  '2478 Hz
        la_twin.reductor.reduccion(1, 2, 7) = +-2.85  '3053 Hz
        la_twin.reductor.reduccion(1, 2, 8) = +-2.5  '3706 Hz
        la_twin.reductor.reduccion(1, 2, 9) = +-2.03  '4438 Hz
        la_twin.reductor.reduccion(1, 2, 10) = +-1.91  '5249 Hz
        la_twin.reductor.reduccion(1, 2, 11) = +-2.53  '6140 Hz
        la_twin.reductor.reduccion(1, 2, 12) = +-2.66  '7110 Hz
        la_twin.reductor.reduccion(1, 2, 13) = +-2.01  '8160 Hz
        la_twin.reductor.reduccion(1, 2, 14) = +-1.44  '9290 Hz
        la_twin.reductor.reduccion(1, 2, 15) = +-753 / 1000  '10500 Hz
        la_twin.reductor.reduccion(1, 2, 16) = +-578 / 1000  '11790 Hz
        la_twin.reductor.reduccion(1, 2, 17) = +-1.39  '13170 Hz
        la_twin.reductor.reduccion(1, 2, 18) = +-1.6  '14660 Hz
        la_twin.reductor.reduccion(1, 2, 19) = +-745 / 1000  '16280 Hz
        la_twin.reductor.reduccion(1, 2, 20) = +-348 / 1000  '18030 Hz
        la_twin.reductor.reduccion(1, 2, 21) = +-959 / 1000  '19930 Hz
        la_twin.reductor.reduccion(1, 2, 22) = +-680 / 1000  '21990 Hz
        la_twin.reductor.reduccion(1, 2, 23) = 1.35  '24230 Hz
        la_twin.reductor.reduccion(1, 2, 24) = 2.13  '26660 Hz
        la_twin.reductor.reduccion(1, 2, 25) = 452 / 1000  '29280 Hz
        la_twin.reductor.reduccion(1, 2, 26) = 494 / 1000  '32120 Hz
        la_twin.reductor.reduccion(1, 2, 27) = 4.02  '35200 Hz
        la_twin.reductor.reduccion(1, 2, 28) = 5.15  '38520 Hz
        la_twin.reductor.reduccion(1, 2, 29) = 2.48  '42110 Hz
        la_twin.reductor.reduccion(1, 2, 30) = 0.278  '45990 Hz
        la_twin.reductor.reduccion(1, 2, 31) = +-1.48  '50170 Hz
        la_twin.reductor.reduccion(1, 2, 32) = +-2.46  '54680 Hz
        la_twin.reductor.reduccion(1, 2, 33) = +-2.3  '59550 Hz
        la_twin.reductor.reduccion(1, 2, 34) = +-2.12  '64820 Hz
        la_twin.reductor.reduccion(1, 2, 35) = +-1.93  '70510 Hz
        la_twin.reductor.reduccion(1, 2, 36) = +-1.72  '76680 Hz

        '==================================================================
        la_twin.reductor.reduccion(1, 3, 36) = +-1.72  '1000 Hz
        ' Row 3 keeps the shared literals; its offset of 33.65409 turns slot 44's 5.09 into
        ' -28.56409.
        la_twin.reductor.reduccion(1, 3, 37) = +-1.93  '1118 Hz
        la_twin.reductor.reduccion(1, 3, 38) = +-2.13  '1251 Hz
        la_twin.reductor.reduccion(1, 3, 39) = +-2.68  '1400 Hz
        la_twin.reductor.reduccion(1, 3, 40) = +-2.47  '1567 Hz
        la_twin.reductor.reduccion(1, 3, 41) = +-1.37  '1754 Hz
        la_twin.reductor.reduccion(1, 3, 42) = 0.374  '1963 Hz
        la_twin.reductor.reduccion(1, 3, 43) = 3.99  '2197 Hz
        la_twin.reductor.reduccion(1, 3, 44) = 5.09  '2458 Hz
        la_twin.reductor.reduccion(1, 3, 45) = 1.95  '2751 Hz
        la_twin.reductor.reduccion(1, 3, 46) = 0.462  '3079 Hz
        la_twin.reductor.reduccion(1, 3, 47) = 1.91  '3445 Hz
        la_twin.reductor.reduccion(1, 3, 48) = +2.16  '3854 Hz
        la_twin.reductor.reduccion(1, 3, 49) = 0.31  '4312 Hz
        la_twin.reductor.reduccion(1, 3, 50) = +-0.712  '4825 Hz
        la_twin.reductor.reduccion(1, 3, 51) = +-0.306  '5399 Hz
        la_twin.reductor.reduccion(1, 3, 52) = +-0.333  '6041 Hz
        la_twin.reductor.reduccion(1, 3, 53) = +-1.27  '6759 Hz
        la_twin.reductor.reduccion(1, 3, 54) = +-1.61  '7563 Hz
        la_twin.reductor.reduccion(1, 3, 55) = +-0.845  '8462 Hz
        la_twin.reductor.reduccion(1, 3, 56) = +-0.559  '9470 Hz
        la_twin.reductor.reduccion(1, 3, 57) = +-0.961  '10595 Hz
        la_twin.reductor.reduccion(1, 3, 58) = +-1.45  '11854 Hz
        la_twin.reductor.reduccion(1, 3, 59) = +-2.3  '13263 Hz
        la_twin.reductor.reduccion(1, 3, 60) = +-2.66  '14841 Hz
        la_twin.reductor.reduccion(1, 3, 61) = +-2.11  '16606 Hz
        la_twin.reductor.reduccion(1, 3, 62) = +-1.91  '18580 Hz
        la_twin.reductor.reduccion(1, 3, 63) = +-2.19  '20788 Hz
        la_twin.reductor.reduccion(1, 3, 64) = +-2.5  '23258 Hz
        la_twin.reductor.reduccion(1, 3, 65) = +-2.91  '26014 Hz
        la_twin.reductor.reduccion(1, 3, 66) = +-3.25  '29089 Hz
        la_twin.reductor.reduccion(1, 3, 67) = +-3.86  '32516 Hz
        la_twin.reductor.reduccion(1, 3, 68) = +-3.58  '36330 Hz
        la_twin.reductor.reduccion(1, 3, 69) = +-1.78  '40571 Hz
        la_twin.reductor.reduccion(1, 3, 70) = +-0.574  '45283 Hz
        la_twin.reductor.reduccion(1, 3, 71) = +-0.151  '50508 Hz

        'Pliegues de fase de los pliegues
        la_twin.reductor.reduccion(1, 3, 0) = +-1.52 / 1000
        ' Slot 15 here, -753 / 1000 = -0.753, ends at -0.753 - 33.65409 = -34.40709.
        la_twin.reductor.reduccion(1, 3, 1) = +27.5 / 1000
        la_twin.reductor.reduccion(1, 3, 2) = +-610 / 1000
        la_twin.reductor.reduccion(1, 3, 3) = +-2.53  '1238 Hz
        la_twin.reductor.reduccion(1, 3, 4) = +-3.61  '1555 Hz
        la_twin.reductor.reduccion(1, 3, 5) = +-3.47  '1979 Hz
        la_twin.reductor.reduccion(1, 3, 6) = +-3.23  '2478 Hz
        la_twin.reductor.reduccion(1, 3, 7) = +-2.85  '3053 Hz
        la_twin.reductor.reduccion(1, 3, 8) = +-2.5  '3706 Hz
        la_twin.reductor.reduccion(1, 3, 9) = +-2.03  '4438 Hz
        la_twin.reductor.reduccion(1, 3, 10) = +-1.91  '5249 Hz
        la_twin.reductor.reduccion(1, 3, 11) = +-2.53  '6140 Hz
        la_twin.reductor.reduccion(1, 3, 12) = +-2.66  '7110 Hz
        la_twin.reductor.reduccion(1, 3, 13) = +-2.01  '8160 Hz
        la_twin.reductor.reduccion(1, 3, 14) = +-1.44  '9290 Hz
        la_twin.reductor.reduccion(1, 3, 15) = +-753 / 1000  '10500 Hz
        la_twin.reductor.reduccion(1, 3, 16) = +-578 / 1000  '11790 Hz
        la_twin.reductor.reduccion(1, 3, 17) = +-1.39  '13170 Hz
        la_twin.reductor.reduccion(1, 3, 18) = +-1.6  '14660 Hz
        la_twin.reductor.reduccion(1, 3, 19) = +-745 / 1000  '16280 Hz
        la_twin.reductor.reduccion(1, 3, 20) = +-348 / 1000  '18030 Hz
        la_twin.reductor.reduccion(1, 3, 21) = +-959 / 1000  '19930 Hz
        la_twin.reductor.reduccion(1, 3, 22) = +-680 / 1000  '21990 Hz
        la_twin.reductor.reduccion(1, 3, 23) = 1.35  '24230 Hz
        la_twin.reductor.reduccion(1, 3, 24) = 2.13  '26660 Hz
        la_twin.reductor.reduccion(1, 3, 25) = 452 / 1000  '29280 Hz
        la_twin.reductor.reduccion(1, 3, 26) = 494 / 1000  '32120 Hz
        la_twin.reductor.reduccion(1, 3, 27) = 4.02  '35200 Hz
        la_twin.reductor.reduccion(1, 3, 28) = 5.15  '38520 Hz
        la_twin.reductor.reduccion(1, 3, 29) = 2.48  '42110 Hz
        la_twin.reductor.reduccion(1, 3, 30) = 0.278  '45990 Hz
        la_twin.reductor.reduccion(1, 3, 31) = +-1.48  '50170 Hz
        la_twin.reductor.reduccion(1, 3, 32) = +-2.46  '54680 Hz
        la_twin.reductor.reduccion(1, 3, 33) = +-2.3  '59550 Hz
        la_twin.reductor.reduccion(1, 3, 34) = +-2.12  '64820 Hz
        la_twin.reductor.reduccion(1, 3, 35) = +-1.93  '70510 Hz
        la_twin.reductor.reduccion(1, 3, 36) = +-1.72  '76680 Hz

        '==================================================================
        la_twin.reductor.reduccion(1, 4, 36) = +-1.72  '1000 Hz
        ' Row 4 is the fourth identical copy; its offset of 25.68145 brings slot 44's 5.09 to
        ' -20.59145.
        la_twin.reductor.reduccion(1, 4, 37) = +-1.93  '1118 Hz
        la_twin.reductor.reduccion(1, 4, 38) = +-2.13  '1251 Hz
        la_twin.reductor.reduccion(1, 4, 39) = +-2.68  '1400 Hz
        la_twin.reductor.reduccion(1, 4, 40) = +-2.47  '1567 Hz
        la_twin.reductor.reduccion(1, 4, 41) = +-1.37  '1754 Hz
        la_twin.reductor.reduccion(1, 4, 42) = 0.374  '1963 Hz
        la_twin.reductor.reduccion(1, 4, 43) = 3.99  '2197 Hz
        la_twin.reductor.reduccion(1, 4, 44) = 5.09  '2458 Hz
        la_twin.reductor.reduccion(1, 4, 45) = 1.95  '2751 Hz
        la_twin.reductor.reduccion(1, 4, 46) = 0.462  '3079 Hz
        la_twin.reductor.reduccion(1, 4, 47) = 1.91  '3445 Hz
        la_twin.reductor.reduccion(1, 4, 48) = +2.16  '3854 Hz
        la_twin.reductor.reduccion(1, 4, 49) = 0.31  '4312 Hz
        la_twin.reductor.reduccion(1, 4, 50) = +-0.712  '4825 Hz
        la_twin.reductor.reduccion(1, 4, 51) = +-0.306  '5399 Hz
        la_twin.reductor.reduccion(1, 4, 52) = +-0.333  '6041 Hz
        la_twin.reductor.reduccion(1, 4, 53) = +-1.27  '6759 Hz
        la_twin.reductor.reduccion(1, 4, 54) = +-1.61  '7563 Hz
        la_twin.reductor.reduccion(1, 4, 55) = +-0.845  '8462 Hz
        la_twin.reductor.reduccion(1, 4, 56) = +-0.559  '9470 Hz
        la_twin.reductor.reduccion(1, 4, 57) = +-0.961  '10595 Hz
        la_twin.reductor.reduccion(1, 4, 58) = +-1.45  '11854 Hz
        la_twin.reductor.reduccion(1, 4, 59) = +-2.3  '13263 Hz
        la_twin.reductor.reduccion(1, 4, 60) = +-2.66  '14841 Hz
        la_twin.reductor.reduccion(1, 4, 61) = +-2.11  '16606 Hz
        la_twin.reductor.reduccion(1, 4, 62) = +-1.91  '18580 Hz
        la_twin.reductor.reduccion(1, 4, 63) = +-2.19  '20788 Hz
        la_twin.reductor.reduccion(1, 4, 64) = +-2.5  '23258 Hz
        la_twin.reductor.reduccion(1, 4, 65) = +-2.91  '26014 Hz
        la_twin.reductor.reduccion(1, 4, 66) = +-3.25  '29089 Hz
        la_twin.reductor.reduccion(1, 4, 67) = +-3.86  '32516 Hz
        la_twin.reductor.reduccion(1, 4, 68) = +-3.58  '36330 Hz
        la_twin.reductor.reduccion(1, 4, 69) = +-1.78  '40571 Hz
        la_twin.reductor.reduccion(1, 4, 70) = +-0.574  '45283 Hz
        la_twin.reductor.reduccion(1, 4, 71) = +-0.151  '50508 Hz

        'Pliegues de fase de los pliegues
        la_twin.reductor.reduccion(1, 4, 0) = +-1.52 / 1000
        ' Slot 0 of row 4, written on the line before, is -1.52 / 1000 = -0.00152 and ends at
        ' -0.00152 - 25.68145 = -25.68297 after the loop.
        la_twin.reductor.reduccion(1, 4, 1) = +27.5 / 1000
        la_twin.reductor.reduccion(1, 4, 2) = +-610 / 1000
        la_twin.reductor.reduccion(1, 4, 3) = +-2.53  '1238 Hz
        la_twin.reductor.reduccion(1, 4, 4) = +-3.61  '1555 Hz
        la_twin.reductor.reduccion(1, 4, 5) = +-3.47  '1979 Hz
        la_twin.reductor.reduccion(1, 4, 6) = +-3.23  '2478 Hz
        la_twin.reductor.reduccion(1, 4, 7) = +-2.85  '3053 Hz
        la_twin.reductor.reduccion(1, 4, 8) = +-2.5  '3706 Hz
        la_twin.reductor.reduccion(1, 4, 9) = +-2.03  '4438 Hz
        la_twin.reductor.reduccion(1, 4, 10) = +-1.91  '5249 Hz
        la_twin.reductor.reduccion(1, 4, 11) = +-2.53  '6140 Hz
        la_twin.reductor.reduccion(1, 4, 12) = +-2.66  '7110 Hz
        la_twin.reductor.reduccion(1, 4, 13) = +-2.01  '8160 Hz
        la_twin.reductor.reduccion(1, 4, 14) = +-1.44  '9290 Hz
        la_twin.reductor.reduccion(1, 4, 15) = +-753 / 1000  '10500 Hz
        la_twin.reductor.reduccion(1, 4, 16) = +-578 / 1000  '11790 Hz
        la_twin.reductor.reduccion(1, 4, 17) = +-1.39  '13170 Hz
        la_twin.reductor.reduccion(1, 4, 18) = +-1.6  '14660 Hz
        la_twin.reductor.reduccion(1, 4, 19) = +-745 / 1000  '16280 Hz
        la_twin.reductor.reduccion(1, 4, 20) = +-348 / 1000  '18030 Hz
        la_twin.reductor.reduccion(1, 4, 21) = +-959 / 1000  '19930 Hz
        la_twin.reductor.reduccion(1, 4, 22) = +-680 / 1000  '21990 Hz
        la_twin.reductor.reduccion(1, 4, 23) = 1.35  '24230 Hz
        la_twin.reductor.reduccion(1, 4, 24) = 2.13  '26660 Hz
        la_twin.reductor.reduccion(1, 4, 25) = 452 / 1000  '29280 Hz
        la_twin.reductor.reduccion(1, 4, 26) = 494 / 1000  '32120 Hz
        la_twin.reductor.reduccion(1, 4, 27) = 4.02  '35200 Hz
        la_twin.reductor.reduccion(1, 4, 28) = 5.15  '38520 Hz
        la_twin.reductor.reduccion(1, 4, 29) = 2.48  '42110 Hz
        la_twin.reductor.reduccion(1, 4, 30) = 0.278  '45990 Hz
        la_twin.reductor.reduccion(1, 4, 31) = +-1.48  '50170 Hz
        la_twin.reductor.reduccion(1, 4, 32) = +-2.46  '54680 Hz
        la_twin.reductor.reduccion(1, 4, 33) = +-2.3  '59550 Hz
        la_twin.reductor.reduccion(1, 4, 34) = +-2.12  '64820 Hz
        la_twin.reductor.reduccion(1, 4, 35) = +-1.93  '70510 Hz
        la_twin.reductor.reduccion(1, 4, 36) = +-1.72  '76680 Hz

        '==================================================================
        la_twin.reductor.reduccion(1, 5, 36) = +-1.72  '1000 Hz
        ' Row 5 is the last copy of the shared literals. It has the smallest of the five offsets,
        ' 17.65305, so slot 44 ends at 5.09 - 17.65305 = -12.56305.
        la_twin.reductor.reduccion(1, 5, 37) = +-1.93  '1118 Hz
        la_twin.reductor.reduccion(1, 5, 38) = +-2.13  '1251 Hz
        la_twin.reductor.reduccion(1, 5, 39) = +-2.68  '1400 Hz
        la_twin.reductor.reduccion(1, 5, 40) = +-2.47  '1567 Hz
        la_twin.reductor.reduccion(1, 5, 41) = +-1.37  '1754 Hz
        la_twin.reductor.reduccion(1, 5, 42) = 0.374  '1963 Hz
        la_twin.reductor.reduccion(1, 5, 43) = 3.99  '2197 Hz
        la_twin.reductor.reduccion(1, 5, 44) = 5.09  '2458 Hz
        la_twin.reductor.reduccion(1, 5, 45) = 1.95  '2751 Hz
        la_twin.reductor.reduccion(1, 5, 46) = 0.462  '3079 Hz
        la_twin.reductor.reduccion(1, 5, 47) = 1.91  '3445 Hz
        la_twin.reductor.reduccion(1, 5, 48) = +2.16  '3854 Hz
        la_twin.reductor.reduccion(1, 5, 49) = 0.31  '4312 Hz
        la_twin.reductor.reduccion(1, 5, 50) = +-0.712  '4825 Hz
        la_twin.reductor.reduccion(1, 5, 51) = +-0.306  '5399 Hz
        la_twin.reductor.reduccion(1, 5, 52) = +-0.333  '6041 Hz
        la_twin.reductor.reduccion(1, 5, 53) = +-1.27  '6759 Hz
        la_twin.reductor.reduccion(1, 5, 54) = +-1.61  '7563 Hz
        la_twin.reductor.reduccion(1, 5, 55) = +-0.845  '8462 Hz
        la_twin.reductor.reduccion(1, 5, 56) = +-0.559  '9470 Hz
        la_twin.reductor.reduccion(1, 5, 57) = +-0.961  '10595 Hz
        la_twin.reductor.reduccion(1, 5, 58) = +-1.45  '11854 Hz
        la_twin.reductor.reduccion(1, 5, 59) = +-2.3  '13263 Hz
        la_twin.reductor.reduccion(1, 5, 60) = +-2.66  '14841 Hz
        la_twin.reductor.reduccion(1, 5, 61) = +-2.11  '16606 Hz
        la_twin.reductor.reduccion(1, 5, 62) = +-1.91  '18580 Hz
        la_twin.reductor.reduccion(1, 5, 63) = +-2.19  '20788 Hz
        la_twin.reductor.reduccion(1, 5, 64) = +-2.5  '23258 Hz
        la_twin.reductor.reduccion(1, 5, 65) = +-2.91  '26014 Hz
        la_twin.reductor.reduccion(1, 5, 66) = +-3.25  '29089 Hz
        la_twin.reductor.reduccion(1, 5, 67) = +-3.86  '32516 Hz
        la_twin.reductor.reduccion(1, 5, 68) = +-3.58  '36330 Hz
        la_twin.reductor.reduccion(1, 5, 69) = +-1.78  '40571 Hz
        la_twin.reductor.reduccion(1, 5, 70) = +-0.574  '45283 Hz
        la_twin.reductor.reduccion(1, 5, 71) = +-0.151  '50508 Hz

        'Pliegues de fase de los pliegues
        la_twin.reductor.reduccion(1, 5, 0) = +-1.52 / 1000
        ' Slot 27 of row 5, 4.02, ends at 4.02 - 17.65305 = -13.63305.
        la_twin.reductor.reduccion(1, 5, 1) = +27.5 / 1000
        la_twin.reductor.reduccion(1, 5, 2) = +-610 / 1000
        la_twin.reductor.reduccion(1, 5, 3) = +-2.53  '1238 Hz
        la_twin.reductor.reduccion(1, 5, 4) = +-3.61  '1555 Hz
        la_twin.reductor.reduccion(1, 5, 5) = +-3.47  '1979 Hz
        la_twin.reductor.reduccion(1, 5, 6) = +-3.23  '2478 Hz
        la_twin.reductor.reduccion(1, 5, 7) = +-2.85  '3053 Hz
        la_twin.reductor.reduccion(1, 5, 8) = +-2.5  '3706 Hz
        la_twin.reductor.reduccion(1, 5, 9) = +-2.03  '4438 Hz
        la_twin.reductor.reduccion(1, 5, 10) = +-1.91  '5249 Hz
        la_twin.reductor.reduccion(1, 5, 11) = +-2.53  '6140 Hz
        la_twin.reductor.reduccion(1, 5, 12) = +-2.66  '7110 Hz
        la_twin.reductor.reduccion(1, 5, 13) = +-2.01  '8160 Hz
        la_twin.reductor.reduccion(1, 5, 14) = +-1.44  '9290 Hz
        la_twin.reductor.reduccion(1, 5, 15) = +-753 / 1000  '10500 Hz
        la_twin.reductor.reduccion(1, 5, 16) = +-578 / 1000  '11790 Hz
        la_twin.reductor.reduccion(1, 5, 17) = +-1.39  '13170 Hz
        la_twin.reductor.reduccion(1, 5, 18) = +-1.6  '14660 Hz
        la_twin.reductor.reduccion(1, 5, 19) = +-745 / 1000  '16280 Hz
        la_twin.reductor.reduccion(1, 5, 20) = +-348 / 1000  '18030 Hz
        la_twin.reductor.reduccion(1, 5, 21) = +-959 / 1000  '19930 Hz
        la_twin.reductor.reduccion(1, 5, 22) = +-680 / 1000  '21990 Hz
        la_twin.reductor.reduccion(1, 5, 23) = 1.35  '24230 Hz
        la_twin.reductor.reduccion(1, 5, 24) = 2.13  '26660 Hz
        la_twin.reductor.reduccion(1, 5, 25) = 452 / 1000  '29280 Hz
        la_twin.reductor.reduccion(1, 5, 26) = 494 / 1000  '32120 Hz
        la_twin.reductor.reduccion(1, 5, 27) = 4.02  '35200 Hz
        la_twin.reductor.reduccion(1, 5, 28) = 5.15  '38520 Hz
        la_twin.reductor.reduccion(1, 5, 29) = 2.48  '42110 Hz
        la_twin.reductor.reduccion(1, 5, 30) = 0.278  '45990 Hz
        la_twin.reductor.reduccion(1, 5, 31) = +-1.48  '50170 Hz
        la_twin.reductor.reduccion(1, 5, 32) = +-2.46  '54680 Hz
        la_twin.reductor.reduccion(1, 5, 33) = +-2.3  '59550 Hz
        la_twin.reductor.reduccion(1, 5, 34) = +-2.12  '64820 Hz
        la_twin.reductor.reduccion(1, 5, 35) = +-1.93  '70510 Hz
        la_twin.reductor.reduccion(1, 5, 36) = +-1.72  '76680 Hz

        '==================================================================

        'Angulamiento 30
        la_twin.reductor.reduccion(1, 6, 36) = +-1.25 '1000 Hz
        ' From row 6 onward each row has its own values under an Angulamiento heading that appears
        ' above both of its parts; rows 6 to 31 follow headings 30 to 405 in steps of 15. Entries
        ' written -2.74 and +-2.81 differ only in notation, and both store negative numbers.
        la_twin.reductor.reduccion(1, 6, 37) = -2.74 '1118 Hz
        la_twin.reductor.reduccion(1, 6, 38) = +-3.38 '1251 Hz
        la_twin.reductor.reduccion(1, 6, 39) = +-2.81 '1400 Hz
        la_twin.reductor.reduccion(1, 6, 40) = +-2.2 '1567 Hz
        la_twin.reductor.reduccion(1, 6, 41) = +-1.18 '1754 Hz
        la_twin.reductor.reduccion(1, 6, 42) = -1.01 '1963 Hz
        la_twin.reductor.reduccion(1, 6, 43) = +-2.36 '2197 Hz
        la_twin.reductor.reduccion(1, 6, 44) = +-2.92 '2458 Hz
        la_twin.reductor.reduccion(1, 6, 45) = +-2.39 '2751 Hz
        la_twin.reductor.reduccion(1, 6, 46) = +-1.63 '3079 Hz
        la_twin.reductor.reduccion(1, 6, 47) = -277 / 1000 '3445 Hz
        ' +305 / 1000 = 0.305 is one of the few positive entries in row 6; after the 16.74911
        ' offset it ends at -16.44411.
        la_twin.reductor.reduccion(1, 6, 48) = +305 / 1000 '3854 Hz
        la_twin.reductor.reduccion(1, 6, 49) = -258 / 1000 '4312 Hz
        la_twin.reductor.reduccion(1, 6, 50) = +-754 / 1000 '4825 Hz
        la_twin.reductor.reduccion(1, 6, 51) = +-1.2 '5399 Hz
        la_twin.reductor.reduccion(1, 6, 52) = +-1.42 '6041 Hz
        la_twin.reductor.reduccion(1, 6, 53) = +-1.33 '6759 Hz
        la_twin.reductor.reduccion(1, 6, 54) = +-1.24 '7563 Hz
        la_twin.reductor.reduccion(1, 6, 55) = +-1.14 '8462 Hz
        la_twin.reductor.reduccion(1, 6, 56) = +-1.01 '9470 Hz
        la_twin.reductor.reduccion(1, 6, 57) = +-775 / 1000 '10595 Hz
        la_twin.reductor.reduccion(1, 6, 58) = +-694 / 1000 '11854 Hz
        la_twin.reductor.reduccion(1, 6, 59) = -819 / 1000 '13263 Hz
        la_twin.reductor.reduccion(1, 6, 60) = +-1.01 '14841 Hz
        la_twin.reductor.reduccion(1, 6, 61) = +-1.35 '16606 Hz
        la_twin.reductor.reduccion(1, 6, 62) = +-1.59 '18580 Hz
        la_twin.reductor.reduccion(1, 6, 63) = +-1.78 '20788 Hz
        la_twin.reductor.reduccion(1, 6, 64) = +-1.73 '23258 Hz
        la_twin.reductor.reduccion(1, 6, 65) = +-1.24 '26014 Hz
        la_twin.reductor.reduccion(1, 6, 66) = +-1.01 '29089 Hz
        la_twin.reductor.reduccion(1, 6, 67) = +-1.22 '32516 Hz
        la_twin.reductor.reduccion(1, 6, 68) = +-1.26 '36330 Hz
        la_twin.reductor.reduccion(1, 6, 69) = +-1.05 '40571 Hz
        la_twin.reductor.reduccion(1, 6, 70) = +-751 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 6, 71) = +-176 / 1000 '50508 Hz

        'Angulamiento 30
        la_twin.reductor.reduccion(1, 6, 0) = +5.13 / 1000
        ' Slot 0 of row 6 is 5.13 / 1000 = 0.00513, and slot 1 here is -0.41. The positive slots
        ' 23 and 24, 0.178 and 0.302, end at -16.57111 and -16.44711 after the loop.
        la_twin.reductor.reduccion(1, 6, 1) = +-410 / 1000
        la_twin.reductor.reduccion(1, 6, 2) = +-771 / 1000
        la_twin.reductor.reduccion(1, 6, 3) = +-1.11 '1238 Hz
        la_twin.reductor.reduccion(1, 6, 4) = +-1.25 '1555 Hz
        la_twin.reductor.reduccion(1, 6, 5) = -1 '1979 Hz
        la_twin.reductor.reduccion(1, 6, 6) = +-1.01 '2478 Hz
        la_twin.reductor.reduccion(1, 6, 7) = +-1.48 '3053 Hz
        la_twin.reductor.reduccion(1, 6, 8) = +-1.74 '3706 Hz
        la_twin.reductor.reduccion(1, 6, 9) = +-1.72 '4438 Hz
        la_twin.reductor.reduccion(1, 6, 10) = +-1.59 '5249 Hz
        la_twin.reductor.reduccion(1, 6, 11) = +-1.27 '6140 Hz
        la_twin.reductor.reduccion(1, 6, 12) = -1.01 '7110 Hz
        la_twin.reductor.reduccion(1, 6, 13) = +-772 / 1000 '8160 Hz
        la_twin.reductor.reduccion(1, 6, 14) = +-696 / 1000 '9290 Hz
        la_twin.reductor.reduccion(1, 6, 15) = +-868 / 1000 '10500 Hz
        la_twin.reductor.reduccion(1, 6, 16) = -1.02 '11790 Hz
        la_twin.reductor.reduccion(1, 6, 17) = -1.13 '13170 Hz
        la_twin.reductor.reduccion(1, 6, 18) = -1.24 '14660 Hz
        la_twin.reductor.reduccion(1, 6, 19) = -1.44 '16280 Hz
        la_twin.reductor.reduccion(1, 6, 20) = -1.42 '18030 Hz
        la_twin.reductor.reduccion(1, 6, 21) = -1.14 '19930 Hz
        la_twin.reductor.reduccion(1, 6, 22) = +-719 / 1000 '21990 Hz
        la_twin.reductor.reduccion(1, 6, 23) = +178 / 1000 '24230 Hz
        la_twin.reductor.reduccion(1, 6, 24) = +302 / 1000 '26660 Hz
        la_twin.reductor.reduccion(1, 6, 25) = -752 / 1000 '29280 Hz
        la_twin.reductor.reduccion(1, 6, 26) = -1.68 '32120 Hz
        la_twin.reductor.reduccion(1, 6, 27) = +-2.71 '35200 Hz
        la_twin.reductor.reduccion(1, 6, 28) = +-2.89 '38520 Hz
        la_twin.reductor.reduccion(1, 6, 29) = +-1.54 '42110 Hz
        la_twin.reductor.reduccion(1, 6, 30) = +-979 / 1000 '45990 Hz
        la_twin.reductor.reduccion(1, 6, 31) = +-1.6 '50170 Hz
        la_twin.reductor.reduccion(1, 6, 32) = +-2.23 '54680 Hz
        la_twin.reductor.reduccion(1, 6, 33) = +-3.22 '59550 Hz
        la_twin.reductor.reduccion(1, 6, 34) = +-3.39 '64820 Hz
        la_twin.reductor.reduccion(1, 6, 35) = +-2.74 '70510 Hz
        la_twin.reductor.reduccion(1, 6, 36) = +-1.25 '76680 Hz

        'Angulamiento 45
        la_twin.reductor.reduccion(1, 7, 36) = +-5.61 '1000 Hz
        ' In this part the entries of row 7 stay between -5.76 and -0.218. Slot 36, -5.61, ends at
        ' -5.61 - 9.9047 = -15.5147, and slot 71, -218 / 1000 = -0.218, ends at -10.1227.
        la_twin.reductor.reduccion(1, 7, 37) = +-5.76 '1118 Hz
        la_twin.reductor.reduccion(1, 7, 38) = +-5.71 '1251 Hz
        la_twin.reductor.reduccion(1, 7, 39) = +-5.21 '1400 Hz
        la_twin.reductor.reduccion(1, 7, 40) = +-5.04 '1567 Hz
        la_twin.reductor.reduccion(1, 7, 41) = +-5.47 '1754 Hz
        la_twin.reductor.reduccion(1, 7, 42) = -5.62 '1963 Hz
        la_twin.reductor.reduccion(1, 7, 43) = +-5.32 '2197 Hz
        la_twin.reductor.reduccion(1, 7, 44) = +-5.18 '2458 Hz
        la_twin.reductor.reduccion(1, 7, 45) = -5.36 '2751 Hz
        la_twin.reductor.reduccion(1, 7, 46) = -5.33 '3079 Hz
        la_twin.reductor.reduccion(1, 7, 47) = -4.97 '3445 Hz
        la_twin.reductor.reduccion(1, 7, 48) = +-4.66 '3854 Hz
        la_twin.reductor.reduccion(1, 7, 49) = -4.35 '4312 Hz
        la_twin.reductor.reduccion(1, 7, 50) = +-4.31 '4825 Hz
        la_twin.reductor.reduccion(1, 7, 51) = +-4.83 '5399 Hz
        la_twin.reductor.reduccion(1, 7, 52) = -4.93 '6041 Hz
        la_twin.reductor.reduccion(1, 7, 53) = +-4.25 '6759 Hz
        la_twin.reductor.reduccion(1, 7, 54) = +-3.94 '7563 Hz
        la_twin.reductor.reduccion(1, 7, 55) = -4.31 '8462 Hz
        la_twin.reductor.reduccion(1, 7, 56) = +-4.41 '9470 Hz
        la_twin.reductor.reduccion(1, 7, 57) = +-4.13 '10595 Hz
        la_twin.reductor.reduccion(1, 7, 58) = +-3.81 '11854 Hz
        la_twin.reductor.reduccion(1, 7, 59) = +-3.35 '13263 Hz
        la_twin.reductor.reduccion(1, 7, 60) = +-3.04 '14841 Hz
        la_twin.reductor.reduccion(1, 7, 61) = +-2.93 '16606 Hz
        la_twin.reductor.reduccion(1, 7, 62) = -2.84 '18580 Hz
        la_twin.reductor.reduccion(1, 7, 63) = +-2.88 '20788 Hz
        la_twin.reductor.reduccion(1, 7, 64) = +-2.67 '23258 Hz
        la_twin.reductor.reduccion(1, 7, 65) = +-2 '26014 Hz
        la_twin.reductor.reduccion(1, 7, 66) = +-1.59 '29089 Hz
        la_twin.reductor.reduccion(1, 7, 67) = +-1.61 '32516 Hz
        la_twin.reductor.reduccion(1, 7, 68) = +-1.52 '36330 Hz
        la_twin.reductor.reduccion(1, 7, 69) = +-1.29 '40571 Hz
        la_twin.reductor.reduccion(1, 7, 70) = -932 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 7, 71) = +-218 / 1000 '50508 Hz

        'Angulamiento 45
        la_twin.reductor.reduccion(1, 7, 0) = +6.73 / 1000
        ' +6.73 / 1000 = 0.00673 in slot 0 is the only positive value in row 7; it ends at 0.00673
        ' - 9.9047 = -9.89797.
        la_twin.reductor.reduccion(1, 7, 1) = +-515 / 1000
        la_twin.reductor.reduccion(1, 7, 2) = +-954 / 1000
        la_twin.reductor.reduccion(1, 7, 3) = +-1.3 '1238 Hz
        la_twin.reductor.reduccion(1, 7, 4) = +-1.51 '1555 Hz
        la_twin.reductor.reduccion(1, 7, 5) = +-1.42 '1979 Hz
        la_twin.reductor.reduccion(1, 7, 6) = +-1.59 '2478 Hz
        la_twin.reductor.reduccion(1, 7, 7) = -2.25 '3053 Hz
        la_twin.reductor.reduccion(1, 7, 8) = +-2.68 '3706 Hz
        la_twin.reductor.reduccion(1, 7, 9) = -2.75 '4438 Hz
        la_twin.reductor.reduccion(1, 7, 10) = +-2.84 '5249 Hz
        la_twin.reductor.reduccion(1, 7, 11) = +-2.87 '6140 Hz
        la_twin.reductor.reduccion(1, 7, 12) = +-3.04 '7110 Hz
        la_twin.reductor.reduccion(1, 7, 13) = +-3.44 '8160 Hz
        la_twin.reductor.reduccion(1, 7, 14) = +-3.81 '9290 Hz
        la_twin.reductor.reduccion(1, 7, 15) = +-4.25 '10500 Hz
        la_twin.reductor.reduccion(1, 7, 16) = -4.4 '11790 Hz
        la_twin.reductor.reduccion(1, 7, 17) = +-3.98 '13170 Hz
        la_twin.reductor.reduccion(1, 7, 18) = -3.95 '14660 Hz
        la_twin.reductor.reduccion(1, 7, 19) = +-4.65 '16280 Hz
        la_twin.reductor.reduccion(1, 7, 20) = +-4.93 '18030 Hz
        la_twin.reductor.reduccion(1, 7, 21) = -4.49 '19930 Hz
        la_twin.reductor.reduccion(1, 7, 22) = +-4.3 '21990 Hz
        la_twin.reductor.reduccion(1, 7, 23) = +-4.44 '24230 Hz
        la_twin.reductor.reduccion(1, 7, 24) = +-4.68 '26660 Hz
        la_twin.reductor.reduccion(1, 7, 25) = -5.11 '29280 Hz
        la_twin.reductor.reduccion(1, 7, 26) = -5.33 '32120 Hz
        la_twin.reductor.reduccion(1, 7, 27) = +-5.17 '35200 Hz
        la_twin.reductor.reduccion(1, 7, 28) = -5.18 '38520 Hz
        la_twin.reductor.reduccion(1, 7, 29) = +-5.54 '42110 Hz
        la_twin.reductor.reduccion(1, 7, 30) = +-5.62 '45990 Hz
        la_twin.reductor.reduccion(1, 7, 31) = +-5.17 '50170 Hz
        la_twin.reductor.reduccion(1, 7, 32) = +-5.04 '54680 Hz
        la_twin.reductor.reduccion(1, 7, 33) = +-5.47 '59550 Hz
        la_twin.reductor.reduccion(1, 7, 34) = -5.72 '64820 Hz
        la_twin.reductor.reduccion(1, 7, 35) = -5.76 '70510 Hz
        la_twin.reductor.reduccion(1, 7, 36) = +-5.61 '76680 Hz

        'Angulamiento 60
        la_twin.reductor.reduccion(1, 8, 36) = +-8.79 '1000 Hz
        ' Row 8 reaches its largest magnitude at -8.91 in slot 38, which ends at -8.91 - 6.2872 =
        ' -15.1972. Slot 71, -165 / 1000 = -0.165, ends at -6.4522.
        la_twin.reductor.reduccion(1, 8, 37) = +-8.89 '1118 Hz
        la_twin.reductor.reduccion(1, 8, 38) = -8.91 '1251 Hz
        la_twin.reductor.reduccion(1, 8, 39) = +-8.85 '1400 Hz
        la_twin.reductor.reduccion(1, 8, 40) = -8.76 '1567 Hz
        la_twin.reductor.reduccion(1, 8, 41) = +-8.66 '1754 Hz
        la_twin.reductor.reduccion(1, 8, 42) = +-8.53 '1963 Hz
        la_twin.reductor.reduccion(1, 8, 43) = +-8.36 '2197 Hz
        la_twin.reductor.reduccion(1, 8, 44) = +-8.19 '2458 Hz
        la_twin.reductor.reduccion(1, 8, 45) = +-8.03 '2751 Hz
        la_twin.reductor.reduccion(1, 8, 46) = +-7.84 '3079 Hz
        la_twin.reductor.reduccion(1, 8, 47) = +-7.59 '3445 Hz
        la_twin.reductor.reduccion(1, 8, 48) = -7.4 '3854 Hz
        la_twin.reductor.reduccion(1, 8, 49) = -7.34 '4312 Hz
        la_twin.reductor.reduccion(1, 8, 50) = +-7.21 '4825 Hz
        la_twin.reductor.reduccion(1, 8, 51) = +-7.04 '5399 Hz
        la_twin.reductor.reduccion(1, 8, 52) = +-6.73 '6041 Hz
        la_twin.reductor.reduccion(1, 8, 53) = +-6.19 '6759 Hz
        la_twin.reductor.reduccion(1, 8, 54) = +-5.73 '7563 Hz
        la_twin.reductor.reduccion(1, 8, 55) = +-5.41 '8462 Hz
        la_twin.reductor.reduccion(1, 8, 56) = -4.96 '9470 Hz
        la_twin.reductor.reduccion(1, 8, 57) = +-4.22 '10595 Hz
        la_twin.reductor.reduccion(1, 8, 58) = +-3.7 '11854 Hz
        la_twin.reductor.reduccion(1, 8, 59) = -3.52 '13263 Hz
        la_twin.reductor.reduccion(1, 8, 60) = +-3.28 '14841 Hz
        la_twin.reductor.reduccion(1, 8, 61) = +-2.97 '16606 Hz
        la_twin.reductor.reduccion(1, 8, 62) = -2.56 '18580 Hz
        la_twin.reductor.reduccion(1, 8, 63) = +-1.93 '20788 Hz
        la_twin.reductor.reduccion(1, 8, 64) = +-1.44 '23258 Hz
        la_twin.reductor.reduccion(1, 8, 65) = +-1.12 '26014 Hz
        la_twin.reductor.reduccion(1, 8, 66) = +-886 / 1000 '29089 Hz
        la_twin.reductor.reduccion(1, 8, 67) = +-754 / 1000 '32516 Hz
        la_twin.reductor.reduccion(1, 8, 68) = +-695 / 1000 '36330 Hz
        la_twin.reductor.reduccion(1, 8, 69) = +-815 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 8, 70) = +-718 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 8, 71) = +-165 / 1000 '50508 Hz

        'Angulamiento 60
        la_twin.reductor.reduccion(1, 8, 0) = +6.03 / 1000
        ' Slot 0 is 6.03 / 1000 = 0.00603. From slot 3 to slot 34 the magnitudes grow at every
        ' step, from 0.681 to 8.91, and slot 34's -8.91 ends at -15.1972, the same as slot 38 in
        ' the first part.
        la_twin.reductor.reduccion(1, 8, 1) = +-459 / 1000
        la_twin.reductor.reduccion(1, 8, 2) = +-731 / 1000
        la_twin.reductor.reduccion(1, 8, 3) = +-681 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 8, 4) = +-685 / 1000 '1555 Hz
        la_twin.reductor.reduccion(1, 8, 5) = +-741 / 1000 '1979 Hz
        la_twin.reductor.reduccion(1, 8, 6) = +-884 / 1000 '2478 Hz
        la_twin.reductor.reduccion(1, 8, 7) = +-1.09 '3053 Hz
        la_twin.reductor.reduccion(1, 8, 8) = +-1.45 '3706 Hz
        la_twin.reductor.reduccion(1, 8, 9) = +-2.06 '4438 Hz
        la_twin.reductor.reduccion(1, 8, 10) = +-2.57 '5249 Hz
        la_twin.reductor.reduccion(1, 8, 11) = +-2.96 '6140 Hz
        la_twin.reductor.reduccion(1, 8, 12) = +-3.28 '7110 Hz
        la_twin.reductor.reduccion(1, 8, 13) = +-3.38 '8160 Hz
        la_twin.reductor.reduccion(1, 8, 14) = +-3.7 '9290 Hz
        la_twin.reductor.reduccion(1, 8, 15) = +-4.39 '10500 Hz
        la_twin.reductor.reduccion(1, 8, 16) = +-4.96 '11790 Hz
        la_twin.reductor.reduccion(1, 8, 17) = +-5.31 '13170 Hz
        la_twin.reductor.reduccion(1, 8, 18) = +-5.73 '14660 Hz
        la_twin.reductor.reduccion(1, 8, 19) = +-6.29 '16280 Hz
        la_twin.reductor.reduccion(1, 8, 20) = +-6.73 '18030 Hz
        la_twin.reductor.reduccion(1, 8, 21) = +-7.01 '19930 Hz
        la_twin.reductor.reduccion(1, 8, 22) = +-7.2 '21990 Hz
        la_twin.reductor.reduccion(1, 8, 23) = +-7.27 '24230 Hz
        la_twin.reductor.reduccion(1, 8, 24) = +-7.4 '26660 Hz
        la_twin.reductor.reduccion(1, 8, 25) = +-7.63 '29280 Hz
        la_twin.reductor.reduccion(1, 8, 26) = +-7.84 '32120 Hz
        la_twin.reductor.reduccion(1, 8, 27) = +-8.02 '35200 Hz
        la_twin.reductor.reduccion(1, 8, 28) = +-8.19 '38520 Hz
        la_twin.reductor.reduccion(1, 8, 29) = -8.38 '42110 Hz
        la_twin.reductor.reduccion(1, 8, 30) = +-8.53 '45990 Hz
        la_twin.reductor.reduccion(1, 8, 31) = +-8.66 '50170 Hz
        la_twin.reductor.reduccion(1, 8, 32) = +-8.76 '54680 Hz
        la_twin.reductor.reduccion(1, 8, 33) = -8.87 '59550 Hz
        la_twin.reductor.reduccion(1, 8, 34) = -8.91 '64820 Hz
        la_twin.reductor.reduccion(1, 8, 35) = +-8.89 '70510 Hz
        la_twin.reductor.reduccion(1, 8, 36) = +-8.79 '76680 Hz

        'Angulamiento 75
        la_twin.reductor.reduccion(1, 9, 36) = +-7.74 '1000 Hz
        ' Row 9 tapers to -28.9 / 1000 = -0.0289 at slot 71, which ends at -0.0289 - 4.52907 =
        ' -4.55797. Slot 36, -7.74, ends at -12.26907.
        la_twin.reductor.reduccion(1, 9, 37) = -7.51 '1118 Hz
        la_twin.reductor.reduccion(1, 9, 38) = +-7.28 '1251 Hz
        la_twin.reductor.reduccion(1, 9, 39) = +-7.01 '1400 Hz
        la_twin.reductor.reduccion(1, 9, 40) = -6.8 '1567 Hz
        la_twin.reductor.reduccion(1, 9, 41) = +-6.62 '1754 Hz
        la_twin.reductor.reduccion(1, 9, 42) = -6.51 '1963 Hz
        la_twin.reductor.reduccion(1, 9, 43) = +-6.49 '2197 Hz
        la_twin.reductor.reduccion(1, 9, 44) = +-6.44 '2458 Hz
        la_twin.reductor.reduccion(1, 9, 45) = -6.37 '2751 Hz
        la_twin.reductor.reduccion(1, 9, 46) = +-6.24 '3079 Hz
        la_twin.reductor.reduccion(1, 9, 47) = +-5.98 '3445 Hz
        la_twin.reductor.reduccion(1, 9, 48) = -5.81 '3854 Hz
        la_twin.reductor.reduccion(1, 9, 49) = -5.8 '4312 Hz
        la_twin.reductor.reduccion(1, 9, 50) = +-5.68 '4825 Hz
        la_twin.reductor.reduccion(1, 9, 51) = +-5.4 '5399 Hz
        la_twin.reductor.reduccion(1, 9, 52) = +-5.11 '6041 Hz
        la_twin.reductor.reduccion(1, 9, 53) = +-4.86 '6759 Hz
        la_twin.reductor.reduccion(1, 9, 54) = +-4.56 '7563 Hz
        la_twin.reductor.reduccion(1, 9, 55) = +-4.18 '8462 Hz
        la_twin.reductor.reduccion(1, 9, 56) = +-3.8 '9470 Hz
        la_twin.reductor.reduccion(1, 9, 57) = +-3.41 '10595 Hz
        la_twin.reductor.reduccion(1, 9, 58) = +-3.03 '11854 Hz
        la_twin.reductor.reduccion(1, 9, 59) = +-2.65 '13263 Hz
        la_twin.reductor.reduccion(1, 9, 60) = +-2.25 '14841 Hz
        la_twin.reductor.reduccion(1, 9, 61) = +-1.81 '16606 Hz
        la_twin.reductor.reduccion(1, 9, 62) = +-1.43 '18580 Hz
        la_twin.reductor.reduccion(1, 9, 63) = +-1.12 '20788 Hz
        la_twin.reductor.reduccion(1, 9, 64) = +-849 / 1000 '23258 Hz
        la_twin.reductor.reduccion(1, 9, 65) = +-610 / 1000 '26014 Hz
        la_twin.reductor.reduccion(1, 9, 66) = +-465 / 1000 '29089 Hz
        la_twin.reductor.reduccion(1, 9, 67) = -483 / 1000 '32516 Hz
        la_twin.reductor.reduccion(1, 9, 68) = +-430 / 1000 '36330 Hz
        la_twin.reductor.reduccion(1, 9, 69) = +-251 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 9, 70) = +-117 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 9, 71) = +-28.9 / 1000 '50508 Hz

        'Angulamiento 75
        la_twin.reductor.reduccion(1, 9, 0) = +161 / 1000000
        ' Slot 0 uses a denominator of 1000000: 161 / 1000000 = 0.000161, which ends at -4.528909
        ' after the 4.52907 offset. Slot 1 here is -33.6 / 1000 = -0.0336.
        la_twin.reductor.reduccion(1, 9, 1) = -33.6 / 1000
        la_twin.reductor.reduccion(1, 9, 2) = +-121 / 1000
        la_twin.reductor.reduccion(1, 9, 3) = +-312 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 9, 4) = +-429 / 1000 '1555 Hz
        la_twin.reductor.reduccion(1, 9, 5) = +-402 / 1000 '1979 Hz
        la_twin.reductor.reduccion(1, 9, 6) = +-461 / 1000 '2478 Hz
        la_twin.reductor.reduccion(1, 9, 7) = +-632 / 1000 '3053 Hz
        la_twin.reductor.reduccion(1, 9, 8) = +-850 / 1000 '3706 Hz
        la_twin.reductor.reduccion(1, 9, 9) = +-1.11 '4438 Hz
        la_twin.reductor.reduccion(1, 9, 10) = +-1.43 '5249 Hz
        la_twin.reductor.reduccion(1, 9, 11) = +-1.85 '6140 Hz
        la_twin.reductor.reduccion(1, 9, 12) = +-2.25 '7110 Hz
        la_twin.reductor.reduccion(1, 9, 13) = +-2.64 '8160 Hz
        la_twin.reductor.reduccion(1, 9, 14) = +-3.03 '9290 Hz
        la_twin.reductor.reduccion(1, 9, 15) = +-3.41 '10500 Hz
        la_twin.reductor.reduccion(1, 9, 16) = +-3.8 '11790 Hz
        la_twin.reductor.reduccion(1, 9, 17) = +-4.2 '13170 Hz
        la_twin.reductor.reduccion(1, 9, 18) = +-4.56 '14660 Hz
        la_twin.reductor.reduccion(1, 9, 19) = +-4.83 '16280 Hz
        la_twin.reductor.reduccion(1, 9, 20) = +-5.12 '18030 Hz
        la_twin.reductor.reduccion(1, 9, 21) = +-5.45 '19930 Hz
        la_twin.reductor.reduccion(1, 9, 22) = +-5.68 '21990 Hz
        la_twin.reductor.reduccion(1, 9, 23) = -5.7 '24230 Hz
        la_twin.reductor.reduccion(1, 9, 24) = -5.81 '26660 Hz
        la_twin.reductor.reduccion(1, 9, 25) = +-6.05 '29280 Hz
        la_twin.reductor.reduccion(1, 9, 26) = +-6.24 '32120 Hz
        la_twin.reductor.reduccion(1, 9, 27) = -6.36 '35200 Hz
        la_twin.reductor.reduccion(1, 9, 28) = +-6.44 '38520 Hz
        la_twin.reductor.reduccion(1, 9, 29) = +-6.45 '42110 Hz
        la_twin.reductor.reduccion(1, 9, 30) = -6.51 '45990 Hz
        la_twin.reductor.reduccion(1, 9, 31) = +-6.63 '50170 Hz
        la_twin.reductor.reduccion(1, 9, 32) = +-6.8 '54680 Hz
        la_twin.reductor.reduccion(1, 9, 33) = +-7.04 '59550 Hz
        la_twin.reductor.reduccion(1, 9, 34) = -7.28 '64820 Hz
        la_twin.reductor.reduccion(1, 9, 35) = +-7.51 '70510 Hz
        la_twin.reductor.reduccion(1, 9, 36) = +-7.74 '76680 Hz

        'Angulamiento 90
        la_twin.reductor.reduccion(1, 10, 36) = +-11.4 '1000 Hz
        ' Row 10 holds -11.8 in slots 42 and 43, and each ends at -15.55809 after the 3.75809
        ' offset. Slot 71, -64.8 / 1000 = -0.0648, ends at -3.82289.
        la_twin.reductor.reduccion(1, 10, 37) = -11.3 '1118 Hz
        la_twin.reductor.reduccion(1, 10, 38) = +-11.3 '1251 Hz
        la_twin.reductor.reduccion(1, 10, 39) = +-11.4 '1400 Hz
        la_twin.reductor.reduccion(1, 10, 40) = +-11.5 '1567 Hz
        la_twin.reductor.reduccion(1, 10, 41) = -11.7 '1754 Hz
        la_twin.reductor.reduccion(1, 10, 42) = -11.8 '1963 Hz
        la_twin.reductor.reduccion(1, 10, 43) = +-11.8 '2197 Hz
        la_twin.reductor.reduccion(1, 10, 44) = +-11.7 '2458 Hz
        la_twin.reductor.reduccion(1, 10, 45) = -11.3 '2751 Hz
        la_twin.reductor.reduccion(1, 10, 46) = -11 '3079 Hz
        la_twin.reductor.reduccion(1, 10, 47) = -10.8 '3445 Hz
        la_twin.reductor.reduccion(1, 10, 48) = -10.5 '3854 Hz
        la_twin.reductor.reduccion(1, 10, 49) = -10.2 '4312 Hz
        la_twin.reductor.reduccion(1, 10, 50) = +-9.74 '4825 Hz
        la_twin.reductor.reduccion(1, 10, 51) = +-9.14 '5399 Hz
        la_twin.reductor.reduccion(1, 10, 52) = +-8.58 '6041 Hz
        la_twin.reductor.reduccion(1, 10, 53) = +-8.1 '6759 Hz
        la_twin.reductor.reduccion(1, 10, 54) = +-7.59 '7563 Hz
        la_twin.reductor.reduccion(1, 10, 55) = +-7.02 '8462 Hz
        la_twin.reductor.reduccion(1, 10, 56) = +-6.47 '9470 Hz
        la_twin.reductor.reduccion(1, 10, 57) = +-5.95 '10595 Hz
        la_twin.reductor.reduccion(1, 10, 58) = +-5.41 '11854 Hz
        la_twin.reductor.reduccion(1, 10, 59) = +-4.77 '13263 Hz
        la_twin.reductor.reduccion(1, 10, 60) = +-4.22 '14841 Hz
        la_twin.reductor.reduccion(1, 10, 61) = +-3.85 '16606 Hz
        la_twin.reductor.reduccion(1, 10, 62) = +-3.35 '18580 Hz
        la_twin.reductor.reduccion(1, 10, 63) = +-2.6 '20788 Hz
        la_twin.reductor.reduccion(1, 10, 64) = +-1.99 '23258 Hz
        la_twin.reductor.reduccion(1, 10, 65) = +-1.53 '26014 Hz
        la_twin.reductor.reduccion(1, 10, 66) = +-1.2 '29089 Hz
        la_twin.reductor.reduccion(1, 10, 67) = +-1.09 '32516 Hz
        la_twin.reductor.reduccion(1, 10, 68) = +-887 / 1000 '36330 Hz
        la_twin.reductor.reduccion(1, 10, 69) = +-535 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 10, 70) = +-265 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 10, 71) = +-64.8 / 1000 '50508 Hz

        'Angulamiento 90
        la_twin.reductor.reduccion(1, 10, 0) = +815 / 1000000
        ' Slot 0 is 815 / 1000000 = 0.000815, and slot 1 here is -87.6 / 1000 = -0.0876. Slot 10
        ' uses a plain minus, -3.35, and stores the same kind of negative value as its +-
        ' neighbours.
        la_twin.reductor.reduccion(1, 10, 1) = +-87.6 / 1000
        la_twin.reductor.reduccion(1, 10, 2) = +-272 / 1000
        la_twin.reductor.reduccion(1, 10, 3) = +-620 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 10, 4) = +-887 / 1000 '1555 Hz
        la_twin.reductor.reduccion(1, 10, 5) = +-984 / 1000 '1979 Hz
        la_twin.reductor.reduccion(1, 10, 6) = +-1.2 '2478 Hz
        la_twin.reductor.reduccion(1, 10, 7) = +-1.52 '3053 Hz
        la_twin.reductor.reduccion(1, 10, 8) = +-1.99 '3706 Hz
        la_twin.reductor.reduccion(1, 10, 9) = +-2.74 '4438 Hz
        la_twin.reductor.reduccion(1, 10, 10) = -3.35 '5249 Hz
        la_twin.reductor.reduccion(1, 10, 11) = +-3.75 '6140 Hz
        la_twin.reductor.reduccion(1, 10, 12) = +-4.22 '7110 Hz
        la_twin.reductor.reduccion(1, 10, 13) = +-4.83 '8160 Hz
        la_twin.reductor.reduccion(1, 10, 14) = +-5.41 '9290 Hz
        la_twin.reductor.reduccion(1, 10, 15) = +-5.93 '10500 Hz
        la_twin.reductor.reduccion(1, 10, 16) = +-6.47 '11790 Hz
        la_twin.reductor.reduccion(1, 10, 17) = +-7.05 '13170 Hz
        la_twin.reductor.reduccion(1, 10, 18) = +-7.59 '14660 Hz
        la_twin.reductor.reduccion(1, 10, 19) = +-8.06 '16280 Hz
        la_twin.reductor.reduccion(1, 10, 20) = +-8.58 '18030 Hz
        la_twin.reductor.reduccion(1, 10, 21) = +-9.21 '19930 Hz
        la_twin.reductor.reduccion(1, 10, 22) = -9.74 '21990 Hz
        la_twin.reductor.reduccion(1, 10, 23) = -10.2 '24230 Hz
        la_twin.reductor.reduccion(1, 10, 24) = -10.5 '26660 Hz
        la_twin.reductor.reduccion(1, 10, 25) = +-10.7 '29280 Hz
        la_twin.reductor.reduccion(1, 10, 26) = -11 '32120 Hz
        la_twin.reductor.reduccion(1, 10, 27) = -11.4 '35200 Hz
        la_twin.reductor.reduccion(1, 10, 28) = -11.7 '38520 Hz
        la_twin.reductor.reduccion(1, 10, 29) = +-11.8 '42110 Hz
        la_twin.reductor.reduccion(1, 10, 30) = +-11.8 '45990 Hz
        la_twin.reductor.reduccion(1, 10, 31) = -11.6 '50170 Hz
        la_twin.reductor.reduccion(1, 10, 32) = +-11.4 '54680 Hz
        la_twin.reductor.reduccion(1, 10, 33) = +-11.3 '59550 Hz
        la_twin.reductor.reduccion(1, 10, 34) = -11.3 '64820 Hz
        la_twin.reductor.reduccion(1, 10, 35) = +-11.3 '70510 Hz
        la_twin.reductor.reduccion(1, 10, 36) = +-11.4 '76680 Hz

        'Angulamiento 105
        la_twin.reductor.reduccion(1, 11, 36) = +-7.81 '1000 Hz
        ' Row 11's offset of 2.91463 turns slot 36's -7.81 into -10.72463 and slot 71's -41.5 /
        ' 1000 = -0.0415 into -2.95613.
        la_twin.reductor.reduccion(1, 11, 37) = -7.47 '1118 Hz
        la_twin.reductor.reduccion(1, 11, 38) = -7.26 '1251 Hz
        la_twin.reductor.reduccion(1, 11, 39) = +-7.23 '1400 Hz
        la_twin.reductor.reduccion(1, 11, 40) = -7.2 '1567 Hz
        la_twin.reductor.reduccion(1, 11, 41) = +-7.13 '1754 Hz
        la_twin.reductor.reduccion(1, 11, 42) = -7.1 '1963 Hz
        la_twin.reductor.reduccion(1, 11, 43) = +-7.11 '2197 Hz
        la_twin.reductor.reduccion(1, 11, 44) = -7.11 '2458 Hz
        la_twin.reductor.reduccion(1, 11, 45) = -7.07 '2751 Hz
        la_twin.reductor.reduccion(1, 11, 46) = +-7.06 '3079 Hz
        la_twin.reductor.reduccion(1, 11, 47) = -7.09 '3445 Hz
        la_twin.reductor.reduccion(1, 11, 48) = -7.07 '3854 Hz
        la_twin.reductor.reduccion(1, 11, 49) = +-7.05 '4312 Hz
        la_twin.reductor.reduccion(1, 11, 50) = -6.9 '4825 Hz
        la_twin.reductor.reduccion(1, 11, 51) = -6.61 '5399 Hz
        la_twin.reductor.reduccion(1, 11, 52) = +-6.26 '6041 Hz
        la_twin.reductor.reduccion(1, 11, 53) = -5.8 '6759 Hz
        la_twin.reductor.reduccion(1, 11, 54) = +-5.38 '7563 Hz
        la_twin.reductor.reduccion(1, 11, 55) = +-5.04 '8462 Hz
        la_twin.reductor.reduccion(1, 11, 56) = +-4.63 '9470 Hz
        la_twin.reductor.reduccion(1, 11, 57) = +-4.09 '10595 Hz
        la_twin.reductor.reduccion(1, 11, 58) = +-3.61 '11854 Hz
        la_twin.reductor.reduccion(1, 11, 59) = +-3.21 '13263 Hz
        la_twin.reductor.reduccion(1, 11, 60) = +-2.81 '14841 Hz
        la_twin.reductor.reduccion(1, 11, 61) = +-2.4 '16606 Hz
        la_twin.reductor.reduccion(1, 11, 62) = -1.98 '18580 Hz
        la_twin.reductor.reduccion(1, 11, 63) = +-1.48 '20788 Hz
        la_twin.reductor.reduccion(1, 11, 64) = +-1.08 '23258 Hz
        la_twin.reductor.reduccion(1, 11, 65) = +-796 / 1000 '26014 Hz
        la_twin.reductor.reduccion(1, 11, 66) = +-590 / 1000 '29089 Hz
        la_twin.reductor.reduccion(1, 11, 67) = +-489 / 1000 '32516 Hz
        la_twin.reductor.reduccion(1, 11, 68) = +-387 / 1000 '36330 Hz
        la_twin.reductor.reduccion(1, 11, 69) = +-279 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 11, 70) = +-175 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 11, 71) = +-41.5 / 1000 '50508 Hz

        'Angulamiento 105
        la_twin.reductor.reduccion(1, 11, 0) = +962 / 1000000
        ' Slot 0 is 962 / 1000000 = 0.000962. Slot 1 here, -83.7 / 1000 = -0.0837, ends at
        ' -2.99833.
        la_twin.reductor.reduccion(1, 11, 1) = -83.7 / 1000
        la_twin.reductor.reduccion(1, 11, 2) = +-178 / 1000
        la_twin.reductor.reduccion(1, 11, 3) = +-284 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 11, 4) = +-385 / 1000 '1555 Hz
        la_twin.reductor.reduccion(1, 11, 5) = +-452 / 1000 '1979 Hz
        la_twin.reductor.reduccion(1, 11, 6) = +-587 / 1000 '2478 Hz
        la_twin.reductor.reduccion(1, 11, 7) = +-780 / 1000 '3053 Hz
        la_twin.reductor.reduccion(1, 11, 8) = +-1.08 '3706 Hz
        la_twin.reductor.reduccion(1, 11, 9) = +-1.54 '4438 Hz
        la_twin.reductor.reduccion(1, 11, 10) = +-1.98 '5249 Hz
        la_twin.reductor.reduccion(1, 11, 11) = +-2.4 '6140 Hz
        la_twin.reductor.reduccion(1, 11, 12) = +-2.81 '7110 Hz
        la_twin.reductor.reduccion(1, 11, 13) = +-3.18 '8160 Hz
        la_twin.reductor.reduccion(1, 11, 14) = +-3.61 '9290 Hz
        la_twin.reductor.reduccion(1, 11, 15) = +-4.16 '10500 Hz
        la_twin.reductor.reduccion(1, 11, 16) = +-4.63 '11790 Hz
        la_twin.reductor.reduccion(1, 11, 17) = +-4.99 '13170 Hz
        la_twin.reductor.reduccion(1, 11, 18) = +-5.38 '14660 Hz
        la_twin.reductor.reduccion(1, 11, 19) = +-5.85 '16280 Hz
        la_twin.reductor.reduccion(1, 11, 20) = +-6.26 '18030 Hz
        la_twin.reductor.reduccion(1, 11, 21) = +-6.64 '19930 Hz
        la_twin.reductor.reduccion(1, 11, 22) = +-6.9 '21990 Hz
        la_twin.reductor.reduccion(1, 11, 23) = +-7.01 '24230 Hz
        la_twin.reductor.reduccion(1, 11, 24) = +-7.07 '26660 Hz
        la_twin.reductor.reduccion(1, 11, 25) = +-7.06 '29280 Hz
        la_twin.reductor.reduccion(1, 11, 26) = +-7.06 '32120 Hz
        la_twin.reductor.reduccion(1, 11, 27) = +-7.09 '35200 Hz
        la_twin.reductor.reduccion(1, 11, 28) = +-7.11 '38520 Hz
        la_twin.reductor.reduccion(1, 11, 29) = +-7.09 '42110 Hz
        la_twin.reductor.reduccion(1, 11, 30) = +-7.1 '45990 Hz
        la_twin.reductor.reduccion(1, 11, 31) = +-7.15 '50170 Hz
        la_twin.reductor.reduccion(1, 11, 32) = +-7.19 '54680 Hz
        la_twin.reductor.reduccion(1, 11, 33) = +-7.16 '59550 Hz
        la_twin.reductor.reduccion(1, 11, 34) = +-7.25 '64820 Hz
        la_twin.reductor.reduccion(1, 11, 35) = +-7.47 '70510 Hz
        la_twin.reductor.reduccion(1, 11, 36) = +-7.81 '76680 Hz

        'Angulamiento 120
        la_twin.reductor.reduccion(1, 12, 36) = +-10.6 '1000 Hz
        ' Every entry in this part of row 12 uses +- notation, so all of them are negative. Slot
        ' 36, -10.6, ends at -10.6 - 5.05253 = -15.65253.
        la_twin.reductor.reduccion(1, 12, 37) = +-10.4 '1118 Hz
        la_twin.reductor.reduccion(1, 12, 38) = +-10.2 '1251 Hz
        la_twin.reductor.reduccion(1, 12, 39) = +-10.2 '1400 Hz
        la_twin.reductor.reduccion(1, 12, 40) = +-10.1 '1567 Hz
        la_twin.reductor.reduccion(1, 12, 41) = +-9.99 '1754 Hz
        la_twin.reductor.reduccion(1, 12, 42) = +-9.86 '1963 Hz
        la_twin.reductor.reduccion(1, 12, 43) = +-9.66 '2197 Hz
        la_twin.reductor.reduccion(1, 12, 44) = +-9.41 '2458 Hz
        la_twin.reductor.reduccion(1, 12, 45) = +-9.09 '2751 Hz
        la_twin.reductor.reduccion(1, 12, 46) = +-8.81 '3079 Hz
        la_twin.reductor.reduccion(1, 12, 47) = +-8.62 '3445 Hz
        la_twin.reductor.reduccion(1, 12, 48) = +-8.35 '3854 Hz
        la_twin.reductor.reduccion(1, 12, 49) = +-8.03 '4312 Hz
        la_twin.reductor.reduccion(1, 12, 50) = +-7.57 '4825 Hz
        la_twin.reductor.reduccion(1, 12, 51) = +-6.9 '5399 Hz
        la_twin.reductor.reduccion(1, 12, 52) = +-6.27 '6041 Hz
        la_twin.reductor.reduccion(1, 12, 53) = +-5.67 '6759 Hz
        la_twin.reductor.reduccion(1, 12, 54) = +-5.12 '7563 Hz
        la_twin.reductor.reduccion(1, 12, 55) = +-4.6 '8462 Hz
        la_twin.reductor.reduccion(1, 12, 56) = +-4.12 '9470 Hz
        la_twin.reductor.reduccion(1, 12, 57) = +-3.68 '10595 Hz
        la_twin.reductor.reduccion(1, 12, 58) = +-3.28 '11854 Hz
        la_twin.reductor.reduccion(1, 12, 59) = +-2.94 '13263 Hz
        la_twin.reductor.reduccion(1, 12, 60) = +-2.63 '14841 Hz
        la_twin.reductor.reduccion(1, 12, 61) = +-2.35 '16606 Hz
        la_twin.reductor.reduccion(1, 12, 62) = +-2.04 '18580 Hz
        la_twin.reductor.reduccion(1, 12, 63) = +-1.67 '20788 Hz
        la_twin.reductor.reduccion(1, 12, 64) = +-1.37 '23258 Hz
        la_twin.reductor.reduccion(1, 12, 65) = +-1.17 '26014 Hz
        la_twin.reductor.reduccion(1, 12, 66) = +-983 / 1000 '29089 Hz
        la_twin.reductor.reduccion(1, 12, 67) = +-791 / 1000 '32516 Hz
        la_twin.reductor.reduccion(1, 12, 68) = +-607 / 1000 '36330 Hz
        la_twin.reductor.reduccion(1, 12, 69) = +-431 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 12, 70) = +-266 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 12, 71) = +-63.2 / 1000 '50508 Hz

        'Angulamiento 120
        la_twin.reductor.reduccion(1, 12, 0) = +1.48 / 1000
        ' Slot 0, 1.48 / 1000 = 0.00148, is the only positive entry in row 12 and ends at
        ' -5.05105. Slot 1 here is -125 / 1000 = -0.125.
        la_twin.reductor.reduccion(1, 12, 1) = -125 / 1000
        la_twin.reductor.reduccion(1, 12, 2) = +-271 / 1000
        la_twin.reductor.reduccion(1, 12, 3) = +-434 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 12, 4) = +-608 / 1000 '1555 Hz
        la_twin.reductor.reduccion(1, 12, 5) = +-795 / 1000 '1979 Hz
        la_twin.reductor.reduccion(1, 12, 6) = +-982 / 1000 '2478 Hz
        la_twin.reductor.reduccion(1, 12, 7) = +-1.14 '3053 Hz
        la_twin.reductor.reduccion(1, 12, 8) = +-1.37 '3706 Hz
        la_twin.reductor.reduccion(1, 12, 9) = +-1.72 '4438 Hz
        la_twin.reductor.reduccion(1, 12, 10) = +-2.05 '5249 Hz
        la_twin.reductor.reduccion(1, 12, 11) = +-2.33 '6140 Hz
        la_twin.reductor.reduccion(1, 12, 12) = +-2.63 '7110 Hz
        la_twin.reductor.reduccion(1, 12, 13) = +-2.93 '8160 Hz
        la_twin.reductor.reduccion(1, 12, 14) = -3.28 '9290 Hz
        la_twin.reductor.reduccion(1, 12, 15) = -3.68 '10500 Hz
        la_twin.reductor.reduccion(1, 12, 16) = -4.12 '11790 Hz
        la_twin.reductor.reduccion(1, 12, 17) = +-4.6 '13170 Hz
        la_twin.reductor.reduccion(1, 12, 18) = -5.12 '14660 Hz
        la_twin.reductor.reduccion(1, 12, 19) = -5.67 '16280 Hz
        la_twin.reductor.reduccion(1, 12, 20) = +-6.27 '18030 Hz
        la_twin.reductor.reduccion(1, 12, 21) = -6.99 '19930 Hz
        la_twin.reductor.reduccion(1, 12, 22) = -7.57 '21990 Hz
        la_twin.reductor.reduccion(1, 12, 23) = -8 '24230 Hz
        la_twin.reductor.reduccion(1, 12, 24) = -8.35 '26660 Hz
        la_twin.reductor.reduccion(1, 12, 25) = -8.56 '29280 Hz
        la_twin.reductor.reduccion(1, 12, 26) = +-8.81 '32120 Hz
        la_twin.reductor.reduccion(1, 12, 27) = +-9.13 '35200 Hz
        la_twin.reductor.reduccion(1, 12, 28) = -9.41 '38520 Hz
        la_twin.reductor.reduccion(1, 12, 29) = +-9.66 '42110 Hz
        la_twin.reductor.reduccion(1, 12, 30) = -9.86 '45990 Hz
        la_twin.reductor.reduccion(1, 12, 31) = -9.97 '50170 Hz
        la_twin.reductor.reduccion(1, 12, 32) = +-10.1 '54680 Hz
        la_twin.reductor.reduccion(1, 12, 33) = +-10.1 '59550 Hz
        la_twin.reductor.reduccion(1, 12, 34) = -10.2 '64820 Hz
        la_twin.reductor.reduccion(1, 12, 35) = +-10.4 '70510 Hz
        la_twin.reductor.reduccion(1, 12, 36) = +-10.6 '76680 Hz

        'Angulamiento 135
        la_twin.reductor.reduccion(1, 13, 36) = +-10 '1000 Hz
        ' Row 13 reaches -11.3 in slots 39 and 40, which end at -15.38772 after the 4.08772
        ' offset. Slot 71, -24.4 / 1000 = -0.0244, ends at -4.11212.
        la_twin.reductor.reduccion(1, 13, 37) = +-10.6 '1118 Hz
        la_twin.reductor.reduccion(1, 13, 38) = +-11 '1251 Hz
        la_twin.reductor.reduccion(1, 13, 39) = -11.3 '1400 Hz
        la_twin.reductor.reduccion(1, 13, 40) = -11.3 '1567 Hz
        la_twin.reductor.reduccion(1, 13, 41) = +-10.9 '1754 Hz
        la_twin.reductor.reduccion(1, 13, 42) = -10.7 '1963 Hz
        la_twin.reductor.reduccion(1, 13, 43) = -10.7 '2197 Hz
        la_twin.reductor.reduccion(1, 13, 44) = +-10.6 '2458 Hz
        la_twin.reductor.reduccion(1, 13, 45) = -10 '2751 Hz
        la_twin.reductor.reduccion(1, 13, 46) = -9.48 '3079 Hz
        la_twin.reductor.reduccion(1, 13, 47) = -9 '3445 Hz
        la_twin.reductor.reduccion(1, 13, 48) = +-8.44 '3854 Hz
        la_twin.reductor.reduccion(1, 13, 49) = -7.7 '4312 Hz
        la_twin.reductor.reduccion(1, 13, 50) = +-7.12 '4825 Hz
        la_twin.reductor.reduccion(1, 13, 51) = +-6.76 '5399 Hz
        la_twin.reductor.reduccion(1, 13, 52) = +-6.41 '6041 Hz
        la_twin.reductor.reduccion(1, 13, 53) = +-6.06 '6759 Hz
        la_twin.reductor.reduccion(1, 13, 54) = +-5.74 '7563 Hz
        la_twin.reductor.reduccion(1, 13, 55) = +-5.46 '8462 Hz
        la_twin.reductor.reduccion(1, 13, 56) = +-5.12 '9470 Hz
        la_twin.reductor.reduccion(1, 13, 57) = +-4.66 '10595 Hz
        la_twin.reductor.reduccion(1, 13, 58) = +-4.25 '11854 Hz
        la_twin.reductor.reduccion(1, 13, 59) = +-3.95 '13263 Hz
        la_twin.reductor.reduccion(1, 13, 60) = +-3.57 '14841 Hz
        la_twin.reductor.reduccion(1, 13, 61) = +-3.07 '16606 Hz
        la_twin.reductor.reduccion(1, 13, 62) = +-2.57 '18580 Hz
        la_twin.reductor.reduccion(1, 13, 63) = +-2.07 '20788 Hz
        la_twin.reductor.reduccion(1, 13, 64) = +-1.62 '23258 Hz
        la_twin.reductor.reduccion(1, 13, 65) = +-1.22 '26014 Hz
        la_twin.reductor.reduccion(1, 13, 66) = +-881 / 1000 '29089 Hz
        la_twin.reductor.reduccion(1, 13, 67) = +-602 / 1000 '32516 Hz
        la_twin.reductor.reduccion(1, 13, 68) = +-379 / 1000 '36330 Hz
        la_twin.reductor.reduccion(1, 13, 69) = +-216 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 13, 70) = +-98.6 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 13, 71) = +-24.4 / 1000 '50508 Hz

        'Angulamiento 135
        la_twin.reductor.reduccion(1, 13, 0) = +165 / 1000000
        ' Slot 0 is 165 / 1000000 = 0.000165, slot 1 here is -26.6 / 1000 = -0.0266, and slot 2 is
        ' -98.4 / 1000 = -0.0984. Further on, the values reach -11.3 at slot 32.
        la_twin.reductor.reduccion(1, 13, 1) = -26.6 / 1000
        la_twin.reductor.reduccion(1, 13, 2) = +-98.4 / 1000
        la_twin.reductor.reduccion(1, 13, 3) = +-211 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 13, 4) = +-379 / 1000 '1555 Hz
        la_twin.reductor.reduccion(1, 13, 5) = +-600 / 1000 '1979 Hz
        la_twin.reductor.reduccion(1, 13, 6) = +-881 / 1000 '2478 Hz
        la_twin.reductor.reduccion(1, 13, 7) = +-1.22 '3053 Hz
        la_twin.reductor.reduccion(1, 13, 8) = +-1.62 '3706 Hz
        la_twin.reductor.reduccion(1, 13, 9) = +-2.09 '4438 Hz
        la_twin.reductor.reduccion(1, 13, 10) = +-2.58 '5249 Hz
        la_twin.reductor.reduccion(1, 13, 11) = +-3.12 '6140 Hz
        la_twin.reductor.reduccion(1, 13, 12) = +-3.57 '7110 Hz
        la_twin.reductor.reduccion(1, 13, 13) = +-3.89 '8160 Hz
        la_twin.reductor.reduccion(1, 13, 14) = +-4.25 '9290 Hz
        la_twin.reductor.reduccion(1, 13, 15) = +-4.72 '10500 Hz
        la_twin.reductor.reduccion(1, 13, 16) = +-5.12 '11790 Hz
        la_twin.reductor.reduccion(1, 13, 17) = +-5.42 '13170 Hz
        la_twin.reductor.reduccion(1, 13, 18) = +-5.73 '14660 Hz
        la_twin.reductor.reduccion(1, 13, 19) = +-6.07 '16280 Hz
        la_twin.reductor.reduccion(1, 13, 20) = +-6.4 '18030 Hz
        la_twin.reductor.reduccion(1, 13, 21) = +-6.69 '19930 Hz
        la_twin.reductor.reduccion(1, 13, 22) = +-7.13 '21990 Hz
        la_twin.reductor.reduccion(1, 13, 23) = +-7.82 '24230 Hz
        la_twin.reductor.reduccion(1, 13, 24) = -8.44 '26660 Hz
        la_twin.reductor.reduccion(1, 13, 25) = +-8.95 '29280 Hz
        la_twin.reductor.reduccion(1, 13, 26) = -9.48 '32120 Hz
        la_twin.reductor.reduccion(1, 13, 27) = +-10.1 '35200 Hz
        la_twin.reductor.reduccion(1, 13, 28) = +-10.6 '38520 Hz
        la_twin.reductor.reduccion(1, 13, 29) = +-10.5 '42110 Hz
        la_twin.reductor.reduccion(1, 13, 30) = -10.7 '45990 Hz
        la_twin.reductor.reduccion(1, 13, 31) = +-11.1 '50170 Hz
        la_twin.reductor.reduccion(1, 13, 32) = -11.3 '54680 Hz
        la_twin.reductor.reduccion(1, 13, 33) = +-11.2 '59550 Hz
        la_twin.reductor.reduccion(1, 13, 34) = -11 '64820 Hz
        la_twin.reductor.reduccion(1, 13, 35) = +-10.6 '70510 Hz
        la_twin.reductor.reduccion(1, 13, 36) = +-10 '76680 Hz

        'Angulamiento 150
        la_twin.reductor.reduccion(1, 14, 36) = +-9.11 '1000 Hz
        ' This part of row 14 ends with four positive entries in slots 68 to 71: 0.0256, 0.12,
        ' 0.139 and 0.0309. After the 0.77123 offset, slot 69 becomes 0.12 - 0.77123 = -0.65123,
        ' and no slot of the row stays positive.
        la_twin.reductor.reduccion(1, 14, 37) = -9.53 '1118 Hz
        la_twin.reductor.reduccion(1, 14, 38) = +-10 '1251 Hz
        la_twin.reductor.reduccion(1, 14, 39) = +-10.6 '1400 Hz
        la_twin.reductor.reduccion(1, 14, 40) = +-11.2 '1567 Hz
        la_twin.reductor.reduccion(1, 14, 41) = +-11.8 '1754 Hz
        la_twin.reductor.reduccion(1, 14, 42) = +-12.5 '1963 Hz
        la_twin.reductor.reduccion(1, 14, 43) = +-13.6 '2197 Hz
        la_twin.reductor.reduccion(1, 14, 44) = -14.1 '2458 Hz
        la_twin.reductor.reduccion(1, 14, 45) = -14.1 '2751 Hz
        la_twin.reductor.reduccion(1, 14, 46) = -13.9 '3079 Hz
        la_twin.reductor.reduccion(1, 14, 47) = -13.5 '3445 Hz
        la_twin.reductor.reduccion(1, 14, 48) = +-13.1 '3854 Hz
        la_twin.reductor.reduccion(1, 14, 49) = -13 '4312 Hz
        la_twin.reductor.reduccion(1, 14, 50) = +-12.5 '4825 Hz
        la_twin.reductor.reduccion(1, 14, 51) = -11.3 '5399 Hz
        la_twin.reductor.reduccion(1, 14, 52) = -10.4 '6041 Hz
        la_twin.reductor.reduccion(1, 14, 53) = -9.91 '6759 Hz
        la_twin.reductor.reduccion(1, 14, 54) = +-9.37 '7563 Hz
        la_twin.reductor.reduccion(1, 14, 55) = -8.6 '8462 Hz
        la_twin.reductor.reduccion(1, 14, 56) = +-8.05 '9470 Hz
        la_twin.reductor.reduccion(1, 14, 57) = +-7.87 '10595 Hz
        la_twin.reductor.reduccion(1, 14, 58) = +-7.54 '11854 Hz
        la_twin.reductor.reduccion(1, 14, 59) = +-7.07 '13263 Hz
        la_twin.reductor.reduccion(1, 14, 60) = +-6.41 '14841 Hz
        la_twin.reductor.reduccion(1, 14, 61) = +-5.49 '16606 Hz
        la_twin.reductor.reduccion(1, 14, 62) = +-4.52 '18580 Hz
        la_twin.reductor.reduccion(1, 14, 63) = +-3.42 '20788 Hz
        la_twin.reductor.reduccion(1, 14, 64) = -2.43 '23258 Hz
        la_twin.reductor.reduccion(1, 14, 65) = +-1.56 '26014 Hz
        la_twin.reductor.reduccion(1, 14, 66) = -858 / 1000 '29089 Hz
        la_twin.reductor.reduccion(1, 14, 67) = +-318 / 1000 '32516 Hz
        la_twin.reductor.reduccion(1, 14, 68) = +25.6 / 1000 '36330 Hz
        la_twin.reductor.reduccion(1, 14, 69) = +120 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 14, 70) = +139 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 14, 71) = +30.9 / 1000 '50508 Hz

        'Angulamiento 150
        la_twin.reductor.reduccion(1, 14, 0) = -1.41 / 1000
        ' Slots 0 to 4 here are mixed in sign: -1.41 / 1000 = -0.00141, then 0.102, 0.149, 0.183
        ' and 0.0292. Slot 27, -14.3, is the deepest value in row 14 and ends at -15.07123.
        la_twin.reductor.reduccion(1, 14, 1) = +102 / 1000
        la_twin.reductor.reduccion(1, 14, 2) = +149 / 1000
        la_twin.reductor.reduccion(1, 14, 3) = +183 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 14, 4) = +29.2 / 1000 '1555 Hz
        la_twin.reductor.reduccion(1, 14, 5) = -328 / 1000 '1979 Hz
        la_twin.reductor.reduccion(1, 14, 6) = -860 / 1000 '2478 Hz
        la_twin.reductor.reduccion(1, 14, 7) = -1.58 '3053 Hz
        la_twin.reductor.reduccion(1, 14, 8) = +-2.44 '3706 Hz
        la_twin.reductor.reduccion(1, 14, 9) = +-3.5 '4438 Hz
        la_twin.reductor.reduccion(1, 14, 10) = +-4.52 '5249 Hz
        la_twin.reductor.reduccion(1, 14, 11) = +-5.56 '6140 Hz
        la_twin.reductor.reduccion(1, 14, 12) = +-6.41 '7110 Hz
        la_twin.reductor.reduccion(1, 14, 13) = -7.06 '8160 Hz
        la_twin.reductor.reduccion(1, 14, 14) = +-7.54 '9290 Hz
        la_twin.reductor.reduccion(1, 14, 15) = +-7.69 '10500 Hz
        la_twin.reductor.reduccion(1, 14, 16) = -8.05 '11790 Hz
        la_twin.reductor.reduccion(1, 14, 17) = +-8.75 '13170 Hz
        la_twin.reductor.reduccion(1, 14, 18) = -9.36 '14660 Hz
        la_twin.reductor.reduccion(1, 14, 19) = +-9.74 '16280 Hz
        la_twin.reductor.reduccion(1, 14, 20) = +-10.4 '18030 Hz
        la_twin.reductor.reduccion(1, 14, 21) = +-11.6 '19930 Hz
        la_twin.reductor.reduccion(1, 14, 22) = +-12.5 '21990 Hz
        la_twin.reductor.reduccion(1, 14, 23) = -12.8 '24230 Hz
        la_twin.reductor.reduccion(1, 14, 24) = +-13.1 '26660 Hz
        la_twin.reductor.reduccion(1, 14, 25) = -13.5 '29280 Hz
        la_twin.reductor.reduccion(1, 14, 26) = -13.9 '32120 Hz
        la_twin.reductor.reduccion(1, 14, 27) = +-14.3 '35200 Hz
        la_twin.reductor.reduccion(1, 14, 28) = -14.1 '38520 Hz
        la_twin.reductor.reduccion(1, 14, 29) = +-13.2 '42110 Hz
        la_twin.reductor.reduccion(1, 14, 30) = +-12.5 '45990 Hz
        la_twin.reductor.reduccion(1, 14, 31) = +-11.9 '50170 Hz
        la_twin.reductor.reduccion(1, 14, 32) = +-11.2 '54680 Hz
        la_twin.reductor.reduccion(1, 14, 33) = -10.6 '59550 Hz
        la_twin.reductor.reduccion(1, 14, 34) = +-10 '64820 Hz
        la_twin.reductor.reduccion(1, 14, 35) = +-9.53 '70510 Hz
        la_twin.reductor.reduccion(1, 14, 36) = +-9.11 '76680 Hz

        'Angulamiento 165
        la_twin.reductor.reduccion(1, 15, 36) = +-12.1 '1000 Hz
        ' Row 15 dips to -21.9 at slot 42, which ends at -21.9 - 1.93648 = -23.83648. Slot 71,
        ' -69.2 / 1000 = -0.0692, ends at -2.00568.
        la_twin.reductor.reduccion(1, 15, 37) = -12.3 '1118 Hz
        la_twin.reductor.reduccion(1, 15, 38) = -12.7 '1251 Hz
        la_twin.reductor.reduccion(1, 15, 39) = -12.6 '1400 Hz
        la_twin.reductor.reduccion(1, 15, 40) = -14.2 '1567 Hz
        la_twin.reductor.reduccion(1, 15, 41) = -19.3 '1754 Hz
        la_twin.reductor.reduccion(1, 15, 42) = -21.9 '1963 Hz
        la_twin.reductor.reduccion(1, 15, 43) = +-20.8 '2197 Hz
        la_twin.reductor.reduccion(1, 15, 44) = -19.2 '2458 Hz
        la_twin.reductor.reduccion(1, 15, 45) = -16.8 '2751 Hz
        la_twin.reductor.reduccion(1, 15, 46) = -14.9 '3079 Hz
        la_twin.reductor.reduccion(1, 15, 47) = -13.9 '3445 Hz
        la_twin.reductor.reduccion(1, 15, 48) = +-12.9 '3854 Hz
        la_twin.reductor.reduccion(1, 15, 49) = -11.9 '4312 Hz
        la_twin.reductor.reduccion(1, 15, 50) = +-11 '4825 Hz
        la_twin.reductor.reduccion(1, 15, 51) = +-9.92 '5399 Hz
        la_twin.reductor.reduccion(1, 15, 52) = -9.08 '6041 Hz
        la_twin.reductor.reduccion(1, 15, 53) = +-8.56 '6759 Hz
        la_twin.reductor.reduccion(1, 15, 54) = -7.99 '7563 Hz
        la_twin.reductor.reduccion(1, 15, 55) = +-7.31 '8462 Hz
        la_twin.reductor.reduccion(1, 15, 56) = +-6.69 '9470 Hz
        la_twin.reductor.reduccion(1, 15, 57) = -6.11 '10595 Hz
        la_twin.reductor.reduccion(1, 15, 58) = +-5.6 '11854 Hz
        la_twin.reductor.reduccion(1, 15, 59) = +-5.32 '13263 Hz
        la_twin.reductor.reduccion(1, 15, 60) = +-4.81 '14841 Hz
        la_twin.reductor.reduccion(1, 15, 61) = +-3.88 '16606 Hz
        la_twin.reductor.reduccion(1, 15, 62) = +-3.07 '18580 Hz
        la_twin.reductor.reduccion(1, 15, 63) = -2.4 '20788 Hz
        la_twin.reductor.reduccion(1, 15, 64) = -1.81 '23258 Hz
        la_twin.reductor.reduccion(1, 15, 65) = +-1.25 '26014 Hz
        la_twin.reductor.reduccion(1, 15, 66) = +-852 / 1000 '29089 Hz
        la_twin.reductor.reduccion(1, 15, 67) = +-651 / 1000 '32516 Hz
        la_twin.reductor.reduccion(1, 15, 68) = +-497 / 1000 '36330 Hz
        la_twin.reductor.reduccion(1, 15, 69) = +-414 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 15, 70) = +-296 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 15, 71) = +-69.2 / 1000 '50508 Hz

        'Angulamiento 165
        la_twin.reductor.reduccion(1, 15, 0) = +2 / 1000
        ' Slot 0 is written +2 / 1000 and stored as 0.002. Slots 29 and 30 both hold -21.9 and end
        ' at -23.83648, the same as slot 42 in the first part.
        la_twin.reductor.reduccion(1, 15, 1) = +-162 / 1000
        la_twin.reductor.reduccion(1, 15, 2) = +-300 / 1000
        la_twin.reductor.reduccion(1, 15, 3) = +-378 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 15, 4) = +-491 / 1000 '1555 Hz
        la_twin.reductor.reduccion(1, 15, 5) = +-596 / 1000 '1979 Hz
        la_twin.reductor.reduccion(1, 15, 6) = +-851 / 1000 '2478 Hz
        la_twin.reductor.reduccion(1, 15, 7) = -1.29 '3053 Hz
        la_twin.reductor.reduccion(1, 15, 8) = -1.81 '3706 Hz
        la_twin.reductor.reduccion(1, 15, 9) = -2.38 '4438 Hz
        la_twin.reductor.reduccion(1, 15, 10) = -3.07 '5249 Hz
        la_twin.reductor.reduccion(1, 15, 11) = +-4.06 '6140 Hz
        la_twin.reductor.reduccion(1, 15, 12) = +-4.81 '7110 Hz
        la_twin.reductor.reduccion(1, 15, 13) = +-5.17 '8160 Hz
        la_twin.reductor.reduccion(1, 15, 14) = +-5.6 '9290 Hz
        la_twin.reductor.reduccion(1, 15, 15) = -6.12 '10500 Hz
        la_twin.reductor.reduccion(1, 15, 16) = +-6.69 '11790 Hz
        la_twin.reductor.reduccion(1, 15, 17) = +-7.37 '13170 Hz
        la_twin.reductor.reduccion(1, 15, 18) = +-7.98 '14660 Hz
        la_twin.reductor.reduccion(1, 15, 19) = -8.43 '16280 Hz
        la_twin.reductor.reduccion(1, 15, 20) = +-9.08 '18030 Hz
        la_twin.reductor.reduccion(1, 15, 21) = +-10 '19930 Hz
        la_twin.reductor.reduccion(1, 15, 22) = -11 '21990 Hz
        la_twin.reductor.reduccion(1, 15, 23) = -12 '24230 Hz
        la_twin.reductor.reduccion(1, 15, 24) = -12.9 '26660 Hz
        la_twin.reductor.reduccion(1, 15, 25) = +-13.6 '29280 Hz
        la_twin.reductor.reduccion(1, 15, 26) = +-14.9 '32120 Hz
        la_twin.reductor.reduccion(1, 15, 27) = +-17.3 '35200 Hz
        la_twin.reductor.reduccion(1, 15, 28) = +-19.3 '38520 Hz
        la_twin.reductor.reduccion(1, 15, 29) = -21.9 '42110 Hz
        la_twin.reductor.reduccion(1, 15, 30) = -21.9 '45990 Hz
        la_twin.reductor.reduccion(1, 15, 31) = +-17.2 '50170 Hz
        la_twin.reductor.reduccion(1, 15, 32) = +-14.1 '54680 Hz
        la_twin.reductor.reduccion(1, 15, 33) = +-13.3 '59550 Hz
        la_twin.reductor.reduccion(1, 15, 34) = -12.7 '64820 Hz
        la_twin.reductor.reduccion(1, 15, 35) = +-12.3 '70510 Hz
        la_twin.reductor.reduccion(1, 15, 36) = +-12.1 '76680 Hz

        'Angulamiento 180
        la_twin.reductor.reduccion(1, 16, 36) = -14.5 '1000 Hz
        ' Every entry in this part of row 16 is negative, with the deepest, -23.2, in slots 41 and
        ' 42; the 0.68304 offset brings them to -23.88304, and slot 36's -14.5 to -15.18304.
        la_twin.reductor.reduccion(1, 16, 37) = -14.8 '1118 Hz
        la_twin.reductor.reduccion(1, 16, 38) = -16.2 '1251 Hz
        la_twin.reductor.reduccion(1, 16, 39) = +-19.8 '1400 Hz
        la_twin.reductor.reduccion(1, 16, 40) = -22.2 '1567 Hz
        la_twin.reductor.reduccion(1, 16, 41) = -23.2 '1754 Hz
        la_twin.reductor.reduccion(1, 16, 42) = -23.2 '1963 Hz
        la_twin.reductor.reduccion(1, 16, 43) = -21.9 '2197 Hz
        la_twin.reductor.reduccion(1, 16, 44) = -20.3 '2458 Hz
        la_twin.reductor.reduccion(1, 16, 45) = -18.2 '2751 Hz
        la_twin.reductor.reduccion(1, 16, 46) = -16.9 '3079 Hz
        la_twin.reductor.reduccion(1, 16, 47) = -16.7 '3445 Hz
        la_twin.reductor.reduccion(1, 16, 48) = -16.9 '3854 Hz
        la_twin.reductor.reduccion(1, 16, 49) = -17.8 '4312 Hz
        la_twin.reductor.reduccion(1, 16, 50) = -17.9 '4825 Hz
        la_twin.reductor.reduccion(1, 16, 51) = -16.5 '5399 Hz
        la_twin.reductor.reduccion(1, 16, 52) = -15.3 '6041 Hz
        la_twin.reductor.reduccion(1, 16, 53) = -14.4 '6759 Hz
        la_twin.reductor.reduccion(1, 16, 54) = -13.5 '7563 Hz
        la_twin.reductor.reduccion(1, 16, 55) = -12.6 '8462 Hz
        la_twin.reductor.reduccion(1, 16, 56) = -11.9 '9470 Hz
        la_twin.reductor.reduccion(1, 16, 57) = -11.5 '10595 Hz
        la_twin.reductor.reduccion(1, 16, 58) = -11 '11854 Hz
        la_twin.reductor.reduccion(1, 16, 59) = +-10.5 '13263 Hz
        la_twin.reductor.reduccion(1, 16, 60) = -9.43 '14841 Hz
        la_twin.reductor.reduccion(1, 16, 61) = -7.15 '16606 Hz
        la_twin.reductor.reduccion(1, 16, 62) = -5.31 '18580 Hz
        la_twin.reductor.reduccion(1, 16, 63) = -3.93 '20788 Hz
        la_twin.reductor.reduccion(1, 16, 64) = -3.01 '23258 Hz
        la_twin.reductor.reduccion(1, 16, 65) = -2.74 '26014 Hz
        la_twin.reductor.reduccion(1, 16, 66) = +-2.42 '29089 Hz
        la_twin.reductor.reduccion(1, 16, 67) = +-2.06 '32516 Hz
        la_twin.reductor.reduccion(1, 16, 68) = +-1.57 '36330 Hz
        la_twin.reductor.reduccion(1, 16, 69) = -785 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 16, 70) = +-262 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 16, 71) = +-68.5 / 1000 '50508 Hz

        'Angulamiento 180
        la_twin.reductor.reduccion(1, 16, 0) = -675 / 1000000
        ' Slot 0 is -675 / 1000000 = -0.000675, and slot 1 here is 2.56 / 1000 = 0.00256. Slot 31,
        ' -23.3, is the deepest value in row 16 and ends at -23.98304.
        la_twin.reductor.reduccion(1, 16, 1) = +2.56 / 1000
        la_twin.reductor.reduccion(1, 16, 2) = +-270 / 1000
        la_twin.reductor.reduccion(1, 16, 3) = +-981 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 16, 4) = -1.58 '1555 Hz
        la_twin.reductor.reduccion(1, 16, 5) = +-2.03 '1979 Hz
        la_twin.reductor.reduccion(1, 16, 6) = +-2.41 '2478 Hz
        la_twin.reductor.reduccion(1, 16, 7) = +-2.49 '3053 Hz
        la_twin.reductor.reduccion(1, 16, 8) = +-2.99 '3706 Hz
        la_twin.reductor.reduccion(1, 16, 9) = +-3.93 '4438 Hz
        la_twin.reductor.reduccion(1, 16, 10) = +-5.32 '5249 Hz
        la_twin.reductor.reduccion(1, 16, 11) = +-7.69 '6140 Hz
        la_twin.reductor.reduccion(1, 16, 12) = +-9.43 '7110 Hz
        la_twin.reductor.reduccion(1, 16, 13) = +-10.3 '8160 Hz
        la_twin.reductor.reduccion(1, 16, 14) = +-11 '9290 Hz
        la_twin.reductor.reduccion(1, 16, 15) = +-11.4 '10500 Hz
        la_twin.reductor.reduccion(1, 16, 16) = +-11.9 '11790 Hz
        la_twin.reductor.reduccion(1, 16, 17) = +-12.7 '13170 Hz
        la_twin.reductor.reduccion(1, 16, 18) = +-13.5 '14660 Hz
        la_twin.reductor.reduccion(1, 16, 19) = +-14.3 '16280 Hz
        la_twin.reductor.reduccion(1, 16, 20) = +-15.3 '18030 Hz
        la_twin.reductor.reduccion(1, 16, 21) = -17.1 '19930 Hz
        la_twin.reductor.reduccion(1, 16, 22) = -17.9 '21990 Hz
        la_twin.reductor.reduccion(1, 16, 23) = -17.2 '24230 Hz
        la_twin.reductor.reduccion(1, 16, 24) = -16.8 '26660 Hz
        la_twin.reductor.reduccion(1, 16, 25) = -16.4 '29280 Hz
        la_twin.reductor.reduccion(1, 16, 26) = -16.9 '32120 Hz
        la_twin.reductor.reduccion(1, 16, 27) = -18.7 '35200 Hz
        la_twin.reductor.reduccion(1, 16, 28) = -20.4 '38520 Hz
        la_twin.reductor.reduccion(1, 16, 29) = -22.3 '42110 Hz
        la_twin.reductor.reduccion(1, 16, 30) = +-23.2 '45990 Hz
        la_twin.reductor.reduccion(1, 16, 31) = -23.3 '50170 Hz
        la_twin.reductor.reduccion(1, 16, 32) = -22.1 '54680 Hz
        la_twin.reductor.reduccion(1, 16, 33) = -18.6 '59550 Hz
        la_twin.reductor.reduccion(1, 16, 34) = -16.2 '64820 Hz
        la_twin.reductor.reduccion(1, 16, 35) = -14.8 '70510 Hz
        la_twin.reductor.reduccion(1, 16, 36) = -14.5 '76680 Hz

        'Angulamiento 195
        la_twin.reductor.reduccion(1, 17, 36) = -15 '1000 Hz
        ' This part of row 17 holds only negative values, the deepest being -24.9 at slot 51,
        ' which ends at -24.9 - 2.43871 = -27.33871.
        la_twin.reductor.reduccion(1, 17, 37) = -18.2 '1118 Hz
        la_twin.reductor.reduccion(1, 17, 38) = -19.5 '1251 Hz
        la_twin.reductor.reduccion(1, 17, 39) = -17.8 '1400 Hz
        la_twin.reductor.reduccion(1, 17, 40) = -16.9 '1567 Hz
        la_twin.reductor.reduccion(1, 17, 41) = -17.9 '1754 Hz
        la_twin.reductor.reduccion(1, 17, 42) = -17.3 '1963 Hz
        la_twin.reductor.reduccion(1, 17, 43) = -14.2 '2197 Hz
        la_twin.reductor.reduccion(1, 17, 44) = -12.2 '2458 Hz
        la_twin.reductor.reduccion(1, 17, 45) = -11.3 '2751 Hz
        la_twin.reductor.reduccion(1, 17, 46) = -11.8 '3079 Hz
        la_twin.reductor.reduccion(1, 17, 47) = -14.2 '3445 Hz
        la_twin.reductor.reduccion(1, 17, 48) = -17 '3854 Hz
        la_twin.reductor.reduccion(1, 17, 49) = -20.9 '4312 Hz
        la_twin.reductor.reduccion(1, 17, 50) = -23.4 '4825 Hz
        la_twin.reductor.reduccion(1, 17, 51) = -24.9 '5399 Hz
        la_twin.reductor.reduccion(1, 17, 52) = -23.5 '6041 Hz
        la_twin.reductor.reduccion(1, 17, 53) = -17.4 '6759 Hz
        la_twin.reductor.reduccion(1, 17, 54) = -13.2 '7563 Hz
        la_twin.reductor.reduccion(1, 17, 55) = -12 '8462 Hz
        la_twin.reductor.reduccion(1, 17, 56) = -10.8 '9470 Hz
        la_twin.reductor.reduccion(1, 17, 57) = -9.54 '10595 Hz
        la_twin.reductor.reduccion(1, 17, 58) = -8.39 '11854 Hz
        la_twin.reductor.reduccion(1, 17, 59) = -7.34 '13263 Hz
        la_twin.reductor.reduccion(1, 17, 60) = -6.51 '14841 Hz
        la_twin.reductor.reduccion(1, 17, 61) = -6.02 '16606 Hz
        la_twin.reductor.reduccion(1, 17, 62) = -5.46 '18580 Hz
        la_twin.reductor.reduccion(1, 17, 63) = -4.95 '20788 Hz
        la_twin.reductor.reduccion(1, 17, 64) = -4.02 '23258 Hz
        la_twin.reductor.reduccion(1, 17, 65) = -2.2 '26014 Hz
        la_twin.reductor.reduccion(1, 17, 66) = -1.02 '29089 Hz
        la_twin.reductor.reduccion(1, 17, 67) = -696 / 1000 '32516 Hz
        la_twin.reductor.reduccion(1, 17, 68) = -616 / 1000 '36330 Hz
        la_twin.reductor.reduccion(1, 17, 69) = -1.01 '40571 Hz
        la_twin.reductor.reduccion(1, 17, 70) = -1.01 '45283 Hz
        la_twin.reductor.reduccion(1, 17, 71) = -228 / 1000 '50508 Hz

        'Angulamiento 195
        la_twin.reductor.reduccion(1, 17, 0) = +9.37 / 1000
        ' Slot 0 is 9.37 / 1000 = 0.00937, the one positive entry in row 17. Slot 2 is a plain
        ' -1.02 with no Hz label, and slot 21, -24.3, ends at -26.73871.
        la_twin.reductor.reduccion(1, 17, 1) = +-690 / 1000
        la_twin.reductor.reduccion(1, 17, 2) = -1.02
        la_twin.reductor.reduccion(1, 17, 3) = -710 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 17, 4) = +-583 / 1000 '1555 Hz
        la_twin.reductor.reduccion(1, 17, 5) = -476 / 1000 '1979 Hz
        la_twin.reductor.reduccion(1, 17, 6) = -1.03 '2478 Hz
        la_twin.reductor.reduccion(1, 17, 7) = -2.73 '3053 Hz
        la_twin.reductor.reduccion(1, 17, 8) = -4.04 '3706 Hz
        la_twin.reductor.reduccion(1, 17, 9) = -4.79 '4438 Hz
        la_twin.reductor.reduccion(1, 17, 10) = -5.45 '5249 Hz
        la_twin.reductor.reduccion(1, 17, 11) = -5.87 '6140 Hz
        la_twin.reductor.reduccion(1, 17, 12) = -6.51 '7110 Hz
        la_twin.reductor.reduccion(1, 17, 13) = -7.38 '8160 Hz
        la_twin.reductor.reduccion(1, 17, 14) = -8.39 '9290 Hz
        la_twin.reductor.reduccion(1, 17, 15) = -9.62 '10500 Hz
        la_twin.reductor.reduccion(1, 17, 16) = -10.8 '11790 Hz
        la_twin.reductor.reduccion(1, 17, 17) = -11 '13170 Hz
        la_twin.reductor.reduccion(1, 17, 18) = +-13.3 '14660 Hz
        la_twin.reductor.reduccion(1, 17, 19) = +-19.8 '16280 Hz
        la_twin.reductor.reduccion(1, 17, 20) = +-23.6 '18030 Hz
        la_twin.reductor.reduccion(1, 17, 21) = -24.3 '19930 Hz
        la_twin.reductor.reduccion(1, 17, 22) = +-23.3 '21990 Hz
        la_twin.reductor.reduccion(1, 17, 23) = -20 '24230 Hz
        la_twin.reductor.reduccion(1, 17, 24) = -16.9 '26660 Hz
        la_twin.reductor.reduccion(1, 17, 25) = -13.7 '29280 Hz
        la_twin.reductor.reduccion(1, 17, 26) = -11.8 '32120 Hz
        la_twin.reductor.reduccion(1, 17, 27) = -11.4 '35200 Hz
        la_twin.reductor.reduccion(1, 17, 28) = +-12.3 '38520 Hz
        la_twin.reductor.reduccion(1, 17, 29) = +-15.5 '42110 Hz
        la_twin.reductor.reduccion(1, 17, 30) = +-17.4 '45990 Hz
        la_twin.reductor.reduccion(1, 17, 31) = +-16.8 '50170 Hz
        la_twin.reductor.reduccion(1, 17, 32) = +-16.9 '54680 Hz
        la_twin.reductor.reduccion(1, 17, 33) = -19.1 '59550 Hz
        la_twin.reductor.reduccion(1, 17, 34) = +-19.6 '64820 Hz
        la_twin.reductor.reduccion(1, 17, 35) = -18.2 '70510 Hz
        la_twin.reductor.reduccion(1, 17, 36) = -15 '76680 Hz

        'Angulamiento 210
        la_twin.reductor.reduccion(1, 18, 36) = -20.6 '1000 Hz
        ' Row 18 reaches -28.8 at slot 46, which ends at -29.88602 after the 1.08602 offset. Slot
        ' 71, -211 / 1000 = -0.211, ends at -1.29702.
        la_twin.reductor.reduccion(1, 18, 37) = -20.7 '1118 Hz
        la_twin.reductor.reduccion(1, 18, 38) = -20.9 '1251 Hz
        la_twin.reductor.reduccion(1, 18, 39) = -21.5 '1400 Hz
        la_twin.reductor.reduccion(1, 18, 40) = -21.8 '1567 Hz
        la_twin.reductor.reduccion(1, 18, 41) = -21.8 '1754 Hz
        la_twin.reductor.reduccion(1, 18, 42) = -21.6 '1963 Hz
        la_twin.reductor.reduccion(1, 18, 43) = -20.6 '2197 Hz
        la_twin.reductor.reduccion(1, 18, 44) = -21.6 '2458 Hz
        la_twin.reductor.reduccion(1, 18, 45) = -26.3 '2751 Hz
        la_twin.reductor.reduccion(1, 18, 46) = -28.8 '3079 Hz
        la_twin.reductor.reduccion(1, 18, 47) = -28.7 '3445 Hz
        la_twin.reductor.reduccion(1, 18, 48) = -26.5 '3854 Hz
        la_twin.reductor.reduccion(1, 18, 49) = -20.8 '4312 Hz
        la_twin.reductor.reduccion(1, 18, 50) = -17.5 '4825 Hz
        la_twin.reductor.reduccion(1, 18, 51) = -17.9 '5399 Hz
        la_twin.reductor.reduccion(1, 18, 52) = -18.1 '6041 Hz
        la_twin.reductor.reduccion(1, 18, 53) = -17.7 '6759 Hz
        la_twin.reductor.reduccion(1, 18, 54) = -17 '7563 Hz
        la_twin.reductor.reduccion(1, 18, 55) = -15.5 '8462 Hz
        la_twin.reductor.reduccion(1, 18, 56) = -14.7 '9470 Hz
        la_twin.reductor.reduccion(1, 18, 57) = -15.6 '10595 Hz
        la_twin.reductor.reduccion(1, 18, 58) = -15.2 '11854 Hz
        la_twin.reductor.reduccion(1, 18, 59) = -12.6 '13263 Hz
        la_twin.reductor.reduccion(1, 18, 60) = -10.6 '14841 Hz
        la_twin.reductor.reduccion(1, 18, 61) = -9.74 '16606 Hz
        la_twin.reductor.reduccion(1, 18, 62) = -8.59 '18580 Hz
        la_twin.reductor.reduccion(1, 18, 63) = -6.89 '20788 Hz
        la_twin.reductor.reduccion(1, 18, 64) = -5.5 '23258 Hz
        la_twin.reductor.reduccion(1, 18, 65) = -4.42 '26014 Hz
        la_twin.reductor.reduccion(1, 18, 66) = -3.7 '29089 Hz
        la_twin.reductor.reduccion(1, 18, 67) = -3.66 '32516 Hz
        la_twin.reductor.reduccion(1, 18, 68) = -3.16 '36330 Hz
        la_twin.reductor.reduccion(1, 18, 69) = -1.84 '40571 Hz
        la_twin.reductor.reduccion(1, 18, 70) = -856 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 18, 71) = -211 / 1000 '50508 Hz

        'Angulamiento 210
        la_twin.reductor.reduccion(1, 18, 0) = +2.2 / 1000
        ' Slot 0 is 2.2 / 1000 = 0.0022. Slot 25, -28.9, is the deepest value in row 18 and ends
        ' at -29.98602.
        la_twin.reductor.reduccion(1, 18, 1) = -243 / 1000
        la_twin.reductor.reduccion(1, 18, 2) = -885 / 1000
        la_twin.reductor.reduccion(1, 18, 3) = -2.26 '1238 Hz
        la_twin.reductor.reduccion(1, 18, 4) = -3.17 '1555 Hz
        la_twin.reductor.reduccion(1, 18, 5) = -3.26 '1979 Hz
        la_twin.reductor.reduccion(1, 18, 6) = -3.67 '2478 Hz
        la_twin.reductor.reduccion(1, 18, 7) = -4.43 '3053 Hz
        la_twin.reductor.reduccion(1, 18, 8) = -5.51 '3706 Hz
        la_twin.reductor.reduccion(1, 18, 9) = -7.18 '4438 Hz
        la_twin.reductor.reduccion(1, 18, 10) = -8.59 '5249 Hz
        la_twin.reductor.reduccion(1, 18, 11) = -9.28 '6140 Hz
        la_twin.reductor.reduccion(1, 18, 12) = -10.6 '7110 Hz
        la_twin.reductor.reduccion(1, 18, 13) = -13.6 '8160 Hz
        la_twin.reductor.reduccion(1, 18, 14) = -15.2 '9290 Hz
        la_twin.reductor.reduccion(1, 18, 15) = -14.6 '10500 Hz
        la_twin.reductor.reduccion(1, 18, 16) = -14.7 '11790 Hz
        la_twin.reductor.reduccion(1, 18, 17) = -16 '13170 Hz
        la_twin.reductor.reduccion(1, 18, 18) = -17 '14660 Hz
        la_twin.reductor.reduccion(1, 18, 19) = -17.8 '16280 Hz
        la_twin.reductor.reduccion(1, 18, 20) = -18 '18030 Hz
        la_twin.reductor.reduccion(1, 18, 21) = -16.5 '19930 Hz
        la_twin.reductor.reduccion(1, 18, 22) = -17.5 '21990 Hz
        la_twin.reductor.reduccion(1, 18, 23) = -22.9 '24230 Hz
        la_twin.reductor.reduccion(1, 18, 24) = -26.7 '26660 Hz
        la_twin.reductor.reduccion(1, 18, 25) = -28.9 '29280 Hz
        la_twin.reductor.reduccion(1, 18, 26) = -28.7 '32120 Hz
        la_twin.reductor.reduccion(1, 18, 27) = -24.2 '35200 Hz
        la_twin.reductor.reduccion(1, 18, 28) = -21.5 '38520 Hz
        la_twin.reductor.reduccion(1, 18, 29) = -21.6 '42110 Hz
        la_twin.reductor.reduccion(1, 18, 30) = -21.7 '45990 Hz
        la_twin.reductor.reduccion(1, 18, 31) = -21.9 '50170 Hz
        la_twin.reductor.reduccion(1, 18, 32) = -21.8 '54680 Hz
        la_twin.reductor.reduccion(1, 18, 33) = -21.3 '59550 Hz
        la_twin.reductor.reduccion(1, 18, 34) = -20.9 '64820 Hz
        la_twin.reductor.reduccion(1, 18, 35) = -20.7 '70510 Hz
        la_twin.reductor.reduccion(1, 18, 36) = -20.6 '76680 Hz

        'Angulamiento 225
        la_twin.reductor.reduccion(1, 19, 36) = -12.6 '1000 Hz
        ' Row 19's slot 48, -27.9, ends at -28.9075 after the 1.0075 offset, and slot 36, -12.6,
        ' ends at -13.6075.
        la_twin.reductor.reduccion(1, 19, 37) = -15.5 '1118 Hz
        la_twin.reductor.reduccion(1, 19, 38) = -17.8 '1251 Hz
        la_twin.reductor.reduccion(1, 19, 39) = -20.5 '1400 Hz
        la_twin.reductor.reduccion(1, 19, 40) = -21 '1567 Hz
        la_twin.reductor.reduccion(1, 19, 41) = -17.5 '1754 Hz
        la_twin.reductor.reduccion(1, 19, 42) = -15.9 '1963 Hz
        la_twin.reductor.reduccion(1, 19, 43) = -17 '2197 Hz
        la_twin.reductor.reduccion(1, 19, 44) = -18.6 '2458 Hz
        la_twin.reductor.reduccion(1, 19, 45) = -20.8 '2751 Hz
        la_twin.reductor.reduccion(1, 19, 46) = -23.2 '3079 Hz
        la_twin.reductor.reduccion(1, 19, 47) = -26.5 '3445 Hz
        la_twin.reductor.reduccion(1, 19, 48) = -27.9 '3854 Hz
        la_twin.reductor.reduccion(1, 19, 49) = -26.6 '4312 Hz
        la_twin.reductor.reduccion(1, 19, 50) = -25.9 '4825 Hz
        la_twin.reductor.reduccion(1, 19, 51) = -27 '5399 Hz
        la_twin.reductor.reduccion(1, 19, 52) = -26.3 '6041 Hz
        la_twin.reductor.reduccion(1, 19, 53) = -22 '6759 Hz
        la_twin.reductor.reduccion(1, 19, 54) = -19.5 '7563 Hz
        la_twin.reductor.reduccion(1, 19, 55) = -19.7 '8462 Hz
        la_twin.reductor.reduccion(1, 19, 56) = -19.6 '9470 Hz
        la_twin.reductor.reduccion(1, 19, 57) = -18.9 '10595 Hz
        la_twin.reductor.reduccion(1, 19, 58) = -18.6 '11854 Hz
        la_twin.reductor.reduccion(1, 19, 59) = -19.8 '13263 Hz
        la_twin.reductor.reduccion(1, 19, 60) = -19.2 '14841 Hz
        la_twin.reductor.reduccion(1, 19, 61) = -15.2 '16606 Hz
        la_twin.reductor.reduccion(1, 19, 62) = -12.4 '18580 Hz
        la_twin.reductor.reduccion(1, 19, 63) = -11.9 '20788 Hz
        la_twin.reductor.reduccion(1, 19, 64) = -10.5 '23258 Hz
        la_twin.reductor.reduccion(1, 19, 65) = -7.34 '26014 Hz
        la_twin.reductor.reduccion(1, 19, 66) = -5.22 '29089 Hz
        la_twin.reductor.reduccion(1, 19, 67) = -4.74 '32516 Hz
        la_twin.reductor.reduccion(1, 19, 68) = -4.11 '36330 Hz
        la_twin.reductor.reduccion(1, 19, 69) = -3.3 '40571 Hz
        la_twin.reductor.reduccion(1, 19, 70) = -2.29 '45283 Hz
        la_twin.reductor.reduccion(1, 19, 71) = -537 / 1000 '50508 Hz

        'Angulamiento 225
        la_twin.reductor.reduccion(1, 19, 0) = +15.2 / 1000
        ' Slot 0 is 15.2 / 1000 = 0.0152. Slots 1 and 2 are plain decimals, -1.21 and -2.34, with
        ' no Hz label, and slot 24, -28, ends at -29.0075.
        la_twin.reductor.reduccion(1, 19, 1) = -1.21
        la_twin.reductor.reduccion(1, 19, 2) = -2.34
        la_twin.reductor.reduccion(1, 19, 3) = -3.31 '1238 Hz
        la_twin.reductor.reduccion(1, 19, 4) = -4.08 '1555 Hz
        la_twin.reductor.reduccion(1, 19, 5) = -4.11 '1979 Hz
        la_twin.reductor.reduccion(1, 19, 6) = -5.23 '2478 Hz
        la_twin.reductor.reduccion(1, 19, 7) = -8.32 '3053 Hz
        la_twin.reductor.reduccion(1, 19, 8) = -10.5 '3706 Hz
        la_twin.reductor.reduccion(1, 19, 9) = -10.9 '4438 Hz
        la_twin.reductor.reduccion(1, 19, 10) = -12.4 '5249 Hz
        la_twin.reductor.reduccion(1, 19, 11) = -16.7 '6140 Hz
        la_twin.reductor.reduccion(1, 19, 12) = -19.2 '7110 Hz
        la_twin.reductor.reduccion(1, 19, 13) = -18.7 '8160 Hz
        la_twin.reductor.reduccion(1, 19, 14) = -18.6 '9290 Hz
        la_twin.reductor.reduccion(1, 19, 15) = -19.2 '10500 Hz
        la_twin.reductor.reduccion(1, 19, 16) = -19.6 '11790 Hz
        la_twin.reductor.reduccion(1, 19, 17) = -18.6 '13170 Hz
        la_twin.reductor.reduccion(1, 19, 18) = -19.5 '14660 Hz
        la_twin.reductor.reduccion(1, 19, 19) = -23.8 '16280 Hz
        la_twin.reductor.reduccion(1, 19, 20) = -26.3 '18030 Hz
        la_twin.reductor.reduccion(1, 19, 21) = -25.7 '19930 Hz
        la_twin.reductor.reduccion(1, 19, 22) = -25.9 '21990 Hz
        la_twin.reductor.reduccion(1, 19, 23) = -27.8 '24230 Hz
        la_twin.reductor.reduccion(1, 19, 24) = -28 '26660 Hz
        la_twin.reductor.reduccion(1, 19, 25) = -25.5 '29280 Hz
        la_twin.reductor.reduccion(1, 19, 26) = -23.1 '32120 Hz
        la_twin.reductor.reduccion(1, 19, 27) = -20.6 '35200 Hz
        la_twin.reductor.reduccion(1, 19, 28) = -18.5 '38520 Hz
        la_twin.reductor.reduccion(1, 19, 29) = -16.3 '42110 Hz
        la_twin.reductor.reduccion(1, 19, 30) = -16 '45990 Hz
        la_twin.reductor.reduccion(1, 19, 31) = +-19.5 '50170 Hz
        la_twin.reductor.reduccion(1, 19, 32) = -21 '54680 Hz
        la_twin.reductor.reduccion(1, 19, 33) = -19.7 '59550 Hz
        la_twin.reductor.reduccion(1, 19, 34) = -17.8 '64820 Hz
        la_twin.reductor.reduccion(1, 19, 35) = -15.5 '70510 Hz
        la_twin.reductor.reduccion(1, 19, 36) = -12.6 '76680 Hz

        'Angulamiento 240
        la_twin.reductor.reduccion(1, 20, 36) = -26.8 '1000 Hz
        ' Row 20's offset is 1.06609: slot 36, -26.8, ends at -27.86609, and slot 71, -714 / 1000
        ' = -0.714, ends at -1.78009.
        la_twin.reductor.reduccion(1, 20, 37) = -25.6 '1118 Hz
        la_twin.reductor.reduccion(1, 20, 38) = -24.2 '1251 Hz
        la_twin.reductor.reduccion(1, 20, 39) = -22.4 '1400 Hz
        la_twin.reductor.reduccion(1, 20, 40) = -20.8 '1567 Hz
        la_twin.reductor.reduccion(1, 20, 41) = -19.1 '1754 Hz
        la_twin.reductor.reduccion(1, 20, 42) = -17.9 '1963 Hz
        la_twin.reductor.reduccion(1, 20, 43) = -16.7 '2197 Hz
        la_twin.reductor.reduccion(1, 20, 44) = -17.5 '2458 Hz
        la_twin.reductor.reduccion(1, 20, 45) = -21.3 '2751 Hz
        la_twin.reductor.reduccion(1, 20, 46) = -24.3 '3079 Hz
        la_twin.reductor.reduccion(1, 20, 47) = -26.5 '3445 Hz
        la_twin.reductor.reduccion(1, 20, 48) = -27.3 '3854 Hz
        la_twin.reductor.reduccion(1, 20, 49) = -25.6 '4312 Hz
        la_twin.reductor.reduccion(1, 20, 50) = -24.9 '4825 Hz
        la_twin.reductor.reduccion(1, 20, 51) = -26.1 '5399 Hz
        la_twin.reductor.reduccion(1, 20, 52) = -26 '6041 Hz
        la_twin.reductor.reduccion(1, 20, 53) = -23.5 '6759 Hz
        la_twin.reductor.reduccion(1, 20, 54) = -22.4 '7563 Hz
        la_twin.reductor.reduccion(1, 20, 55) = -23.8 '8462 Hz
        la_twin.reductor.reduccion(1, 20, 56) = -24.2 '9470 Hz
        la_twin.reductor.reduccion(1, 20, 57) = -23.3 '10595 Hz
        la_twin.reductor.reduccion(1, 20, 58) = -22.2 '11854 Hz
        la_twin.reductor.reduccion(1, 20, 59) = -21.2 '13263 Hz
        la_twin.reductor.reduccion(1, 20, 60) = -20 '14841 Hz
        la_twin.reductor.reduccion(1, 20, 61) = -17.9 '16606 Hz
        la_twin.reductor.reduccion(1, 20, 62) = -17 '18580 Hz
        la_twin.reductor.reduccion(1, 20, 63) = -18.4 '20788 Hz
        la_twin.reductor.reduccion(1, 20, 64) = -18.5 '23258 Hz
        la_twin.reductor.reduccion(1, 20, 65) = -17 '26014 Hz
        la_twin.reductor.reduccion(1, 20, 66) = -14.6 '29089 Hz
        la_twin.reductor.reduccion(1, 20, 67) = -10.6 '32516 Hz
        la_twin.reductor.reduccion(1, 20, 68) = -7.3 '36330 Hz
        la_twin.reductor.reduccion(1, 20, 69) = -5.02 '40571 Hz
        la_twin.reductor.reduccion(1, 20, 70) = -2.99 '45283 Hz
        la_twin.reductor.reduccion(1, 20, 71) = -714 / 1000 '50508 Hz

        'Angulamiento 240
        la_twin.reductor.reduccion(1, 20, 0) = +16.1 / 1000
        ' Slot 0 is 16.1 / 1000 = 0.0161. Slot 24, -27.4, ends at -28.46609.
        la_twin.reductor.reduccion(1, 20, 1) = -1.35
        la_twin.reductor.reduccion(1, 20, 2) = -3.02
        la_twin.reductor.reduccion(1, 20, 3) = -4.77 '1238 Hz
        la_twin.reductor.reduccion(1, 20, 4) = -7.33 '1555 Hz
        la_twin.reductor.reduccion(1, 20, 5) = -11.4 '1979 Hz
        la_twin.reductor.reduccion(1, 20, 6) = -14.7 '2478 Hz
        la_twin.reductor.reduccion(1, 20, 7) = -17.3 '3053 Hz
        la_twin.reductor.reduccion(1, 20, 8) = -18.5 '3706 Hz
        la_twin.reductor.reduccion(1, 20, 9) = -17.2 '4438 Hz
        la_twin.reductor.reduccion(1, 20, 10) = -17 '5249 Hz
        la_twin.reductor.reduccion(1, 20, 11) = -18.6 '6140 Hz
        la_twin.reductor.reduccion(1, 20, 12) = -20 '7110 Hz
        la_twin.reductor.reduccion(1, 20, 13) = -21.2 '8160 Hz
        la_twin.reductor.reduccion(1, 20, 14) = -22.2 '9290 Hz
        la_twin.reductor.reduccion(1, 20, 15) = -23.7 '10500 Hz
        la_twin.reductor.reduccion(1, 20, 16) = -24.2 '11790 Hz
        la_twin.reductor.reduccion(1, 20, 17) = -22.6 '13170 Hz
        la_twin.reductor.reduccion(1, 20, 18) = -22.4 '14660 Hz
        la_twin.reductor.reduccion(1, 20, 19) = -24.9 '16280 Hz
        la_twin.reductor.reduccion(1, 20, 20) = -26 '18030 Hz
        la_twin.reductor.reduccion(1, 20, 21) = -25 '19930 Hz
        la_twin.reductor.reduccion(1, 20, 22) = -24.9 '21990 Hz
        la_twin.reductor.reduccion(1, 20, 23) = -26.8 '24230 Hz
        la_twin.reductor.reduccion(1, 20, 24) = -27.4 '26660 Hz
        la_twin.reductor.reduccion(1, 20, 25) = -26.3 '29280 Hz
        la_twin.reductor.reduccion(1, 20, 26) = -24.2 '32120 Hz
        la_twin.reductor.reduccion(1, 20, 27) = -19.9 '35200 Hz
        la_twin.reductor.reduccion(1, 20, 28) = -17.4 '38520 Hz
        la_twin.reductor.reduccion(1, 20, 29) = -17.4 '42110 Hz
        la_twin.reductor.reduccion(1, 20, 30) = -18 '45990 Hz
        la_twin.reductor.reduccion(1, 20, 31) = -19.3 '50170 Hz
        la_twin.reductor.reduccion(1, 20, 32) = -20.8 '54680 Hz
        la_twin.reductor.reduccion(1, 20, 33) = -22.6 '59550 Hz
        la_twin.reductor.reduccion(1, 20, 34) = -24.2 '64820 Hz
        la_twin.reductor.reduccion(1, 20, 35) = -25.6 '70510 Hz
        la_twin.reductor.reduccion(1, 20, 36) = -26.8 '76680 Hz

        'Angulamiento 255
        la_twin.reductor.reduccion(1, 21, 36) = -24.3 '1000 Hz
        ' Row 21 is the one row that the closing loop leaves unchanged, so the values written here
        ' are its final values; for example, slot 48 stays at -28.8.
        la_twin.reductor.reduccion(1, 21, 37) = -25.3 '1118 Hz
        la_twin.reductor.reduccion(1, 21, 38) = -25.1 '1251 Hz
        la_twin.reductor.reduccion(1, 21, 39) = -22.6 '1400 Hz
        la_twin.reductor.reduccion(1, 21, 40) = -21.4 '1567 Hz
        la_twin.reductor.reduccion(1, 21, 41) = -21.9 '1754 Hz
        la_twin.reductor.reduccion(1, 21, 42) = -22.9 '1963 Hz
        la_twin.reductor.reduccion(1, 21, 43) = -24.8 '2197 Hz
        la_twin.reductor.reduccion(1, 21, 44) = -26 '2458 Hz
        la_twin.reductor.reduccion(1, 21, 45) = -25.8 '2751 Hz
        la_twin.reductor.reduccion(1, 21, 46) = -26.3 '3079 Hz
        la_twin.reductor.reduccion(1, 21, 47) = -28.1 '3445 Hz
        la_twin.reductor.reduccion(1, 21, 48) = -28.8 '3854 Hz
        la_twin.reductor.reduccion(1, 21, 49) = -28.7 '4312 Hz
        la_twin.reductor.reduccion(1, 21, 50) = -27 '4825 Hz
        la_twin.reductor.reduccion(1, 21, 51) = -22.1 '5399 Hz
        la_twin.reductor.reduccion(1, 21, 52) = -20 '6041 Hz
        la_twin.reductor.reduccion(1, 21, 53) = -22.2 '6759 Hz
        la_twin.reductor.reduccion(1, 21, 54) = -24.2 '7563 Hz
        la_twin.reductor.reduccion(1, 21, 55) = -26.7 '8462 Hz
        la_twin.reductor.reduccion(1, 21, 56) = -26.7 '9470 Hz
        la_twin.reductor.reduccion(1, 21, 57) = -22.1 '10595 Hz
        la_twin.reductor.reduccion(1, 21, 58) = -19.4 '11854 Hz
        la_twin.reductor.reduccion(1, 21, 59) = -20.3 '13263 Hz
        la_twin.reductor.reduccion(1, 21, 60) = -19.9 '14841 Hz
        la_twin.reductor.reduccion(1, 21, 61) = -17.5 '16606 Hz
        la_twin.reductor.reduccion(1, 21, 62) = -15.4 '18580 Hz
        la_twin.reductor.reduccion(1, 21, 63) = -12.9 '20788 Hz
        la_twin.reductor.reduccion(1, 21, 64) = -12.2 '23258 Hz
        la_twin.reductor.reduccion(1, 21, 65) = -15.2 '26014 Hz
        la_twin.reductor.reduccion(1, 21, 66) = -15.8 '29089 Hz
        la_twin.reductor.reduccion(1, 21, 67) = -13.4 '32516 Hz
        la_twin.reductor.reduccion(1, 21, 68) = -10.3 '36330 Hz
        la_twin.reductor.reduccion(1, 21, 69) = -6.08 '40571 Hz
        la_twin.reductor.reduccion(1, 21, 70) = -2.89 '45283 Hz
        la_twin.reductor.reduccion(1, 21, 71) = -710 / 1000 '50508 Hz

        'Angulamiento 255
        la_twin.reductor.reduccion(1, 21, 0) = +8.49 / 1000
        ' Slot 0, 8.49 / 1000 = 0.00849, and slot 1, -867 / 1000 = -0.867, keep exactly these
        ' values after the loop.
        la_twin.reductor.reduccion(1, 21, 1) = -867 / 1000
        la_twin.reductor.reduccion(1, 21, 2) = -2.95
        la_twin.reductor.reduccion(1, 21, 3) = -6.9 '1238 Hz
        la_twin.reductor.reduccion(1, 21, 4) = -10.4 '1555 Hz
        la_twin.reductor.reduccion(1, 21, 5) = -14.3 '1979 Hz
        la_twin.reductor.reduccion(1, 21, 6) = -15.8 '2478 Hz
        la_twin.reductor.reduccion(1, 21, 7) = -13.1 '3053 Hz
        la_twin.reductor.reduccion(1, 21, 8) = -12.1 '3706 Hz
        la_twin.reductor.reduccion(1, 21, 9) = -13.6 '4438 Hz
        la_twin.reductor.reduccion(1, 21, 10) = -15.4 '5249 Hz
        la_twin.reductor.reduccion(1, 21, 11) = -18.3 '6140 Hz
        la_twin.reductor.reduccion(1, 21, 12) = -19.9 '7110 Hz
        la_twin.reductor.reduccion(1, 21, 13) = -18.6 '8160 Hz
        la_twin.reductor.reduccion(1, 21, 14) = -19.4 '9290 Hz
        la_twin.reductor.reduccion(1, 21, 15) = -24.3 '10500 Hz
        la_twin.reductor.reduccion(1, 21, 16) = -26.7 '11790 Hz
        la_twin.reductor.reduccion(1, 21, 17) = -25.7 '13170 Hz
        la_twin.reductor.reduccion(1, 21, 18) = -24 '14660 Hz
        la_twin.reductor.reduccion(1, 21, 19) = -20.6 '16280 Hz
        la_twin.reductor.reduccion(1, 21, 20) = -20 '18030 Hz
        la_twin.reductor.reduccion(1, 21, 21) = -24.2 '19930 Hz
        la_twin.reductor.reduccion(1, 21, 22) = -27.1 '21990 Hz
        la_twin.reductor.reduccion(1, 21, 23) = -28.5 '24230 Hz
        la_twin.reductor.reduccion(1, 21, 24) = -28.7 '26660 Hz
        la_twin.reductor.reduccion(1, 21, 25) = -27.2 '29280 Hz
        la_twin.reductor.reduccion(1, 21, 26) = -26.3 '32120 Hz
        la_twin.reductor.reduccion(1, 21, 27) = -26.5 '35200 Hz
        la_twin.reductor.reduccion(1, 21, 28) = -26 '38520 Hz
        la_twin.reductor.reduccion(1, 21, 29) = -24.2 '42110 Hz
        la_twin.reductor.reduccion(1, 21, 30) = -22.8 '45990 Hz
        la_twin.reductor.reduccion(1, 21, 31) = -21.5 '50170 Hz
        la_twin.reductor.reduccion(1, 21, 32) = -21.4 '54680 Hz
        la_twin.reductor.reduccion(1, 21, 33) = -23.9 '59550 Hz
        la_twin.reductor.reduccion(1, 21, 34) = -25.1 '64820 Hz
        la_twin.reductor.reduccion(1, 21, 35) = -25.3 '70510 Hz
        la_twin.reductor.reduccion(1, 21, 36) = -24.3 '76680 Hz

        'Angulamiento 270
        la_twin.reductor.reduccion(1, 22, 36) = -26.1 '1000 Hz
        ' Row 22's slot 44, -29.8, ends at -30.61054. Slot 70 is +128 / 1000 = 0.128 and ends at
        ' 0.128 - 0.81054 = -0.68254; slot 71 is -55.1 / 1000 = -0.0551.
        la_twin.reductor.reduccion(1, 22, 37) = -25.6 '1118 Hz
        la_twin.reductor.reduccion(1, 22, 38) = -24.7 '1251 Hz
        la_twin.reductor.reduccion(1, 22, 39) = -22.7 '1400 Hz
        la_twin.reductor.reduccion(1, 22, 40) = -21.7 '1567 Hz
        la_twin.reductor.reduccion(1, 22, 41) = -21.2 '1754 Hz
        la_twin.reductor.reduccion(1, 22, 42) = -22.6 '1963 Hz
        la_twin.reductor.reduccion(1, 22, 43) = -28.3 '2197 Hz
        la_twin.reductor.reduccion(1, 22, 44) = -29.8 '2458 Hz
        la_twin.reductor.reduccion(1, 22, 45) = -24.5 '2751 Hz
        la_twin.reductor.reduccion(1, 22, 46) = -21.1 '3079 Hz
        la_twin.reductor.reduccion(1, 22, 47) = -20.3 '3445 Hz
        la_twin.reductor.reduccion(1, 22, 48) = -19.7 '3854 Hz
        la_twin.reductor.reduccion(1, 22, 49) = -18.4 '4312 Hz
        la_twin.reductor.reduccion(1, 22, 50) = -19.3 '4825 Hz
        la_twin.reductor.reduccion(1, 22, 51) = -25 '5399 Hz
        la_twin.reductor.reduccion(1, 22, 52) = -26.6 '6041 Hz
        la_twin.reductor.reduccion(1, 22, 53) = -21.5 '6759 Hz
        la_twin.reductor.reduccion(1, 22, 54) = -17.5 '7563 Hz
        la_twin.reductor.reduccion(1, 22, 55) = -15.2 '8462 Hz
        la_twin.reductor.reduccion(1, 22, 56) = -13.5 '9470 Hz
        la_twin.reductor.reduccion(1, 22, 57) = -12.1 '10595 Hz
        la_twin.reductor.reduccion(1, 22, 58) = -11.5 '11854 Hz
        la_twin.reductor.reduccion(1, 22, 59) = -11.6 '13263 Hz
        la_twin.reductor.reduccion(1, 22, 60) = -12.5 '14841 Hz
        la_twin.reductor.reduccion(1, 22, 61) = -16.1 '16606 Hz
        la_twin.reductor.reduccion(1, 22, 62) = -17 '18580 Hz
        la_twin.reductor.reduccion(1, 22, 63) = -13 '20788 Hz
        la_twin.reductor.reduccion(1, 22, 64) = -11.3 '23258 Hz
        la_twin.reductor.reduccion(1, 22, 65) = -13 '26014 Hz
        la_twin.reductor.reduccion(1, 22, 66) = -14 '29089 Hz
        la_twin.reductor.reduccion(1, 22, 67) = -15.3 '32516 Hz
        la_twin.reductor.reduccion(1, 22, 68) = -13.1 '36330 Hz
        la_twin.reductor.reduccion(1, 22, 69) = -4.78 '40571 Hz
        la_twin.reductor.reduccion(1, 22, 70) = +128 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 22, 71) = -55.1 / 1000 '50508 Hz

        'Angulamiento 270
        la_twin.reductor.reduccion(1, 22, 0) = -29.3 / 1000
        ' Slot 0 is -29.3 / 1000 = -0.0293. Slot 1 here, +1.8, is the largest value in row 22 and
        ' stays positive after the 0.81054 offset, ending at 0.98946. Slot 2, 41.6 / 1000 =
        ' 0.0416, ends at -0.76894.
        la_twin.reductor.reduccion(1, 22, 1) = +1.8
        la_twin.reductor.reduccion(1, 22, 2) = +41.6 / 1000
        la_twin.reductor.reduccion(1, 22, 3) = -8.14 '1238 Hz
        la_twin.reductor.reduccion(1, 22, 4) = -13.2 '1555 Hz
        la_twin.reductor.reduccion(1, 22, 5) = -14.1 '1979 Hz
        la_twin.reductor.reduccion(1, 22, 6) = -13.9 '2478 Hz
        la_twin.reductor.reduccion(1, 22, 7) = -11.5 '3053 Hz
        la_twin.reductor.reduccion(1, 22, 8) = -11.3 '3706 Hz
        la_twin.reductor.reduccion(1, 22, 9) = -15.4 '4438 Hz
        la_twin.reductor.reduccion(1, 22, 10) = -17 '5249 Hz
        la_twin.reductor.reduccion(1, 22, 11) = -14.3 '6140 Hz
        la_twin.reductor.reduccion(1, 22, 12) = -12.5 '7110 Hz
        la_twin.reductor.reduccion(1, 22, 13) = -11.6 '8160 Hz
        la_twin.reductor.reduccion(1, 22, 14) = -11.5 '9290 Hz
        la_twin.reductor.reduccion(1, 22, 15) = -12.2 '10500 Hz
        la_twin.reductor.reduccion(1, 22, 16) = -13.4 '11790 Hz
        la_twin.reductor.reduccion(1, 22, 17) = -14.8 '13170 Hz
        la_twin.reductor.reduccion(1, 22, 18) = -17.7 '14660 Hz
        la_twin.reductor.reduccion(1, 22, 19) = -24.2 '16280 Hz
        la_twin.reductor.reduccion(1, 22, 20) = -26.5 '18030 Hz
        la_twin.reductor.reduccion(1, 22, 21) = -21.9 '19930 Hz
        la_twin.reductor.reduccion(1, 22, 22) = -19.2 '21990 Hz
        la_twin.reductor.reduccion(1, 22, 23) = -19.4 '24230 Hz
        la_twin.reductor.reduccion(1, 22, 24) = -19.7 '26660 Hz
        la_twin.reductor.reduccion(1, 22, 25) = -19.4 '29280 Hz
        la_twin.reductor.reduccion(1, 22, 26) = -21.2 '32120 Hz
        la_twin.reductor.reduccion(1, 22, 27) = -27.6 '35200 Hz
        la_twin.reductor.reduccion(1, 22, 28) = -29.9 '38520 Hz
        la_twin.reductor.reduccion(1, 22, 29) = -25.3 '42110 Hz
        la_twin.reductor.reduccion(1, 22, 30) = -22.4 '45990 Hz
        la_twin.reductor.reduccion(1, 22, 31) = -21.6 '50170 Hz
        la_twin.reductor.reduccion(1, 22, 32) = -21.7 '54680 Hz
        la_twin.reductor.reduccion(1, 22, 33) = -23.4 '59550 Hz
        la_twin.reductor.reduccion(1, 22, 34) = -24.7 '64820 Hz
        la_twin.reductor.reduccion(1, 22, 35) = -25.6 '70510 Hz
        la_twin.reductor.reduccion(1, 22, 36) = -26.1 '76680 Hz

        'Angulamiento 285
        la_twin.reductor.reduccion(1, 23, 36) = -19.6 '1000 Hz
        ' Row 23 holds -28.1 in slots 47 and 48, and both end at -32.64102 after the 4.54102
        ' offset.
        la_twin.reductor.reduccion(1, 23, 37) = -18.6 '1118 Hz
        la_twin.reductor.reduccion(1, 23, 38) = -19.5 '1251 Hz
        la_twin.reductor.reduccion(1, 23, 39) = -24.5 '1400 Hz
        la_twin.reductor.reduccion(1, 23, 40) = -26.3 '1567 Hz
        la_twin.reductor.reduccion(1, 23, 41) = -23 '1754 Hz
        la_twin.reductor.reduccion(1, 23, 42) = -20.9 '1963 Hz
        la_twin.reductor.reduccion(1, 23, 43) = -20.6 '2197 Hz
        la_twin.reductor.reduccion(1, 23, 44) = -21.3 '2458 Hz
        la_twin.reductor.reduccion(1, 23, 45) = -23.9 '2751 Hz
        la_twin.reductor.reduccion(1, 23, 46) = -26 '3079 Hz
        la_twin.reductor.reduccion(1, 23, 47) = -28.1 '3445 Hz
        la_twin.reductor.reduccion(1, 23, 48) = -28.1 '3854 Hz
        la_twin.reductor.reduccion(1, 23, 49) = -24.2 '4312 Hz
        la_twin.reductor.reduccion(1, 23, 50) = -22 '4825 Hz
        la_twin.reductor.reduccion(1, 23, 51) = -22.7 '5399 Hz
        la_twin.reductor.reduccion(1, 23, 52) = -23 '6041 Hz
        la_twin.reductor.reduccion(1, 23, 53) = -22.4 '6759 Hz
        la_twin.reductor.reduccion(1, 23, 54) = -22.5 '7563 Hz
        la_twin.reductor.reduccion(1, 23, 55) = -25.1 '8462 Hz
        la_twin.reductor.reduccion(1, 23, 56) = -24.3 '9470 Hz
        la_twin.reductor.reduccion(1, 23, 57) = -17.5 '10595 Hz
        la_twin.reductor.reduccion(1, 23, 58) = -13.6 '11854 Hz
        la_twin.reductor.reduccion(1, 23, 59) = -14.6 '13263 Hz
        la_twin.reductor.reduccion(1, 23, 60) = -14.9 '14841 Hz
        la_twin.reductor.reduccion(1, 23, 61) = -14.4 '16606 Hz
        la_twin.reductor.reduccion(1, 23, 62) = -13.5 '18580 Hz
        la_twin.reductor.reduccion(1, 23, 63) = -12.7 '20788 Hz
        la_twin.reductor.reduccion(1, 23, 64) = -11 '23258 Hz
        la_twin.reductor.reduccion(1, 23, 65) = -7.17 '26014 Hz
        la_twin.reductor.reduccion(1, 23, 66) = -5.07 '29089 Hz
        la_twin.reductor.reduccion(1, 23, 67) = -5.88 '32516 Hz
        la_twin.reductor.reduccion(1, 23, 68) = -5.61 '36330 Hz
        la_twin.reductor.reduccion(1, 23, 69) = -3.58 '40571 Hz
        la_twin.reductor.reduccion(1, 23, 70) = -1.91 '45283 Hz
        la_twin.reductor.reduccion(1, 23, 71) = -463 / 1000 '50508 Hz

        'Angulamiento 285
        la_twin.reductor.reduccion(1, 23, 0) = +8.25 / 1000
        ' Slot 0 is 8.25 / 1000 = 0.00825, and slot 1 here is -731 / 1000 = -0.731. Slot 24
        ' repeats -28.1 and also ends at -32.64102.
        la_twin.reductor.reduccion(1, 23, 1) = -731 / 1000
        la_twin.reductor.reduccion(1, 23, 2) = -1.98
        la_twin.reductor.reduccion(1, 23, 3) = -4.35 '1238 Hz
        la_twin.reductor.reduccion(1, 23, 4) = -5.59 '1555 Hz
        la_twin.reductor.reduccion(1, 23, 5) = -4.49 '1979 Hz
        la_twin.reductor.reduccion(1, 23, 6) = -5.04 '2478 Hz
        la_twin.reductor.reduccion(1, 23, 7) = -8.45 '3053 Hz
        la_twin.reductor.reduccion(1, 23, 8) = -11 '3706 Hz
        la_twin.reductor.reduccion(1, 23, 9) = -12.4 '4438 Hz
        la_twin.reductor.reduccion(1, 23, 10) = -13.5 '5249 Hz
        la_twin.reductor.reduccion(1, 23, 11) = -14.6 '6140 Hz
        la_twin.reductor.reduccion(1, 23, 12) = -14.9 '7110 Hz
        la_twin.reductor.reduccion(1, 23, 13) = -12.7 '8160 Hz
        la_twin.reductor.reduccion(1, 23, 14) = -13.6 '9290 Hz
        la_twin.reductor.reduccion(1, 23, 15) = -20.6 '10500 Hz
        la_twin.reductor.reduccion(1, 23, 16) = -24.4 '11790 Hz
        la_twin.reductor.reduccion(1, 23, 17) = -23.1 '13170 Hz
        la_twin.reductor.reduccion(1, 23, 18) = -22.5 '14660 Hz
        la_twin.reductor.reduccion(1, 23, 19) = -22.9 '16280 Hz
        la_twin.reductor.reduccion(1, 23, 20) = -22.9 '18030 Hz
        la_twin.reductor.reduccion(1, 23, 21) = -21.6 '19930 Hz
        la_twin.reductor.reduccion(1, 23, 22) = -22.1 '21990 Hz
        la_twin.reductor.reduccion(1, 23, 23) = -26.1 '24230 Hz
        la_twin.reductor.reduccion(1, 23, 24) = -28.1 '26660 Hz
        la_twin.reductor.reduccion(1, 23, 25) = -27.3 '29280 Hz
        la_twin.reductor.reduccion(1, 23, 26) = -25.9 '32120 Hz
        la_twin.reductor.reduccion(1, 23, 27) = -23.1 '35200 Hz
        la_twin.reductor.reduccion(1, 23, 28) = -21.3 '38520 Hz
        la_twin.reductor.reduccion(1, 23, 29) = -20.4 '42110 Hz
        la_twin.reductor.reduccion(1, 23, 30) = -21 '45990 Hz
        la_twin.reductor.reduccion(1, 23, 31) = -25.3 '50170 Hz
        la_twin.reductor.reduccion(1, 23, 32) = -26.4 '54680 Hz
        la_twin.reductor.reduccion(1, 23, 33) = -22 '59550 Hz
        la_twin.reductor.reduccion(1, 23, 34) = -19.4 '64820 Hz
        la_twin.reductor.reduccion(1, 23, 35) = -18.6 '70510 Hz
        la_twin.reductor.reduccion(1, 23, 36) = -19.6 '76680 Hz

        'Angulamiento 300
        la_twin.reductor.reduccion(1, 24, 36) = -19.2 '1000 Hz
        ' Row 24's slot 46, -26.1, ends at -30.9168 after the 4.8168 offset, and slot 71, -410 /
        ' 1000 = -0.41, ends at -5.2268.
        la_twin.reductor.reduccion(1, 24, 37) = -21.9 '1118 Hz
        la_twin.reductor.reduccion(1, 24, 38) = -23.3 '1251 Hz
        la_twin.reductor.reduccion(1, 24, 39) = -22.8 '1400 Hz
        la_twin.reductor.reduccion(1, 24, 40) = -22.8 '1567 Hz
        la_twin.reductor.reduccion(1, 24, 41) = -24.5 '1754 Hz
        la_twin.reductor.reduccion(1, 24, 42) = -24.4 '1963 Hz
        la_twin.reductor.reduccion(1, 24, 43) = -20.9 '2197 Hz
        la_twin.reductor.reduccion(1, 24, 44) = -20.1 '2458 Hz
        la_twin.reductor.reduccion(1, 24, 45) = -24.2 '2751 Hz
        la_twin.reductor.reduccion(1, 24, 46) = -26.1 '3079 Hz
        la_twin.reductor.reduccion(1, 24, 47) = -24.3 '3445 Hz
        la_twin.reductor.reduccion(1, 24, 48) = -23.3 '3854 Hz
        la_twin.reductor.reduccion(1, 24, 49) = -24.2 '4312 Hz
        la_twin.reductor.reduccion(1, 24, 50) = -23.8 '4825 Hz
        la_twin.reductor.reduccion(1, 24, 51) = -21.2 '5399 Hz
        la_twin.reductor.reduccion(1, 24, 52) = -19.2 '6041 Hz
        la_twin.reductor.reduccion(1, 24, 53) = -17.8 '6759 Hz
        la_twin.reductor.reduccion(1, 24, 54) = -17.5 '7563 Hz
        la_twin.reductor.reduccion(1, 24, 55) = -18.8 '8462 Hz
        la_twin.reductor.reduccion(1, 24, 56) = -19.5 '9470 Hz
        la_twin.reductor.reduccion(1, 24, 57) = -19.1 '10595 Hz
        la_twin.reductor.reduccion(1, 24, 58) = -18.8 '11854 Hz
        la_twin.reductor.reduccion(1, 24, 59) = -18.7 '13263 Hz
        la_twin.reductor.reduccion(1, 24, 60) = -18.1 '14841 Hz
        la_twin.reductor.reduccion(1, 24, 61) = -15.7 '16606 Hz
        la_twin.reductor.reduccion(1, 24, 62) = -15.5 '18580 Hz
        la_twin.reductor.reduccion(1, 24, 63) = -19.5 '20788 Hz
        la_twin.reductor.reduccion(1, 24, 64) = -20.9 '23258 Hz
        la_twin.reductor.reduccion(1, 24, 65) = -18.1 '26014 Hz
        la_twin.reductor.reduccion(1, 24, 66) = -15.9 '29089 Hz
        la_twin.reductor.reduccion(1, 24, 67) = -15.4 '32516 Hz
        la_twin.reductor.reduccion(1, 24, 68) = -12.7 '36330 Hz
        la_twin.reductor.reduccion(1, 24, 69) = -5.89 '40571 Hz
        la_twin.reductor.reduccion(1, 24, 70) = -1.47 '45283 Hz
        la_twin.reductor.reduccion(1, 24, 71) = -410 / 1000 '50508 Hz

        'Angulamiento 300
        la_twin.reductor.reduccion(1, 24, 0) = -11.6 / 1000
        ' Slot 1 here is +530 / 1000 = 0.53, the largest value in row 24, yet it still ends
        ' negative at 0.53 - 4.8168 = -4.2868. Slot 0 is -11.6 / 1000 = -0.0116.
        la_twin.reductor.reduccion(1, 24, 1) = +530 / 1000
        la_twin.reductor.reduccion(1, 24, 2) = -1.56
        la_twin.reductor.reduccion(1, 24, 3) = -8.23 '1238 Hz
        la_twin.reductor.reduccion(1, 24, 4) = -12.8 '1555 Hz
        la_twin.reductor.reduccion(1, 24, 5) = -14.1 '1979 Hz
        la_twin.reductor.reduccion(1, 24, 6) = -15.9 '2478 Hz
        la_twin.reductor.reduccion(1, 24, 7) = -19.7 '3053 Hz
        la_twin.reductor.reduccion(1, 24, 8) = -20.9 '3706 Hz
        la_twin.reductor.reduccion(1, 24, 9) = -17.2 '4438 Hz
        la_twin.reductor.reduccion(1, 24, 10) = -15.4 '5249 Hz
        la_twin.reductor.reduccion(1, 24, 11) = -17 '6140 Hz
        la_twin.reductor.reduccion(1, 24, 12) = -18.1 '7110 Hz
        la_twin.reductor.reduccion(1, 24, 13) = -18.4 '8160 Hz
        la_twin.reductor.reduccion(1, 24, 14) = -18.8 '9290 Hz
        la_twin.reductor.reduccion(1, 24, 15) = -19.5 '10500 Hz
        la_twin.reductor.reduccion(1, 24, 16) = -19.5 '11790 Hz
        la_twin.reductor.reduccion(1, 24, 17) = -18 '13170 Hz
        la_twin.reductor.reduccion(1, 24, 18) = -17.4 '14660 Hz
        la_twin.reductor.reduccion(1, 24, 19) = -18 '16280 Hz
        la_twin.reductor.reduccion(1, 24, 20) = -19.3 '18030 Hz
        la_twin.reductor.reduccion(1, 24, 21) = -22.2 '19930 Hz
        la_twin.reductor.reduccion(1, 24, 22) = -23.8 '21990 Hz
        la_twin.reductor.reduccion(1, 24, 23) = -23.1 '24230 Hz
        la_twin.reductor.reduccion(1, 24, 24) = -23.4 '26660 Hz
        la_twin.reductor.reduccion(1, 24, 25) = -25.9 '29280 Hz
        la_twin.reductor.reduccion(1, 24, 26) = -26.1 '32120 Hz
        la_twin.reductor.reduccion(1, 24, 27) = -21.7 '35200 Hz
        la_twin.reductor.reduccion(1, 24, 28) = -20 '38520 Hz
        la_twin.reductor.reduccion(1, 24, 29) = -23 '42110 Hz
        la_twin.reductor.reduccion(1, 24, 30) = -24.5 '45990 Hz
        la_twin.reductor.reduccion(1, 24, 31) = -23.4 '50170 Hz
        la_twin.reductor.reduccion(1, 24, 32) = -22.8 '54680 Hz
        la_twin.reductor.reduccion(1, 24, 33) = -23.7 '59550 Hz
        la_twin.reductor.reduccion(1, 24, 34) = -23.3 '64820 Hz
        la_twin.reductor.reduccion(1, 24, 35) = -21.9 '70510 Hz
        la_twin.reductor.reduccion(1, 24, 36) = -19.2 '76680 Hz

        'Angulamiento 315
        la_twin.reductor.reduccion(1, 25, 36) = -19.3 '1000 Hz
        ' This part of row 25 ends with three positive entries: slot 69 is 9.84 / 1000 = 0.00984,
        ' slot 70 is 0.894 and slot 71 is 0.188. After the 5.55932 offset, slot 70 becomes
        ' -4.66532.
        la_twin.reductor.reduccion(1, 25, 37) = -18.9 '1118 Hz
        la_twin.reductor.reduccion(1, 25, 38) = -19.2 '1251 Hz
        la_twin.reductor.reduccion(1, 25, 39) = -20.4 '1400 Hz
        la_twin.reductor.reduccion(1, 25, 40) = -21.8 '1567 Hz
        la_twin.reductor.reduccion(1, 25, 41) = -24 '1754 Hz
        la_twin.reductor.reduccion(1, 25, 42) = -24.6 '1963 Hz
        la_twin.reductor.reduccion(1, 25, 43) = -22.5 '2197 Hz
        la_twin.reductor.reduccion(1, 25, 44) = -20.8 '2458 Hz
        la_twin.reductor.reduccion(1, 25, 45) = -19.1 '2751 Hz
        la_twin.reductor.reduccion(1, 25, 46) = -18.6 '3079 Hz
        la_twin.reductor.reduccion(1, 25, 47) = -20.2 '3445 Hz
        la_twin.reductor.reduccion(1, 25, 48) = -20.8 '3854 Hz
        la_twin.reductor.reduccion(1, 25, 49) = -19.9 '4312 Hz
        la_twin.reductor.reduccion(1, 25, 50) = -19.4 '4825 Hz
        la_twin.reductor.reduccion(1, 25, 51) = -19.9 '5399 Hz
        la_twin.reductor.reduccion(1, 25, 52) = -19.8 '6041 Hz
        la_twin.reductor.reduccion(1, 25, 53) = -18.3 '6759 Hz
        la_twin.reductor.reduccion(1, 25, 54) = -18.2 '7563 Hz
        la_twin.reductor.reduccion(1, 25, 55) = -21 '8462 Hz
        la_twin.reductor.reduccion(1, 25, 56) = -21.8 '9470 Hz
        la_twin.reductor.reduccion(1, 25, 57) = -20 '10595 Hz
        la_twin.reductor.reduccion(1, 25, 58) = -17.7 '11854 Hz
        la_twin.reductor.reduccion(1, 25, 59) = -14.6 '13263 Hz
        la_twin.reductor.reduccion(1, 25, 60) = -12.2 '14841 Hz
        la_twin.reductor.reduccion(1, 25, 61) = -10.3 '16606 Hz
        la_twin.reductor.reduccion(1, 25, 62) = -9.45 '18580 Hz
        la_twin.reductor.reduccion(1, 25, 63) = -9.97 '20788 Hz
        la_twin.reductor.reduccion(1, 25, 64) = -10.6 '23258 Hz
        la_twin.reductor.reduccion(1, 25, 65) = -12.5 '26014 Hz
        la_twin.reductor.reduccion(1, 25, 66) = -11.6 '29089 Hz
        la_twin.reductor.reduccion(1, 25, 67) = -5.94 '32516 Hz
        la_twin.reductor.reduccion(1, 25, 68) = -1.92 '36330 Hz
        la_twin.reductor.reduccion(1, 25, 69) = +9.84 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 25, 70) = +894 / 1000 '45283 Hz
        la_twin.reductor.reduccion(1, 25, 71) = +188 / 1000 '50508 Hz

        'Angulamiento 315
        la_twin.reductor.reduccion(1, 25, 0) = -13.5 / 1000
        ' Slots 1 to 3 here are also positive (0.921, 0.973, 0.406), while slot 0 is -13.5 / 1000
        ' = -0.0135. Slot 2 ends at 0.973 - 5.55932 = -4.58632.
        la_twin.reductor.reduccion(1, 25, 1) = +921 / 1000
        la_twin.reductor.reduccion(1, 25, 2) = +973 / 1000
        la_twin.reductor.reduccion(1, 25, 3) = +406 / 1000 '1238 Hz
        la_twin.reductor.reduccion(1, 25, 4) = -2.02 '1555 Hz
        la_twin.reductor.reduccion(1, 25, 5) = -8.2 '1979 Hz
        la_twin.reductor.reduccion(1, 25, 6) = -11.7 '2478 Hz
        la_twin.reductor.reduccion(1, 25, 7) = -11.1 '3053 Hz
        la_twin.reductor.reduccion(1, 25, 8) = -10.5 '3706 Hz
        la_twin.reductor.reduccion(1, 25, 9) = -9.51 '4438 Hz
        la_twin.reductor.reduccion(1, 25, 10) = -9.44 '5249 Hz
        la_twin.reductor.reduccion(1, 25, 11) = -10.4 '6140 Hz
        la_twin.reductor.reduccion(1, 25, 12) = -12.2 '7110 Hz
        la_twin.reductor.reduccion(1, 25, 13) = -15.1 '8160 Hz
        la_twin.reductor.reduccion(1, 25, 14) = -17.8 '9290 Hz
        la_twin.reductor.reduccion(1, 25, 15) = -20.8 '10500 Hz
        la_twin.reductor.reduccion(1, 25, 16) = -21.8 '11790 Hz
        la_twin.reductor.reduccion(1, 25, 17) = -19.3 '13170 Hz
        la_twin.reductor.reduccion(1, 25, 18) = -18.2 '14660 Hz
        la_twin.reductor.reduccion(1, 25, 19) = -19.3 '16280 Hz
        la_twin.reductor.reduccion(1, 25, 20) = -19.8 '18030 Hz
        la_twin.reductor.reduccion(1, 25, 21) = -19.4 '19930 Hz
        la_twin.reductor.reduccion(1, 25, 22) = -19.4 '21990 Hz
        la_twin.reductor.reduccion(1, 25, 23) = -20.6 '24230 Hz
        la_twin.reductor.reduccion(1, 25, 24) = -20.8 '26660 Hz
        la_twin.reductor.reduccion(1, 25, 25) = -19.1 '29280 Hz
        la_twin.reductor.reduccion(1, 25, 26) = -18.6 '32120 Hz
        la_twin.reductor.reduccion(1, 25, 27) = -19.5 '35200 Hz
        la_twin.reductor.reduccion(1, 25, 28) = -20.9 '38520 Hz
        la_twin.reductor.reduccion(1, 25, 29) = -23.6 '42110 Hz
        la_twin.reductor.reduccion(1, 25, 30) = -24.6 '45990 Hz
        la_twin.reductor.reduccion(1, 25, 31) = -23.1 '50170 Hz
        la_twin.reductor.reduccion(1, 25, 32) = -21.7 '54680 Hz
        la_twin.reductor.reduccion(1, 25, 33) = -20.1 '59550 Hz
        la_twin.reductor.reduccion(1, 25, 34) = -19.2 '64820 Hz
        la_twin.reductor.reduccion(1, 25, 35) = -18.9 '70510 Hz
        la_twin.reductor.reduccion(1, 25, 36) = -19.3 '76680 Hz

        'Angulamiento 330
        la_twin.reductor.reduccion(1, 26, 36) = -20.7 '1000 Hz
        ' Row 26's slot 46, -31.6, ends at -36.04249 after the 4.44249 offset, and slot 71, -1.03,
        ' ends at -5.47249.
        la_twin.reductor.reduccion(1, 26, 37) = -21.9 '1118 Hz
        la_twin.reductor.reduccion(1, 26, 38) = -22.7 '1251 Hz
        la_twin.reductor.reduccion(1, 26, 39) = -23.6 '1400 Hz
        la_twin.reductor.reduccion(1, 26, 40) = -23.1 '1567 Hz
        la_twin.reductor.reduccion(1, 26, 41) = -19.7 '1754 Hz
        la_twin.reductor.reduccion(1, 26, 42) = -18.5 '1963 Hz
        la_twin.reductor.reduccion(1, 26, 43) = -20.1 '2197 Hz
        la_twin.reductor.reduccion(1, 26, 44) = -23 '2458 Hz
        la_twin.reductor.reduccion(1, 26, 45) = -28.7 '2751 Hz
        la_twin.reductor.reduccion(1, 26, 46) = -31.6 '3079 Hz
        la_twin.reductor.reduccion(1, 26, 47) = -30.2 '3445 Hz
        la_twin.reductor.reduccion(1, 26, 48) = -29.2 '3854 Hz
        la_twin.reductor.reduccion(1, 26, 49) = -29.2 '4312 Hz
        la_twin.reductor.reduccion(1, 26, 50) = -28.2 '4825 Hz
        la_twin.reductor.reduccion(1, 26, 51) = -25.2 '5399 Hz
        la_twin.reductor.reduccion(1, 26, 52) = -23.3 '6041 Hz
        la_twin.reductor.reduccion(1, 26, 53) = -23.3 '6759 Hz
        la_twin.reductor.reduccion(1, 26, 54) = -23 '7563 Hz
        la_twin.reductor.reduccion(1, 26, 55) = -22.3 '8462 Hz
        la_twin.reductor.reduccion(1, 26, 56) = -21.2 '9470 Hz
        la_twin.reductor.reduccion(1, 26, 57) = -19.5 '10595 Hz
        la_twin.reductor.reduccion(1, 26, 58) = -18.5 '11854 Hz
        la_twin.reductor.reduccion(1, 26, 59) = -18.4 '13263 Hz
        la_twin.reductor.reduccion(1, 26, 60) = -18.8 '14841 Hz
        la_twin.reductor.reduccion(1, 26, 61) = -21 '16606 Hz
        la_twin.reductor.reduccion(1, 26, 62) = -20.8 '18580 Hz
        la_twin.reductor.reduccion(1, 26, 63) = -15.8 '20788 Hz
        la_twin.reductor.reduccion(1, 26, 64) = -13.6 '23258 Hz
        la_twin.reductor.reduccion(1, 26, 65) = -16.4 '26014 Hz
        la_twin.reductor.reduccion(1, 26, 66) = -16.7 '29089 Hz
        la_twin.reductor.reduccion(1, 26, 67) = -13 '32516 Hz
        la_twin.reductor.reduccion(1, 26, 68) = -9.74 '36330 Hz
        la_twin.reductor.reduccion(1, 26, 69) = -6.98 '40571 Hz
        la_twin.reductor.reduccion(1, 26, 70) = -4.35 '45283 Hz
        la_twin.reductor.reduccion(1, 26, 71) = -1.03 '50508 Hz

        'Angulamiento 330
        la_twin.reductor.reduccion(1, 26, 0) = +25.2 / 1000
        ' Slot 0 is 25.2 / 1000 = 0.0252. Slot 25, -31.9, is the deepest value in row 26 and ends
        ' at -36.34249.
        la_twin.reductor.reduccion(1, 26, 1) = -2.06
        la_twin.reductor.reduccion(1, 26, 2) = -4.41
        la_twin.reductor.reduccion(1, 26, 3) = -6.86 '1238 Hz
        la_twin.reductor.reduccion(1, 26, 4) = -9.82 '1555 Hz
        la_twin.reductor.reduccion(1, 26, 5) = -14.5 '1979 Hz
        la_twin.reductor.reduccion(1, 26, 6) = -16.7 '2478 Hz
        la_twin.reductor.reduccion(1, 26, 7) = -13.8 '3053 Hz
        la_twin.reductor.reduccion(1, 26, 8) = -13.5 '3706 Hz
        la_twin.reductor.reduccion(1, 26, 9) = -18.3 '4438 Hz
        la_twin.reductor.reduccion(1, 26, 10) = -20.8 '5249 Hz
        la_twin.reductor.reduccion(1, 26, 11) = -19.6 '6140 Hz
        la_twin.reductor.reduccion(1, 26, 12) = -18.8 '7110 Hz
        la_twin.reductor.reduccion(1, 26, 13) = -18.2 '8160 Hz
        la_twin.reductor.reduccion(1, 26, 14) = -18.5 '9290 Hz
        la_twin.reductor.reduccion(1, 26, 15) = -20 '10500 Hz
        la_twin.reductor.reduccion(1, 26, 16) = -21.3 '11790 Hz
        la_twin.reductor.reduccion(1, 26, 17) = -22.3 '13170 Hz
        la_twin.reductor.reduccion(1, 26, 18) = -23 '14660 Hz
        la_twin.reductor.reduccion(1, 26, 19) = -22.6 '16280 Hz
        la_twin.reductor.reduccion(1, 26, 20) = -23.4 '18030 Hz
        la_twin.reductor.reduccion(1, 26, 21) = -26.3 '19930 Hz
        la_twin.reductor.reduccion(1, 26, 22) = -28.2 '21990 Hz
        la_twin.reductor.reduccion(1, 26, 23) = -28.5 '24230 Hz
        la_twin.reductor.reduccion(1, 26, 24) = -29.2 '26660 Hz
        la_twin.reductor.reduccion(1, 26, 25) = -31.9 '29280 Hz
        la_twin.reductor.reduccion(1, 26, 26) = -31.6 '32120 Hz
        la_twin.reductor.reduccion(1, 26, 27) = -26.7 '35200 Hz
        la_twin.reductor.reduccion(1, 26, 28) = -22.8 '38520 Hz
        la_twin.reductor.reduccion(1, 26, 29) = -19.5 '42110 Hz
        la_twin.reductor.reduccion(1, 26, 30) = -18.5 '45990 Hz
        la_twin.reductor.reduccion(1, 26, 31) = -21.4 '50170 Hz
        la_twin.reductor.reduccion(1, 26, 32) = -23.1 '54680 Hz
        la_twin.reductor.reduccion(1, 26, 33) = -23.1 '59550 Hz
        la_twin.reductor.reduccion(1, 26, 34) = -22.7 '64820 Hz
        la_twin.reductor.reduccion(1, 26, 35) = -21.9 '70510 Hz
        la_twin.reductor.reduccion(1, 26, 36) = -20.7 '76680 Hz

        'Angulamiento 345
        la_twin.reductor.reduccion(1, 27, 36) = -14.6 '1000 Hz
        ' Row 27's offset is 10.82577. Slot 70, +1.11, ends at -9.71577, and slot 60, -21.4, ends
        ' at -32.22577.
        la_twin.reductor.reduccion(1, 27, 37) = -17.6 '1118 Hz
        la_twin.reductor.reduccion(1, 27, 38) = -19.1 '1251 Hz
        la_twin.reductor.reduccion(1, 27, 39) = -17.9 '1400 Hz
        la_twin.reductor.reduccion(1, 27, 40) = -17.4 '1567 Hz
        la_twin.reductor.reduccion(1, 27, 41) = -17.7 '1754 Hz
        la_twin.reductor.reduccion(1, 27, 42) = -18.3 '1963 Hz
        la_twin.reductor.reduccion(1, 27, 43) = -19.7 '2197 Hz
        la_twin.reductor.reduccion(1, 27, 44) = -20.5 '2458 Hz
        la_twin.reductor.reduccion(1, 27, 45) = -20.5 '2751 Hz
        la_twin.reductor.reduccion(1, 27, 46) = -19.8 '3079 Hz
        la_twin.reductor.reduccion(1, 27, 47) = -17.3 '3445 Hz
        la_twin.reductor.reduccion(1, 27, 48) = -16.4 '3854 Hz
        la_twin.reductor.reduccion(1, 27, 49) = -17.9 '4312 Hz
        la_twin.reductor.reduccion(1, 27, 50) = -19.1 '4825 Hz
        la_twin.reductor.reduccion(1, 27, 51) = -20.2 '5399 Hz
        la_twin.reductor.reduccion(1, 27, 52) = -20 '6041 Hz
        la_twin.reductor.reduccion(1, 27, 53) = -17.2 '6759 Hz
        la_twin.reductor.reduccion(1, 27, 54) = -16.4 '7563 Hz
        la_twin.reductor.reduccion(1, 27, 55) = -19.5 '8462 Hz
        la_twin.reductor.reduccion(1, 27, 56) = -20.3 '9470 Hz
        la_twin.reductor.reduccion(1, 27, 57) = -16.4 '10595 Hz
        la_twin.reductor.reduccion(1, 27, 58) = -15.4 '11854 Hz
        la_twin.reductor.reduccion(1, 27, 59) = -20.7 '13263 Hz
        la_twin.reductor.reduccion(1, 27, 60) = -21.4 '14841 Hz
        la_twin.reductor.reduccion(1, 27, 61) = -13 '16606 Hz
        la_twin.reductor.reduccion(1, 27, 62) = -8.97 '18580 Hz
        la_twin.reductor.reduccion(1, 27, 63) = -12.6 '20788 Hz
        la_twin.reductor.reduccion(1, 27, 64) = -13.7 '23258 Hz
        la_twin.reductor.reduccion(1, 27, 65) = -11.1 '26014 Hz
        la_twin.reductor.reduccion(1, 27, 66) = -8.48 '29089 Hz
        la_twin.reductor.reduccion(1, 27, 67) = -6.13 '32516 Hz
        la_twin.reductor.reduccion(1, 27, 68) = -3.68 '36330 Hz
        la_twin.reductor.reduccion(1, 27, 69) = -498 / 1000 '40571 Hz
        la_twin.reductor.reduccion(1, 27, 70) = +1.11 '45283 Hz
        la_twin.reductor.reduccion(1, 27, 71) = +224 / 1000 '50508 Hz

        'Angulamiento 345
        la_twin.reductor.reduccion(1, 27, 0) = -19.3 / 1000
        ' Slot 0 is -19.3 / 1000 = -0.0193. Slots 1 and 2 here are positive, 1.32 and 1.14, and
        ' end at -9.50577 and -9.68577; slot 12 repeats -21.4.
        la_twin.reductor.reduccion(1, 27, 1) = +1.32
        la_twin.reductor.reduccion(1, 27, 2) = +1.14
        la_twin.reductor.reduccion(1, 27, 3) = -1.3 '1238 Hz
        la_twin.reductor.reduccion(1, 27, 4) = -3.73 '1555 Hz
        la_twin.reductor.reduccion(1, 27, 5) = -6.03 '1979 Hz
        la_twin.reductor.reduccion(1, 27, 6) = -8.54 '2478 Hz
        la_twin.reductor.reduccion(1, 27, 7) = -12.4 '3053 Hz
        la_twin.reductor.reduccion(1, 27, 8) = -13.7 '3706 Hz
        la_twin.reductor.reduccion(1, 27, 9) = -9.16 '4438 Hz
        la_twin.reductor.reduccion(1, 27, 10) = -8.95 '5249 Hz
        la_twin.reductor.reduccion(1, 27, 11) = -17.5 '6140 Hz
        la_twin.reductor.reduccion(1, 27, 12) = -21.4 '7110 Hz
        la_twin.reductor.reduccion(1, 27, 13) = -17 '8160 Hz
        la_twin.reductor.reduccion(1, 27, 14) = -15.4 '9290 Hz
        la_twin.reductor.reduccion(1, 27, 15) = -19 '10500 Hz
        la_twin.reductor.reduccion(1, 27, 16) = -20.3 '11790 Hz
        la_twin.reductor.reduccion(1, 27, 17) = -17.3 '13170 Hz
        la_twin.reductor.reduccion(1, 27, 18) = -16.4 '14660 Hz
        la_twin.reductor.reduccion(1, 27, 19) = -18.8 '16280 Hz
        la_twin.reductor.reduccion(1, 27, 20) = -20.1 '18030 Hz
        la_twin.reductor.reduccion(1, 27, 21) = -19.8 '19930 Hz
        la_twin.reductor.reduccion(1, 27, 22) = -19 '21990 Hz
        la_twin.reductor.reduccion(1, 27, 23) = -16.9 '24230 Hz
        la_twin.reductor.reduccion(1, 27, 24) = -16.4 '26660 Hz
        la_twin.reductor.reduccion(1, 27, 25) = -18.4 '29280 Hz
        la_twin.reductor.reduccion(1, 27, 26) = -19.9 '32120 Hz
        la_twin.reductor.reduccion(1, 27, 27) = -20.5 '35200 Hz
        la_twin.reductor.reduccion(1, 27, 28) = -20.4 '38520 Hz
        la_twin.reductor.reduccion(1, 27, 29) = -19.2 '42110 Hz
        la_twin.reductor.reduccion(1, 27, 30) = -18.2 '45990 Hz
        la_twin.reductor.reduccion(1, 27, 31) = -17.5 '50170 Hz
        la_twin.reductor.reduccion(1, 27, 32) = -17.5 '54680 Hz
        la_twin.reductor.reduccion(1, 27, 33) = -19 '59550 Hz
        la_twin.reductor.reduccion(1, 27, 34) = -19.1 '64820 Hz
        la_twin.reductor.reduccion(1, 27, 35) = -17.6 '70510 Hz
        la_twin.reductor.reduccion(1, 27, 36) = -14.6 '76680 Hz

        'Angulamiento 360
        la_twin.reductor.reduccion(1, 28, 36) = -23.2 '1000 Hz
        ' This part of row 28 ends with positive slots 69 to 71 (2.91, 4.78, 1.05). The 7.53968
        ' offset turns slot 70 into -2.75968.
        la_twin.reductor.reduccion(1, 28, 37) = -18.1 '1118 Hz
        la_twin.reductor.reduccion(1, 28, 38) = -16.5 '1251 Hz
        la_twin.reductor.reduccion(1, 28, 39) = -21.8 '1400 Hz
        la_twin.reductor.reduccion(1, 28, 40) = -23.2 '1567 Hz
        la_twin.reductor.reduccion(1, 28, 41) = -17.7 '1754 Hz
        la_twin.reductor.reduccion(1, 28, 42) = -15 '1963 Hz
        la_twin.reductor.reduccion(1, 28, 43) = -16.7 '2197 Hz
        la_twin.reductor.reduccion(1, 28, 44) = -18 '2458 Hz
        la_twin.reductor.reduccion(1, 28, 45) = -18.8 '2751 Hz
        la_twin.reductor.reduccion(1, 28, 46) = -19.4 '3079 Hz
        la_twin.reductor.reduccion(1, 28, 47) = -19.6 '3445 Hz
        la_twin.reductor.reduccion(1, 28, 48) = -20.2 '3854 Hz
        la_twin.reductor.reduccion(1, 28, 49) = -21.9 '4312 Hz
        la_twin.reductor.reduccion(1, 28, 50) = -22.3 '4825 Hz
        la_twin.reductor.reduccion(1, 28, 51) = -21.2 '5399 Hz
        la_twin.reductor.reduccion(1, 28, 52) = -19.5 '6041 Hz
        la_twin.reductor.reduccion(1, 28, 53) = -16 '6759 Hz
        la_twin.reductor.reduccion(1, 28, 54) = -15.1 '7563 Hz
        la_twin.reductor.reduccion(1, 28, 55) = -19.8 '8462 Hz
        la_twin.reductor.reduccion(1, 28, 56) = -20.9 '9470 Hz
        la_twin.reductor.reduccion(1, 28, 57) = -15.2 '10595 Hz
        la_twin.reductor.reduccion(1, 28, 58) = -12.2 '11854 Hz
        la_twin.reductor.reduccion(1, 28, 59) = -14.5 '13263 Hz
        la_twin.reductor.reduccion(1, 28, 60) = -14.2 '14841 Hz
        la_twin.reductor.reduccion(1, 28, 61) = -7.8 '16606 Hz
        la_twin.reductor.reduccion(1, 28, 62) = -5.85 '18580 Hz
        la_twin.reductor.reduccion(1, 28, 63) = -12 '20788 Hz
        la_twin.reductor.reduccion(1, 28, 64) = -14.6 '23258 Hz
        la_twin.reductor.reduccion(1, 28, 65) = -12.1 '26014 Hz
        la_twin.reductor.reduccion(1, 28, 66) = -9.14 '29089 Hz
        la_twin.reductor.reduccion(1, 28, 67) = -5.78 '32516 Hz
        la_twin.reductor.reduccion(1, 28, 68) = -2.19 '36330 Hz
        la_twin.reductor.reduccion(1, 28, 69) = +2.91 '40571 Hz
        la_twin.reductor.reduccion(1, 28, 70) = +4.78 '45283 Hz
        la_twin.reductor.reduccion(1, 28, 71) = +1.05 '50508 Hz

        'Angulamiento 360
        la_twin.reductor.reduccion(1, 28, 0) = -54.8 / 1000
        ' Slots 1 to 3 here are positive as well (3.93, 4.88, 1.29). Slot 2 is the largest value
        ' in row 28 and ends at 4.88 - 7.53968 = -2.65968; slot 0 is -54.8 / 1000 = -0.0548.
        la_twin.reductor.reduccion(1, 28, 1) = +3.93
        la_twin.reductor.reduccion(1, 28, 2) = +4.88
        la_twin.reductor.reduccion(1, 28, 3) = +1.29 '1238 Hz
        la_twin.reductor.reduccion(1, 28, 4) = -2.31 '1555 Hz
        la_twin.reductor.reduccion(1, 28, 5) = -5.89 '1979 Hz
        la_twin.reductor.reduccion(1, 28, 6) = -9.22 '2478 Hz
        la_twin.reductor.reduccion(1, 28, 7) = -13.7 '3053 Hz
        la_twin.reductor.reduccion(1, 28, 8) = -14.5 '3706 Hz
        la_twin.reductor.reduccion(1, 28, 9) = -8.03 '4438 Hz
        la_twin.reductor.reduccion(1, 28, 10) = -5.8 '5249 Hz
        la_twin.reductor.reduccion(1, 28, 11) = -11.3 '6140 Hz
        la_twin.reductor.reduccion(1, 28, 12) = -14.2 '7110 Hz
        la_twin.reductor.reduccion(1, 28, 13) = -11.9 '8160 Hz
        la_twin.reductor.reduccion(1, 28, 14) = -12.3 '9290 Hz
        la_twin.reductor.reduccion(1, 28, 15) = -18.4 '10500 Hz
        la_twin.reductor.reduccion(1, 28, 16) = -20.8 '11790 Hz
        la_twin.reductor.reduccion(1, 28, 17) = -16.6 '13170 Hz
        la_twin.reductor.reduccion(1, 28, 18) = -15.1 '14660 Hz
        la_twin.reductor.reduccion(1, 28, 19) = -17.5 '16280 Hz
        la_twin.reductor.reduccion(1, 28, 20) = -19.6 '18030 Hz
        la_twin.reductor.reduccion(1, 28, 21) = -21.6 '19930 Hz
        la_twin.reductor.reduccion(1, 28, 22) = -22.3 '21990 Hz
        la_twin.reductor.reduccion(1, 28, 23) = -21.1 '24230 Hz
        la_twin.reductor.reduccion(1, 28, 24) = -20.1 '26660 Hz
        la_twin.reductor.reduccion(1, 28, 25) = -19.8 '29280 Hz
        la_twin.reductor.reduccion(1, 28, 26) = -19.4 '32120 Hz
        la_twin.reductor.reduccion(1, 28, 27) = -18.9 '35200 Hz
        la_twin.reductor.reduccion(1, 28, 28) = -17.9 '38520 Hz
        la_twin.reductor.reduccion(1, 28, 29) = -15 '42110 Hz
        la_twin.reductor.reduccion(1, 28, 30) = -15.1 '45990 Hz
        la_twin.reductor.reduccion(1, 28, 31) = -21.1 '50170 Hz
        la_twin.reductor.reduccion(1, 28, 32) = -23.2 '54680 Hz
        la_twin.reductor.reduccion(1, 28, 33) = -18.2 '59550 Hz
        la_twin.reductor.reduccion(1, 28, 34) = -16.4 '64820 Hz
        la_twin.reductor.reduccion(1, 28, 35) = -18.1 '70510 Hz
        la_twin.reductor.reduccion(1, 28, 36) = -23.2 '76680 Hz

        'Angulamiento 375
        la_twin.reductor.reduccion(1, 29, 36) = -25.5 '1000 Hz
        ' Row 29's offset is 1.94412, so slot 44's -28.8 ends at -30.74412 and slot 36's -25.5 at
        ' -27.44412.
        la_twin.reductor.reduccion(1, 29, 37) = -26.3 '1118 Hz
        la_twin.reductor.reduccion(1, 29, 38) = -26.9 '1251 Hz
        la_twin.reductor.reduccion(1, 29, 39) = -27.2 '1400 Hz
        la_twin.reductor.reduccion(1, 29, 40) = -27.3 '1567 Hz
        la_twin.reductor.reduccion(1, 29, 41) = -26.8 '1754 Hz
        la_twin.reductor.reduccion(1, 29, 42) = -27 '1963 Hz
        la_twin.reductor.reduccion(1, 29, 43) = -28.2 '2197 Hz
        la_twin.reductor.reduccion(1, 29, 44) = -28.8 '2458 Hz
        la_twin.reductor.reduccion(1, 29, 45) = -28.6 '2751 Hz
        la_twin.reductor.reduccion(1, 29, 46) = -28.4 '3079 Hz
        la_twin.reductor.reduccion(1, 29, 47) = -28.6 '3445 Hz
        la_twin.reductor.reduccion(1, 29, 48) = -27.9 '3854 Hz
        la_twin.reductor.reduccion(1, 29, 49) = -25.4 '4312 Hz
        la_twin.reductor.reduccion(1, 29, 50) = -24.5 '4825 Hz
        la_twin.reductor.reduccion(1, 29, 51) = -26.6 '5399 Hz
        la_twin.reductor.reduccion(1, 29, 52) = -27.8 '6041 Hz
        la_twin.reductor.reduccion(1, 29, 53) = -27.6 '6759 Hz
        la_twin.reductor.reduccion(1, 29, 54) = -26.9 '7563 Hz
        la_twin.reductor.reduccion(1, 29, 55) = -25.6 '8462 Hz
        la_twin.reductor.reduccion(1, 29, 56) = -23.7 '9470 Hz
        la_twin.reductor.reduccion(1, 29, 57) = -19.9 '10595 Hz
        la_twin.reductor.reduccion(1, 29, 58) = -18.5 '11854 Hz
        la_twin.reductor.reduccion(1, 29, 59) = -22.7 '13263 Hz
        la_twin.reductor.reduccion(1, 29, 60) = -22.8 '14841 Hz
        la_twin.reductor.reduccion(1, 29, 61) = -15.2 '16606 Hz
        la_twin.reductor.reduccion(1, 29, 62) = -10.5 '18580 Hz
        la_twin.reductor.reduccion(1, 29, 63) = -9.51 '20788 Hz
        la_twin.reductor.reduccion(1, 29, 64) = -9.7 '23258 Hz
        la_twin.reductor.reduccion(1, 29, 65) = -12 '26014 Hz
        la_twin.reductor.reduccion(1, 29, 66) = -13.4 '29089 Hz
        la_twin.reductor.reduccion(1, 29, 67) = -14.3 '32516 Hz
        la_twin.reductor.reduccion(1, 29, 68) = -12.6 '36330 Hz
        la_twin.reductor.reduccion(1, 29, 69) = -6.29 '40571 Hz
        la_twin.reductor.reduccion(1, 29, 70) = -2.06 '45283 Hz
        la_twin.reductor.reduccion(1, 29, 71) = -541 / 1000 '50508 Hz

        'Angulamiento 375
        la_twin.reductor.reduccion(1, 29, 0) = -5.33 / 1000
        ' Slot 0 is -5.33 / 1000 = -0.00533. Slot 1 here, 62.7 / 1000 = 0.0627, ends at -1.88142.
        la_twin.reductor.reduccion(1, 29, 1) = +62.7 / 1000
        la_twin.reductor.reduccion(1, 29, 2) = -2.17
        la_twin.reductor.reduccion(1, 29, 3) = -8.67 '1238 Hz
        la_twin.reductor.reduccion(1, 29, 4) = -12.7 '1555 Hz
        la_twin.reductor.reduccion(1, 29, 5) = -13.6 '1979 Hz
        la_twin.reductor.reduccion(1, 29, 6) = -13.3 '2478 Hz
        la_twin.reductor.reduccion(1, 29, 7) = -10.9 '3053 Hz
        la_twin.reductor.reduccion(1, 29, 8) = -9.62 '3706 Hz
        la_twin.reductor.reduccion(1, 29, 9) = -8.65 '4438 Hz
        la_twin.reductor.reduccion(1, 29, 10) = -10.6 '5249 Hz
        la_twin.reductor.reduccion(1, 29, 11) = -18.7 '6140 Hz
        la_twin.reductor.reduccion(1, 29, 12) = -22.8 '7110 Hz
        la_twin.reductor.reduccion(1, 29, 13) = -19.4 '8160 Hz
        la_twin.reductor.reduccion(1, 29, 14) = -18.5 '9290 Hz
        la_twin.reductor.reduccion(1, 29, 15) = -21.4 '10500 Hz
        la_twin.reductor.reduccion(1, 29, 16) = -23.7 '11790 Hz
        la_twin.reductor.reduccion(1, 29, 17) = -25.6 '13170 Hz
        la_twin.reductor.reduccion(1, 29, 18) = -26.9 '14660 Hz
        la_twin.reductor.reduccion(1, 29, 19) = -27.9 '16280 Hz
        la_twin.reductor.reduccion(1, 29, 20) = -27.7 '18030 Hz
        la_twin.reductor.reduccion(1, 29, 21) = -25.3 '19930 Hz
        la_twin.reductor.reduccion(1, 29, 22) = -24.5 '21990 Hz
        la_twin.reductor.reduccion(1, 29, 23) = -26.6 '24230 Hz
        la_twin.reductor.reduccion(1, 29, 24) = -27.9 '26660 Hz
        la_twin.reductor.reduccion(1, 29, 25) = -28.1 '29280 Hz
        la_twin.reductor.reduccion(1, 29, 26) = -28.4 '32120 Hz
        la_twin.reductor.reduccion(1, 29, 27) = -28.9 '35200 Hz
        la_twin.reductor.reduccion(1, 29, 28) = -28.8 '38520 Hz
        la_twin.reductor.reduccion(1, 29, 29) = -27.6 '42110 Hz
        la_twin.reductor.reduccion(1, 29, 30) = -26.9 '45990 Hz
        la_twin.reductor.reduccion(1, 29, 31) = -27.2 '50170 Hz
        la_twin.reductor.reduccion(1, 29, 32) = -27.3 '54680 Hz
        la_twin.reductor.reduccion(1, 29, 33) = -27.2 '59550 Hz
        la_twin.reductor.reduccion(1, 29, 34) = -26.9 '64820 Hz
        la_twin.reductor.reduccion(1, 29, 35) = -26.3 '70510 Hz
        la_twin.reductor.reduccion(1, 29, 36) = -25.5 '76680 Hz

        'Angulamiento 390
        la_twin.reductor.reduccion(1, 30, 36) = -33.8 '1000 Hz
        ' Row 30's slot 44, -38.5, ends at -39.40704 after the 0.90704 offset, and slot 71, -1.57,
        ' ends at -2.47704.
        la_twin.reductor.reduccion(1, 30, 37) = -32.3 '1118 Hz
        la_twin.reductor.reduccion(1, 30, 38) = -30.9 '1251 Hz
        la_twin.reductor.reduccion(1, 30, 39) = -29.5 '1400 Hz
        la_twin.reductor.reduccion(1, 30, 40) = -29.1 '1567 Hz
        la_twin.reductor.reduccion(1, 30, 41) = -29.4 '1754 Hz
        la_twin.reductor.reduccion(1, 30, 42) = -31.3 '1963 Hz
        la_twin.reductor.reduccion(1, 30, 43) = -36.8 '2197 Hz
        la_twin.reductor.reduccion(1, 30, 44) = -38.5 '2458 Hz
        la_twin.reductor.reduccion(1, 30, 45) = -34 '2751 Hz
        la_twin.reductor.reduccion(1, 30, 46) = -31.3 '3079 Hz
        la_twin.reductor.reduccion(1, 30, 47) = -31.4 '3445 Hz
        la_twin.reductor.reduccion(1, 30, 48) = -31.3 '3854 Hz
        la_twin.reductor.reduccion(1, 30, 49) = -30.2 '4312 Hz
        la_twin.reductor.reduccion(1, 30, 50) = -30.4 '4825 Hz
        la_twin.reductor.reduccion(1, 30, 51) = -33.1 '5399 Hz
        la_twin.reductor.reduccion(1, 30, 52) = -34.5 '6041 Hz
        la_twin.reductor.reduccion(1, 30, 53) = -34.6 '6759 Hz
        la_twin.reductor.reduccion(1, 30, 54) = -33.7 '7563 Hz
        la_twin.reductor.reduccion(1, 30, 55) = -30.7 '8462 Hz
        la_twin.reductor.reduccion(1, 30, 56) = -29.2 '9470 Hz
        la_twin.reductor.reduccion(1, 30, 57) = -30.5 '10595 Hz
        la_twin.reductor.reduccion(1, 30, 58) = -30 '11854 Hz
        la_twin.reductor.reduccion(1, 30, 59) = -26.4 '13263 Hz
        la_twin.reductor.reduccion(1, 30, 60) = -23.6 '14841 Hz
        la_twin.reductor.reduccion(1, 30, 61) = -22 '16606 Hz
        la_twin.reductor.reduccion(1, 30, 62) = -20.8 '18580 Hz
        la_twin.reductor.reduccion(1, 30, 63) = -20.4 '20788 Hz
        la_twin.reductor.reduccion(1, 30, 64) = -19.8 '23258 Hz
        la_twin.reductor.reduccion(1, 30, 65) = -18.1 '26014 Hz
        la_twin.reductor.reduccion(1, 30, 66) = -18.2 '29089 Hz
        la_twin.reductor.reduccion(1, 30, 67) = -23 '32516 Hz
        la_twin.reductor.reduccion(1, 30, 68) = -22.5 '36330 Hz
        la_twin.reductor.reduccion(1, 30, 69) = -13.4 '40571 Hz
        la_twin.reductor.reduccion(1, 30, 70) = -6.4 '45283 Hz
        la_twin.reductor.reduccion(1, 30, 71) = -1.57 '50508 Hz

        'Angulamiento 390
        la_twin.reductor.reduccion(1, 30, 0) = +19.1 / 1000
        ' Slot 0 is 19.1 / 1000 = 0.0191. Slot 28, -38.6, is the deepest value in row 30 and ends
        ' at -39.50704.
        la_twin.reductor.reduccion(1, 30, 1) = -1.95
        la_twin.reductor.reduccion(1, 30, 2) = -6.68
        la_twin.reductor.reduccion(1, 30, 3) = -17.2 '1238 Hz
        la_twin.reductor.reduccion(1, 30, 4) = -22.6 '1555 Hz
        la_twin.reductor.reduccion(1, 30, 5) = -19.6 '1979 Hz
        la_twin.reductor.reduccion(1, 30, 6) = -18 '2478 Hz
        la_twin.reductor.reduccion(1, 30, 7) = -19 '3053 Hz
        la_twin.reductor.reduccion(1, 30, 8) = -19.8 '3706 Hz
        la_twin.reductor.reduccion(1, 30, 9) = -20.1 '4438 Hz
        la_twin.reductor.reduccion(1, 30, 10) = -20.8 '5249 Hz
        la_twin.reductor.reduccion(1, 30, 11) = -21.8 '6140 Hz
        la_twin.reductor.reduccion(1, 30, 12) = -23.6 '7110 Hz
        la_twin.reductor.reduccion(1, 30, 13) = -27.8 '8160 Hz
        la_twin.reductor.reduccion(1, 30, 14) = -30 '9290 Hz
        la_twin.reductor.reduccion(1, 30, 15) = -28.9 '10500 Hz
        la_twin.reductor.reduccion(1, 30, 16) = -29.2 '11790 Hz
        la_twin.reductor.reduccion(1, 30, 17) = -31.9 '13170 Hz
        la_twin.reductor.reduccion(1, 30, 18) = -33.8 '14660 Hz
        la_twin.reductor.reduccion(1, 30, 19) = -34.7 '16280 Hz
        la_twin.reductor.reduccion(1, 30, 20) = -34.4 '18030 Hz
        la_twin.reductor.reduccion(1, 30, 21) = -31.8 '19930 Hz
        la_twin.reductor.reduccion(1, 30, 22) = -30.4 '21990 Hz
        la_twin.reductor.reduccion(1, 30, 23) = -31 '24230 Hz
        la_twin.reductor.reduccion(1, 30, 24) = -31.2 '26660 Hz
        la_twin.reductor.reduccion(1, 30, 25) = -30.3 '29280 Hz
        la_twin.reductor.reduccion(1, 30, 26) = -31.4 '32120 Hz
        la_twin.reductor.reduccion(1, 30, 27) = -36.8 '35200 Hz
        la_twin.reductor.reduccion(1, 30, 28) = -38.6 '38520 Hz
        la_twin.reductor.reduccion(1, 30, 29) = -34.2 '42110 Hz
        la_twin.reductor.reduccion(1, 30, 30) = -31.1 '45990 Hz
        la_twin.reductor.reduccion(1, 30, 31) = -29.6 '50170 Hz
        la_twin.reductor.reduccion(1, 30, 32) = -29.1 '54680 Hz
        la_twin.reductor.reduccion(1, 30, 33) = -29.9 '59550 Hz
        la_twin.reductor.reduccion(1, 30, 34) = -30.9 '64820 Hz
        la_twin.reductor.reduccion(1, 30, 35) = -32.3 '70510 Hz
        la_twin.reductor.reduccion(1, 30, 36) = -33.8 '76680 Hz

        'Angulamiento 405
        la_twin.reductor.reduccion(1, 31, 36) = -23.2 '1000 Hz
        ' Row 31 is the last row filled. Its deepest value, -41.7 in slot 52, ends at -41.7 -
        ' 6.13691 = -47.83691, while slot 71 holds -5.82.
        la_twin.reductor.reduccion(1, 31, 37) = -31 '1118 Hz
        la_twin.reductor.reduccion(1, 31, 38) = -34.4 '1251 Hz
        la_twin.reductor.reduccion(1, 31, 39) = -31.4 '1400 Hz
        la_twin.reductor.reduccion(1, 31, 40) = -28.9 '1567 Hz
        la_twin.reductor.reduccion(1, 31, 41) = -26 '1754 Hz
        la_twin.reductor.reduccion(1, 31, 42) = -25.9 '1963 Hz
        la_twin.reductor.reduccion(1, 31, 43) = -30.4 '2197 Hz
        la_twin.reductor.reduccion(1, 31, 44) = -34 '2458 Hz
        la_twin.reductor.reduccion(1, 31, 45) = -37.2 '2751 Hz
        la_twin.reductor.reduccion(1, 31, 46) = -38.3 '3079 Hz
        la_twin.reductor.reduccion(1, 31, 47) = -35.5 '3445 Hz
        la_twin.reductor.reduccion(1, 31, 48) = -34.7 '3854 Hz
        la_twin.reductor.reduccion(1, 31, 49) = -36.9 '4312 Hz
        la_twin.reductor.reduccion(1, 31, 50) = -38.9 '4825 Hz
        la_twin.reductor.reduccion(1, 31, 51) = -41.4 '5399 Hz
        la_twin.reductor.reduccion(1, 31, 52) = -41.7 '6041 Hz
        la_twin.reductor.reduccion(1, 31, 53) = -39.3 '6759 Hz
        la_twin.reductor.reduccion(1, 31, 54) = -35.5 '7563 Hz
        la_twin.reductor.reduccion(1, 31, 55) = -27.8 '8462 Hz
        la_twin.reductor.reduccion(1, 31, 56) = -24.1 '9470 Hz
        la_twin.reductor.reduccion(1, 31, 57) = -27.2 '10595 Hz
        la_twin.reductor.reduccion(1, 31, 58) = -28.2 '11854 Hz
        la_twin.reductor.reduccion(1, 31, 59) = -26 '13263 Hz
        la_twin.reductor.reduccion(1, 31, 60) = -23.1 '14841 Hz
        la_twin.reductor.reduccion(1, 31, 61) = -16.9 '16606 Hz
        la_twin.reductor.reduccion(1, 31, 62) = -15.5 '18580 Hz
        la_twin.reductor.reduccion(1, 31, 63) = -23.1 '20788 Hz
        la_twin.reductor.reduccion(1, 31, 64) = -26 '23258 Hz
        la_twin.reductor.reduccion(1, 31, 65) = -22.5 '26014 Hz
        la_twin.reductor.reduccion(1, 31, 66) = -18 '29089 Hz
        la_twin.reductor.reduccion(1, 31, 67) = -9.3 '32516 Hz
        la_twin.reductor.reduccion(1, 31, 68) = -8.38 '36330 Hz
        la_twin.reductor.reduccion(1, 31, 69) = -23.1 '40571 Hz
        la_twin.reductor.reduccion(1, 31, 70) = -25.8 '45283 Hz
        la_twin.reductor.reduccion(1, 31, 71) = -5.82 '50508 Hz

        'Angulamiento 405
        la_twin.reductor.reduccion(1, 31, 0) = +255 / 1000
        ' Slot 0 is 255 / 1000 = 0.255 and ends at -5.88191. Slot 1 here is a plain -18.7, deeper
        ' than slot 1 of any other row.
        la_twin.reductor.reduccion(1, 31, 1) = -18.7
        la_twin.reductor.reduccion(1, 31, 2) = -26.1
        la_twin.reductor.reduccion(1, 31, 3) = -13.5 '1238 Hz
        la_twin.reductor.reduccion(1, 31, 4) = -7.95 '1555 Hz
        la_twin.reductor.reduccion(1, 31, 5) = -13.3 '1979 Hz
        la_twin.reductor.reduccion(1, 31, 6) = -18.4 '2478 Hz
        la_twin.reductor.reduccion(1, 31, 7) = -24.5 '3053 Hz
        la_twin.reductor.reduccion(1, 31, 8) = -26 '3706 Hz
        la_twin.reductor.reduccion(1, 31, 9) = -18.4 '4438 Hz
        la_twin.reductor.reduccion(1, 31, 10) = -15.4 '5249 Hz
        la_twin.reductor.reduccion(1, 31, 11) = -19.6 '6140 Hz
        la_twin.reductor.reduccion(1, 31, 12) = -23.1 '7110 Hz
        la_twin.reductor.reduccion(1, 31, 13) = -26.8 '8160 Hz
        la_twin.reductor.reduccion(1, 31, 14) = -28.1 '9290 Hz
        la_twin.reductor.reduccion(1, 31, 15) = -24.1 '10500 Hz
        la_twin.reductor.reduccion(1, 31, 16) = -24.1 '11790 Hz
        la_twin.reductor.reduccion(1, 31, 17) = -30.5 '13170 Hz
        la_twin.reductor.reduccion(1, 31, 18) = -35.6 '14660 Hz
        la_twin.reductor.reduccion(1, 31, 19) = -39.8 '16280 Hz
        la_twin.reductor.reduccion(1, 31, 20) = -41.6 '18030 Hz
        la_twin.reductor.reduccion(1, 31, 21) = -40.4 '19930 Hz
        la_twin.reductor.reduccion(1, 31, 22) = -38.8 '21990 Hz
        la_twin.reductor.reduccion(1, 31, 23) = -35.7 '24230 Hz
        la_twin.reductor.reduccion(1, 31, 24) = -34.8 '26660 Hz
        la_twin.reductor.reduccion(1, 31, 25) = -37.5 '29280 Hz
        la_twin.reductor.reduccion(1, 31, 26) = -38.4 '32120 Hz
        la_twin.reductor.reduccion(1, 31, 27) = -36.7 '35200 Hz
        la_twin.reductor.reduccion(1, 31, 28) = -33.9 '38520 Hz
        la_twin.reductor.reduccion(1, 31, 29) = -28.5 '42110 Hz
        la_twin.reductor.reduccion(1, 31, 30) = -25.9 '45990 Hz
        la_twin.reductor.reduccion(1, 31, 31) = -27.1 '50170 Hz
        la_twin.reductor.reduccion(1, 31, 32) = -29 '54680 Hz
        la_twin.reductor.reduccion(1, 31, 33) = -33.8 '59550 Hz
        la_twin.reductor.reduccion(1, 31, 34) = -34.5 '64820 Hz
        la_twin.reductor.reduccion(1, 31, 35) = -31 '70510 Hz
        la_twin.reductor.reduccion(1, 31, 36) = -23.2 '76680 Hz

        ' nf steps through the slot index for every row at once. The loop has to come after all
        ' the literal assignments, because any write placed after it would replace an adjusted
        ' value with the raw literal.
        Dim nf As Integer = 0

        ' The test nf <= 72 gives 73 passes, over slots 0 to 72. Slots 0 to 71 are all written
        ' above, but slot 72 is not, so there the offsets are subtracted from whatever the array
        ' already held, and a second call subtracts them again.
        Do While (nf <= 72)
            ' Row 1 has the largest offset, 49.59928; slot 42's 0.374 ends at -49.22528.
            la_twin.reductor.reduccion(1, 1, nf) = la_twin.reductor.reduccion(1, 1, nf) - 49.59928
            ' Row 2's offset, 41.62673, is 7.97255 less than row 1's. Since rows 1 and 2 hold
            ' identical literals, every slot of row 2 ends exactly 7.97255 above the same slot of
            ' row 1.
            la_twin.reductor.reduccion(1, 2, nf) = la_twin.reductor.reduccion(1, 2, nf) - 41.62673
            ' Row 3 subtracts 33.65409, which is 7.97264 less than row 2's offset; slot 0's
            ' -0.00152 ends at -33.65561.
            la_twin.reductor.reduccion(1, 3, nf) = la_twin.reductor.reduccion(1, 3, nf) - 33.65409
            ' Row 4 subtracts 25.68145, again 7.97264 less than the row before, so with identical
            ' literals each of its slots ends that much above row 3.
            la_twin.reductor.reduccion(1, 4, nf) = la_twin.reductor.reduccion(1, 4, nf) - 25.68145
            ' Row 5 subtracts 17.65305, which is 8.0284 less than row 4's offset; it is the
            ' smallest of the five offsets applied to the shared literals.
            la_twin.reductor.reduccion(1, 5, nf) = la_twin.reductor.reduccion(1, 5, nf) - 17.65305
            ' Row 6's offset, 16.74911, is only 0.90394 below row 5's even though its literals
            ' differ. Each subtraction touches a single row, so changing one constant shifts that
            ' row alone.
            la_twin.reductor.reduccion(1, 6, nf) = la_twin.reductor.reduccion(1, 6, nf) - 16.74911
            ' Row 7 subtracts 9.9047; slot 0's 0.00673 ends at -9.89797.
            la_twin.reductor.reduccion(1, 7, nf) = la_twin.reductor.reduccion(1, 7, nf) - 9.9047
            ' Row 8 has 6.2872 subtracted from every slot, so differences between slots are kept:
            ' slots 34 and 38 both hold -8.91 before the loop and -15.1972 after it.
            la_twin.reductor.reduccion(1, 8, nf) = la_twin.reductor.reduccion(1, 8, nf) - 6.2872
            ' Row 9 subtracts 4.52907; slot 71's -0.0289 ends at -4.55797.
            la_twin.reductor.reduccion(1, 9, nf) = la_twin.reductor.reduccion(1, 9, nf) - 4.52907
            ' Row 10 subtracts 3.75809; slot 42's -11.8 ends at -15.55809.
            la_twin.reductor.reduccion(1, 10, nf) = la_twin.reductor.reduccion(1, 10, nf) - 3.75809
            ' Row 11 subtracts 2.91463, the smallest offset among rows 6 to 13; slot 36's -7.81
            ' ends at -10.72463.
            la_twin.reductor.reduccion(1, 11, nf) = la_twin.reductor.reduccion(1, 11, nf) - 2.91463
            ' Row 12 subtracts 5.05253; slot 0's 0.00148 ends at -5.05105.
            la_twin.reductor.reduccion(1, 12, nf) = la_twin.reductor.reduccion(1, 12, nf) - 5.05253
            ' Row 13 subtracts 4.08772; slot 39's -11.3 ends at -15.38772.
            la_twin.reductor.reduccion(1, 13, nf) = la_twin.reductor.reduccion(1, 13, nf) - 4.08772
            ' Row 14 subtracts 0.77123, enough to turn its positive slots negative: slot 69's 0.12
            ' ends at -0.65123.
            la_twin.reductor.reduccion(1, 14, nf) = la_twin.reductor.reduccion(1, 14, nf) - 0.77123
            ' Row 15 subtracts 1.93648; slots 29, 30 and 42 each hold -21.9 and end at -23.83648.
            la_twin.reductor.reduccion(1, 15, nf) = la_twin.reductor.reduccion(1, 15, nf) - 1.93648
            ' Row 16 subtracts 0.68304, the smallest non-zero offset in the loop; slot 41's -23.2
            ' ends at -23.88304.
            la_twin.reductor.reduccion(1, 16, nf) = la_twin.reductor.reduccion(1, 16, nf) - 0.68304
            ' Row 17 subtracts 2.43871; slot 0's 0.00937 ends at -2.42934.
            la_twin.reductor.reduccion(1, 17, nf) = la_twin.reductor.reduccion(1, 17, nf) - 2.43871
            ' Row 18 subtracts 1.08602; slot 25's -28.9 ends at -29.98602.
            la_twin.reductor.reduccion(1, 18, nf) = la_twin.reductor.reduccion(1, 18, nf) - 1.08602
            ' Row 19 subtracts 1.0075; slot 0's 0.0152 ends at -0.9923.
            la_twin.reductor.reduccion(1, 19, nf) = la_twin.reductor.reduccion(1, 19, nf) - 1.0075
            ' Row 20 subtracts 1.06609; slot 71's -0.714 ends at -1.78009.
            la_twin.reductor.reduccion(1, 20, nf) = la_twin.reductor.reduccion(1, 20, nf) - 1.06609
            ' Each slot of row 21 is assigned to itself, so this row gets no offset and keeps its
            ' literal values; for example, slot 48 stays at -28.8 and slot 0 at 0.00849.
            la_twin.reductor.reduccion(1, 21, nf) = la_twin.reductor.reduccion(1, 21, nf)
            ' Row 22 subtracts 0.81054. Slot 1's 1.8 ends at 0.98946, and together with slot 0 of
            ' row 21 (0.00849) it is one of only two values across slots 0 to 71 of all rows that
            ' stay positive after the loop.
            la_twin.reductor.reduccion(1, 22, nf) = la_twin.reductor.reduccion(1, 22, nf) - 0.81054
            ' Row 23 subtracts 4.54102; slots 24, 47 and 48 each hold -28.1 and end at -32.64102.
            la_twin.reductor.reduccion(1, 23, nf) = la_twin.reductor.reduccion(1, 23, nf) - 4.54102
            ' Row 24 subtracts 4.8168; slot 1's 0.53 ends at -4.2868.
            la_twin.reductor.reduccion(1, 24, nf) = la_twin.reductor.reduccion(1, 24, nf) - 4.8168
            ' Row 25 subtracts 5.55932; slot 70's 0.894 ends at -4.66532.
            la_twin.reductor.reduccion(1, 25, nf) = la_twin.reductor.reduccion(1, 25, nf) - 5.55932
            ' Row 26 subtracts 4.44249; slot 25's -31.9 ends at -36.34249.
            la_twin.reductor.reduccion(1, 26, nf) = la_twin.reductor.reduccion(1, 26, nf) - 4.44249
            ' Row 27 subtracts 10.82577, the largest offset among rows 7 to 31; slot 70's 1.11
            ' ends at -9.71577.
            la_twin.reductor.reduccion(1, 27, nf) = la_twin.reductor.reduccion(1, 27, nf) - 10.82577
            ' Row 28 subtracts 7.53968; slot 70's 4.78 ends at -2.75968.
            la_twin.reductor.reduccion(1, 28, nf) = la_twin.reductor.reduccion(1, 28, nf) - 7.53968
            ' Row 29 subtracts 1.94412; slot 1's 0.0627 ends at -1.88142.
            la_twin.reductor.reduccion(1, 29, nf) = la_twin.reductor.reduccion(1, 29, nf) - 1.94412
            ' Row 30 subtracts 0.90704; slot 28's -38.6 ends at -39.50704.
            la_twin.reductor.reduccion(1, 30, nf) = la_twin.reductor.reduccion(1, 30, nf) - 0.90704
            ' Row 31, the last row touched, subtracts 6.13691; slot 52's -41.7 ends at -47.83691.
            ' Neither the loop nor the literals above touch rows beyond 31.
            la_twin.reductor.reduccion(1, 31, nf) = la_twin.reductor.reduccion(1, 31, nf) - 6.13691
            ' Without this step the test nf <= 72 would never fail. After the pass with nf = 72,
            ' nf becomes 73 and the loop ends.
            nf = nf + 1
        Loop

    End Sub

End Class
