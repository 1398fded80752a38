Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the al4 cabinet model by plain assignment, in this order: name, flag, weight, cabinet
    ''' outline, splay values, installation outline, maximum level and attenuation table. Nothing
    ''' here checks ranges or counts, so each count must match the entries written after it. The
    ''' mirroring loop at the end reads angle indices 0 to 35, so it must stay after the explicit
    ''' table rows. Running the method again writes the same fields and leaves the same result.
    ''' </summary>
    Private Sub zzz_configuracion_al4()


        '/////////////////////////////////////////////////////////////
        'parametros de los arrays lineales
        '/////////////////////////////////////////////////////////////

        al4.name = "VUE al-4"


        ' The reductor section further down assigns this flag again. That later assignment is the
        ' one in effect when the method returns, so both places must be changed together.
        al4.reductor.correccion_guia_de_onda = True


        ' Set as the plain literal 51. Nothing else in this method reads it or derives it from the
        ' outline, so it can change without touching the geometry or the table.
        al4.peso = 51

        '////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        ' imagen de la caja  
        '////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        al4.imagen.numero_de_puntos = 8
        ' Line pairs are indexed from 1, so 8 here covers par_de_puntos(1) through
        ' par_de_puntos(8).
        al4.imagen.numero_de_lineas = 8

        ' Vertex 0 sits on the X = 0 edge between vertex 1 at Y = 0 and vertex 2 at Y = -0.334. At
        ' -0.172 it is 0.005 below that edge's midpoint of -0.167. It is the start of the long
        ' line that ends at vertex 5.
        al4.imagen.vertice(0).X = 0
        ' This -0.172 is exactly the midpoint of the far edge. Vertices 6 and 7 sit at -0.052 and
        ' -0.292, and (-0.052 + -0.292) / 2 = -0.172. The horizontal line from vertex 0 therefore
        ' lines up with the centre of the far edge rather than with the -0.167 centre of the X = 0
        ' edge.
        al4.imagen.vertice(0).Y = -0.172

        ' Vertex 1 is the origin of the drawing. Every other Y in this image is 0 or below, so it
        ' marks the top of the outline. Pair 5 starts here and pair 7 ends here.
        al4.imagen.vertice(1).X = 0
        al4.imagen.vertice(1).Y = 0

        ' Vertex 2 closes the X = 0 side at the bottom, 0.334 below vertex 1. Pair 3 ends here and
        ' pair 4 starts here, which joins the bottom edge to the lower slanted edge.
        al4.imagen.vertice(2).X = 0
        al4.imagen.vertice(2).Y = -0.334

        ' Vertices 1, 3, 4 and 2 form a rectangle 0.24 wide and 0.334 tall, with X running from 0
        ' to 0.24.
        al4.imagen.vertice(3).X = 0.24
        ' Vertex 3 shares Y = 0 with vertex 1, so pair 5 between them is the horizontal top edge,
        ' 0.24 long.
        al4.imagen.vertice(3).Y = 0

        ' Vertex 4 shares X = 0.24 with vertex 3 and Y = -0.334 with vertex 2. It is the corner
        ' where pair 2, the vertical right edge, turns into pair 3, the bottom edge.
        al4.imagen.vertice(4).X = 0.24
        al4.imagen.vertice(4).Y = -0.334


        ' Vertices 6 and 7 are the far corners on the negative X side, 0.355 from the X = 0 edge.
        ' They span -0.052 to -0.292, which is 0.24 tall against 0.334 at X = 0, so this side of
        ' the outline narrows. Assignment order does not matter: the pairs below refer to vertices
        ' only by index.
        al4.imagen.vertice(6).X = -0.355
        ' The top far corner sits 0.052 below the top edge at Y = 0. Pair 7, from vertex 6 to
        ' vertex 1, therefore rises 0.052 over a run of 0.355.
        al4.imagen.vertice(6).Y = -0.052

        ' Shares X = -0.355 with vertex 6, so pair 6 between them is vertical and 0.24 long,
        ' running from -0.052 down to -0.292.
        al4.imagen.vertice(7).X = -0.355
        ' The bottom far corner sits 0.042 above the bottom edge at -0.334. Pair 4, from vertex 2,
        ' therefore climbs 0.042 over the same 0.355 run. The two slanted edges are not mirror
        ' images: the upper one changes by 0.052 and the lower one by 0.042.
        al4.imagen.vertice(7).Y = -0.292

        ' Vertex 5 lies 100 units along +X at the same Y as vertex 0, so the segment from 0 to 5
        ' is horizontal. Here that Y is a literal and must be kept equal to vertex 0 by hand. The
        ' installation image ties it to vertex 0 instead.
        al4.imagen.vertice(5).X = 100
        ' Together with X = 100, this makes the segment from vertex 0 horizontal and 100 long. It
        ' reaches 99.76 past the right edge at X = 0.24, while the outline itself spans only 0.595
        ' in X, from -0.355 to 0.24.
        al4.imagen.vertice(5).Y = -0.172

        ' Vertex 8 lies on the X = 0 line, 0.0285 below vertex 2 (-0.3625 against -0.334). That
        ' puts it outside the outline's vertical span of 0 to -0.334.
        al4.imagen.vertice(8).X = 0
        al4.imagen.vertice(8).Y = -0.3625


        ' Pair 1 joins vertex 0 to itself, a zero-length segment. In this image the line from
        ' vertex 0 to vertex 5 is drawn by pair 8.
        al4.imagen.par_de_puntos(1).numero_1 = 0
        al4.imagen.par_de_puntos(1).numero_2 = 0

        ' Pairs 2 to 7 trace one closed outline, 1 to 3 to 4 to 2 to 7 to 6 and back to 1. Each
        ' corner appears in exactly two pairs. Reordering the pairs keeps the drawing as long as
        ' that loop stays closed.
        al4.imagen.par_de_puntos(2).numero_1 = 3
        ' Pair 2 is the vertical edge at X = 0.24, from vertex 3 at the top down to vertex 4 at
        ' the bottom, 0.334 long.
        al4.imagen.par_de_puntos(2).numero_2 = 4

        al4.imagen.par_de_puntos(3).numero_1 = 4
        ' Pair 3 runs along Y = -0.334 from X = 0.24 back to X = 0, which is the 0.24 long bottom
        ' edge.
        al4.imagen.par_de_puntos(3).numero_2 = 2

        al4.imagen.par_de_puntos(4).numero_1 = 2
        ' Pair 4 leaves the X = 0 line at vertex 2 and ends at vertex 7 on the far side, so it is
        ' the lower slanted edge.
        al4.imagen.par_de_puntos(4).numero_2 = 7

        al4.imagen.par_de_puntos(5).numero_1 = 1
        ' Pair 5 runs along Y = 0 and pair 7 arrives at vertex 1 from the far side. No pair joins
        ' vertex 1 directly to vertex 2, so the X = 0 line between the rectangle and the far part
        ' is not drawn in this image.
        al4.imagen.par_de_puntos(5).numero_2 = 3

        al4.imagen.par_de_puntos(6).numero_1 = 7
        ' Pair 6 is the vertical far edge, from vertex 7 at -0.292 up to vertex 6 at -0.052.
        al4.imagen.par_de_puntos(6).numero_2 = 6

        al4.imagen.par_de_puntos(7).numero_1 = 6
        ' Pair 7 ends at vertex 1, the point where pair 5 starts, and that closes the loop.
        al4.imagen.par_de_puntos(7).numero_2 = 1

        ' The long horizontal line from vertex 5 back to vertex 0, drawn last in this image.
        al4.imagen.par_de_puntos(8).numero_1 = 5
        ' Listed here as 5 to 0, which is the reverse of the direction the installation image uses
        ' for the same segment in its pair 1.
        al4.imagen.par_de_puntos(8).numero_2 = 0

        ' Called only after every vertex and pair above has been assigned. An edit placed after
        ' this call comes after the update it feeds.
        al4.imagen.actualizar_puntos()


        ' Matches the four entries filled at indices 1 to 4. Index 0 is not assigned here.
        al4.numero_de_angulamientos = 4

        ' The allowed splay values run from 0 to 6 in steps of 2. Adding a value means raising
        ' numero_de_angulamientos and filling the next index.
        al4.angulamiento(1) = 0
        ' Index 1 holds the zero value, so the list starts at the smallest splay and rises with
        ' the index.
        al4.angulamiento(2) = 2
        al4.angulamiento(3) = 4
        ' Index 4 is both the last filled entry and the value of numero_de_angulamientos, so
        ' entries 1 to that count cover exactly 0, 2, 4 and 6.
        al4.angulamiento(4) = 6


        '///////////////////////////////////////////////////////////////////////////////////////
        'imagen de instalación
        '///////////////////////////////////////////////////////////////////////////////////////
        al4.imagen_instalacion.numero_de_puntos = 10
        ' Only pairs 1 to 7 are assigned below. Pair 1 is the 0 to 5 line and pairs 2 to 7 are the
        ' same outline loop as the cabinet image. Vertices past 7 are not joined by any of these
        ' pairs.
        al4.imagen_instalacion.numero_de_lineas = 7

        ' Vertices 0 to 7 repeat the cabinet image coordinates exactly, so any change to the
        ' outline has to be made in both blocks.
        al4.imagen_instalacion.vertice(0).X = 0
        ' Vertex 5 in this block copies this -0.172 further down. Here only vertex 0 has to be
        ' edited to move the horizontal line, unlike in the cabinet image.
        al4.imagen_instalacion.vertice(0).Y = -0.172

        al4.imagen_instalacion.vertice(1).X = 0
        ' Vertex 1 is again the origin, but in this image it is not the highest point, because
        ' vertices 8 and 9 below sit at Y = 0.02.
        al4.imagen_instalacion.vertice(1).Y = 0

        al4.imagen_instalacion.vertice(2).X = 0
        ' Vertex 10 below repeats this -0.334 at the far X, so in this block the bottom level
        ' appears in vertices 2, 4 and 10.
        al4.imagen_instalacion.vertice(2).Y = -0.334

        ' The right-side X of 0.24 recurs in vertices 4 and 9 of this block. Changing the width
        ' therefore means editing three X literals here and two more in the cabinet image, at
        ' vertices 3 and 4.
        al4.imagen_instalacion.vertice(3).X = 0.24
        al4.imagen_instalacion.vertice(3).Y = 0

        al4.imagen_instalacion.vertice(4).X = 0.24
        al4.imagen_instalacion.vertice(4).Y = -0.334

        ' -0.355 appears in vertices 6, 7, 8 and 10 of this block. Moving the far side means
        ' changing all four, plus vertices 6 and 7 of the cabinet image.
        al4.imagen_instalacion.vertice(6).X = -0.355
        al4.imagen_instalacion.vertice(6).Y = -0.052

        al4.imagen_instalacion.vertice(7).X = -0.355
        al4.imagen_instalacion.vertice(7).Y = -0.292

        ' The same 100 as in the cabinet image. Only Y is tied to vertex 0 in this block; X is
        ' still a literal.
        al4.imagen_instalacion.vertice(5).X = 100
        ' Taking Y from vertex 0 keeps the 0 to 5 line horizontal, even if vertex 0 is later moved
        ' in this block.
        al4.imagen_instalacion.vertice(5).Y = al4.imagen_instalacion.vertice(0).Y

        ' Vertices 8 and 9 sit 0.02 above the top edge at Y = 0 and span the full depth from X =
        ' -0.355 to 0.24, which is 0.595. Vertex 10 lies level with the bottom edge at the far X.
        al4.imagen_instalacion.vertice(8).X = -0.355
        ' Vertices 8 and 9 share Y = 0.02, so a segment between them would be horizontal and 0.595
        ' long, spanning X from -0.355 to 0.24.
        al4.imagen_instalacion.vertice(8).Y = 0.02

        al4.imagen_instalacion.vertice(9).X = 0.24
        al4.imagen_instalacion.vertice(9).Y = 0.02

        al4.imagen_instalacion.vertice(10).X = -0.355
        ' Vertex 10 at (-0.355, -0.334) sits 0.042 straight below vertex 7. It is the point the
        ' far edge would reach if that edge kept the full 0.334 height of the X = 0 side.
        al4.imagen_instalacion.vertice(10).Y = -0.334


        ' In this image the 0 to 5 line is pair 1. The cabinet image draws it as pair 8 and leaves
        ' pair 1 as a zero-length segment.
        al4.imagen_instalacion.par_de_puntos(1).numero_1 = 0
        ' Here the segment is listed as 0 to 5; the cabinet image lists the same two vertices as 5
        ' to 0.
        al4.imagen_instalacion.par_de_puntos(1).numero_2 = 5

        ' The pair numbers from 2 to 7 match the cabinet image one for one. An edit to any outline
        ' pair there has to be repeated at the same pair number here.
        al4.imagen_instalacion.par_de_puntos(2).numero_1 = 3
        al4.imagen_instalacion.par_de_puntos(2).numero_2 = 4

        al4.imagen_instalacion.par_de_puntos(3).numero_1 = 4
        al4.imagen_instalacion.par_de_puntos(3).numero_2 = 2

        al4.imagen_instalacion.par_de_puntos(4).numero_1 = 2
        al4.imagen_instalacion.par_de_puntos(4).numero_2 = 7

        al4.imagen_instalacion.par_de_puntos(5).numero_1 = 1
        al4.imagen_instalacion.par_de_puntos(5).numero_2 = 3

        al4.imagen_instalacion.par_de_puntos(6).numero_1 = 7
        al4.imagen_instalacion.par_de_puntos(6).numero_2 = 6

        al4.imagen_instalacion.par_de_puntos(7).numero_1 = 6
        al4.imagen_instalacion.par_de_puntos(7).numero_2 = 1

      
        ' As with the cabinet image, this runs after all vertices and pairs for the installation
        ' image are set.
        al4.imagen_instalacion.actualizar_puntos()

        ' Set after both actualizar_puntos calls and before the reductor section. It depends on
        ' neither the geometry nor the table, so its place in the method has no effect on them.
        al4.max_spl = 142

        '/////////////////////////////////////////////////////////////////////////////////////////////////////
        'reductores
        '////////////////////////////////////////////////////////////////////////////////////////////////////

        al4.reductor.numero_de_frecuencias = 26

        
        ' Same flag and value as the assignment at the top of the method. Being later, this is the
        ' one that stands.
        al4.reductor.correccion_guia_de_onda = True

        ' The table is indexed as reduccion(1, frequency index, angle index). The first index is
        ' always 1 in this method. Each block of 25 lines fixes one angle index and steps the
        ' frequency from 2 to 26. Angle indices 0 to 36 are written out, and 37 to 72 are filled
        ' by the loop at the end. Frequency index 1 is never assigned here, but the loop still
        ' copies whatever it holds.
        al4.reductor.reduccion(1, 2, 0) = -18.04875
        ' After the loop, each value in this block reappears at angle index 72. With i = 36 the
        ' loop reads 36 - 36 = 0 and writes 36 + 36 = 72, so reduccion(1, 2, 72) becomes
        ' -18.04875, the value assigned just above.
        al4.reductor.reduccion(1, 3, 0) = -15.46834
        al4.reductor.reduccion(1, 4, 0) = -12.36498
        al4.reductor.reduccion(1, 5, 0) = -9.5112
        al4.reductor.reduccion(1, 6, 0) = -7.8208
        al4.reductor.reduccion(1, 7, 0) = -6.3309
        ' At frequency index 8 this angle 0 value of -4.1834 is slightly below the angle 1 value
        ' of -4.154. It is one of the places where a frequency row rises instead of falling as the
        ' angle index grows.
        al4.reductor.reduccion(1, 8, 0) = -4.1834
        al4.reductor.reduccion(1, 9, 0) = -5.5288
        al4.reductor.reduccion(1, 10, 0) = -4.9321
        al4.reductor.reduccion(1, 11, 0) = -6.427
        ' -2.296 is the least negative nonzero entry of the angle 0 block. Frequency index 17 at
        ' -2.9233 comes next.
        al4.reductor.reduccion(1, 12, 0) = -2.296
        al4.reductor.reduccion(1, 13, 0) = -3.6674
        al4.reductor.reduccion(1, 14, 0) = -7.0747
        al4.reductor.reduccion(1, 15, 0) = -10.89771
        al4.reductor.reduccion(1, 16, 0) = -5.2645
        al4.reductor.reduccion(1, 17, 0) = -2.9233
        al4.reductor.reduccion(1, 18, 0) = -11.83731
        al4.reductor.reduccion(1, 19, 0) = -9.1584
        al4.reductor.reduccion(1, 20, 0) = -7.5051
        al4.reductor.reduccion(1, 21, 0) = -12.6788
        al4.reductor.reduccion(1, 22, 0) = -4.9501
        al4.reductor.reduccion(1, 23, 0) = -3.8457
        al4.reductor.reduccion(1, 24, 0) = -7.416
        ' The only entry equal to 0 in the whole table. Every other value is negative, so this
        ' cell is the maximum of the table.
        al4.reductor.reduccion(1, 25, 0) = 0
        ' Frequency index 26 is the last row of every block. It matches numero_de_frecuencias and
        ' the upper bound of the outer loop at the end.
        al4.reductor.reduccion(1, 26, 0) = -12.44864

        ' From here on each block raises the angle index by one. Values broadly grow more negative
        ' as the angle index rises, but not monotonically at every frequency.
        al4.reductor.reduccion(1, 2, 1) = -18.68918
        al4.reductor.reduccion(1, 3, 1) = -15.5039
        al4.reductor.reduccion(1, 4, 1) = -12.40437
        al4.reductor.reduccion(1, 5, 1) = -9.5747
        al4.reductor.reduccion(1, 6, 1) = -7.9092
        al4.reductor.reduccion(1, 7, 1) = -6.3359
        al4.reductor.reduccion(1, 8, 1) = -4.154
        al4.reductor.reduccion(1, 9, 1) = -5.7209
        al4.reductor.reduccion(1, 10, 1) = -5.0451
        al4.reductor.reduccion(1, 11, 1) = -6.5387
        al4.reductor.reduccion(1, 12, 1) = -2.4619
        al4.reductor.reduccion(1, 13, 1) = -4.0202
        al4.reductor.reduccion(1, 14, 1) = -7.1996
        al4.reductor.reduccion(1, 15, 1) = -11.40352
        al4.reductor.reduccion(1, 16, 1) = -5.7057
        al4.reductor.reduccion(1, 17, 1) = -3.4009
        al4.reductor.reduccion(1, 18, 1) = -13.21738
        al4.reductor.reduccion(1, 19, 1) = -10.1672
        al4.reductor.reduccion(1, 20, 1) = -9.5912
        al4.reductor.reduccion(1, 21, 1) = -15.17972
        al4.reductor.reduccion(1, 22, 1) = -9.1613
        al4.reductor.reduccion(1, 23, 1) = -17.31718
        ' Frequency index 24 drops from -7.416 at angle 0 to -26.75925 here, then comes back to
        ' -9.7009 at angle 2. A single step of the angle index can move an entry by more than 19.
        al4.reductor.reduccion(1, 24, 1) = -26.75925
        ' Right after the single 0 at angle 0, frequency index 25 drops to -5.7771 here. With i =
        ' 35 the loop reads 36 - 35 = 1, so this value also ends up at angle index 71.
        al4.reductor.reduccion(1, 25, 1) = -5.7771
        al4.reductor.reduccion(1, 26, 1) = -9.2942


        ' This block is mirrored to angle index 70, because i = 34 reads 36 - 34 = 2 and writes 36
        ' + 34 = 70.
        al4.reductor.reduccion(1, 2, 2) = -19.37438
        al4.reductor.reduccion(1, 3, 2) = -15.6137
        al4.reductor.reduccion(1, 4, 2) = -12.58919
        al4.reductor.reduccion(1, 5, 2) = -9.6036
        al4.reductor.reduccion(1, 6, 2) = -7.967
        al4.reductor.reduccion(1, 7, 2) = -6.5585
        al4.reductor.reduccion(1, 8, 2) = -4.4087
        al4.reductor.reduccion(1, 9, 2) = -6.1389
        al4.reductor.reduccion(1, 10, 2) = -5.1061
        al4.reductor.reduccion(1, 11, 2) = -6.6416
        al4.reductor.reduccion(1, 12, 2) = -2.835
        al4.reductor.reduccion(1, 13, 2) = -4.3894
        al4.reductor.reduccion(1, 14, 2) = -7.2718
        al4.reductor.reduccion(1, 15, 2) = -13.39547
        al4.reductor.reduccion(1, 16, 2) = -6.261
        al4.reductor.reduccion(1, 17, 2) = -4.8636
        al4.reductor.reduccion(1, 18, 2) = -17.37707
        al4.reductor.reduccion(1, 19, 2) = -12.43873
        al4.reductor.reduccion(1, 20, 2) = -16.7167
        al4.reductor.reduccion(1, 21, 2) = -24.90079
        ' Frequency index 22 reaches -30.38786 at angle 2 and comes back to -16.87315 at angle 3,
        ' a rise of 13.51471 between neighbouring angle indices.
        al4.reductor.reduccion(1, 22, 2) = -30.38786
        al4.reductor.reduccion(1, 23, 2) = -14.10494
        al4.reductor.reduccion(1, 24, 2) = -9.7009
        al4.reductor.reduccion(1, 25, 2) = -5.5084
        al4.reductor.reduccion(1, 26, 2) = -11.51909

        ' Block 3 is mirrored to angle index 69 by i = 33, so reduccion(1, 2, 69) ends up
        ' -18.9228.
        al4.reductor.reduccion(1, 2, 3) = -18.9228
        al4.reductor.reduccion(1, 3, 3) = -15.78987
        al4.reductor.reduccion(1, 4, 3) = -12.75527
        al4.reductor.reduccion(1, 5, 3) = -9.77
        al4.reductor.reduccion(1, 6, 3) = -8.2354
        al4.reductor.reduccion(1, 7, 3) = -6.6117
        al4.reductor.reduccion(1, 8, 3) = -4.5434
        al4.reductor.reduccion(1, 9, 3) = -6.5344
        al4.reductor.reduccion(1, 10, 3) = -5.4324
        al4.reductor.reduccion(1, 11, 3) = -6.9871
        al4.reductor.reduccion(1, 12, 3) = -3.3621
        al4.reductor.reduccion(1, 13, 3) = -5.3365
        al4.reductor.reduccion(1, 14, 3) = -8.1227
        al4.reductor.reduccion(1, 15, 3) = -17.29321
        al4.reductor.reduccion(1, 16, 3) = -9.0345
        al4.reductor.reduccion(1, 17, 3) = -7.4061
        al4.reductor.reduccion(1, 18, 3) = -27.91682
        al4.reductor.reduccion(1, 19, 3) = -16.54683
        al4.reductor.reduccion(1, 20, 3) = -23.20125
        al4.reductor.reduccion(1, 21, 3) = -32.03565
        al4.reductor.reduccion(1, 22, 3) = -16.87315
        al4.reductor.reduccion(1, 23, 3) = -19.09292
        al4.reductor.reduccion(1, 24, 3) = -19.71474
        al4.reductor.reduccion(1, 25, 3) = -10.5913
        al4.reductor.reduccion(1, 26, 3) = -16.7005

        al4.reductor.reduccion(1, 2, 4) = -18.90277
        al4.reductor.reduccion(1, 3, 4) = -16.02074
        al4.reductor.reduccion(1, 4, 4) = -13.00327
        al4.reductor.reduccion(1, 5, 4) = -9.8956
        al4.reductor.reduccion(1, 6, 4) = -8.348
        al4.reductor.reduccion(1, 7, 4) = -6.8214
        al4.reductor.reduccion(1, 8, 4) = -4.8125
        al4.reductor.reduccion(1, 9, 4) = -6.3599
        al4.reductor.reduccion(1, 10, 4) = -5.7185
        al4.reductor.reduccion(1, 11, 4) = -7.2397
        al4.reductor.reduccion(1, 12, 4) = -3.8696
        al4.reductor.reduccion(1, 13, 4) = -5.9215
        al4.reductor.reduccion(1, 14, 4) = -8.5553
        ' Frequency index 15 falls from -17.29321 at angle 3 to -27.10164 here, then climbs
        ' through -23.61711, -18.64739 and -15.19475 to -12.63388 at angle 8.
        al4.reductor.reduccion(1, 15, 4) = -27.10164
        al4.reductor.reduccion(1, 16, 4) = -11.30409
        al4.reductor.reduccion(1, 17, 4) = -8.9682
        al4.reductor.reduccion(1, 18, 4) = -28.62432
        al4.reductor.reduccion(1, 19, 4) = -22.53269
        al4.reductor.reduccion(1, 20, 4) = -24.17476
        ' -40.15445 is the first value below -40 in the order the table is written. Its neighbours
        ' at angles 3 and 5 are -32.03565 and -30.37477.
        al4.reductor.reduccion(1, 21, 4) = -40.15445
        al4.reductor.reduccion(1, 22, 4) = -16.49925
        al4.reductor.reduccion(1, 23, 4) = -13.87241
        al4.reductor.reduccion(1, 24, 4) = -16.715
        al4.reductor.reduccion(1, 25, 4) = -8.564
        al4.reductor.reduccion(1, 26, 4) = -18.29664

        ' Block 5 lands at angle index 67 after the loop (i = 31 reads 36 - 31 = 5 and writes 36 +
        ' 31 = 67).
        al4.reductor.reduccion(1, 2, 5) = -19.03854
        al4.reductor.reduccion(1, 3, 5) = -16.12456
        al4.reductor.reduccion(1, 4, 5) = -13.29704
        al4.reductor.reduccion(1, 5, 5) = -9.9907
        al4.reductor.reduccion(1, 6, 5) = -8.4739
        al4.reductor.reduccion(1, 7, 5) = -7.0461
        al4.reductor.reduccion(1, 8, 5) = -5.0318
        al4.reductor.reduccion(1, 9, 5) = -6.6644
        al4.reductor.reduccion(1, 10, 5) = -6.0816
        al4.reductor.reduccion(1, 11, 5) = -7.6002
        al4.reductor.reduccion(1, 12, 5) = -4.7449
        al4.reductor.reduccion(1, 13, 5) = -7.4032
        al4.reductor.reduccion(1, 14, 5) = -9.7973
        al4.reductor.reduccion(1, 15, 5) = -23.61711
        al4.reductor.reduccion(1, 16, 5) = -14.83004
        al4.reductor.reduccion(1, 17, 5) = -13.8417
        al4.reductor.reduccion(1, 18, 5) = -23.02295
        al4.reductor.reduccion(1, 19, 5) = -25.54252
        al4.reductor.reduccion(1, 20, 5) = -18.10344
        al4.reductor.reduccion(1, 21, 5) = -30.37477
        al4.reductor.reduccion(1, 22, 5) = -19.3242
        al4.reductor.reduccion(1, 23, 5) = -23.71223
        al4.reductor.reduccion(1, 24, 5) = -31.66102
        al4.reductor.reduccion(1, 25, 5) = -20.74276
        al4.reductor.reduccion(1, 26, 5) = -18.52822

        ' Block 6 lands at angle index 66 (i = 30), so reduccion(1, 2, 66) ends up -19.13812.
        al4.reductor.reduccion(1, 2, 6) = -19.13812
        al4.reductor.reduccion(1, 3, 6) = -16.29767
        al4.reductor.reduccion(1, 4, 6) = -13.43808
        al4.reductor.reduccion(1, 5, 6) = -10.1816
        al4.reductor.reduccion(1, 6, 6) = -8.7349
        al4.reductor.reduccion(1, 7, 6) = -7.2923
        al4.reductor.reduccion(1, 8, 6) = -5.2881
        al4.reductor.reduccion(1, 9, 6) = -6.78
        al4.reductor.reduccion(1, 10, 6) = -6.4516
        al4.reductor.reduccion(1, 11, 6) = -7.9851
        al4.reductor.reduccion(1, 12, 6) = -5.518
        al4.reductor.reduccion(1, 13, 6) = -8.266
        al4.reductor.reduccion(1, 14, 6) = -10.7983
        al4.reductor.reduccion(1, 15, 6) = -18.64739
        al4.reductor.reduccion(1, 16, 6) = -17.94458
        al4.reductor.reduccion(1, 17, 6) = -16.76978
        al4.reductor.reduccion(1, 18, 6) = -25.23298
        al4.reductor.reduccion(1, 19, 6) = -23.19049
        al4.reductor.reduccion(1, 20, 6) = -18.63767
        al4.reductor.reduccion(1, 21, 6) = -27.66068
        al4.reductor.reduccion(1, 22, 6) = -23.08675
        al4.reductor.reduccion(1, 23, 6) = -24.01278
        al4.reductor.reduccion(1, 24, 6) = -26.04077
        al4.reductor.reduccion(1, 25, 6) = -23.80843
        al4.reductor.reduccion(1, 26, 6) = -17.97191

        al4.reductor.reduccion(1, 2, 7) = -19.61304
        al4.reductor.reduccion(1, 3, 7) = -16.6073
        al4.reductor.reduccion(1, 4, 7) = -13.76846
        al4.reductor.reduccion(1, 5, 7) = -10.402
        al4.reductor.reduccion(1, 6, 7) = -9.0925
        al4.reductor.reduccion(1, 7, 7) = -7.5841
        al4.reductor.reduccion(1, 8, 7) = -5.5912
        al4.reductor.reduccion(1, 9, 7) = -7.5246
        al4.reductor.reduccion(1, 10, 7) = -6.8756
        al4.reductor.reduccion(1, 11, 7) = -8.364
        al4.reductor.reduccion(1, 12, 7) = -6.4419
        al4.reductor.reduccion(1, 13, 7) = -9.1964
        al4.reductor.reduccion(1, 14, 7) = -12.40593
        al4.reductor.reduccion(1, 15, 7) = -15.19475
        al4.reductor.reduccion(1, 16, 7) = -19.86775
        al4.reductor.reduccion(1, 17, 7) = -23.70352
        al4.reductor.reduccion(1, 18, 7) = -29.78014
        al4.reductor.reduccion(1, 19, 7) = -22.88555
        al4.reductor.reduccion(1, 20, 7) = -25.23371
        al4.reductor.reduccion(1, 21, 7) = -29.97727
        al4.reductor.reduccion(1, 22, 7) = -27.056
        al4.reductor.reduccion(1, 23, 7) = -19.40002
        al4.reductor.reduccion(1, 24, 7) = -32.42604
        al4.reductor.reduccion(1, 25, 7) = -9.8382
        al4.reductor.reduccion(1, 26, 7) = -21.50555

        al4.reductor.reduccion(1, 2, 8) = -19.25946
        al4.reductor.reduccion(1, 3, 8) = -17.00051
        al4.reductor.reduccion(1, 4, 8) = -14.34257
        al4.reductor.reduccion(1, 5, 8) = -10.691
        al4.reductor.reduccion(1, 6, 8) = -9.4429
        al4.reductor.reduccion(1, 7, 8) = -7.8885
        al4.reductor.reduccion(1, 8, 8) = -5.8511
        al4.reductor.reduccion(1, 9, 8) = -8.3402
        al4.reductor.reduccion(1, 10, 8) = -7.5252
        al4.reductor.reduccion(1, 11, 8) = -8.8819
        al4.reductor.reduccion(1, 12, 8) = -7.1198
        al4.reductor.reduccion(1, 13, 8) = -10.0511
        al4.reductor.reduccion(1, 14, 8) = -13.65493
        al4.reductor.reduccion(1, 15, 8) = -12.63388
        al4.reductor.reduccion(1, 16, 8) = -21.04168
        al4.reductor.reduccion(1, 17, 8) = -31.86983
        al4.reductor.reduccion(1, 18, 8) = -32.78081
        al4.reductor.reduccion(1, 19, 8) = -21.69257
        al4.reductor.reduccion(1, 20, 8) = -27.5656
        al4.reductor.reduccion(1, 21, 8) = -28.96193
        al4.reductor.reduccion(1, 22, 8) = -20.90827
        al4.reductor.reduccion(1, 23, 8) = -22.58253
        al4.reductor.reduccion(1, 24, 8) = -29.09793
        al4.reductor.reduccion(1, 25, 8) = -21.47611
        al4.reductor.reduccion(1, 26, 8) = -18.66676

        al4.reductor.reduccion(1, 2, 9) = -19.47941
        al4.reductor.reduccion(1, 3, 9) = -17.20355
        al4.reductor.reduccion(1, 4, 9) = -14.59023
        al4.reductor.reduccion(1, 5, 9) = -10.99125
        al4.reductor.reduccion(1, 6, 9) = -9.7253
        al4.reductor.reduccion(1, 7, 9) = -8.2524
        al4.reductor.reduccion(1, 8, 9) = -6.3049
        al4.reductor.reduccion(1, 9, 9) = -8.3045
        al4.reductor.reduccion(1, 10, 9) = -8.1812
        al4.reductor.reduccion(1, 11, 9) = -9.3815
        al4.reductor.reduccion(1, 12, 9) = -8.255
        al4.reductor.reduccion(1, 13, 9) = -11.30546
        al4.reductor.reduccion(1, 14, 9) = -14.60093
        al4.reductor.reduccion(1, 15, 9) = -12.64883
        al4.reductor.reduccion(1, 16, 9) = -21.69144
        al4.reductor.reduccion(1, 17, 9) = -36.78223
        al4.reductor.reduccion(1, 18, 9) = -29.88628
        al4.reductor.reduccion(1, 19, 9) = -18.49622
        al4.reductor.reduccion(1, 20, 9) = -24.68691
        al4.reductor.reduccion(1, 21, 9) = -32.01336
        al4.reductor.reduccion(1, 22, 9) = -27.04425
        al4.reductor.reduccion(1, 23, 9) = -25.05016
        al4.reductor.reduccion(1, 24, 9) = -19.32156
        al4.reductor.reduccion(1, 25, 9) = -11.74726
        al4.reductor.reduccion(1, 26, 9) = -18.73647

        al4.reductor.reduccion(1, 2, 10) = -19.72064
        al4.reductor.reduccion(1, 3, 10) = -17.58236
        al4.reductor.reduccion(1, 4, 10) = -15.15972
        al4.reductor.reduccion(1, 5, 10) = -11.33986
        al4.reductor.reduccion(1, 6, 10) = -10.1495
        al4.reductor.reduccion(1, 7, 10) = -8.6122
        al4.reductor.reduccion(1, 8, 10) = -6.5577
        al4.reductor.reduccion(1, 9, 10) = -9.2558
        al4.reductor.reduccion(1, 10, 10) = -8.9629
        al4.reductor.reduccion(1, 11, 10) = -9.8754
        al4.reductor.reduccion(1, 12, 10) = -8.9524
        al4.reductor.reduccion(1, 13, 10) = -12.46485
        al4.reductor.reduccion(1, 14, 10) = -16.36052
        al4.reductor.reduccion(1, 15, 10) = -12.27444
        al4.reductor.reduccion(1, 16, 10) = -22.16603
        al4.reductor.reduccion(1, 17, 10) = -33.53165
        al4.reductor.reduccion(1, 18, 10) = -28.98662
        al4.reductor.reduccion(1, 19, 10) = -17.2071
        al4.reductor.reduccion(1, 20, 10) = -32.66369
        al4.reductor.reduccion(1, 21, 10) = -30.93171
        al4.reductor.reduccion(1, 22, 10) = -24.57043
        al4.reductor.reduccion(1, 23, 10) = -31.10492
        al4.reductor.reduccion(1, 24, 10) = -28.27777
        al4.reductor.reduccion(1, 25, 10) = -15.58518
        al4.reductor.reduccion(1, 26, 10) = -15.81368

        al4.reductor.reduccion(1, 2, 11) = -19.99424
        al4.reductor.reduccion(1, 3, 11) = -18.08409
        al4.reductor.reduccion(1, 4, 11) = -15.75848
        al4.reductor.reduccion(1, 5, 11) = -11.76606
        al4.reductor.reduccion(1, 6, 11) = -10.5543
        al4.reductor.reduccion(1, 7, 11) = -9.0571
        al4.reductor.reduccion(1, 8, 11) = -6.8734
        al4.reductor.reduccion(1, 9, 11) = -10.0984
        al4.reductor.reduccion(1, 10, 11) = -10.0159
        al4.reductor.reduccion(1, 11, 11) = -10.5083
        al4.reductor.reduccion(1, 12, 11) = -9.4885
        al4.reductor.reduccion(1, 13, 11) = -13.14297
        al4.reductor.reduccion(1, 14, 11) = -17.82113
        al4.reductor.reduccion(1, 15, 11) = -12.39814
        al4.reductor.reduccion(1, 16, 11) = -22.37687
        al4.reductor.reduccion(1, 17, 11) = -29.56924
        al4.reductor.reduccion(1, 18, 11) = -30.04775
        al4.reductor.reduccion(1, 19, 11) = -16.98002
        al4.reductor.reduccion(1, 20, 11) = -28.0411
        al4.reductor.reduccion(1, 21, 11) = -27.04342
        al4.reductor.reduccion(1, 22, 11) = -18.1887
        al4.reductor.reduccion(1, 23, 11) = -24.42829
        al4.reductor.reduccion(1, 24, 11) = -26.98952
        al4.reductor.reduccion(1, 25, 11) = -18.60759
        al4.reductor.reduccion(1, 26, 11) = -18.04468

        al4.reductor.reduccion(1, 2, 12) = -20.19882
        al4.reductor.reduccion(1, 3, 12) = -18.30599
        al4.reductor.reduccion(1, 4, 12) = -16.19741
        al4.reductor.reduccion(1, 5, 12) = -12.29955
        al4.reductor.reduccion(1, 6, 12) = -10.91389
        al4.reductor.reduccion(1, 7, 12) = -9.541
        al4.reductor.reduccion(1, 8, 12) = -7.2042
        al4.reductor.reduccion(1, 9, 12) = -10.5417
        al4.reductor.reduccion(1, 10, 12) = -10.92966
        al4.reductor.reduccion(1, 11, 12) = -11.00937
        al4.reductor.reduccion(1, 12, 12) = -9.8595
        al4.reductor.reduccion(1, 13, 12) = -14.44447
        al4.reductor.reduccion(1, 14, 12) = -18.34808
        al4.reductor.reduccion(1, 15, 12) = -13.32934
        al4.reductor.reduccion(1, 16, 12) = -23.56213
        al4.reductor.reduccion(1, 17, 12) = -28.08741
        al4.reductor.reduccion(1, 18, 12) = -33.35071
        al4.reductor.reduccion(1, 19, 12) = -16.74577
        al4.reductor.reduccion(1, 20, 12) = -19.85907
        al4.reductor.reduccion(1, 21, 12) = -24.38004
        al4.reductor.reduccion(1, 22, 12) = -18.69695
        al4.reductor.reduccion(1, 23, 12) = -22.35038
        al4.reductor.reduccion(1, 24, 12) = -32.4644
        al4.reductor.reduccion(1, 25, 12) = -21.3421
        al4.reductor.reduccion(1, 26, 12) = -16.65632


        al4.reductor.reduccion(1, 2, 13) = -20.37654
        al4.reductor.reduccion(1, 3, 13) = -18.8135
        al4.reductor.reduccion(1, 4, 13) = -16.86389
        al4.reductor.reduccion(1, 5, 13) = -12.80627
        al4.reductor.reduccion(1, 6, 13) = -11.44994
        al4.reductor.reduccion(1, 7, 13) = -10.0757
        al4.reductor.reduccion(1, 8, 13) = -7.5841
        al4.reductor.reduccion(1, 9, 13) = -11.23525
        al4.reductor.reduccion(1, 10, 13) = -12.2494
        al4.reductor.reduccion(1, 11, 13) = -11.53741
        al4.reductor.reduccion(1, 12, 13) = -10.1539
        al4.reductor.reduccion(1, 13, 13) = -14.78277
        al4.reductor.reduccion(1, 14, 13) = -19.17579
        al4.reductor.reduccion(1, 15, 13) = -14.74052
        al4.reductor.reduccion(1, 16, 13) = -25.13711
        al4.reductor.reduccion(1, 17, 13) = -25.45516
        al4.reductor.reduccion(1, 18, 13) = -35.49396
        al4.reductor.reduccion(1, 19, 13) = -18.62577
        al4.reductor.reduccion(1, 20, 13) = -18.39846
        al4.reductor.reduccion(1, 21, 13) = -24.73623
        al4.reductor.reduccion(1, 22, 13) = -22.93968
        al4.reductor.reduccion(1, 23, 13) = -23.37945
        al4.reductor.reduccion(1, 24, 13) = -31.92013
        al4.reductor.reduccion(1, 25, 13) = -20.28023
        al4.reductor.reduccion(1, 26, 13) = -21.5777

        al4.reductor.reduccion(1, 2, 14) = -20.67367
        al4.reductor.reduccion(1, 3, 14) = -19.19475
        al4.reductor.reduccion(1, 4, 14) = -17.43232
        al4.reductor.reduccion(1, 5, 14) = -13.34206
        al4.reductor.reduccion(1, 6, 14) = -11.91602
        al4.reductor.reduccion(1, 7, 14) = -10.615
        al4.reductor.reduccion(1, 8, 14) = -7.9938
        al4.reductor.reduccion(1, 9, 14) = -11.58408
        al4.reductor.reduccion(1, 10, 14) = -13.42171
        al4.reductor.reduccion(1, 11, 14) = -12.04515
        al4.reductor.reduccion(1, 12, 14) = -10.5279
        al4.reductor.reduccion(1, 13, 14) = -14.99226
        al4.reductor.reduccion(1, 14, 14) = -20.14457
        al4.reductor.reduccion(1, 15, 14) = -17.2342
        al4.reductor.reduccion(1, 16, 14) = -27.23288
        al4.reductor.reduccion(1, 17, 14) = -25.13038
        al4.reductor.reduccion(1, 18, 14) = -40.59899
        al4.reductor.reduccion(1, 19, 14) = -21.28882
        al4.reductor.reduccion(1, 20, 14) = -18.50058
        al4.reductor.reduccion(1, 21, 14) = -26.92897
        al4.reductor.reduccion(1, 22, 14) = -30.26718
        al4.reductor.reduccion(1, 23, 14) = -24.64658
        al4.reductor.reduccion(1, 24, 14) = -35.67895
        al4.reductor.reduccion(1, 25, 14) = -21.53168
        al4.reductor.reduccion(1, 26, 14) = -23.4352

        al4.reductor.reduccion(1, 2, 15) = -20.31791
        al4.reductor.reduccion(1, 3, 15) = -19.59434
        al4.reductor.reduccion(1, 4, 15) = -17.76713
        al4.reductor.reduccion(1, 5, 15) = -13.77089
        al4.reductor.reduccion(1, 6, 15) = -12.35723
        al4.reductor.reduccion(1, 7, 15) = -11.05283
        al4.reductor.reduccion(1, 8, 15) = -8.3298
        al4.reductor.reduccion(1, 9, 15) = -11.63528
        al4.reductor.reduccion(1, 10, 15) = -14.46552
        al4.reductor.reduccion(1, 11, 15) = -12.65952
        al4.reductor.reduccion(1, 12, 15) = -11.10501
        al4.reductor.reduccion(1, 13, 15) = -15.95169
        al4.reductor.reduccion(1, 14, 15) = -21.52034
        al4.reductor.reduccion(1, 15, 15) = -19.67285
        al4.reductor.reduccion(1, 16, 15) = -27.71825
        al4.reductor.reduccion(1, 17, 15) = -24.58817
        al4.reductor.reduccion(1, 18, 15) = -44.46217
        al4.reductor.reduccion(1, 19, 15) = -26.32282
        al4.reductor.reduccion(1, 20, 15) = -20.40646
        al4.reductor.reduccion(1, 21, 15) = -33.96087
        al4.reductor.reduccion(1, 22, 15) = -41.97092
        al4.reductor.reduccion(1, 23, 15) = -31.70546
        al4.reductor.reduccion(1, 24, 15) = -30.18943
        al4.reductor.reduccion(1, 25, 15) = -20.63074
        al4.reductor.reduccion(1, 26, 15) = -35.26645

        al4.reductor.reduccion(1, 2, 16) = -20.78824
        al4.reductor.reduccion(1, 3, 16) = -19.99681
        al4.reductor.reduccion(1, 4, 16) = -18.19695
        al4.reductor.reduccion(1, 5, 16) = -14.29853
        al4.reductor.reduccion(1, 6, 16) = -12.87454
        al4.reductor.reduccion(1, 7, 16) = -11.75159
        al4.reductor.reduccion(1, 8, 16) = -8.6259
        al4.reductor.reduccion(1, 9, 16) = -11.87046
        al4.reductor.reduccion(1, 10, 16) = -15.25368
        al4.reductor.reduccion(1, 11, 16) = -13.27634
        al4.reductor.reduccion(1, 12, 16) = -11.92191
        al4.reductor.reduccion(1, 13, 16) = -16.81369
        al4.reductor.reduccion(1, 14, 16) = -22.16159
        al4.reductor.reduccion(1, 15, 16) = -22.17635
        al4.reductor.reduccion(1, 16, 16) = -27.24209
        al4.reductor.reduccion(1, 17, 16) = -24.59436
        ' -47.09947 at angle 16 is the lowest frequency index 18 value until angle 30, where
        ' -47.33812 goes slightly lower. This one is mirrored to angle index 56 by i = 20.
        al4.reductor.reduccion(1, 18, 16) = -47.09947
        al4.reductor.reduccion(1, 19, 16) = -25.80281
        al4.reductor.reduccion(1, 20, 16) = -24.04673
        al4.reductor.reduccion(1, 21, 16) = -35.11986
        al4.reductor.reduccion(1, 22, 16) = -34.53857
        al4.reductor.reduccion(1, 23, 16) = -31.56131
        al4.reductor.reduccion(1, 24, 16) = -29.20585
        al4.reductor.reduccion(1, 25, 16) = -22.5109
        al4.reductor.reduccion(1, 26, 16) = -28.32826

        al4.reductor.reduccion(1, 2, 17) = -21.30443
        al4.reductor.reduccion(1, 3, 17) = -20.1351
        al4.reductor.reduccion(1, 4, 17) = -18.75014
        al4.reductor.reduccion(1, 5, 17) = -14.95456
        al4.reductor.reduccion(1, 6, 17) = -13.42054
        al4.reductor.reduccion(1, 7, 17) = -12.42049
        al4.reductor.reduccion(1, 8, 17) = -9.258
        al4.reductor.reduccion(1, 9, 17) = -12.18939
        al4.reductor.reduccion(1, 10, 17) = -16.03335
        al4.reductor.reduccion(1, 11, 17) = -14.22775
        al4.reductor.reduccion(1, 12, 17) = -12.68524
        al4.reductor.reduccion(1, 13, 17) = -16.9501
        al4.reductor.reduccion(1, 14, 17) = -23.47524
        al4.reductor.reduccion(1, 15, 17) = -25.38441
        al4.reductor.reduccion(1, 16, 17) = -28.42969
        al4.reductor.reduccion(1, 17, 17) = -24.57742
        al4.reductor.reduccion(1, 18, 17) = -46.9993
        al4.reductor.reduccion(1, 19, 17) = -27.16116
        al4.reductor.reduccion(1, 20, 17) = -25.77102
        al4.reductor.reduccion(1, 21, 17) = -36.0649
        al4.reductor.reduccion(1, 22, 17) = -36.17802
        al4.reductor.reduccion(1, 23, 17) = -34.34519
        al4.reductor.reduccion(1, 24, 17) = -32.28587
        al4.reductor.reduccion(1, 25, 17) = -26.26228
        al4.reductor.reduccion(1, 26, 17) = -29.97973

        al4.reductor.reduccion(1, 2, 18) = -21.36409
        al4.reductor.reduccion(1, 3, 18) = -20.25295
        al4.reductor.reduccion(1, 4, 18) = -18.99773
        al4.reductor.reduccion(1, 5, 18) = -15.38448
        al4.reductor.reduccion(1, 6, 18) = -13.93166
        al4.reductor.reduccion(1, 7, 18) = -12.87564
        al4.reductor.reduccion(1, 8, 18) = -9.5702
        al4.reductor.reduccion(1, 9, 18) = -12.37119
        al4.reductor.reduccion(1, 10, 18) = -16.1565
        al4.reductor.reduccion(1, 11, 18) = -15.11702
        al4.reductor.reduccion(1, 12, 18) = -13.21168
        al4.reductor.reduccion(1, 13, 18) = -18.62031
        al4.reductor.reduccion(1, 14, 18) = -24.96972
        al4.reductor.reduccion(1, 15, 18) = -28.55076
        al4.reductor.reduccion(1, 16, 18) = -27.46036
        al4.reductor.reduccion(1, 17, 18) = -24.06907
        ' Frequency index 18 is back up to -41.17189 here, from -46.9993 at angle 17, then falls
        ' again to -44.96176 at angle 19.
        al4.reductor.reduccion(1, 18, 18) = -41.17189
        al4.reductor.reduccion(1, 19, 18) = -27.38953
        al4.reductor.reduccion(1, 20, 18) = -27.38122
        al4.reductor.reduccion(1, 21, 18) = -38.07927
        al4.reductor.reduccion(1, 22, 18) = -35.85929
        al4.reductor.reduccion(1, 23, 18) = -34.41207
        al4.reductor.reduccion(1, 24, 18) = -34.65095
        al4.reductor.reduccion(1, 25, 18) = -26.18672
        al4.reductor.reduccion(1, 26, 18) = -37.66457


        al4.reductor.reduccion(1, 2, 19) = -21.47377
        al4.reductor.reduccion(1, 3, 19) = -20.55967
        al4.reductor.reduccion(1, 4, 19) = -19.46428
        al4.reductor.reduccion(1, 5, 19) = -15.99871
        al4.reductor.reduccion(1, 6, 19) = -14.42478
        al4.reductor.reduccion(1, 7, 19) = -13.52275
        al4.reductor.reduccion(1, 8, 19) = -10.2474
        al4.reductor.reduccion(1, 9, 19) = -12.59556
        al4.reductor.reduccion(1, 10, 19) = -15.9995
        al4.reductor.reduccion(1, 11, 19) = -15.89327
        al4.reductor.reduccion(1, 12, 19) = -13.99195
        al4.reductor.reduccion(1, 13, 19) = -19.97895
        al4.reductor.reduccion(1, 14, 19) = -27.10474
        al4.reductor.reduccion(1, 15, 19) = -31.34901
        al4.reductor.reduccion(1, 16, 19) = -29.39025
        al4.reductor.reduccion(1, 17, 19) = -24.42134
        al4.reductor.reduccion(1, 18, 19) = -44.96176
        al4.reductor.reduccion(1, 19, 19) = -27.42658
        al4.reductor.reduccion(1, 20, 19) = -29.29145
        al4.reductor.reduccion(1, 21, 19) = -39.77656
        al4.reductor.reduccion(1, 22, 19) = -40.8948
        al4.reductor.reduccion(1, 23, 19) = -33.40314
        al4.reductor.reduccion(1, 24, 19) = -34.97033
        al4.reductor.reduccion(1, 25, 19) = -27.43397
        al4.reductor.reduccion(1, 26, 19) = -34.73767

        al4.reductor.reduccion(1, 2, 20) = -21.56222
        al4.reductor.reduccion(1, 3, 20) = -20.67738
        al4.reductor.reduccion(1, 4, 20) = -19.84216
        al4.reductor.reduccion(1, 5, 20) = -16.32619
        al4.reductor.reduccion(1, 6, 20) = -14.8321
        al4.reductor.reduccion(1, 7, 20) = -13.98758
        al4.reductor.reduccion(1, 8, 20) = -10.89378
        al4.reductor.reduccion(1, 9, 20) = -13.08828
        al4.reductor.reduccion(1, 10, 20) = -16.02783
        al4.reductor.reduccion(1, 11, 20) = -16.58709
        al4.reductor.reduccion(1, 12, 20) = -14.74664
        al4.reductor.reduccion(1, 13, 20) = -21.15356
        al4.reductor.reduccion(1, 14, 20) = -26.92227
        al4.reductor.reduccion(1, 15, 20) = -36.8656
        al4.reductor.reduccion(1, 16, 20) = -30.29619
        al4.reductor.reduccion(1, 17, 20) = -24.94707
        al4.reductor.reduccion(1, 18, 20) = -46.0812
        al4.reductor.reduccion(1, 19, 20) = -27.4645
        al4.reductor.reduccion(1, 20, 20) = -31.6399
        al4.reductor.reduccion(1, 21, 20) = -40.76607
        al4.reductor.reduccion(1, 22, 20) = -43.23427
        al4.reductor.reduccion(1, 23, 20) = -34.43437
        al4.reductor.reduccion(1, 24, 20) = -40.75429
        al4.reductor.reduccion(1, 25, 20) = -29.95508
        al4.reductor.reduccion(1, 26, 20) = -36.00252

        al4.reductor.reduccion(1, 2, 21) = -21.98362
        al4.reductor.reduccion(1, 3, 21) = -20.98741
        al4.reductor.reduccion(1, 4, 21) = -19.79571
        al4.reductor.reduccion(1, 5, 21) = -17.04169
        al4.reductor.reduccion(1, 6, 21) = -15.51281
        al4.reductor.reduccion(1, 7, 21) = -14.61097
        al4.reductor.reduccion(1, 8, 21) = -11.76172
        al4.reductor.reduccion(1, 9, 21) = -13.44335
        al4.reductor.reduccion(1, 10, 21) = -15.93998
        al4.reductor.reduccion(1, 11, 21) = -17.4263
        al4.reductor.reduccion(1, 12, 21) = -15.17472
        al4.reductor.reduccion(1, 13, 21) = -23.46714
        al4.reductor.reduccion(1, 14, 21) = -27.04036
        al4.reductor.reduccion(1, 15, 21) = -38.8897
        al4.reductor.reduccion(1, 16, 21) = -32.21477
        al4.reductor.reduccion(1, 17, 21) = -28.24793
        al4.reductor.reduccion(1, 18, 21) = -42.20665
        al4.reductor.reduccion(1, 19, 21) = -29.50382
        al4.reductor.reduccion(1, 20, 21) = -33.06423
        al4.reductor.reduccion(1, 21, 21) = -41.9976
        al4.reductor.reduccion(1, 22, 21) = -45.18001
        al4.reductor.reduccion(1, 23, 21) = -40.61367
        al4.reductor.reduccion(1, 24, 21) = -38.32811
        al4.reductor.reduccion(1, 25, 21) = -31.73516
        al4.reductor.reduccion(1, 26, 21) = -42.86216

        al4.reductor.reduccion(1, 2, 22) = -21.68351
        al4.reductor.reduccion(1, 3, 22) = -21.25595
        al4.reductor.reduccion(1, 4, 22) = -20.25889
        al4.reductor.reduccion(1, 5, 22) = -17.60286
        al4.reductor.reduccion(1, 6, 22) = -16.2127
        al4.reductor.reduccion(1, 7, 22) = -15.32538
        al4.reductor.reduccion(1, 8, 22) = -12.73312
        al4.reductor.reduccion(1, 9, 22) = -14.22647
        al4.reductor.reduccion(1, 10, 22) = -15.99164
        al4.reductor.reduccion(1, 11, 22) = -17.85968
        al4.reductor.reduccion(1, 12, 22) = -14.76026
        al4.reductor.reduccion(1, 13, 22) = -24.59306
        al4.reductor.reduccion(1, 14, 22) = -24.41177
        al4.reductor.reduccion(1, 15, 22) = -39.06888
        al4.reductor.reduccion(1, 16, 22) = -37.13191
        al4.reductor.reduccion(1, 17, 22) = -29.52389
        al4.reductor.reduccion(1, 18, 22) = -39.95629
        al4.reductor.reduccion(1, 19, 22) = -30.81041
        al4.reductor.reduccion(1, 20, 22) = -32.71991
        al4.reductor.reduccion(1, 21, 22) = -41.15075
        al4.reductor.reduccion(1, 22, 22) = -42.42026
        al4.reductor.reduccion(1, 23, 22) = -38.24383
        al4.reductor.reduccion(1, 24, 22) = -39.10538
        al4.reductor.reduccion(1, 25, 22) = -33.17562
        al4.reductor.reduccion(1, 26, 22) = -38.99202

        al4.reductor.reduccion(1, 2, 23) = -21.56162
        al4.reductor.reduccion(1, 3, 23) = -21.54068
        al4.reductor.reduccion(1, 4, 23) = -20.52351
        al4.reductor.reduccion(1, 5, 23) = -18.08203
        al4.reductor.reduccion(1, 6, 23) = -17.0248
        al4.reductor.reduccion(1, 7, 23) = -15.9275
        al4.reductor.reduccion(1, 8, 23) = -14.01756
        al4.reductor.reduccion(1, 9, 23) = -15.10638
        al4.reductor.reduccion(1, 10, 23) = -16.26764
        al4.reductor.reduccion(1, 11, 23) = -18.34755
        al4.reductor.reduccion(1, 12, 23) = -14.89346
        al4.reductor.reduccion(1, 13, 23) = -26.23943
        al4.reductor.reduccion(1, 14, 23) = -24.85368
        al4.reductor.reduccion(1, 15, 23) = -37.49036
        al4.reductor.reduccion(1, 16, 23) = -31.17024
        al4.reductor.reduccion(1, 17, 23) = -28.45808
        al4.reductor.reduccion(1, 18, 23) = -42.34577
        al4.reductor.reduccion(1, 19, 23) = -33.44589
        al4.reductor.reduccion(1, 20, 23) = -34.27979
        al4.reductor.reduccion(1, 21, 23) = -41.47221
        al4.reductor.reduccion(1, 22, 23) = -39.36598
        al4.reductor.reduccion(1, 23, 23) = -40.55271
        al4.reductor.reduccion(1, 24, 23) = -44.61463
        al4.reductor.reduccion(1, 25, 23) = -31.96733
        al4.reductor.reduccion(1, 26, 23) = -50.29274

        al4.reductor.reduccion(1, 2, 24) = -21.69624
        al4.reductor.reduccion(1, 3, 24) = -21.60023
        al4.reductor.reduccion(1, 4, 24) = -20.48978
        al4.reductor.reduccion(1, 5, 24) = -18.78291
        al4.reductor.reduccion(1, 6, 24) = -17.61637
        al4.reductor.reduccion(1, 7, 24) = -16.3417
        al4.reductor.reduccion(1, 8, 24) = -15.22057
        al4.reductor.reduccion(1, 9, 24) = -16.1517
        al4.reductor.reduccion(1, 10, 24) = -16.64869
        al4.reductor.reduccion(1, 11, 24) = -18.99352
        al4.reductor.reduccion(1, 12, 24) = -14.64587
        al4.reductor.reduccion(1, 13, 24) = -29.08678
        al4.reductor.reduccion(1, 14, 24) = -25.71534
        al4.reductor.reduccion(1, 15, 24) = -35.42882
        al4.reductor.reduccion(1, 16, 24) = -31.12146
        al4.reductor.reduccion(1, 17, 24) = -30.23585
        al4.reductor.reduccion(1, 18, 24) = -40.91827
        al4.reductor.reduccion(1, 19, 24) = -39.25087
        al4.reductor.reduccion(1, 20, 24) = -33.79724
        al4.reductor.reduccion(1, 21, 24) = -46.39404
        al4.reductor.reduccion(1, 22, 24) = -38.46075
        al4.reductor.reduccion(1, 23, 24) = -39.31001
        al4.reductor.reduccion(1, 24, 24) = -48.72699
        al4.reductor.reduccion(1, 25, 24) = -36.29093
        al4.reductor.reduccion(1, 26, 24) = -40.18589

        al4.reductor.reduccion(1, 2, 25) = -21.3871
        al4.reductor.reduccion(1, 3, 25) = -21.34584
        al4.reductor.reduccion(1, 4, 25) = -20.5517
        al4.reductor.reduccion(1, 5, 25) = -19.0299
        al4.reductor.reduccion(1, 6, 25) = -18.43642
        al4.reductor.reduccion(1, 7, 25) = -16.7261
        al4.reductor.reduccion(1, 8, 25) = -16.57617
        al4.reductor.reduccion(1, 9, 25) = -17.20527
        al4.reductor.reduccion(1, 10, 25) = -17.10534
        al4.reductor.reduccion(1, 11, 25) = -19.68937
        al4.reductor.reduccion(1, 12, 25) = -14.01068
        al4.reductor.reduccion(1, 13, 25) = -31.26375
        al4.reductor.reduccion(1, 14, 25) = -27.89375
        al4.reductor.reduccion(1, 15, 25) = -34.58466
        al4.reductor.reduccion(1, 16, 25) = -29.10157
        al4.reductor.reduccion(1, 17, 25) = -43.7189
        al4.reductor.reduccion(1, 18, 25) = -41.06575
        al4.reductor.reduccion(1, 19, 25) = -38.56523
        al4.reductor.reduccion(1, 20, 25) = -32.82767
        al4.reductor.reduccion(1, 21, 25) = -47.33395
        al4.reductor.reduccion(1, 22, 25) = -37.11209
        al4.reductor.reduccion(1, 23, 25) = -40.37587
        al4.reductor.reduccion(1, 24, 25) = -45.76724
        al4.reductor.reduccion(1, 25, 25) = -34.30791
        ' -57.28679 is the most negative value in the table. With i = 11 the loop reads 36 - 11 =
        ' 25 and writes 36 + 11 = 47, so after the loop the same value also sits at reduccion(1,
        ' 26, 47).
        al4.reductor.reduccion(1, 26, 25) = -57.28679

        al4.reductor.reduccion(1, 2, 26) = -22.13471
        al4.reductor.reduccion(1, 3, 26) = -22.03944
        al4.reductor.reduccion(1, 4, 26) = -20.44461
        al4.reductor.reduccion(1, 5, 26) = -19.55073
        al4.reductor.reduccion(1, 6, 26) = -18.94361
        al4.reductor.reduccion(1, 7, 26) = -17.00542
        al4.reductor.reduccion(1, 8, 26) = -17.80241
        al4.reductor.reduccion(1, 9, 26) = -18.41404
        al4.reductor.reduccion(1, 10, 26) = -18.14287
        al4.reductor.reduccion(1, 11, 26) = -20.58626
        al4.reductor.reduccion(1, 12, 26) = -14.86859
        al4.reductor.reduccion(1, 13, 26) = -34.54832
        al4.reductor.reduccion(1, 14, 26) = -32.62542
        al4.reductor.reduccion(1, 15, 26) = -34.44647
        al4.reductor.reduccion(1, 16, 26) = -33.9696
        al4.reductor.reduccion(1, 17, 26) = -33.93176
        al4.reductor.reduccion(1, 18, 26) = -41.72028
        al4.reductor.reduccion(1, 19, 26) = -40.59174
        al4.reductor.reduccion(1, 20, 26) = -36.76173
        al4.reductor.reduccion(1, 21, 26) = -45.48565
        al4.reductor.reduccion(1, 22, 26) = -44.4845
        al4.reductor.reduccion(1, 23, 26) = -41.11665
        al4.reductor.reduccion(1, 24, 26) = -40.91323
        al4.reductor.reduccion(1, 25, 26) = -38.20256
        al4.reductor.reduccion(1, 26, 26) = -38.23764


        '/////////////////////////////////////////////////////////////////////////
        'ei angulamiento 2
        '/////////////////////////////////////////////////////////////////////////

        al4.reductor.reduccion(1, 2, 27) = -22.02654
        ' Block 27 is mirrored to angle index 45 by i = 9, so reduccion(1, 2, 45) ends up
        ' -22.02654, the value just above.
        al4.reductor.reduccion(1, 3, 27) = -21.95054
        al4.reductor.reduccion(1, 4, 27) = -20.65837
        al4.reductor.reduccion(1, 5, 27) = -19.6964
        al4.reductor.reduccion(1, 6, 27) = -19.39854
        al4.reductor.reduccion(1, 7, 27) = -17.01628
        al4.reductor.reduccion(1, 8, 27) = -18.74575
        al4.reductor.reduccion(1, 9, 27) = -20.13178
        al4.reductor.reduccion(1, 10, 27) = -19.61793
        al4.reductor.reduccion(1, 11, 27) = -21.57933
        al4.reductor.reduccion(1, 12, 27) = -15.20263
        al4.reductor.reduccion(1, 13, 27) = -31.06865
        al4.reductor.reduccion(1, 14, 27) = -38.84561
        al4.reductor.reduccion(1, 15, 27) = -37.08085
        al4.reductor.reduccion(1, 16, 27) = -36.34585
        al4.reductor.reduccion(1, 17, 27) = -33.98436
        al4.reductor.reduccion(1, 18, 27) = -40.65886
        al4.reductor.reduccion(1, 19, 27) = -34.97111
        al4.reductor.reduccion(1, 20, 27) = -36.04538
        al4.reductor.reduccion(1, 21, 27) = -47.35094
        ' -52.34639 is frequency index 22's lowest value. After the loop it also appears at angle
        ' index 45.
        al4.reductor.reduccion(1, 22, 27) = -52.34639
        al4.reductor.reduccion(1, 23, 27) = -41.22305
        al4.reductor.reduccion(1, 24, 27) = -50.2487
        al4.reductor.reduccion(1, 25, 27) = -39.53202
        al4.reductor.reduccion(1, 26, 27) = -42.91386

        al4.reductor.reduccion(1, 2, 28) = -22.50548
        al4.reductor.reduccion(1, 3, 28) = -19.63302
        al4.reductor.reduccion(1, 4, 28) = -21.04697
        al4.reductor.reduccion(1, 5, 28) = -19.8226
        al4.reductor.reduccion(1, 6, 28) = -20.04546
        al4.reductor.reduccion(1, 7, 28) = -17.22739
        al4.reductor.reduccion(1, 8, 28) = -19.54008
        al4.reductor.reduccion(1, 9, 28) = -21.73444
        al4.reductor.reduccion(1, 10, 28) = -20.57281
        al4.reductor.reduccion(1, 11, 28) = -23.16691
        al4.reductor.reduccion(1, 12, 28) = -15.88009
        al4.reductor.reduccion(1, 13, 28) = -34.70903
        al4.reductor.reduccion(1, 14, 28) = -26.05987
        al4.reductor.reduccion(1, 15, 28) = -35.58339
        al4.reductor.reduccion(1, 16, 28) = -34.18864
        al4.reductor.reduccion(1, 17, 28) = -39.73232
        al4.reductor.reduccion(1, 18, 28) = -40.41946
        al4.reductor.reduccion(1, 19, 28) = -39.58684
        al4.reductor.reduccion(1, 20, 28) = -37.3152
        al4.reductor.reduccion(1, 21, 28) = -44.23061
        al4.reductor.reduccion(1, 22, 28) = -42.80979
        al4.reductor.reduccion(1, 23, 28) = -42.96453
        al4.reductor.reduccion(1, 24, 28) = -49.60574
        al4.reductor.reduccion(1, 25, 28) = -39.08043
        al4.reductor.reduccion(1, 26, 28) = -45.51876

        al4.reductor.reduccion(1, 2, 29) = -22.19464
        al4.reductor.reduccion(1, 3, 29) = -22.05743
        al4.reductor.reduccion(1, 4, 29) = -20.64712
        al4.reductor.reduccion(1, 5, 29) = -19.79575
        al4.reductor.reduccion(1, 6, 29) = -20.50188
        al4.reductor.reduccion(1, 7, 29) = -17.08333
        al4.reductor.reduccion(1, 8, 29) = -20.05513
        al4.reductor.reduccion(1, 9, 29) = -22.54501
        al4.reductor.reduccion(1, 10, 29) = -21.14794
        al4.reductor.reduccion(1, 11, 29) = -24.98129
        al4.reductor.reduccion(1, 12, 29) = -16.76292
        al4.reductor.reduccion(1, 13, 29) = -34.74482
        al4.reductor.reduccion(1, 14, 29) = -26.63137
        al4.reductor.reduccion(1, 15, 29) = -42.12065
        al4.reductor.reduccion(1, 16, 29) = -36.87459
        al4.reductor.reduccion(1, 17, 29) = -40.09129
        al4.reductor.reduccion(1, 18, 29) = -42.5421
        al4.reductor.reduccion(1, 19, 29) = -36.79163
        al4.reductor.reduccion(1, 20, 29) = -38.7235
        ' -55.57231 is frequency index 21's lowest value among indices 0 to 29. It is copied to
        ' angle index 43 by i = 7.
        al4.reductor.reduccion(1, 21, 29) = -55.57231
        al4.reductor.reduccion(1, 22, 29) = -49.38282
        al4.reductor.reduccion(1, 23, 29) = -46.84422
        al4.reductor.reduccion(1, 24, 29) = -44.67056
        al4.reductor.reduccion(1, 25, 29) = -37.60574
        al4.reductor.reduccion(1, 26, 29) = -40.21998

        al4.reductor.reduccion(1, 2, 30) = -22.52943
        al4.reductor.reduccion(1, 3, 30) = -22.08122
        al4.reductor.reduccion(1, 4, 30) = -20.57692
        al4.reductor.reduccion(1, 5, 30) = -19.78239
        ' Frequency indices 5 and 6 swap order across the table. At angle 0, index 6 (-7.8208) is
        ' above index 5 (-9.5112). Here index 6 at -20.81973 is below index 5 at -19.78239.
        al4.reductor.reduccion(1, 6, 30) = -20.81973
        al4.reductor.reduccion(1, 7, 30) = -17.19181
        al4.reductor.reduccion(1, 8, 30) = -19.85752
        al4.reductor.reduccion(1, 9, 30) = -23.32217
        al4.reductor.reduccion(1, 10, 30) = -20.59245
        al4.reductor.reduccion(1, 11, 30) = -28.04518
        al4.reductor.reduccion(1, 12, 30) = -19.64183
        al4.reductor.reduccion(1, 13, 30) = -42.69822
        al4.reductor.reduccion(1, 14, 30) = -24.11946
        al4.reductor.reduccion(1, 15, 30) = -47.50227
        al4.reductor.reduccion(1, 16, 30) = -30.51844
        al4.reductor.reduccion(1, 17, 30) = -38.44372
        ' -47.33812 is the lowest frequency index 18 value in the table. It is mirrored to angle
        ' index 42 by i = 6.
        al4.reductor.reduccion(1, 18, 30) = -47.33812
        al4.reductor.reduccion(1, 19, 30) = -38.03381
        al4.reductor.reduccion(1, 20, 30) = -41.76763
        al4.reductor.reduccion(1, 21, 30) = -48.31581
        al4.reductor.reduccion(1, 22, 30) = -42.1767
        al4.reductor.reduccion(1, 23, 30) = -42.16043
        al4.reductor.reduccion(1, 24, 30) = -45.55894
        al4.reductor.reduccion(1, 25, 30) = -40.64284
        al4.reductor.reduccion(1, 26, 30) = -41.80343

        al4.reductor.reduccion(1, 2, 31) = -22.1056
        al4.reductor.reduccion(1, 3, 31) = -22.01357
        al4.reductor.reduccion(1, 4, 31) = -20.54591
        al4.reductor.reduccion(1, 5, 31) = -19.48418
        al4.reductor.reduccion(1, 6, 31) = -21.14348
        al4.reductor.reduccion(1, 7, 31) = -17.15224
        al4.reductor.reduccion(1, 8, 31) = -19.3784
        al4.reductor.reduccion(1, 9, 31) = -23.11807
        al4.reductor.reduccion(1, 10, 31) = -19.76042
        al4.reductor.reduccion(1, 11, 31) = -31.14939
        al4.reductor.reduccion(1, 12, 31) = -23.44739
        al4.reductor.reduccion(1, 13, 31) = -45.37306
        al4.reductor.reduccion(1, 14, 31) = -24.60795
        al4.reductor.reduccion(1, 15, 31) = -40.667
        al4.reductor.reduccion(1, 16, 31) = -28.19392
        al4.reductor.reduccion(1, 17, 31) = -43.95849
        al4.reductor.reduccion(1, 18, 31) = -38.50605
        al4.reductor.reduccion(1, 19, 31) = -38.45667
        al4.reductor.reduccion(1, 20, 31) = -44.44387
        al4.reductor.reduccion(1, 21, 31) = -49.76379
        al4.reductor.reduccion(1, 22, 31) = -40.84646
        al4.reductor.reduccion(1, 23, 31) = -42.20671
        al4.reductor.reduccion(1, 24, 31) = -46.65874
        al4.reductor.reduccion(1, 25, 31) = -39.8651
        al4.reductor.reduccion(1, 26, 31) = -45.50314

        al4.reductor.reduccion(1, 2, 32) = -22.38824
        al4.reductor.reduccion(1, 3, 32) = -22.12053
        al4.reductor.reduccion(1, 4, 32) = -20.47695
        al4.reductor.reduccion(1, 5, 32) = -19.39461
        al4.reductor.reduccion(1, 6, 32) = -21.2392
        al4.reductor.reduccion(1, 7, 32) = -17.05474
        al4.reductor.reduccion(1, 8, 32) = -18.8951
        al4.reductor.reduccion(1, 9, 32) = -22.74199
        al4.reductor.reduccion(1, 10, 32) = -19.18745
        al4.reductor.reduccion(1, 11, 32) = -29.69597
        al4.reductor.reduccion(1, 12, 32) = -26.98145
        al4.reductor.reduccion(1, 13, 32) = -33.29396
        al4.reductor.reduccion(1, 14, 32) = -24.10952
        al4.reductor.reduccion(1, 15, 32) = -39.02406
        al4.reductor.reduccion(1, 16, 32) = -26.71673
        al4.reductor.reduccion(1, 17, 32) = -42.24187
        al4.reductor.reduccion(1, 18, 32) = -43.66663
        al4.reductor.reduccion(1, 19, 32) = -39.80037
        al4.reductor.reduccion(1, 20, 32) = -45.03724
        ' -56.40619 is frequency index 21's lowest value and the second lowest in the table.
        ' Through the loop's i = 4 case, reduccion(1, 21, 40) also ends up -56.40619.
        al4.reductor.reduccion(1, 21, 32) = -56.40619
        al4.reductor.reduccion(1, 22, 32) = -43.48769
        al4.reductor.reduccion(1, 23, 32) = -42.40394
        al4.reductor.reduccion(1, 24, 32) = -41.73766
        al4.reductor.reduccion(1, 25, 32) = -46.13884
        al4.reductor.reduccion(1, 26, 32) = -45.42752

        al4.reductor.reduccion(1, 2, 33) = -22.41852
        al4.reductor.reduccion(1, 3, 33) = -22.07146
        al4.reductor.reduccion(1, 4, 33) = -20.52393
        al4.reductor.reduccion(1, 5, 33) = -19.01816
        al4.reductor.reduccion(1, 6, 33) = -21.25314
        al4.reductor.reduccion(1, 7, 33) = -17.07057
        al4.reductor.reduccion(1, 8, 33) = -18.23227
        al4.reductor.reduccion(1, 9, 33) = -21.67651
        al4.reductor.reduccion(1, 10, 33) = -18.21975
        al4.reductor.reduccion(1, 11, 33) = -26.96865
        al4.reductor.reduccion(1, 12, 33) = -26.65873
        al4.reductor.reduccion(1, 13, 33) = -28.04342
        al4.reductor.reduccion(1, 14, 33) = -24.80986
        al4.reductor.reduccion(1, 15, 33) = -34.48924
        al4.reductor.reduccion(1, 16, 33) = -25.26404
        al4.reductor.reduccion(1, 17, 33) = -41.55691
        al4.reductor.reduccion(1, 18, 33) = -39.67418
        al4.reductor.reduccion(1, 19, 33) = -40.32492
        al4.reductor.reduccion(1, 20, 33) = -43.01549
        al4.reductor.reduccion(1, 21, 33) = -47.35742
        al4.reductor.reduccion(1, 22, 33) = -46.1902
        al4.reductor.reduccion(1, 23, 33) = -42.80042
        al4.reductor.reduccion(1, 24, 33) = -46.79141
        al4.reductor.reduccion(1, 25, 33) = -39.88182
        al4.reductor.reduccion(1, 26, 33) = -46.92793

        al4.reductor.reduccion(1, 2, 34) = -21.69676
        al4.reductor.reduccion(1, 3, 34) = -21.95993
        al4.reductor.reduccion(1, 4, 34) = -20.56278
        al4.reductor.reduccion(1, 5, 34) = -19.16456
        al4.reductor.reduccion(1, 6, 34) = -21.20783
        al4.reductor.reduccion(1, 7, 34) = -17.3286
        al4.reductor.reduccion(1, 8, 34) = -17.72624
        al4.reductor.reduccion(1, 9, 34) = -21.12769
        al4.reductor.reduccion(1, 10, 34) = -17.82117
        al4.reductor.reduccion(1, 11, 34) = -26.2535
        al4.reductor.reduccion(1, 12, 34) = -23.84454
        al4.reductor.reduccion(1, 13, 34) = -25.06015
        al4.reductor.reduccion(1, 14, 34) = -26.36065
        al4.reductor.reduccion(1, 15, 34) = -34.3497
        al4.reductor.reduccion(1, 16, 34) = -26.72413
        al4.reductor.reduccion(1, 17, 34) = -38.18962
        al4.reductor.reduccion(1, 18, 34) = -39.3176
        al4.reductor.reduccion(1, 19, 34) = -39.80469
        al4.reductor.reduccion(1, 20, 34) = -42.78882
        al4.reductor.reduccion(1, 21, 34) = -39.91458
        al4.reductor.reduccion(1, 22, 34) = -45.32938
        al4.reductor.reduccion(1, 23, 34) = -44.43681
        al4.reductor.reduccion(1, 24, 34) = -45.56284
        al4.reductor.reduccion(1, 25, 34) = -43.41566
        al4.reductor.reduccion(1, 26, 34) = -41.67413

        ' -22.57156 is the lowest frequency index 2 value. Across all 37 explicit angle indices
        ' that row stays between -18.04875 and -22.57156, a span of 4.52281, while frequency index
        ' 21 spans -12.6788 to -56.40619. Through the loop's i = 1 case, reduccion(1, 2, 37) also
        ' becomes -22.57156.
        al4.reductor.reduccion(1, 2, 35) = -22.57156
        al4.reductor.reduccion(1, 3, 35) = -22.01407
        al4.reductor.reduccion(1, 4, 35) = -20.56105
        al4.reductor.reduccion(1, 5, 35) = -18.88367
        al4.reductor.reduccion(1, 6, 35) = -21.17025
        al4.reductor.reduccion(1, 7, 35) = -17.27657
        al4.reductor.reduccion(1, 8, 35) = -17.47875
        al4.reductor.reduccion(1, 9, 35) = -21.0261
        al4.reductor.reduccion(1, 10, 35) = -17.59014
        al4.reductor.reduccion(1, 11, 35) = -24.71365
        al4.reductor.reduccion(1, 12, 35) = -22.06813
        al4.reductor.reduccion(1, 13, 35) = -23.54815
        al4.reductor.reduccion(1, 14, 35) = -27.09962
        al4.reductor.reduccion(1, 15, 35) = -32.43222
        al4.reductor.reduccion(1, 16, 35) = -26.61483
        al4.reductor.reduccion(1, 17, 35) = -41.7898
        al4.reductor.reduccion(1, 18, 35) = -38.27192
        al4.reductor.reduccion(1, 19, 35) = -42.15398
        al4.reductor.reduccion(1, 20, 35) = -44.71003
        al4.reductor.reduccion(1, 21, 35) = -39.61638
        al4.reductor.reduccion(1, 22, 35) = -32.49442
        al4.reductor.reduccion(1, 23, 35) = -48.07982
        al4.reductor.reduccion(1, 24, 35) = -39.7713
        al4.reductor.reduccion(1, 25, 35) = -38.34156
        al4.reductor.reduccion(1, 26, 35) = -43.18034

        ' Angle index 36 is the last explicit block and the mirror axis for the loop below. The
        ' loop reads it for no pair and never overwrites it, so its values appear only once in the
        ' table.
        al4.reductor.reduccion(1, 2, 36) = -22.38596
        al4.reductor.reduccion(1, 3, 36) = -21.88265
        al4.reductor.reduccion(1, 4, 36) = -20.73763
        al4.reductor.reduccion(1, 5, 36) = -19.09739
        al4.reductor.reduccion(1, 6, 36) = -21.40512
        al4.reductor.reduccion(1, 7, 36) = -17.5871
        al4.reductor.reduccion(1, 8, 36) = -17.67967
        al4.reductor.reduccion(1, 9, 36) = -21.08958
        al4.reductor.reduccion(1, 10, 36) = -17.42496
        al4.reductor.reduccion(1, 11, 36) = -25.17159
        al4.reductor.reduccion(1, 12, 36) = -22.33338
        al4.reductor.reduccion(1, 13, 36) = -23.36775
        al4.reductor.reduccion(1, 14, 36) = -28.3337
        al4.reductor.reduccion(1, 15, 36) = -30.41599
        al4.reductor.reduccion(1, 16, 36) = -26.52174
        al4.reductor.reduccion(1, 17, 36) = -38.38526
        al4.reductor.reduccion(1, 18, 36) = -39.66773
        al4.reductor.reduccion(1, 19, 36) = -43.58171
        al4.reductor.reduccion(1, 20, 36) = -40.75306
        al4.reductor.reduccion(1, 21, 36) = -41.20125
        al4.reductor.reduccion(1, 22, 36) = -31.27498
        al4.reductor.reduccion(1, 23, 36) = -40.46895
        al4.reductor.reduccion(1, 24, 36) = -38.52073
        al4.reductor.reduccion(1, 25, 36) = -40.93976
        ' After this line, frequency indices 2 to 26 hold 37 values each, which is 25 times 37 =
        ' 925 explicit entries. The loop that follows makes 26 times 36 = 936 further writes, one
        ' for each frequency index 1 to 26 and each angle index 37 to 72.
        al4.reductor.reduccion(1, 26, 36) = -43.40321


        '///////////////////////////////////////////////////////////////////////////////////////////
        ' ei angulamiento 3
        '///////////////////////////////////////////////////////////////////////////////////////////
        For f = 1 To 26 Step 1
            ' Both bounds are literals. 26 must equal numero_de_frecuencias, and 36 must be the
            ' last explicitly filled angle index. With a pivot of 36, the loop fills indices 37
            ' through 72, giving 73 angle entries per frequency.
            For i = 1 To 36 Step 1
                ' Copies the mirror image around index 36. For example, i = 1 copies index 35 into
                ' 37, i = 4 copies 32 into 40, and i = 36 copies 0 into 72. Reads never go above
                ' 35 and writes never go below 37, so no value written by the loop is read again.
                ' The result does not depend on loop order.
                al4.reductor.reduccion(1, f, 36 + i) = al4.reductor.reduccion(1, f, 36 - i)
            Next
        Next

    End Sub

End Class
