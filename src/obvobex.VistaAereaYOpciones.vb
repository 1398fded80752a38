' Manages the top-down (aerial) view and several option controls on the form. It pans the view by
' left-button drag, shows the world point under the cursor, switches drawing tools, toggles grid
' and ray display, and flips the background between black and white. It also runs a geometric
' auto-splay of the line array, paints the colour scale, and loads a speaker model into the array.
' All of these share form fields: view bounds, drag anchors and the controles_deshabilitados flag,
' which is raised around programmatic control changes so handlers that check it return at once.
' MouseDown must run before a drag so MouseMove has an anchor. Most option changes end in
' variacion_respuesta_frecuencia() to redraw.
Imports System.Math
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Two modes. With the left button down, the view pans: the cursor is turned into a world
    ''' point, and the window moves by that point minus the anchor saved in MouseDown. Otherwise the
    ''' cursor position is only read out as x/y/z. Pixels map to world units by dividing by 10, then
    ''' by the zoom factor, then adding the left or bottom bound; Y is flipped because pixel rows
    ''' grow downward.
    ''' </summary>
    Private Sub vista_aerea_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles vista_aerea.MouseMove
        Dim punto_temporal As New punto3d
        Dim punto_acumulado As New punto3d
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            vista_aerea.Cursor = Cursors.Hand
            punto_temporal.x = e.X / 10
            punto_temporal.y = (vista_aerea.Height - e.Y) / 10

            ' Uses the bounds saved at MouseDown (double underscore), not the live ones, so each
            ' move event measures the whole drag from the press instead of adding up steps.
            ' Example: e.X=200, zoom 2, saved left 5 → 200/10/2+5 = 15; with anchor xinicio 12 the
            ' offset is 3 and the new left bound is 5−3 = 2.
            punto_temporal.x = (punto_temporal.x / factorzoom_aereo) + xizquierdo__aereo
            punto_temporal.y = (punto_temporal.y / factorzoom_aereo) + zabajo__aereo

            punto_temporal.x = punto_temporal.x - xinicio_aereo
            punto_temporal.y = punto_temporal.y - zinicio_aereo

            xizquierdo_aereo = xizquierdo__aereo - punto_temporal.x
            xderecho_aereo = xizquierdo_aereo + ancho_aereo
            zabajo_aereo = zabajo__aereo - punto_temporal.y
            zarriba_aereo = zabajo_aereo + alto_aereo

            ' Clamping keeps the window width and height fixed and only slides it. The left bound
            ' is checked before the right one, so if the window is wider than the allowed range
            ' the right limit decides.
            If xizquierdo_aereo < xminimo_aereo Then
                xizquierdo_aereo = xminimo_aereo
                xderecho_aereo = xizquierdo_aereo + ancho_aereo
            End If
            If xderecho_aereo > xmaximo_aereo Then
                xderecho_aereo = xmaximo_aereo
                xizquierdo_aereo = xderecho_aereo - ancho_aereo
            End If
            If zabajo_aereo < zminimo_aereo Then
                zabajo_aereo = zminimo_aereo
                zarriba_aereo = zabajo_aereo + alto_aereo
            End If
            If zarriba_aereo > zmaximo_aereo Then
                zarriba_aereo = zmaximo_aereo
                zabajo_aereo = zarriba_aereo - alto_aereo
            End If

            actualiza_rejillas_aereo()

        Else
            ' The hover point becomes xahora/yahora/zahora, which MouseDown copies as the drag
            ' anchor. Height (y) comes from the altura control rather than the mouse. Commas are
            ' replaced so the text boxes always show a dot as the decimal mark, whatever the
            ' culture's separator.
            vista_aerea.Cursor = Cursors.Cross

            punto_temporal.x = (e.X / 10)
            punto_temporal.x = punto_temporal.x / factorzoom_aereo + xizquierdo_aereo
            punto_temporal.z = (vista_aerea.Height - e.Y) / 10
            punto_temporal.z = punto_temporal.z / factorzoom_aereo + zabajo_aereo
            punto_temporal.y = CDbl(altura.Value)

            xahora_aereo = punto_temporal.x
            yahora_aereo = punto_temporal.y
            zahora_aereo = punto_temporal.z

            x3d.Text = Replace(punto_temporal.x, ",", ".")
            y3d.Text = Replace(punto_temporal.y, ",", ".")
            z3d.Text = Replace(punto_temporal.z, ",", ".")
        End If
    End Sub

    ''' <summary>
    ''' Sets only the lower bound; the upper bound and the grid are not recomputed here.
    ''' </summary>
    Private Sub zabajo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        zabajo_aereo = NumericUpDown1.Value
    End Sub

    ''' <summary>
    ''' Focus goes to the view while the cursor is over it, and back to the form when it leaves;
    ''' mouse_aereo records which is the case.
    ''' </summary>
    Private Sub vista_aerea_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vista_aerea.MouseEnter
        vista_aerea.Cursor = Cursors.Cross
        mouse_aereo = True
        vista_aerea.Focus()
    End Sub

    Private Sub vista_aerea_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vista_aerea.MouseLeave
        vista_aerea.Cursor = Cursors.Default
        mouse_aereo = False
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Snapshots the current bounds and the last hover point so MouseMove can pan relative to the
    ''' state at the moment of the press.
    ''' </summary>
    Private Sub vista_aerea_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles vista_aerea.MouseDown
        xizquierdo__aereo = xizquierdo_aereo
        zabajo__aereo = zabajo_aereo
        xinicio_aereo = xahora_aereo
        zinicio_aereo = zahora_aereo
    End Sub

    Private Sub vista_aerea_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles vista_aerea.MouseUp
        xfinal = e.Location.X
        yfinal = e.Location.Y
    End Sub

    ''' <summary>
    ''' Drawing, human placement, surface drawing and erasing are switched off first, so measuring
    ''' is the only active tool; the button then toggles. Entering measure mode clears the field and
    ''' redraws it.
    ''' </summary>
    Private Sub medirdistancia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles medirdistancia.Click
        dibujando = False
        dibujoactivado.BackColor = Color.LightGray

        dibujando_humanos = False
        dibujahumano.BackColor = Color.LightGray

        dibujando_superficie = False
        dibujasuperficie.BackColor = Color.LightGray

        borrar.BackColor = Color.LightGray
        borrando = False
        If midiendo = True Then
            medirdistancia.BackColor = Color.LightGray
            midiendo = False
        Else
            midiendo = True
            medirdistancia.BackColor = Color.Red
            borrar_campo()
            DIBUJADOR()
        End If
    End Sub

    Private Sub Label25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.MouseEnter
        Label25.Cursor = Cursors.Hand
    End Sub

    Private Sub Label25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.MouseLeave
        Label25.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' The check boxes only set their display flag and redraw. They do nothing while
    ''' controles_deshabilitados is set.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If controles_deshabilitados Then Exit Sub
        If CheckBox1.Checked Then
            dibujar_rejillas_campo_sonoro = True
        Else
            dibujar_rejillas_campo_sonoro = False
        End If
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If controles_deshabilitados Then Exit Sub
        If CheckBox2.Checked Then
            dibujar_rejillas_respuesta_de_frecuencia = True
        Else
            dibujar_rejillas_respuesta_de_frecuencia = False
        End If
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rayos.CheckedChanged
        If controles_deshabilitados Then Exit Sub
        If rayos.Checked Then
            dibujar_rayos_array = True
        Else
            dibujar_rayos_array = False
        End If
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Fills the 600×400 pixel area at the top-left of the image held by bodega.borra with the
    ''' current background colour and assigns the image back. color_de_fondo_campo_sonoro must be
    ''' set before the call, because the brush is built from it.
    ''' </summary>
    Public Sub cambia_color_fondo(ByVal indicador As Integer)
        Dim lapizparafondoygrilla As New SolidBrush(color_de_fondo_campo_sonoro)
        Dim texto As Color
        Dim imagen_temporal As Bitmap = bodega.borra.Image
        Dim NewGraphics As Graphics = Graphics.FromImage(imagen_temporal)

        If indicador = 2 Then
            texto = Color.White
        ElseIf indicador = 1 Then
            texto = Color.Black
        End If

        NewGraphics.FillRectangle(lapizparafondoygrilla, 0, 0, 600, 400)
        NewGraphics.DrawImage(imagen_temporal, 0, 0)
        bodega.borra.Image = imagen_temporal
        NewGraphics.Dispose()
        lapizparafondoygrilla.Dispose()
    End Sub
    ''' <summary>
    ''' Checked gives a white background and colour scheme 2; unchecked gives black and scheme 1.
    ''' The field is set before cambia_color_fondo reads it.
    ''' </summary>
    Private Sub inviertecolores_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inviertecolores.CheckedChanged
        If inviertecolores.Checked Then

            color_de_fondo_campo_sonoro = System.Drawing.Color.White
            tipo_de_color_obvobex = 2
            cambia_color_fondo(2)
            seleccionar_colores_dibujo(2)

        Else
            color_de_fondo_campo_sonoro = System.Drawing.Color.Black
            tipo_de_color_obvobex = 1
            cambia_color_fondo(1)
            seleccionar_colores_dibujo(1)
        End If

        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Finds the angle of each audience endpoint as seen from the array's location, using a 0–360
    ''' scale where left is 0, larger y is 90, right is 180 and smaller y is 270. The smallest angle
    ''' minus 180, clamped to ±25, becomes the total tilt. The point with the largest angle is then
    ''' used to pick splay angles for speakers from the last one down to speaker 2. Example: a point
    ''' 10 right and 10 up gives atan(1)=45°, mapped to 180−45 = 135; 135−180 = −45, clamped to −25.
    ''' </summary>
    Public Sub auto_ajuste_geometrico()
        ' Only surface 1 is checked; if it is inactive, nothing is computed.
        If audiencia(1).estado = False Then
            If idioma = "español" Then
                MsgBox("Error: La función de Auto-angulación requiere que haya ingresado una superficie.")
            Else
                MsgBox("Error: Auto-splay function requires at least one audience line.")
            End If
            Exit Sub
        End If
        Dim punto_para_intercambiar As New punto
        Dim xbajo As Double
        Dim ybajo As Double

        Dim puntos_de_audiencia() As Drawing.PointF
        ' Arrays are 1-based; slot 0 is allocated but never filled.
        ReDim puntos_de_audiencia(numero_maximo_de_superficies * 2)
        Dim angulacion() As Single
        ReDim angulacion(numero_maximo_de_superficies * 2)
        Dim minimo As Double
        minimo = 360
        Dim maximo As Double
        Dim numero_de_puntos As Integer

        Dim punto_mas_alejado As Drawing.PointF
        Dim x0, y0 As Double
        Dim auxiliar As Single
        Dim i, j, k As Integer

        Dim angulitos() As Single


        For i = 1 To numero_maximo_de_superficies * 2
            puntos_de_audiencia(i) = New Drawing.PointF
        Next

        punto_mas_alejado = New Drawing.PointF

        ReDim angulitos(lineArray.speaker(1).numero_de_angulamientos)
        For j = 1 To lineArray.speaker(1).numero_de_angulamientos
            angulitos(j) = lineArray.speaker(1).angulamiento(j)
        Next
        ' Counts two endpoints per active surface, then copies the endpoints of surfaces 1 through
        ' that count divided by two, in index order.
        For k = 1 To numero_maximo_de_superficies
            If audiencia(k).estado = True Then numero_de_puntos = numero_de_puntos + 2
        Next

        For j = 1 To Round(numero_de_puntos / 2)
            puntos_de_audiencia(j * 2 - 1) = audiencia(j).p1
            puntos_de_audiencia(j * 2) = audiencia(j).p2
        Next

        y0 = lineArray.ubicacion.Y
        x0 = lineArray.ubicacion.X

        ' All 16 speakers are reset to zero rotation before angles are measured. The combo boxes
        ' are refreshed under controles_deshabilitados so their handlers do not react to these
        ' writes.
        For i = 1 To 15
            lineArray.speaker(i).imagen.rotacion = 0
            lineArray.speaker(i).imagen.rotacion_propia = 0
        Next
        lineArray.speaker(16).imagen.rotacion = 0
        lineArray.speaker(16).imagen.rotacion_propia = 0
        lineArray.actualizar_puntos()

        controles_deshabilitados = True
        For i = 1 To 16
            rotaciones(i).Text = lineArray.speaker(i).imagen.rotacion_propia
        Next
        controles_deshabilitados = False

        For i = 1 To numero_de_puntos
            ybajo = puntos_de_audiencia(i).Y
            xbajo = puntos_de_audiencia(i).X

            ' When xbajo equals x0 the Double division gives an infinite or NaN result, but the
            ' equal-x branches below replace auxiliar in those cases.
            angulacion(i) = Atan(Math.Abs((ybajo - y0) / (xbajo - x0)))

            auxiliar = pasar_a_sexagesimal(angulacion(i))

            If xbajo > x0 And ybajo > y0 Then
                auxiliar = 180 - auxiliar
            ElseIf xbajo < x0 And ybajo > y0 Then
                auxiliar = auxiliar
            ElseIf xbajo < x0 And ybajo < y0 Then
                auxiliar = 360 - auxiliar
            ElseIf xbajo > x0 And ybajo < y0 Then
                auxiliar = 180 + auxiliar
            ElseIf xbajo > x0 And ybajo = y0 Then
                auxiliar = 180
            ElseIf xbajo < x0 And ybajo = y0 Then
                auxiliar = 0
            ElseIf xbajo = x0 And ybajo > y0 Then
                auxiliar = 90
            ElseIf xbajo = x0 And ybajo < y0 Then
                auxiliar = 270
            ElseIf xbajo = x0 And ybajo = y0 Then
                auxiliar = 0
            End If

            angulacion(i) = auxiliar

            ' maximo starts at 0 and minimo at 360. If no angle is above 0, punto_mas_alejado
            ' stays at the new PointF's (0,0).
            If auxiliar > maximo Then
                maximo = auxiliar
                punto_mas_alejado = puntos_de_audiencia(i)
            End If

            If auxiliar < minimo Then
                minimo = auxiliar
            End If
        Next

        minimo = minimo - 180

        If minimo > 25 Then
            minimo = 25
        End If

        If minimo < -25 Then
            minimo = -25
        End If

        rotaciontotal.Value = minimo

        xbajo = punto_mas_alejado.X
        ybajo = punto_mas_alejado.Y

        ' Tries each allowed splay angle, in the order copied from speaker 1, in the combo box of
        ' speaker i. After each one it measures the angle from the last speaker's position to the
        ' farthest point. It stops trying angles once the last speaker's rotation passes that
        ' target. This second mapping puts right at 0, smaller y at +90, larger y at −90 and left
        ' at 180. The loop itself writes nothing to lineArray; the exit test reads the array after
        ' each combo write.
        For i = lineArray.numero_de_speakers To 2 Step -1
            For j = 1 To lineArray.speaker(1).numero_de_angulamientos
                rotaciones(i).Text = angulitos(j)
                x0 = lineArray.speaker(lineArray.numero_de_speakers).imagen.ubicacion.X
                y0 = lineArray.speaker(lineArray.numero_de_speakers).imagen.ubicacion.Y

                auxiliar = Atan(Math.Abs((ybajo - y0) / (xbajo - x0)))
                auxiliar = pasar_a_sexagesimal(auxiliar)

                If xbajo > x0 And ybajo > y0 Then
                    auxiliar = -auxiliar
                ElseIf xbajo < x0 And ybajo > y0 Then
                    auxiliar = 180 + auxiliar
                ElseIf xbajo < x0 And ybajo < y0 Then
                    auxiliar = 180 - auxiliar
                ElseIf xbajo > x0 And ybajo < y0 Then
                    auxiliar = auxiliar
                ElseIf xbajo > x0 And ybajo = y0 Then
                    auxiliar = 0
                ElseIf xbajo < x0 And ybajo = y0 Then
                    auxiliar = 180
                ElseIf xbajo = x0 And ybajo > y0 Then
                    auxiliar = -90
                ElseIf xbajo = x0 And ybajo < y0 Then
                    auxiliar = 90
                ElseIf xbajo = x0 And ybajo = y0 Then
                    auxiliar = 0
                End If

                If lineArray.speaker(lineArray.numero_de_speakers).imagen.rotacion > auxiliar Then
                    Exit For
                End If

            Next

        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Radians to degrees, e.g. π/4 → 45. The parameter and result have no declared type, so they
    ''' are Object and the arithmetic is late-bound.
    ''' </summary>
    Private Function pasar_a_sexagesimal(ByVal radianes)
        pasar_a_sexagesimal = radianes * 180 / Math.PI
    End Function


    ''' <summary>
    ''' "Estadístico" selects type 1 and "Geométrico" type 2; any other text falls back to type 1.
    ''' The explanation is shown only in Spanish.
    ''' </summary>
    Private Sub tipodeautoangulamiento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tipodeautoangulamiento.SelectedIndexChanged
        If controles_deshabilitados Then Exit Sub

        If tipodeautoangulamiento.Text = "Estadístico" Then
            MsgBox("El auto-angulamiento Estadístico calcula el SPL promedio en miles de combinaciones de angulamientos distintos, eligiendo el mejor promedio de SPL. De esta forma, el auto-angulamiento estadístico tomará más tiempo en calcularse.")
            tipo_de_auto_angulamiento = 1
        ElseIf tipodeautoangulamiento.Text = "Geométrico" Then
            MsgBox("El auto-angulamiento Geométrico se basa en las lineas de los ejes de acción de las cajas del line array, de forma de cubrir la mayor parte de la audiencia.")
            tipo_de_auto_angulamiento = 2
        Else
            tipo_de_auto_angulamiento = 1
        End If
    End Sub

    ''' <summary>
    ''' Draws the SPL colour scale pixel row by pixel row as 1-pixel diagonal segments. With
    ''' colores_cambiados, it draws six bands of 60 rows, each in one colour: j=0 uses
    ''' colornps(340), j=300 uses colornps(40). Because k runs 0..60 inclusive, the edge row of each
    ''' band is overwritten by the next band. Otherwise row j gets colornps(400−j), so the top row
    ''' is colornps(400) and row 400 is colornps(0).
    ''' </summary>
    Public Sub pinta_colores_tabla_nps()
        Dim imagen_temporal As Bitmap = colores.Image
        Dim NewGraphics As Graphics = Graphics.FromImage(imagen_temporal)
        Dim miLapiz As New Pen(Color.White, 1)
        Dim i, j, k As Integer
        If colores_cambiados Then
            For i = 0 To colores.Width
                For j = 0 To 300 Step 60
                    For k = 0 To 60
                        miLapiz.Color = colornps(400 - j - 60)
                        NewGraphics.DrawLine(miLapiz, i, j + k, i + 1, j + 1 + k)
                    Next
                Next
            Next
        Else
            For i = 0 To colores.Width
                For j = 0 To 400
                    miLapiz.Color = colornps(400 - j)
                    NewGraphics.DrawLine(miLapiz, i, j, i + 1, j + 1)
                Next
            Next
        End If
        NewGraphics.DrawImage(imagen_temporal, 0, 0)
        colores.Image = imagen_temporal
        NewGraphics.Dispose()
        miLapiz.Dispose()
    End Sub

    ''' <summary>
    ''' Shows positions in user units with one decimal. Example: X=1234 with unidad_de_medida 100 →
    ''' 12.34 → ×10 = 123.4 → rounded 123 → 12.3. Inactive slots are blanked.
    ''' </summary>
    Public Sub actualizarcoordenadas_array()
        For i = 1 To lineArray.numero_maximo_de_speakers
            If lineArray.speaker(i).estado Then
                coordenadax(i).Text = Math.Round(lineArray.speaker(i).imagen.ubicacion.X / unidad_de_medida * 10) / 10
                coordenaday(i).Text = Math.Round(lineArray.speaker(i).imagen.ubicacion.Y / unidad_de_medida * 10) / 10

            Else
                coordenadax(i).Text = ""
                coordenaday(i).Text = ""
            End If
        Next
    End Sub


    ''' <summary>
    ''' The position is given in user units and stored multiplied by unidad_de_medida. A model name
    ''' matching no branch still becomes the recorded model, but the speaker data is not reloaded.
    ''' The controls are updated under controles_deshabilitados so their handlers do not re-enter
    ''' this setup.
    ''' </summary>
    Private Sub calculararrayinicial_creararray(ByVal xx As Double, ByVal yy As Double, ByVal cuantos As Integer, ByVal modelito As String)

        lineArray.ubicacion.X = xx * unidad_de_medida
        lineArray.ubicacion.Y = yy * unidad_de_medida

        lineArray.numero_de_speakers = cuantos

        If modelito = "Elipsis LA-212n" Then
            asigna_array(la212n)

        ElseIf modelito = "Elipsis LA-212a" Then
            asigna_array(al4)

        ElseIf modelito = "Elipsis LA-112a" Then
            asigna_array(la112a)

        ElseIf modelito = "Elipsis LA-108a" Then
            asigna_array(la108a)

        ElseIf modelito = "Elipsis LA-Twin" Then
            asigna_array(la_twin)

        End If
        modelo_de_line_array = modelito
        controles_deshabilitados = True

        elije_modelo_de_array.Text = modelito

        controles_deshabilitados = False
        lineArray.actualizar_puntos()
        lineArray.estado = True

        controles_deshabilitados = True
        numerodeclusters.Value = cuantos
        xsuperior.Value = lineArray.ubicacion.X / unidad_de_medida
        ysuperior.Value = lineArray.ubicacion.Y / unidad_de_medida
        controles_deshabilitados = False

        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()

        Panelcreararray.Visible = False
        Panelarray.Location = Panelcreararray.Location
        Panelarray.Visible = True

    End Sub

    ''' <summary>
    ''' Copies the template speaker into every slot up to numero_maximo_de_speakers, active or not.
    ''' This covers the outline geometry (vertices from index 0, line pairs from 1), the
    ''' installation outline, the allowed splay angles and the weight. It resets every rotation to 0
    ''' and refills each rotation combo from speaker 1's angle list, which has already been
    ''' overwritten by the template at that point.
    ''' </summary>
    Public Sub asigna_array(ByVal parlante As altavozarray)
        Dim j, i As Integer
        For j = 1 To lineArray.numero_maximo_de_speakers

            lineArray.speaker(j).name = parlante.name

            lineArray.speaker(j).imagen.numero_de_puntos = parlante.imagen.numero_de_puntos
            lineArray.speaker(j).imagen.numero_de_lineas = parlante.imagen.numero_de_lineas

            For i = 0 To parlante.imagen.numero_de_puntos
                lineArray.speaker(j).imagen.vertice(i).X = parlante.imagen.vertice(i).X
                lineArray.speaker(j).imagen.vertice(i).Y = parlante.imagen.vertice(i).Y
            Next

            For i = 1 To parlante.imagen.numero_de_lineas
                lineArray.speaker(j).imagen.par_de_puntos(i).numero_1 = parlante.imagen.par_de_puntos(i).numero_1
                lineArray.speaker(j).imagen.par_de_puntos(i).numero_2 = parlante.imagen.par_de_puntos(i).numero_2
            Next
            lineArray.speaker(j).imagen.actualizar_puntos()
            lineArray.speaker(j).reductor = parlante.reductor
            lineArray.speaker(j).max_spl = parlante.max_spl
        Next

        For j = 1 To lineArray.numero_maximo_de_speakers
            lineArray.speaker(j).imagen_instalacion.numero_de_puntos = parlante.imagen_instalacion.numero_de_puntos
            lineArray.speaker(j).imagen_instalacion.numero_de_lineas = parlante.imagen_instalacion.numero_de_lineas
            For i = 0 To parlante.imagen_instalacion.numero_de_puntos
                lineArray.speaker(j).imagen_instalacion.vertice(i).X = parlante.imagen_instalacion.vertice(i).X
                lineArray.speaker(j).imagen_instalacion.vertice(i).Y = parlante.imagen_instalacion.vertice(i).Y
            Next
            lineArray.speaker(j).imagen_instalacion.actualizar_puntos()
        Next

        For j = 1 To lineArray.numero_maximo_de_speakers
            lineArray.speaker(j).numero_de_angulamientos = parlante.numero_de_angulamientos
            For i = 1 To lineArray.speaker(j).numero_de_angulamientos
                lineArray.speaker(j).angulamiento(i) = parlante.angulamiento(i)
            Next
        Next

        ' The combos are cleared and refilled with the flag raised, so their change handlers
        ' ignore these edits.
        controles_deshabilitados = True
        For j = 1 To lineArray.numero_maximo_de_speakers
            lineArray.speaker(j).peso = parlante.peso
            lineArray.speaker(j).imagen.rotacion = 0
            lineArray.speaker(j).imagen.rotacion_propia = 0
            rotaciones(j).Items.Clear()
            rotaciones(j).Text = ""
            For i = 1 To parlante.numero_de_angulamientos
                rotaciones(j).Items.Add(lineArray.speaker(1).angulamiento(i))
            Next
        Next
        controles_deshabilitados = False


        lineArray.actualizar_puntos()

    End Sub


End Class
