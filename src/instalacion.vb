''' <summary>
''' A form that draws a vertical chain of speaker images from parlant onto a copy of the
''' fondo_instalacion background, with mouse-drag panning, mouse-wheel zoom and distance rulers
''' along two bars. Form1_Load fills parlant, then actualizaydibuja scales every element by
''' factorzoom, chains each element below the previous one from the superx and supery anchor, and
''' paints the first numerodealtavocetes of them. factorzoom is copied into
''' obvobex.zoom_actual_instalacion whenever it changes, and actualizarejillas redraws the ruler
''' labels from it. parlant must be filled in Form1_Load before any redraw, because every drawing
''' routine reads its elements.
''' </summary>
Public Class instalacion
    ''' <summary>
    ''' Weight of one unit; actualizaydibuja multiplies it by the speaker count for the weight label
    ''' in Kg.
    ''' </summary>
    Dim peso As Single = 46.0
    ''' <summary>
    ''' Divisor applied to every original size in cambiodezoom; the wheel handlers keep it between 1
    ''' and 50.
    ''' </summary>
    Public factorzoom As Single
    'esto es para cambiar la posicion del array
    Dim guarda_x, guarda_y As Integer
    ''' <summary>
    ''' supery and superx give the top point of the first element; dragging the picture changes them
    ''' and the rest of the chain follows.
    ''' </summary>
    Dim supery As Integer = 5
    Public superx As Integer = 300
    ''' <summary>
    ''' Anchor values saved at mouse-down, so a drag is measured from its start point and does not
    ''' build up on every move.
    ''' </summary>
    Dim superx_, supery_ As Integer
    ''' <summary>
    ''' Sixteen instances that Form1_Load places into parlant(1) through parlant(16); index 0 is
    ''' never assigned.
    ''' </summary>
    Dim altavocete1 As New altavocete
    Dim altavocete2 As New altavocete
    Dim altavocete3 As New altavocete
    Dim altavocete4 As New altavocete
    Dim altavocete5 As New altavocete
    Dim altavocete6 As New altavocete
    Dim altavocete7 As New altavocete
    Dim altavocete8 As New altavocete
    Dim altavocete9 As New altavocete
    Dim altavocete10 As New altavocete
    Dim altavocete11 As New altavocete
    Dim altavocete12 As New altavocete
    Dim altavocete13 As New altavocete
    Dim altavocete14 As New altavocete
    Dim altavocete15 As New altavocete
    Dim altavocete16 As New altavocete
    Public parlant(obvobex.arrayelipsis.numeromaximodealtavoces) As altavocete
    ''' <summary>
    ''' How many chain elements dibujaaltavocetes paints; it can be lower than the number of
    ''' positioned elements.
    ''' </summary>
    Dim numerodealtavocetes As Integer
    ''' <summary>
    ''' Side lengths of the parallelogram built in NumericUpDown1_ValueChanged.
    ''' </summary>
    Dim alto As Single = 113.0
    Dim ancho As Single = 162.0
    Dim alto_original As Single = 113.0
    Dim ancho_original As Single = 162.0
    ''' <summary>
    ''' Rotates the box image by the spinner angle: it centres the four corners on the origin,
    ''' rotates them, and shifts them so none is negative. It then replaces three corners with a
    ''' rectangle of ancho by alto turned by the same angle and draws the image into that shape.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim angulo As Single = sender.Value
        Dim original As Bitmap = New Bitmap(caja_bitmap_la212.Image)
        Dim align As Bitmap
        Dim vertices(3) As Point
        Dim lado_derecho As Single = original.Width
        Dim lado_adelante As Single = original.Height
        Dim minx, miny As Single
        Dim x0, y0 As Integer
        Dim miangulo As Single
        Dim seno, coseno As Single
        Dim cteaux, ctebux As Single
        Dim superior As Point = New Point(0, 0)
        Dim derecho As Point = New Point(lado_derecho, 0)
        Dim inferior As Point = New Point(0, lado_adelante)
        Dim abajo As Point = New Point(lado_derecho, lado_adelante)

        vertices(0) = superior
        vertices(1) = derecho
        vertices(2) = inferior
        vertices(3) = abajo

        'translación.
        Dim xc, yc As Single
        xc = lado_derecho / 2
        yc = lado_adelante / 2

        For i = 0 To 3
            vertices(i).X = vertices(i).X - xc
            vertices(i).Y = vertices(i).Y - yc
        Next

        'esto está desarrollado en el manuscrito.
        miangulo = Single.Parse(angulo) * Math.PI / 180
        seno = Math.Sin(miangulo)
        coseno = Math.Cos(miangulo)

        For i = 0 To 3
            cteaux = CType(vertices(i).X, Single)
            ctebux = CType(vertices(i).Y, Single)
            ' Standard 2D rotation. Screen y grows downward, so a positive angle turns the corners
            ' clockwise on screen.
            vertices(i).X = cteaux * coseno + ctebux * seno
            vertices(i).Y = -cteaux * seno + ctebux * coseno
        Next


        'Calculando los auxiliares para trasladar a positivo.
        minx = vertices(0).X
        miny = vertices(0).Y

        For i = 1 To 3
            If minx > vertices(i).X Then
                minx = vertices(i).X
            End If
            If miny > vertices(i).Y Then
                miny = vertices(i).Y
            End If
        Next

        'traslando
        For i = 0 To 3
            vertices(i).X = vertices(i).X - minx
            vertices(i).Y = vertices(i).Y - miny
        Next
        angulo = sender.value
        'calculo de lado abajo a la izq.
        angulo = radian(angulo)
        vertices(0).X = x0
        vertices(0).Y = y0
        ' Vertex 1 lies ancho along the angle and vertex 2 lies alto along the perpendicular.
        ' These are the upper-right and lower-left corners that DrawImage takes with the
        ' upper-left corner.
        vertices(1).X = x0 + ancho * Math.Cos(angulo)
        vertices(1).Y = y0 + ancho * Math.Sin(angulo)
        vertices(2).X = x0 - alto * Math.Sin(angulo)
        vertices(2).Y = y0 + alto * Math.Cos(angulo)

        'cortando el arreglo
        ReDim Preserve vertices(2)
        ' The rotated corners are symmetric around the centre, so -2*minx and -2*miny are the
        ' width and height of the bounding box. At 90 degrees, for example, x becomes y and y
        ' becomes -x, so the source width and height swap.
        align = New Bitmap(CType(-2 * minx, Integer), CType(-2 * miny, Integer))
        Dim Grapha As Graphics = Graphics.FromImage(align)
        Grapha.DrawImage(original, vertices)

        PictureBox1.Image = align
     
        MsgBox(ancho)

    End Sub
    ''' <summary>
    ''' Converts degrees to radians, for example 90 to about 1.5708; the result comes back as an
    ''' Object holding a Double.
    ''' </summary>
    Function radian(ByVal x As Double) As Object
        'funcion para hacer la radianización de los grados.
        x = x * Math.PI / 180
        Return x
    End Function

    ''' <summary>
    ''' Composites the box image at (50, 50) on a fresh copy of the background and shows it in
    ''' recipiente.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim salida As Bitmap = New Bitmap(fondo_instalacion.Image)
        Dim original As Bitmap = New Bitmap(caja_bitmap_la212.Image)
        Dim Grapha As Graphics = Graphics.FromImage(salida)
        Grapha.DrawImage(salida, 5, 5)
        Grapha.DrawImage(original, 50, 50)

        recipiente.Image = salida
    End Sub

    ''' <summary>
    ''' Draws the box once at the top, then a second copy shifted down by the spinner value in
    ''' pixels.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim desplazamiento As Integer = sender.Value
        Dim salida As Bitmap = New Bitmap(fondo_instalacion.Image)
        Dim original As Bitmap = New Bitmap(caja_bitmap_la212.Image)
        Dim Grapha As Graphics = Graphics.FromImage(salida)
        Grapha.DrawImage(original, 0, 0)
        Grapha.DrawImage(original, 0, desplazamiento)
        recipiente.Image = salida

    End Sub


    ''' <summary>
    ''' Each wheel step moves the zoom by 0.1 in the direction of the scroll. The redraw follows in
    ''' every case, because zoomin and zoomout refresh only the rulers.
    ''' </summary>
    Private Sub supermousewheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If e.Delta > 0 Then
            zoomin()
        End If
        If e.Delta < 0 Then
            zoomout()
        End If
        actualizaydibuja()
    End Sub

    Private Sub zoomin()
        factorzoom = factorzoom + 0.1
        If factorzoom > 50 Then
            factorzoom = 50.0
        End If
        ' This keeps obvobex.zoom_actual_instalacion equal to factorzoom.
        obvobex.zoom_actual_instalacion = factorzoom
        actualizarejillas()
    End Sub

    Private Sub zoomout()
        factorzoom = factorzoom - 0.1
        ' A lower bound of 1 means scaled sizes never exceed their original sizes.
        If factorzoom < 1 Then
            factorzoom = 1.0
        End If
        obvobex.zoom_actual_instalacion = factorzoom
        actualizarejillas()
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initial zoom grows with the speaker count: 16 gives about 3.02, while 5 gives about
        ' 0.94, which is raised to 1.
        obvobex.zoom_actual_instalacion = obvobex.arrayelipsis.numerodealtavoces / 5.3
        If obvobex.zoom_actual_instalacion < 1 Then
            obvobex.zoom_actual_instalacion = 1.0
        End If


        ' Moves the chain right as the count grows: 10 speakers give 100 + 4*20 = 180, and any
        ' count below 6 is held at 100.
        superx = 100 + (obvobex.arrayelipsis.numerodealtavoces - 6) * 20
        If superx < 100 Then
            superx = 100
        End If
        ' These assignments must come before actualizaydibuja, which calls methods on parlant(1)
        ' onward.
        parlant(1) = altavocete1
        parlant(2) = altavocete2
        parlant(3) = altavocete3
        parlant(4) = altavocete4
        parlant(5) = altavocete5
        parlant(6) = altavocete6
        parlant(7) = altavocete7
        parlant(8) = altavocete8
        parlant(9) = altavocete9
        parlant(10) = altavocete10
        parlant(11) = altavocete11
        parlant(12) = altavocete12
        parlant(13) = altavocete13
        parlant(14) = altavocete14
        parlant(15) = altavocete15
        parlant(16) = altavocete16
        ' Takes the clamped starting zoom so both copies agree before the first drawing.
        factorzoom = obvobex.zoom_actual_instalacion
        actualizaydibuja()
        actualizarejillas()

    End Sub
    Public Sub actualizaydibuja()
        ' Sizes are rescaled first so that actualizarp computes the points from the current zoom.
        cambiodezoom()
        'actualizando la cantidad de altavocetes
        numerodealtavocetes = obvobex.arrayelipsis.numerodealtavoces

        'actualizando la posicion del primer altavocete
        parlant(1).parriba.X = superx
        parlant(1).parriba.Y = supery
        parlant(1).actualizarp()


        'actualizando el resto
        For id As Integer = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            parlant(id).parriba = parlant(id - 1).pabajo
            parlant(id).actualizarp()
        Next
        'el resto del conteo y esas cosas.
        numero_de_clusters.Text = obvobex.arrayelipsis.numerodealtavoces
        peso_del_sistema.Text = obvobex.arrayelipsis.numerodealtavoces * peso & " Kg."

        dibujaaltavocetes()

    End Sub
    ''' <summary>
    ''' Rechains only elements 1 to 10 and takes the drawn count from the sender, without rescaling
    ''' for zoom.
    ''' </summary>
    Private Sub cambiodenumerodealtavoces(ByVal sender As Object, ByVal e As System.EventArgs)

        'actualizando la posicion del primer altavocete
        parlant(1).parriba.X = superx
        parlant(1).parriba.Y = supery
        parlant(1).actualizarp()

        'actualizando el resto
        For id As Integer = 2 To 10
            parlant(id).parriba = parlant(id - 1).pabajo
            parlant(id).actualizarp()
        Next

        numerodealtavocetes = sender.value

        dibujaaltavocetes()

    End Sub
    ''' <summary>
    ''' Builds a new frame from the background and maps the box image onto each drawn element. The
    ''' old recipiente image is disposed only after the new one is assigned.
    ''' </summary>
    Private Sub dibujaaltavocetes()

        Dim salida, salida2 As Bitmap
        Dim trama_de_datos_real() As Point
        Dim grapha As Graphics
        Dim id As Integer
        salida = New Bitmap(fondo_instalacion.Image)
        salida2 = New Bitmap(caja_bitmap_la212.Image)
        grapha = Graphics.FromImage(salida)
        ' DrawImage with three points takes the upper-left, upper-right and lower-left corners, so
        ' p1, p2 and p3 of each element define a parallelogram.
        ReDim Preserve trama_de_datos_real(2)

        'dibujando efectivamente los altavocetes.

        For id = 1 To numerodealtavocetes
            trama_de_datos_real(0).X = CType(parlant(id).p1.X, Integer)
            trama_de_datos_real(0).Y = CType(parlant(id).p1.Y, Integer)
            trama_de_datos_real(1).X = CType(parlant(id).p2.X, Integer)
            trama_de_datos_real(1).Y = CType(parlant(id).p2.Y, Integer)
            trama_de_datos_real(2).X = CType(parlant(id).p3.X, Integer)

            trama_de_datos_real(2).Y = CType(parlant(id).p3.Y, Integer)
            grapha.DrawImage(salida2, trama_de_datos_real)
        Next
        grapha.Dispose()
        salida2.Dispose()
        Dim anterior As Image = recipiente.Image
        recipiente.Image = salida
        If anterior IsNot Nothing Then anterior.Dispose()

    End Sub
    ''' <summary>
    ''' Sets the angle on elements 2 to 10 only, so element 1 keeps its angle, then rechains and
    ''' redraws them.
    ''' </summary>
    Private Sub cambiodeangulo(ByVal sender As Object, ByVal e As System.EventArgs)
        For id As Integer = 2 To 10
       
            parlant(id).angulo = sender.value
        Next
        'actualizando la posicion del primer altavocete
        parlant(1).parriba.X = superx
        parlant(1).parriba.Y = supery
        parlant(1).actualizarp()

        'actualizando el resto
        For id As Integer = 2 To 10
            parlant(id).parriba = parlant(id - 1).pabajo
            parlant(id).actualizarp()
        Next

        dibujaaltavocetes()


    End Sub
    ''' <summary>
    ''' Copies positions coordinate by coordinate but does not call actualizarp, so p1 to p3 are not
    ''' recomputed here.
    ''' </summary>
    Private Sub actualizaxyparlant()
        'actualizando la posicion del primer altavocete
        parlant(1).parriba.X = superx
        parlant(1).parriba.Y = supery


        'actualizando el resto
        For id As Integer = 2 To 10
            parlant(id).parriba.X = parlant(id - 1).pabajo.X
            parlant(id).parriba.Y = parlant(id - 1).pabajo.Y
        Next


    End Sub
    Private Sub cambiodezoom()
        For id As Integer = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' Always divides the stored originals rather than the current values, so repeated
            ' zooms do not compound; a factor of 2 halves every length.
            parlant(id).largoarriba = parlant(id).largoarriba_original / factorzoom
            parlant(id).largoabajo = parlant(id).largoabajo_original / factorzoom
            parlant(id).ancho = parlant(id).ancho_original / factorzoom
            parlant(id).alto = parlant(id).alto_original / factorzoom
        Next
        ' Unlike the elements, these assign the _original fields from alto and ancho, which stay
        ' unchanged.
        alto_original = alto / factorzoom
        ancho_original = ancho / factorzoom
    End Sub
    Private Sub zoomeador_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)


        If sender.value = factorzoom Then
            MsgBox("shit")
        End If
        ' Takes the zoom straight from the control with no 1 to 50 clamp, and does not refresh the
        ' rulers.
        factorzoom = sender.value
        obvobex.zoom_actual_instalacion = sender.value
        actualizaydibuja()
    End Sub

    Private Sub recipiente_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles recipiente.MouseDown
        guarda_x = e.X
        guarda_y = e.Y
        superx_ = superx
        supery_ = supery

    End Sub

    Private Sub recipiente_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles recipiente.MouseMove
        If (MouseButtons = Windows.Forms.MouseButtons.Left) Then
            recipiente.Cursor = Cursors.Hand
            ' Offset from the drag start: pressing at (10, 10) with superx 100 and moving to (30,
            ' 15) gives superx 120 and moves supery up by 5.
            superx = superx_ + (e.X - guarda_x)
            supery = supery_ + (e.Y - guarda_y)
            actualizaydibuja()
        Else
            recipiente.Cursor = Cursors.Default
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds both rulers from the backup images each time so that old labels do not pile up. The
    ''' replaced bar images are disposed after the new ones are assigned.
    ''' </summary>
    Public Sub actualizarejillas()

        Dim base_imagen_rejilla_x, base_imagen_rejilla_y As Image
        Dim original_rejilla_x_temporal, original_rejilla_y_temporal As Bitmap
        Dim grapha, grapha2 As Graphics
        Dim lcolor As Color
        Dim lapiz As Pen
        Dim lafuente As Font
        Dim cadena As String
        Dim x0, y0 As Integer
        Dim enx, eny As Double
        Dim original_rejilla_x = New Bitmap(barraxrespaldo.Image)
        Dim anterior_rejilla_x As Image = barrax.Image
        barrax.Image = original_rejilla_x
        If anterior_rejilla_x IsNot Nothing Then anterior_rejilla_x.Dispose()
        Dim anterior_rejilla_y As Image = barray.Image
        base_imagen_rejilla_y = barrayrespaldo.Image
        Dim original_rejilla_y = New Bitmap(base_imagen_rejilla_y)
        barray.Image = original_rejilla_y
        If anterior_rejilla_y IsNot Nothing Then anterior_rejilla_y.Dispose()

        original_rejilla_x_temporal = barrax.Image
        original_rejilla_y_temporal = barray.Image




        grapha = Graphics.FromImage(original_rejilla_x_temporal)
        grapha2 = Graphics.FromImage(original_rejilla_y_temporal)
        lcolor = Color.Black
        lapiz = New Pen(lcolor, 0)
        lafuente = New Font("arial", 11)

        'haciendo las cotas.
        'calculando los centímetros efectivos
        enx = ((2.101527232 * factorzoom) / 1.132075)

        ' Rounds to two decimals by multiplying by 100, rounding, then dividing.
        enx = enx * 100 : enx = Math.Round(enx) : enx = enx / 100

        cadena = enx & "mts.2"
        y0 = barray.Height / 2
        ' The label sits at the vertical middle of the y bar, and the two line segments below
        ' leave a gap from 260 to 320 around it.
        grapha2.DrawString(enx & "mts.", lafuente, Brushes.Black, 0, y0)

        grapha2.DrawLine(lapiz, 20, 0, 20, 260)
        grapha2.DrawLine(lapiz, 20, 320, 20, 600)

        'calculando los decímetros efectivos
        eny = ((1.2609163392 * factorzoom) / 1.132075)

        eny = eny * 100 : eny = Math.Round(eny) : eny = eny / 100

        cadena = eny
        ' Roughly centres the label at 5 pixels per character: "1.11" has 4 characters, so it
        ' starts 20 pixels left of the centre.
        x0 = (barrax.Width / 2) - (5 * cadena.Length)
        grapha.DrawString(eny & "mts.", lafuente, Brushes.Black, x0, 5)

        ' Two segments leave a gap from 130 to 220 for the label on the x bar.
        grapha.DrawLine(lapiz, 0, 15, 130, 15)
        grapha.DrawLine(lapiz, 220, 15, 400, 15)


        grapha2.DrawImage(original_rejilla_y_temporal, 0, 0)
        barray.Image = original_rejilla_y_temporal

        grapha.DrawImage(original_rejilla_x_temporal, 0, 0)
        barrax.Image = original_rejilla_x_temporal

        ' Releases the graphics, pen and font; the bitmaps stay in use as the bar images.
        grapha.Dispose()
        grapha2.Dispose()
        lapiz.Dispose()
        lafuente.Dispose()



    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        actualizarejillas()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsgBox(factorzoom)
    End Sub

End Class
