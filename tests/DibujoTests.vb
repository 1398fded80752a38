Imports WindowsApplication1

''' <summary>
''' The drawing tools of the Audiences tab leave their lines, listeners, surfaces and
''' measuring line on the field, and the eraser takes them away.
''' </summary>
Public Class DibujoTests

    ''' <summary>
    ''' ARGB integers, so they compare directly with ColorEn(...).ToArgb().
    ''' </summary>
    Private ReadOnly negro As Integer = Color.Black.ToArgb()
    Private ReadOnly blanco As Integer = Color.White.ToArgb()
    Private ReadOnly rojo As Integer = Color.Red.ToArgb()

    ''' <summary>Presses at (x1, y1), moves to (x2, y2) and lets go there; equal ends make a click.</summary>
    Private Sub Arrastra(ByVal f As obvobex, ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double)
        ' The move comes first, so the handlers already hold the press point, and the click after
        ' the release mirrors what a real mouse sends.
        Raton(f, "OnMouseMove", x1, y1)
        Raton(f, "OnMouseDown", x1, y1)
        Raton(f, "OnMouseMove", x2, y2)
        Raton(f, "OnMouseUp", x2, y2)
        Raton(f, "OnMouseClick", x2, y2)
    End Sub

    ''' <summary>
    ''' Clears and redraws the field before reading the pixel, so the check sees what DIBUJADOR
    ''' draws from the stored items, not only what the tool painted during the drag.
    ''' </summary>
    Private Function Redibujado(ByVal f As obvobex, ByVal x As Double, ByVal y As Double) As Integer
        f.borrar_campo()
        f.DIBUJADOR()
        Return ColorEn(f, x, y).ToArgb()
    End Function

    ''' <summary>Shows the tools, clears every drawn item and gives back the default field.</summary>
    Private Sub Limpia(ByVal f As obvobex)
        ' The Audiences tab is selected so its buttons are visible. A Button's PerformClick does
        ' nothing while the button cannot be selected. The three clicks then remove all lines, all
        ' listeners and all surfaces.
        f.tabprincipal.SelectedTab = f.TabPage7
        f.borrar_todo.PerformClick()
        f.Button2.PerformClick()
        f.Button4.PerformClick()
        ' The eraser leaves its pens in the colour it gave the last item it looked at (red):
        ' back to their black.
        f.lapiz_lineas.Color = Color.Black
        f.lapiz_humanos.Color = Color.Black
        f.lapiz_superficies.Color = Color.Black
        ' Redraws only after the pens are black again, so the field shows the default view in the
        ' usual colour.
        f.borrar_campo()
        f.DIBUJADOR()
    End Sub

    <Fact>
    Public Sub Dibuja_linea_deja_la_linea_arrastrada()
        En(Sub(f)
               Limpia(f)
               ' The first press switches the line tool on and the second switches it off, so the
               ' redraw and later mouse moves add nothing.
               f.dibujoactivado.PerformClick()
               Arrastra(f, 21, 12, 43, 12)
               f.dibujoactivado.PerformClick()
               ' 32 is the midpoint of the drag from x 21 to x 43 at y 12.
               Assert.Equal(negro, Redibujado(f, 32, 12))
               Limpia(f)
           End Sub)
    End Sub

    <Fact>
    Public Sub Lineas_desde_las_cajas_borrar_ultima_y_borrar_todas()
        En(Sub(f)
               Limpia(f)
               ' Each press of ingresalinea adds one line from the four boxes. The second line
               ' uses the same x values and is 2 m higher.
               f.x1.Value = 21 : f.y1.Value = 12 : f.x2.Value = 43 : f.y2.Value = 12
               f.ingresalinea.PerformClick()
               f.y1.Value = 14 : f.y2.Value = 14
               f.ingresalinea.PerformClick()
               Assert.Equal(negro, ColorEn(f, 32, 12).ToArgb())
               Assert.Equal(negro, ColorEn(f, 32, 14).ToArgb())
               ' Only the most recent line, at y 14, goes: the line at y 12 stays black.
               f.borrar_ultima.PerformClick()
               Assert.Equal(negro, ColorEn(f, 32, 12).ToArgb())
               Assert.Equal(blanco, ColorEn(f, 32, 14).ToArgb())
               f.borrar_todo.PerformClick()
               Assert.Equal(blanco, ColorEn(f, 32, 12).ToArgb())
               Limpia(f)
           End Sub)
    End Sub

    <Fact>
    Public Sub Dibuja_humano_deja_una_figura_y_borrar_todos_los_humanos_la_quita()
        En(Sub(f)
               Limpia(f)
               f.dibujahumano.PerformClick()
               ' Equal ends make a click, which places one figure with its feet at (32, 10).
               Arrastra(f, 32, 10, 32, 10)
               f.dibujahumano.PerformClick()
               ' The torso, 1.2 m above the feet.
               Assert.Equal(negro, ColorEn(f, 32, 11.2).ToArgb())
               ' The figure is checked before and after a full redraw, so it is both painted at
               ' once and stored.
               Assert.Equal(negro, Redibujado(f, 32, 11.2))
               f.Button2.PerformClick()
               Assert.Equal(blanco, ColorEn(f, 32, 11.2).ToArgb())
               Limpia(f)
           End Sub)
    End Sub

    <Fact>
    Public Sub Dibuja_superficie_y_por_coordenadas_y_eliminar_todas()
        En(Sub(f)
               Limpia(f)
               f.dibujasuperficie.PerformClick()
               Arrastra(f, 21, 12, 43, 12)
               f.dibujasuperficie.PerformClick()
               Assert.Equal(negro, Redibujado(f, 32, 12))
               ' Button3 adds a surface from these boxes; x 62 lies within its 50 to 70 span.
               f.x1_superficie.Value = 50 : f.y1_superficie.Value = 17 : f.x2_superficie.Value = 70 : f.y2_superficie.Value = 17
               f.Button3.PerformClick()
               Assert.Equal(negro, ColorEn(f, 62, 17).ToArgb())
               ' Button4 removes the surface drawn by dragging as well as the one entered in the
               ' boxes.
               f.Button4.PerformClick()
               Assert.Equal(blanco, ColorEn(f, 32, 12).ToArgb())
               Assert.Equal(blanco, ColorEn(f, 62, 17).ToArgb())
               Limpia(f)
           End Sub)
    End Sub

    <Fact>
    Public Sub Borrar_marca_en_rojo_y_quita_con_un_clic_lo_mas_cercano()
        En(Sub(f)
               Limpia(f)
               f.x1.Value = 50 : f.y1.Value = 12 : f.x2.Value = 70 : f.y2.Value = 12
               f.ingresalinea.PerformClick()
               f.x1_superficie.Value = 50 : f.y1_superficie.Value = 16 : f.x2_superficie.Value = 70 : f.y2_superficie.Value = 16
               f.Button3.PerformClick()
               f.dibujahumano.PerformClick()
               Arrastra(f, 32, 10, 32, 10)
               Arrastra(f, 40, 10, 40, 10)
               f.borrar.PerformClick()
               ' With the eraser on, the pointer at (32.5, 11) is nearer the figure at x 32 than
               ' the one at x 40, so only that figure turns red.
               Raton(f, "OnMouseMove", 32.5, 11)
               Assert.Equal(rojo, Redibujado(f, 32, 11.2))
               ' The one it would not take keeps the drawing colour.
               Assert.Equal(negro, ColorEn(f, 40, 11.2).ToArgb())
               Arrastra(f, 32.5, 11, 32.5, 11)
               ' No redraw is needed: the click itself leaves the figure's torso white.
               Assert.Equal(blanco, ColorEn(f, 32, 11.2).ToArgb())
               ' At (62, 12.5) the line at y 12 is 0.5 m away and the surface at y 16 is 3.5 m
               ' away, so the line is the one marked.
               Raton(f, "OnMouseMove", 62, 12.5)
               Assert.Equal(rojo, Redibujado(f, 62, 12))
               Arrastra(f, 62, 12.5, 62, 12.5)
               Assert.Equal(blanco, ColorEn(f, 62, 12).ToArgb())
               Raton(f, "OnMouseMove", 62, 16.5)
               Assert.Equal(rojo, Redibujado(f, 62, 16))
               Arrastra(f, 62, 16.5, 62, 16.5)
               Assert.Equal(blanco, ColorEn(f, 62, 16).ToArgb())
               ' The second press switches the eraser off before the cleanup.
               f.borrar.PerformClick()
               Limpia(f)
           End Sub)
    End Sub

    <Fact>
    Public Sub Borrar_con_un_recuadro_quita_lo_que_queda_dentro()
        En(Sub(f)
               Limpia(f)
               f.x1.Value = 25 : f.y1.Value = 12 : f.x2.Value = 35 : f.y2.Value = 12
               f.ingresalinea.PerformClick()
               f.x1_superficie.Value = 25 : f.y1_superficie.Value = 14 : f.x2_superficie.Value = 35 : f.y2_superficie.Value = 14
               f.Button3.PerformClick()
               ' A second surface inside the box and a third outside it.
               f.y1_superficie.Value = 16 : f.y2_superficie.Value = 16
               f.Button3.PerformClick()
               f.y1_superficie.Value = 4 : f.y2_superficie.Value = 4
               f.Button3.PerformClick()
               f.dibujahumano.PerformClick()
               ' The figure's feet are at y 8, so its torso is checked at y 9.2.
               Arrastra(f, 32, 8, 32, 8)
               Assert.Equal(negro, ColorEn(f, 32, 12).ToArgb())
               Assert.Equal(negro, ColorEn(f, 32, 14).ToArgb())
               Assert.Equal(negro, ColorEn(f, 32, 16).ToArgb())
               Assert.Equal(negro, ColorEn(f, 32, 9.2).ToArgb())
               ' The eraser is on for the box drag only; the press after the drag switches it off
               ' again.
               f.borrar.PerformClick()
               ' From top left to bottom right, around the three.
               Arrastra(f, 20, 18, 40, 6)
               f.borrar.PerformClick()
               Assert.Equal(blanco, ColorEn(f, 32, 12).ToArgb())
               Assert.Equal(blanco, ColorEn(f, 32, 14).ToArgb())
               Assert.Equal(blanco, ColorEn(f, 32, 16).ToArgb())
               Assert.Equal(negro, ColorEn(f, 32, 4).ToArgb())
               Assert.Equal(blanco, ColorEn(f, 32, 9.2).ToArgb())
               Limpia(f)
           End Sub)
    End Sub

    <Fact>
    Public Sub Medir_distancia_muestra_la_linea_mientras_se_arrastra()
        Dim desde As Point, hasta As Point
        En(Sub(f)
               Limpia(f)
               f.medirdistancia.PerformClick()
               ' Screen points are taken on the window's thread, after the tool is on and the view
               ' is fixed.
               desde = f.PictureBox1.PointToScreen(New Point(CInt(f.ordenada(21)), CInt(f.absisa(12))))
               hasta = f.PictureBox1.PointToScreen(New Point(CInt(f.ordenada(43)), CInt(f.absisa(12))))
           End Sub)
        Xdotool("mousemove " & desde.X & " " & desde.Y)
        Xdotool("mousedown 1")
        Xdotool("mousemove " & hasta.X & " " & hasta.Y)
        ' The pixel is read while the real button is still held, so it shows the line drawn during
        ' the drag.
        Dim visto = En(Function(f) ColorEn(f, 32, 12).ToArgb())
        Xdotool("mouseup 1")
        Xdotool("mousemove 1590 990")
        En(Sub(f)
               ' The tool is switched off and the field cleared before the assert, so a failure
               ' does not leave measuring on.
               f.medirdistancia.PerformClick()
               Limpia(f)
           End Sub)
        Assert.Equal(Color.Green.ToArgb(), visto)
    End Sub
End Class
