Imports WindowsApplication1

''' <summary>
''' Over the field, the keys place subs, mics and the line array at the pointer and zoom,
''' the wheel zooms, a drag pans the view, and the readouts follow the pointer.
''' </summary>
Public Class CampoTests

    ''' <summary>
    ''' Only the preview event is raised, through PictureBox1's protected method, and no KeyDown
    ''' follows it.
    ''' </summary>
    Private Shared Sub Tecla(ByVal f As obvobex, ByVal tecla As Keys)
        Levantar(f.PictureBox1, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(tecla))
    End Sub

    ''' <summary>The view's edges and zoom, put back by Volver.</summary>
    Private Shared Function Vista(ByVal f As obvobex) As Double()
        Return {f.xizquierdo, f.xderecho, f.yabajo, f.yarriba, f.ancho, f.alto, f.factorzoom}
    End Function

    ''' <summary>
    ''' Reads the array in the order Vista builds it (edges, size, zoom), then clears and redraws
    ''' the field so the image matches the restored view.
    ''' </summary>
    Private Shared Sub Volver(ByVal f As obvobex, ByVal v As Double())
        f.xizquierdo = v(0) : f.xderecho = v(1) : f.yabajo = v(2) : f.yarriba = v(3)
        f.ancho = v(4) : f.alto = v(5) : f.factorzoom = v(6)
        f.borrar_campo()
        f.DIBUJADOR()
    End Sub

    <Fact>
    Public Sub Las_teclas_ponen_subs_mics_y_el_array_en_el_puntero_y_con_la_rueda_acercan_y_alejan()
        EnYDeshacer(Sub(f)
               Dim v = Vista(f)
               Try
                   Raton(f, "OnMouseMove", 20, 2)
                   ' The precision argument rounds both values to one decimal, so the readout only
                   ' has to match the pointer's metres to about 0.1 m.
                   Assert.Equal(20.0, Val(f.xinmediato.Text), 1)
                   Assert.Equal(2.0, Val(f.yinmediato.Text), 1)
                   ' Key 1, pressed with the pointer at (20, 2), places sub 1 there. Key 0,
                   ' pressed after the move to (30, 4), places sub 10, which the asserts check
                   ' along with its checkbox and X box.
                   Tecla(f, Keys.D1)
                   Raton(f, "OnMouseMove", 30, 4)
                   Tecla(f, Keys.D0)
                   Assert.True(f.subbajo(1).estado And f.controlBajosEstado(1).Checked)
                   Assert.Equal(20.0, f.subbajo(1).imagen.ubicacion.X, 1)
                   Assert.Equal(20D, Math.Round(f.controlBajosX(1).Value))
                   Assert.True(f.subbajo(10).estado And f.controlBajosEstado(10).Checked)
                   Assert.Equal(4.0, f.subbajo(10).imagen.ubicacion.Y, 1)

                   Raton(f, "OnMouseMove", 25, 1.5)
                   ' The frequency response is captured before F1, so the last assert of this
                   ' block shows that placing mic 1 redraws the curve.
                   Dim curva = Pixeles(f.respfrecuencia.Image)
                   Tecla(f, Keys.F1)
                   Assert.True(f.mic(1).estado And f.check_mic1.Checked)
                   Assert.Equal(25.0, f.mic(1).x, 1)
                   Assert.Equal(25D, Math.Round(f.mx1.Value))
                   Assert.Equal(25.0, Val(f.xmemoria.Text), 1)
                   Assert.NotEqual(curva, Pixeles(f.respfrecuencia.Image))

                   Raton(f, "OnMouseMove", 10, 8)
                   Tecla(f, Keys.A)
                   Assert.Equal(10.0, f.lineArray.ubicacion.X, 1)
                   Assert.Equal(8.0, f.lineArray.ubicacion.Y, 1)
                   ' The pixel 0.1 m below the array's point is black, so the array is drawn at
                   ' once, without a redraw.
                   Assert.Equal(Color.Black.ToArgb(), ColorEn(f, 10, 7.9).ToArgb())

                   Tecla(f, Keys.I)
                   Assert.True(f.factorzoom > v(6))
                   Tecla(f, Keys.O)
                   Assert.Equal(v(6), f.factorzoom, 6)

                   Levantar(f.PictureBox1, "OnMouseEnter", EventArgs.Empty)
                   ' The wheel is raised on the form itself, between the field's MouseEnter and
                   ' MouseLeave. DisenoTests shows the same wheel after entering recipiente
                   ' drawing the installation instead.
                   Levantar(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
                   Assert.True(f.factorzoom > v(6))
                   Levantar(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
                   Levantar(f.PictureBox1, "OnMouseLeave", EventArgs.Empty)
                   Assert.Equal(v(6), f.factorzoom, 6)
               Finally
                   ' EnYDeshacer restores the project but not the view, so the edges and zoom are
                   ' put back here even when an assert fails.
                   Volver(f, v)
               End Try
           End Sub)
    End Sub

    <Fact>
    Public Sub Arrastrar_el_campo_sin_herramienta_mueve_la_vista_con_el_puntero()
        ' These are declared outside the lambdas so their values survive from one window-thread
        ' call to the test thread and the next call.
        Dim v As Double() = Nothing
        Dim desde As Point, hasta As Point
        En(Sub(f)
               v = Vista(f)
               desde = f.PictureBox1.PointToScreen(New Point(CInt(f.ordenada(30)), CInt(f.absisa(10))))
               hasta = f.PictureBox1.PointToScreen(New Point(CInt(f.ordenada(20)), CInt(f.absisa(5))))
           End Sub)
        ' The real mouse is moved from the test thread, outside En, so the window's thread is free
        ' to handle the events that xdotool produces.
        Xdotool("mousemove " & desde.X & " " & desde.Y)
        Xdotool("mousedown 1")
        Xdotool("mousemove " & hasta.X & " " & hasta.Y)
        Xdotool("mouseup 1")
        ' Parks the pointer far from the field, so it neither keeps panning nor moves the readouts
        ' afterwards.
        Xdotool("mousemove 1590 990")
        Dim corrida = En(Function(f)
                             Dim d = {f.xizquierdo - v(0), f.yabajo - v(2)}
                             Volver(f, v)
                             Return d
                         End Function)
        ' The press is at (30, 10) and the release at (20, 5). Because the content follows the
        ' pointer, the left edge rises by 30 - 20 = 10 and the bottom edge by 10 - 5 = 5.
        ' Precision 0 compares them rounded to whole metres.
        Assert.Equal(10.0, corrida(0), 0)
        Assert.Equal(5.0, corrida(1), 0)
    End Sub
End Class
