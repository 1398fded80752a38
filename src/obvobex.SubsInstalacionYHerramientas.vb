' Event handlers and helpers behind the form's subwoofer rows, installation view, line-array
' outline, crossover settings, sketch tools, microphones and master controls. Most per-sub
' handlers share one pattern. They exit while controles_deshabilitados is True, read the row index
' from the sender's Tag, and write the new value into Subbajo at that index. They then end with
' variacion_respuesta_frecuencia, so the response is recomputed after every edit. The sketch-tool
' buttons share the mode flags midiendo, dibujando, borrando, dibujando_humanos and
' dibujando_superficie, and each button switches the others off. Edits to sketched lines, people
' and surfaces are always followed by borrar_campo and then dibujador, so the field is cleared
' before it is redrawn.
Option Explicit On
Imports system.io
Imports system.IO.Ports
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all sixteen mute buttons, and the button's Tag selects the Subbajo slot.
    ''' Because Tag is read late-bound into an Integer, every button's Tag must hold its row number
    ''' (1 to 16).
    ''' </summary>
    Private Sub mute10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute10_bajos.Click, mute9_bajos.Click, mute8_bajos.Click, mute7_bajos.Click, mute6_bajos.Click, mute5_bajos.Click, mute4_bajos.Click, mute3_bajos.Click, mute2_bajos.Click, mute1_bajos.Click, mute16_bajos.Click, mute15_bajos.Click, mute14_bajos.Click, mute13_bajos.Click, mute12_bajos.Click, mute11_bajos.Click
        ' Lets code that fills the controls programmatically change them without each change
        ' writing back into Subbajo and recomputing.
        If controles_deshabilitados = true Then Exit Sub
        Dim numero_sub As Integer = sender.tag
        ' Mute is stored as 0 or 1 and flips on each click. The value 0 pairs with the muteon
        ' image and 1 with the muteoff image, and mute_master_bajos_Click relies on this same
        ' pairing.
        If subbajo(numero_sub).mute = 1 Then
            subbajo(numero_sub).mute = 0
            controlbajosmute(numero_sub).image = bodega.muteon.Image
        Else
            Subbajo(numero_sub).mute = 1
            controlbajosmute(numero_sub).image = bodega.muteoff.image
        End If
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub cambiodefase(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fase10_bajos.Click, fase9_bajos.Click, fase8_bajos.Click, fase7_bajos.Click, fase6_bajos.Click, fase5_bajos.Click, fase4_bajos.Click, fase3_bajos.Click, fase2_bajos.Click, fase1_bajos.Click, fase16_bajos.Click, fase15_bajos.Click, fase14_bajos.Click, fase13_bajos.Click, fase12_bajos.Click, fase11_bajos.Click
        If controles_deshabilitados = true Then Exit Sub
        Dim numero_sub As Integer = sender.tag
        ' Polarity is stored as a phase in radians: 0 for normal and Math.PI (a half-cycle) for
        ' inverted. Each click swaps between the two and shows the matching faseok or faseinv
        ' image.
        If subbajo(numero_sub).polaridad = 0 Then
            subbajo(numero_sub).polaridad = Math.PI
            controlbajospolaridad(numero_sub).Image = bodega.faseinv.Image
        Else
            Subbajo(numero_sub).polaridad = 0
            controlbajospolaridad(numero_sub).Image = bodega.faseok.Image
        End If
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub cajadelosx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajax9_bajos.ValueChanged, cajax10_bajos.ValueChanged, cajax1_bajos.ValueChanged, cajax2_bajos.ValueChanged, cajax3_bajos.ValueChanged, cajax4_bajos.ValueChanged, cajax5_bajos.ValueChanged, cajax6_bajos.ValueChanged, cajax8_bajos.ValueChanged, cajax7_bajos.ValueChanged, cajax15_bajos.ValueChanged, cajax16_bajos.ValueChanged, cajax11_bajos.ValueChanged, cajax12_bajos.ValueChanged, cajax14_bajos.ValueChanged, cajax13_bajos.ValueChanged
        If controles_deshabilitados = true Then Exit Sub
        Dim numero_sub As Integer = sender.tag
        ' The box value is converted to Single and scaled by unidad_de_medida before being stored.
        ' For example, a value of 2.5 with a unit factor of 100 stores 250.
        Subbajo(numero_sub).imagen.ubicacion.x = Convert.ToSingle(controlbajosx(numero_sub).Value) * unidad_de_medida
        ' actualizarp runs after the coordinate is written and before the response is recomputed,
        ' so the sub's derived data reflects the new position when variacion_respuesta_frecuencia
        ' reads it.
        Subbajo(numero_sub).actualizarp()
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub cajadelosy_valuechanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajay9_bajos.ValueChanged, cajay10_bajos.ValueChanged, cajay1_bajos.ValueChanged, cajay2_bajos.ValueChanged, cajay3_bajos.ValueChanged, cajay4_bajos.ValueChanged, cajay5_bajos.ValueChanged, cajay6_bajos.ValueChanged, cajay8_bajos.ValueChanged, cajay7_bajos.ValueChanged, cajay15_bajos.ValueChanged, cajay16_bajos.ValueChanged, cajay11_bajos.ValueChanged, cajay12_bajos.ValueChanged, cajay14_bajos.ValueChanged, cajay13_bajos.ValueChanged
        If controles_deshabilitados = true Then Exit Sub
        Dim numero_sub As Integer = sender.tag
        ' Same scaling as the X handler, applied to the vertical coordinate.
        Subbajo(numero_sub).imagen.ubicacion.y = Convert.ToSingle(controlbajosy(numero_sub).Value) * unidad_de_medida
        Subbajo(numero_sub).actualizarp()
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub gain1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain10_bajos.ValueChanged, gain9_bajos.ValueChanged, gain8_bajos.ValueChanged, gain7_bajos.ValueChanged, gain6_bajos.ValueChanged, gain5_bajos.ValueChanged, gain4_bajos.ValueChanged, gain3_bajos.ValueChanged, gain2_bajos.ValueChanged, gain1_bajos.ValueChanged, gain16_bajos.ValueChanged, gain15_bajos.ValueChanged, gain14_bajos.ValueChanged, gain13_bajos.ValueChanged, gain12_bajos.ValueChanged, gain11_bajos.ValueChanged
        If controles_deshabilitados = true Then Exit Sub
        Dim numero_sub As Integer = sender.tag
        ' The per-sub gain is kept apart from gain_master, which gain_master_bajos_ValueChanged
        ' sets for every sub at once.
        Subbajo(numero_sub).gain = Convert.ToDouble(controlbajosgain(numero_sub).Value)
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub delay9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay9_bajos.ValueChanged, delay10_bajos.ValueChanged, delay1_bajos.ValueChanged, delay2_bajos.ValueChanged, delay3_bajos.ValueChanged, delay4_bajos.ValueChanged, delay5_bajos.ValueChanged, delay6_bajos.ValueChanged, delay8_bajos.ValueChanged, delay7_bajos.ValueChanged, delay15_bajos.ValueChanged, delay16_bajos.ValueChanged, delay11_bajos.ValueChanged, delay12_bajos.ValueChanged, delay14_bajos.ValueChanged, delay13_bajos.ValueChanged
        If controles_deshabilitados = true Then Exit Sub
        Dim numero_sub As Integer = sender.tag
        ' The per-sub delay is kept apart from delay_master, which the master delay handler sets
        ' for every sub.
        Subbajo(numero_sub).delay = Convert.ToDouble(controlbajosdelay(numero_sub).Value)
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub cambioderotacion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rotacion9_bajos.ValueChanged, rotacion10_bajos.ValueChanged, rotacion1_bajos.ValueChanged, rotacion2_bajos.ValueChanged, rotacion3_bajos.ValueChanged, rotacion4_bajos.ValueChanged, rotacion5_bajos.ValueChanged, rotacion6_bajos.ValueChanged, rotacion7_bajos.ValueChanged, rotacion8_bajos.ValueChanged, rotacion15_bajos.ValueChanged, rotacion16_bajos.ValueChanged, rotacion11_bajos.ValueChanged, rotacion12_bajos.ValueChanged, rotacion13_bajos.ValueChanged, rotacion14_bajos.ValueChanged
        If controles_deshabilitados = true Then Exit Sub
        Dim numero_sub As Integer = sender.tag
        ' The rotation is copied unscaled, unlike X and Y. As with position, actualizarp follows
        ' so derived data tracks the new angle.
        subbajo(numero_sub).imagen.rotacion = Controlbajosrotacion(numero_sub).value
        subbajo(numero_sub).actualizarp()
        variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Lays out the control rows by copying the Left of row 1 to every other row and stacking the
    ''' rows at fixed steps below row 1. Row 1 of each group must already be placed, for example by
    ''' the designer, before this runs.
    ''' </summary>
    Public Sub ordenamiento_inicial_controles_esteticamente()
        Dim i As Integer
        For i = 2 To (numeromaximodesubbajos)
            ' The row pitch is the height of the first set button plus 8 pixels. With a height of
            ' 30, row 3 sits at sets_bajos(1).Top + 38 * 2, that is 76 pixels below row 1.
            sets_bajos(i).Top = sets_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            ControlBajosMute(i).Top = sets_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            ControlBajosPolaridad(i).Top = sets_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            ControlBajosEstado(i).Top = sets_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
        Next i
        For i = 2 To (numeromaximodesubbajos)
            Sets_bajos(i).Left = Sets_bajos(1).Left
            ControlBajosMute(i).Left = ControlBajosMute(1).Left
            ControlBajosPolaridad(i).Left = ControlBajosPolaridad(1).Left
            ControlBajosEstado(i).Left = ControlBajosEstado(1).Left
        Next i
        For i = 2 To (numeromaximodesubbajos)
            ' Every value column in a row takes its Top from ControlBajosX(1), not from its own
            ' first control, so all numeric boxes of one row line up with the X box.
            ControlBajosX(i).Top = ControlBajosX(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            ControlBajosY(i).Top = ControlBajosX(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            ControlBajosRotacion(i).Top = ControlBajosX(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            controlbajosdelay(i).Top = ControlBajosX(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            ControlBajosGain(i).Top = ControlBajosX(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            ControlBajosModelo(i).Top = ControlBajosX(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
        Next i
        For i = 2 To (numeromaximodesubbajos)
            ControlBajosX(i).Left = ControlBajosX(1).Left
            ControlBajosY(i).Left = ControlBajosY(1).Left
            ControlBajosRotacion(i).Left = ControlBajosRotacion(1).Left
            ControlBajosDelay(i).Left = ControlBajosDelay(1).Left
            ControlBajosGain(i).Left = ControlBajosGain(1).Left
            ControlBajosModelo(i).Left = ControlBajosModelo(1).Left
        Next i
        ' The microphone rows are fixed at ten, matching the ten borramic buttons handled in
        ' borramic_Click.
        For i = 2 To 10
            ControlMicsEstado(i).Left = ControlMicsEstado(1).Left
            ControlMicsX(i).Left = ControlMicsX(1).Left
            ControlMicsY(i).Left = ControlMicsY(1).Left
            micro(i).Left = micro(1).Left
        Next i
        For i = 2 To 10
            ' Microphone rows use a fixed 45-pixel pitch, and the X, Y and micro controls copy the
            ' Top of the row's ControlMicsEstado.
            ControlMicsEstado(i).Top = ControlMicsEstado(1).Top + (45) * (i - 1)
            ControlMicsX(i).Top = ControlMicsEstado(i).Top
            ControlMicsY(i).Top = ControlMicsEstado(i).Top
            micro(i).Top = ControlMicsEstado(i).Top
        Next i
        For i = 2 To 16
            ' The sixteen rows of the second control table use a fixed 27-pixel pitch measured
            ' from mutes(1). For example, row 4 sits 81 pixels below row 1.
            mutes(i).Top = mutes(1).Top + (27) * (i - 1)
            ganancia(i).Top = mutes(1).Top + (27) * (i - 1)
            delay(i).Top = mutes(1).Top + (27) * (i - 1)
            rotaciones(i).Top = mutes(1).Top + (27) * (i - 1)
            coordenadax(i).Top = mutes(1).Top + (27) * (i - 1)
            coordenaday(i).Top = mutes(1).Top + (27) * (i - 1)
            numerito_cajas_array(i).Top = mutes(1).Top + (27) * (i - 1)
        Next i
        For i = 2 To 16
            mutes(i).Left = mutes(1).Left
            ganancia(i).Left = ganancia(1).Left
            rotaciones(i).Left = rotaciones(1).Left
            coordenadax(i).Left = coordenadax(1).Left
            coordenaday(i).Left = coordenaday(1).Left
            numerito_cajas_array(i).Left = numerito_cajas_array(1).Left
        Next i
    End Sub
    ''' <summary>
    ''' Unlike the Tag-based handlers, this one finds the row by comparing the sender with each
    ''' sets_bajos entry. If nothing matches, numero_de_sub stays 0 and 0 is passed on.
    ''' </summary>
    Private Sub set9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles set9.Click, set10.Click, set1.Click, set3.Click, set8.Click, set7.Click, set6.Click, set5.Click, set4.Click, set2.Click, set15.Click, set16.Click, set14.Click, set13.Click, set12.Click, set11.Click
        Dim numero_sub As Integer
        Dim numero_de_sub As Integer
        For numero_sub = 1 To numeromaximodesubbajos
            If sender.Equals(sets_bajos(numero_sub)) = True Then numero_de_sub = numero_sub
        Next
        ' Val reads the leading number of each memory text box and returns 0 when there is none,
        ' so "12abc" gives 12 and an empty box gives 0.
        bajos.nuevosubbajo(numero_de_sub, Val(xmemoria.Text), val(ymemoria.Text))
    End Sub
    ''' <summary>
    ''' Steps the installation zoom by 0.1 up to a ceiling of 50, copies the factor into
    ''' zoom_actual_instalacion, and redraws the scale labels.
    ''' </summary>
    Private Sub zoomin_instalacion()
        factorzoom_instalacion = factorzoom_instalacion + 0.1
        If factorzoom_instalacion > 50 Then factorzoom_instalacion = 50
        zoom_actual_instalacion = factorzoom_instalacion
        actualizarejillas_instalacion()
    End Sub
    Private Sub zoomout_instalacion()
        ' Steps down by 0.1 with a floor of 1, so cambiodezoom_instalacion never divides by a
        ' factor below 1.
        factorzoom_instalacion = factorzoom_instalacion - 0.1
        If factorzoom_instalacion < 1 Then factorzoom_instalacion = 1
        zoom_actual_instalacion = factorzoom_instalacion
        actualizarejillas_instalacion()
    End Sub
    ''' <summary>
    ''' mouse_instalacion records whether the pointer is over recipiente; the enter and leave
    ''' handlers keep it current.
    ''' </summary>
    Private Sub recipiente_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles recipiente.MouseEnter
        mouse_instalacion = True
    End Sub
    Private Sub recipiente_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles recipiente.MouseLeave
        mouse_instalacion = False
    End Sub
    ''' <summary>
    ''' Rebuilds both ruler images from the stored backups barraxrespaldo and barrayrespaldo. Each
    ''' call therefore starts from clean bitmaps, and labels from an earlier zoom never pile up.
    ''' </summary>
    Public Sub actualizarejillas_instalacion()
        Dim imagenX As System.Drawing.Image = instalacion.barraxrespaldo.Image
        Dim bmpX As New Bitmap(imagenX)
        barrax_instalacion.Image = bmpX
        Dim imagenY As System.Drawing.Image = instalacion.barrayrespaldo.Image
        Dim bmpY As New Bitmap(imagenY)
        barray_instalacion.Image = bmpY
        Dim graficoY As Graphics
        Dim graficoX As Graphics
        graficoX = Graphics.FromImage(bmpX)
        graficoY = Graphics.FromImage(bmpY)
        Dim color As Color = Color.Black
        Dim lapiz As New Pen(color)
        ' In GDI+ a pen of width 0 always draws one pixel wide, whatever the transform.
        lapiz.Width = 0
        Dim fuente As New Font("arial", 11)
        Dim numerostring As String
        Dim variablex As Integer
        Dim variabley As Integer
        Dim metros As Double

        ' The vertical ruler's length label scales linearly with the zoom factor and is rounded to
        ' two decimals by multiplying by 100, rounding and dividing back. At factor 1: 2.101527232
        ' / 1.132075 ≈ 1.8564, which shows as 1.86.
        metros = 2.101527232 * factorzoom_instalacion / 1.132075
        metros *= 100
        metros = Math.Round(metros)
        metros /= 100


        numerostring = metros & "mts.2"
        variabley = barray_instalacion.Height / 2
        graficoY.DrawString(metros & "mts.", fuente, Brushes.Black, 0, variabley)
        ' The vertical guide line is split between 260 and 320 pixels, leaving room around the
        ' label drawn at mid-height.
        graficoY.DrawLine(lapiz, 20, 0, 20, 260)
        graficoY.DrawLine(lapiz, 20, 320, 20, 600)

        ' The horizontal ruler uses the same rounding. At factor 1: 1.2609163392 / 1.132075 ≈
        ' 1.1138, which shows as 1.11.
        metros = 1.2609163392 * factorzoom_instalacion / 1.132075
        metros *= 100
        metros = Math.Round(metros)
        metros /= 100

        numerostring = metros
        ' Roughly centres the label by shifting left 5 pixels per character. "1.11" has 4
        ' characters, so it starts 20 pixels left of the middle.
        variablex = (barrax_instalacion.Width / 2) - (5 * numerostring.Length)
        graficoX.DrawString(metros & "mts.", fuente, Brushes.Black, variablex, 5)
        ' The horizontal guide line leaves a gap from 130 to 220 pixels for the centred label.
        graficoX.DrawLine(lapiz, 0, 15, 130, 15)
        graficoX.DrawLine(lapiz, 220, 15, 400, 15)
        graficoY.DrawImage(bmpY, 0, 0)
        barray_instalacion.Image = bmpY
        graficoX.DrawImage(bmpX, 0, 0)
        barrax_instalacion.Image = bmpX
        graficoX.Dispose()
        graficoY.Dispose()
        lapiz.Dispose()
        fuente.Dispose()
    End Sub
    ''' <summary>
    ''' Paints each loudspeaker box onto a fresh copy of the installation background, then shows the
    ''' result in recipiente.
    ''' </summary>
    Private Sub dibujaaltavocetes_instalacion()
        Dim fondo As New Bitmap(instalacion.fondo_instalacion.Image)
        Dim cajadealtavoces As New Bitmap(instalacion.caja_bitmap_la112.Image)
        Dim graficos As Graphics
        graficos = Graphics.FromImage(fondo)
        ' The three-point DrawImage overload maps the image's upper-left, upper-right and
        ' lower-left corners onto these points. Each box is therefore placed, rotated and skewed
        ' by the parallelogram p1, p2, p3.
        Dim c_vertices(2) As Point
        Dim i As Integer
        For i = 1 To numerodealtavocetes
            c_vertices(0).X = parlant(i).p1.x
            c_vertices(0).Y = parlant(i).p1.y
            c_vertices(1).X = parlant(i).p2.x
            c_vertices(1).Y = parlant(i).p2.y
            c_vertices(2).X = parlant(i).p3.x
            c_vertices(2).Y = parlant(i).p3.y
            graficos.DrawImage(cajadealtavoces, c_vertices)
        Next i
        graficos.Dispose()
        cajadealtavoces.Dispose()
        recipiente.Image = fondo
    End Sub
    Public Sub actualizaydibuja_instalacion()

    End Sub
    ''' <summary>
    ''' Recomputes every loudspeaker slot's drawn sizes from its stored originals divided by the
    ''' zoom factor. At factor 2 an original width of 4 becomes 2. Because it always divides the
    ''' originals, repeated zooms do not compound.
    ''' </summary>
    Private Sub cambiodezoom_instalacion()
        Dim i As Integer
        ' Loops over every slot up to numeromaximodealtavoces, not only active ones.
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            parlant(i).largoarriba = parlant(i).largoarriba_original / factorzoom_instalacion
            parlant(i).largoabajo = parlant(i).largoabajo_original / factorzoom_instalacion
            parlant(i).ancho = parlant(i).ancho_original / factorzoom_instalacion
            parlant(i).alto = parlant(i).alto_original / factorzoom_instalacion
        Next i
        alto_original_instalacion = alto / factorzoom_instalacion
        ancho_original_instalacion = ancho / factorzoom_instalacion
    End Sub
    ''' <summary>
    ''' Draws the line-array outline straight into the bitmap that PictureBox1 already shows. CType
    ''' only casts the image reference, so the Graphics writes onto that same bitmap.
    ''' </summary>
    Public Sub dibujar_line_array()
        Dim bmp As Bitmap = CType(Me.PictureBox1.Image, Bitmap)
        Dim grafico As Graphics
        grafico = Graphics.FromImage(bmp)
        Dim color As Color = Color.White
        Dim indice_speaker As Integer
        Dim indice_puntos As Integer
        Dim indice_triangulos As Integer
        'dibujado de medias lunas (array)

        If lineArray.estado = True Then
            For indice_speaker = 1 To lineArray.numero_maximo_de_speakers
                If lineArray.speaker(indice_speaker).estado = True Then
                    'calculo de puntos
                    For indice_puntos = 0 To lineArray.speaker(indice_speaker).imagen.numero_de_puntos
                        ' Each model point p is turned into a drawing point punto through ordenada
                        ' for X and absisa for Y. The points are indexed from 0 up to and
                        ' including numero_de_puntos.
                        lineArray.speaker(indice_speaker).imagen.punto(indice_puntos).X = ordenada(lineArray.speaker(indice_speaker).imagen.p(indice_puntos).X)
                        lineArray.speaker(indice_speaker).imagen.punto(indice_puntos).Y = absisa(lineArray.speaker(indice_speaker).imagen.p(indice_puntos).Y)
                    Next indice_puntos
                    'calculo de lineas
                    For indice_triangulos = 1 To lineArray.speaker(indice_speaker).imagen.numero_de_lineas
                        ' Each line takes its two endpoints from punto by the index pair in
                        ' par_de_puntos. The points must be converted first, or the lines would
                        ' use stale positions.
                        lineArray.speaker(indice_speaker).imagen.linea(indice_triangulos).p(1) = lineArray.speaker(indice_speaker).imagen.punto(lineArray.speaker(indice_speaker).imagen.par_de_puntos(indice_triangulos).numero_1)
                        lineArray.speaker(indice_speaker).imagen.linea(indice_triangulos).p(2) = lineArray.speaker(indice_speaker).imagen.punto(lineArray.speaker(indice_speaker).imagen.par_de_puntos(indice_triangulos).numero_2)
                    Next indice_triangulos
                    ' All lines but the last are outline segments and are always drawn.
                    For indice_triangulos = 1 To lineArray.speaker(indice_speaker).imagen.numero_de_lineas - 1
                        grafico.DrawLine(lapiz_array, lineArray.speaker(indice_speaker).imagen.linea(indice_triangulos).p(1), lineArray.speaker(indice_speaker).imagen.linea(indice_triangulos).p(2))
                    Next indice_triangulos
                    'dibuja rayos
                    If dibujar_rayos_array = True Then
                        ' The last line, numero_de_lineas, is drawn only when dibujar_rayos_array
                        ' is True.
                        indice_triangulos = lineArray.speaker(indice_speaker).imagen.numero_de_lineas
                        grafico.DrawLine(lapiz_array, lineArray.speaker(indice_speaker).imagen.linea(indice_triangulos).p(1), lineArray.speaker(indice_speaker).imagen.linea(indice_triangulos).p(2))
                    End If
                End If
            Next indice_speaker
        End If
        grafico.DrawImage(bmp, 0, 0)
        grafico.Dispose()
        ' The installation view is refreshed only when the array is active, and only after this
        ' Graphics has been disposed.
        If lineArray.estado = True Then
            dibujar_line_array_INSTALACION()
        End If
    End Sub
    ''' <summary>
    ''' Redraws the installation view: PictureBox8 is cleared, then the outline of each active box
    ''' of the line array is drawn with the view of vision, as dibujaLineArray does for PictureBox1.
    ''' </summary>
    Public Sub dibujar_line_array_INSTALACION()
        ' Unlike dibujar_line_array, this method reads the model points p directly and converts
        ' them at draw time. It does not read or update the cached punto or linea data.
        Dim bmp As Bitmap
        Dim grafico As Graphics
        Dim j, k As Integer
        Dim p1, p2 As PointF
        borrar_instalacion()
        ' The bitmap is fetched after borrar_instalacion, so drawing lands on the image that call
        ' leaves in PictureBox8.
        bmp = CType(PictureBox8.Image, Bitmap)
        grafico = Graphics.FromImage(bmp)
        If lineArray.estado = True Then
            For j = 1 To lineArray.numero_maximo_de_speakers
                If lineArray.speaker(j).estado = True Then
                    For k = 1 To lineArray.speaker(j).imagen.numero_de_lineas
                        ' The last line is the sound ray, drawn only when rays are enabled.
                        If k < lineArray.speaker(j).imagen.numero_de_lineas Or dibujar_rayos_array Then
                            p1 = lineArray.speaker(j).imagen.p(lineArray.speaker(j).imagen.par_de_puntos(k).numero_1)
                            p2 = lineArray.speaker(j).imagen.p(lineArray.speaker(j).imagen.par_de_puntos(k).numero_2)
                            ' vision.absisa receives the box height along with the Y value, so the
                            ' vertical mapping depends on the current size of PictureBox8.
                            grafico.DrawLine(lapiz_array, CSng(vision.ordenada(p1.X)), CSng(vision.absisa(p1.Y, PictureBox8.Height)), CSng(vision.ordenada(p2.X)), CSng(vision.absisa(p2.Y, PictureBox8.Height)))
                        End If
                    Next k
                End If
            Next j
        End If
        ' The bitmap was changed in place, and the PictureBox is not notified of that, so
        ' Invalidate is needed to repaint it.
        PictureBox8.Invalidate()
    End Sub


    Private Sub aceptar_creararray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aceptar_creararray.Click
        Dim numero_de_clusters As Integer
        ' The NumericUpDown values are Decimal and are converted implicitly here: the cluster
        ' count to Integer, and x and y to Double.
        numero_de_clusters = numerodeclusters_creararray.Value
        Dim coordenada_x As Double
        Dim coordenada_y As Double
        coordenada_x = x.Value
        coordenada_y = y.Value
        calculararrayinicial_creararray(coordenada_x, coordenada_y, numero_de_clusters, modelo_inicial.Text)
    End Sub
    ''' <summary>
    ''' Radio buttons raise CheckedChanged twice per switch, once for the button losing its check
    ''' and once for the one gaining it. Both calls rebuild the same values from the checked state,
    ''' so the second simply repeats the first.
    ''' </summary>
    Private Sub cambiodefiltro_crossover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkwitz.CheckedChanged, bessel.CheckedChanged, butterworth.CheckedChanged
        ' Until OBVOBEX_ESTA_ENCENDIDO is True, changes to the filter buttons are ignored. The corner
        ' frequencies then keep their previous values.
        If OBVOBEX_ESTA_ENCENDIDO = False Then Exit Sub
        ' The attenuation at the corner in dB is 6 for Linkwitz, 3 for Butterworth and 8 for
        ' Bessel.
        If linkwitz.Checked = True Then
            atenuacionpuntodecorte = 6
        ElseIf butterworth.Checked = True Then
            atenuacionpuntodecorte = 3
        ElseIf bessel.Checked = True Then
            atenuacionpuntodecorte = 8
        End If
        ' A slope of pendiente dB per octave drops atenuacionpuntodecorte dB over
        ' atenuacionpuntodecorte/pendiente octaves, so the real corners sit that many octaves
        ' either side of fdecorte. For Linkwitz at order 4: 2^(6/24) ≈ 1.189, so 100 Hz gives
        ' about 118.9 Hz and 84.1 Hz.
        fdecorterealsuperior = (2 ^ (atenuacionpuntodecorte / pendiente)) * fdecorte
        fdecorterealinferior = fdecorte / (2 ^ (atenuacionpuntodecorte / pendiente))
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub cambiodeorden_crossover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles orden4.CheckedChanged, orden1.CheckedChanged, orden3.CheckedChanged, orden2.CheckedChanged
        If OBVOBEX_ESTA_ENCENDIDO = False Then Exit Sub
        Dim orden As Integer
        If orden1.Checked = True Then
            orden = 1
        ElseIf orden2.Checked = True Then
            orden = 2
        ElseIf orden3.Checked = True Then
            orden = 3
        ElseIf orden4.Checked = True Then
            orden = 4
        End If
        ' Each order adds 6 dB per octave, so orders 1 to 4 give 6, 12, 18 and 24. For Butterworth
        ' at order 1: 2^(3/6) ≈ 1.414, so 100 Hz gives 141.4 Hz and 70.7 Hz.
        pendiente = 6 * orden
        fdecorterealsuperior = (2 ^ (atenuacionpuntodecorte / pendiente)) * fdecorte
        fdecorterealinferior = fdecorte / (2 ^ (atenuacionpuntodecorte / pendiente))
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub cambiodefrecuenciadecorte_crossover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frecorte.ValueChanged
        If OBVOBEX_ESTA_ENCENDIDO = False Then Exit Sub
        ' fdecorte is stored first because the filter and order handlers later rebuild the real
        ' corners from it.
        fdecorte = Convert.ToDouble(frecorte.Value)
        fdecorterealsuperior = Convert.ToDouble(frecorte.Value) * (2 ^ (atenuacionpuntodecorte / pendiente))
        fdecorterealinferior = Convert.ToDouble(frecorte.Value) / (2 ^ (atenuacionpuntodecorte / pendiente))
        variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Toggles freehand drawing. Any click switches off measuring, people and surface modes first,
    ''' so these modes never stay on together.
    ''' </summary>
    Private Sub dibujoactivado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dibujoactivado.Click
        midiendo = False
        medirdistancia.BackColor = Color.LightGray
        dibujando_humanos = False
        dibujahumano.BackColor = Color.LightGray
        dibujando_superficie = False
        dibujasuperficie.BackColor = Color.LightGray
        If dibujando = True Then
            dibujoactivado.BackColor = Color.LightGray
            dibujando = False
        Else
            ' Entering drawing mode also cancels erase mode, then clears and repaints the field.
            dibujando = True
            dibujoactivado.BackColor = Color.Red
            borrar.BackColor = Color.LightGray
            borrando = False
            borrar_campo()
            dibujador()
        End If
    End Sub

    ''' <summary>
    ''' Treats Linea as a stack: the newest line is deactivated and the count drops by one. The
    ''' guard stops the count from going below zero.
    ''' </summary>
    Private Sub borrar_ultima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar_ultima.Click
        If numerodelineas = 0 Then Exit Sub
        Linea(numerodelineas).estado = False
        numerodelineas = numerodelineas - 1
        borrar_campo()
        dibujador()
    End Sub

    ''' <summary>
    ''' Toggles erase mode after switching off the other tools. The field is repainted only when
    ''' erase mode is being turned off.
    ''' </summary>
    Private Sub borrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar.Click
        midiendo = False
        medirdistancia.BackColor = Color.LightGray
        dibujando = False
        dibujoactivado.BackColor = Color.LightGray
        dibujando_humanos = False
        dibujahumano.BackColor = Color.LightGray
        dibujando_superficie = False
        dibujasuperficie.BackColor = Color.LightGray
        If borrando = True Then
            borrar.BackColor = Color.LightGray
            borrando = False
            borrar_campo()
            dibujador()
        Else
            borrar.BackColor = Color.Red
            borrando = True
        End If
    End Sub
    Private Sub borrar_todo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar_todo.Click
        Dim i As Integer
        ' Clears slots 1 to 1000 whatever numerodelineas holds, so lines switched off earlier by
        ' other paths are reset too.
        For i = 1 To 1000
            linea(i).estado = False
        Next i
        numerodelineas = 0
        borrar_campo()
        dibujador()
    End Sub
    Private Sub borrartodosloshumanos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        ' Clears every slot of humano.
        For i = 1 To numero_maximo_de_humanos
            humano(i).estado = False
        Next i
        numero_de_humanos = 0
        borrar_campo()
        dibujador()
    End Sub
    Private Sub ingresalinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ingresalinea.Click
        ' Appends the new line at the slot after the current count. Its coordinates are scaled by
        ' unidad_de_medida like the sub positions.
        numerodelineas = numerodelineas + 1
        Linea(numerodelineas).x1 = Convert.ToSingle(x1.Value) * unidad_de_medida
        Linea(numerodelineas).x2 = Convert.ToSingle(x2.Value) * unidad_de_medida
        Linea(numerodelineas).y1 = Convert.ToSingle(y1.Value) * unidad_de_medida
        Linea(numerodelineas).y2 = Convert.ToSingle(y2.Value) * unidad_de_medida
        linea(numerodelineas).estado = True
        borrar_campo()
        dibujador()
    End Sub
    ''' <summary>
    ''' Toggles people mode and switches off every other tool mode, as the drawing and erase buttons
    ''' do.
    ''' </summary>
    Private Sub dibujahumano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dibujahumano.Click
        midiendo = False
        medirdistancia.BackColor = Color.LightGray
        dibujando = False
        borrando = False
        dibujoactivado.BackColor = Color.LightGray
        borrar.BackColor = Color.LightGray
        dibujando_superficie = False
        dibujasuperficie.BackColor = Color.LightGray
        If dibujando_humanos = True Then
            dibujando_humanos = False
            dibujahumano.BackColor = Color.LightGray
        Else
            dibujando_humanos = True
            dibujahumano.BackColor = Color.Red
        End If
    End Sub
    ''' <summary>
    ''' Toggles surface mode under the same mutual-exclusion rule as the other tool buttons.
    ''' </summary>
    Private Sub dibujasuperficie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dibujasuperficie.Click
        midiendo = False
        medirdistancia.BackColor = Color.LightGray
        dibujando = False
        borrando = False
        dibujando_humanos = False
        dibujoactivado.BackColor = Color.LightGray
        borrar.BackColor = Color.LightGray
        dibujahumano.BackColor = Color.LightGray
        If dibujando_superficie = True Then
            dibujando_superficie = False
            dibujasuperficie.BackColor = Color.LightGray
        Else
            dibujando_superficie = True
            dibujasuperficie.BackColor = Color.Red
        End If

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The limit is checked before the count grows, so the last slot used is
        ' numero_maximo_de_superficies.
        If numerodesuperficies >= numero_maximo_de_superficies Then Exit Sub
        numerodesuperficies = numerodesuperficies + 1
        piso(numerodesuperficies).p1.x = Convert.ToSingle(x1_superficie.Value) * unidad_de_medida
        piso(numerodesuperficies).p2.x = Convert.ToSingle(x2_superficie.Value) * unidad_de_medida
        piso(numerodesuperficies).p1.y = Convert.ToSingle(y1_superficie.Value) * unidad_de_medida
        piso(numerodesuperficies).p2.y = Convert.ToSingle(y2_superficie.Value) * unidad_de_medida
        piso(numerodesuperficies).estado = True
        ' actualizar_valores runs only after both endpoints are set, so anything it derives uses
        ' the complete segment.
        piso(numerodesuperficies).actualizar_valores()
        borrar_campo()
        dibujador()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim i As Integer
        ' Every surface slot is cleared, not only the first numerodesuperficies, and the count is
        ' reset so new surfaces fill from slot 1.
        For i = 1 To numero_maximo_de_superficies
            piso(i).estado = False
        Next i
        numerodesuperficies = 0
        borrar_campo()
        dibujador()
    End Sub
    Private Sub presicionvelocidad_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presicionvelocidad.Scroll
        ' vel takes the scroll bar value directly, and the field is redrawn without a borrar_campo
        ' first.
        vel = presicionvelocidad.Value
        dibujador()
    End Sub
    Private Sub borramic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borramic10.Click, borramic9.Click, borramic8.Click, borramic5.Click, borramic6.Click, borramic7.Click, borramic4.Click, borramic1.Click, borramic2.Click, borramic3.Click
        Dim i As Integer
        Dim numero_mic As Integer

        ' Finds the microphone by comparing the sender with each borramic button. If none matches,
        ' numero_mic stays 0.
        For i = 1 To 10
            If sender.Equals(borramic(i)) = True Then numero_mic = i
        Next i
        ' Besides switching the microphone off, its X and Y boxes are zeroed and its check box
        ' unchecked, so the row shows an empty slot.
        mic(numero_mic).estado = False
        ControlMicsX(numero_mic).Value = 0
        ControlMicsY(numero_mic).Value = 0
        ControlMicsEstado(numero_mic).Checked = False
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub mute_master_bajos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_master_bajos.Click
        Dim i As Integer
        Dim algunounasido As Boolean
        ' algunounasido becomes True if any sub has mute 0. In that case every sub is set to 1 and
        ' shown with muteoff; otherwise every sub is set to 0 and shown with muteon. With fifteen
        ' subs at 1 and one at 0, all sixteen end at 1.
        For i = 1 To numeromaximodesubbajos
            If Subbajo(i).mute = 0 Then
                algunounasido = True
            End If
        Next i
        If algunounasido = True Then
            mute_master_bajos.Image = bodega.muteoff.Image
            For i = 1 To numeromaximodesubbajos
                controlbajosmute(i).Image = bodega.muteoff.Image
                Subbajo(i).mute = 1
            Next i
        Else
            mute_master_bajos.Image = bodega.muteon.Image
            For i = 1 To numeromaximodesubbajos
                controlbajosmute(i).Image = bodega.muteon.Image
                Subbajo(i).mute = 0
            Next i
        End If
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub gain_master_bajos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master_bajos.ValueChanged
        Dim i As Integer
        For i = 1 To numeromaximodesubbajos
            ' The same master gain is written to every slot, inactive ones included, so a sub
            ' activated later already carries it.
            Subbajo(i).gain_master = Convert.ToDouble(gain_master_bajos.Value)
        Next i
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub delay_master_bajos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master_bajos.ValueChanged
        Dim i As Integer
        For i = 1 To numeromaximodesubbajos
            ' The master delay is spread to every slot in the same way as the master gain.
            Subbajo(i).delay_master = Convert.ToDouble(delay_master_bajos.Value)
        Next i
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub subs_destruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subs_destruction.Click
        Dim i As Integer
        ' Deactivates every sub and zeroes and disables its position boxes. A change to Value
        ' raises ValueChanged, so while controles_deshabilitados is False, the X and Y handlers
        ' run for each box that was not already 0. They move that sub to 0 and recompute before
        ' the final call below.
        For i = 1 To numeromaximodesubbajos
            Subbajo(i).estado = False
            ControlBajosX(i).Value = 0
            ControlBajosY(i).Value = 0
            ControlBajosX(i).Enabled = False
            ControlBajosY(i).Enabled = False
        Next i
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        Dim largodeondaencentimetros As Single
        ' Divides 344 by the frequency and rounds to three decimals, then computes the period in
        ' milliseconds as 1000 / f rounded to two decimals. At 100 Hz the message shows 3.44 m and
        ' 10 ms.
        largodeondaencentimetros = 344 / cajafrecuencia.Value
        largodeondaencentimetros *= 1000
        largodeondaencentimetros = Math.Round(largodeondaencentimetros)
        largodeondaencentimetros /= 1000
        Dim periodo As Single
        periodo = 1 / cajafrecuencia.Value * 1000
        periodo *= 100
        periodo = Math.Round(periodo)
        periodo /= 100
        MsgBox("Longitud de onda para " & cajafrecuencia.Value & " Hz: " & largodeondaencentimetros & " m.  Periodo: " & periodo & " ms.")
    End Sub
End Class
