''' <summary>The designer parts of the main window (crossover, drawing tools, x, installation view).</summary>
Public Class DisenoTests

    <Fact>
    Public Sub El_crossover_a_la_vista_cambia_la_respuesta_de_frecuencia()
        En(Sub(f)
               ' The crossover panel must be shown and must overlap neither of the two panels nor
               ' the main tab control.
               Assert.True(f.panelcrossover.Visible)
               Assert.False(f.panelcrossover.Bounds.IntersectsWith(f.Panel10.Bounds))
               Assert.False(f.panelcrossover.Bounds.IntersectsWith(f.Panel9.Bounds))
               Assert.False(f.panelcrossover.Bounds.IntersectsWith(f.tabprincipal.Bounds))
               ' Default crossover: Linkwitz, fourth order, 110 Hz.
               Assert.True(f.linkwitz.Checked And f.orden4.Checked)
               Assert.Equal(110D, f.frecorte.Value)

               ' Mic 1 is switched on at (20, 1.5), so the response image has a curve that each
               ' setting can change.
               f.mx1.Value = 20
               f.my1.Value = 1.5D
               f.check_mic1.Checked = True
               ' Each snapshot follows exactly one change, so each pair of neighbours shows the
               ' effect of one setting.
               Dim linkwitz = Pixeles(f.respfrecuencia.Image)
               f.butterworth.Checked = True
               Dim butterworth = Pixeles(f.respfrecuencia.Image)
               f.orden2.Checked = True
               Dim orden2 = Pixeles(f.respfrecuencia.Image)
               f.frecorte.Value = 150
               Dim frecuencia150 = Pixeles(f.respfrecuencia.Image)
               f.frecorte.Value = 110
               ' Returning the cutoff to 110 Hz must rebuild the image seen before the 150 Hz
               ' step.
               Dim orden2y110 = Pixeles(f.respfrecuencia.Image)
               ' Mic 2 on the spot of mic 1 covers its curve.
               f.mx2.Value = 20
               f.my2.Value = 1.5D
               f.check_mic2.Checked = True
               ' Both mics on one spot, and then mic 2 alone, must give identical images.
               Dim dos = Pixeles(f.respfrecuencia.Image)
               f.check_mic1.Checked = False
               Dim solo2 = Pixeles(f.respfrecuencia.Image)
               f.check_mic2.Checked = False
               f.mx2.Value = 0
               f.my2.Value = 0

               ' Defaults are restored before any assert, so a failure leaves the window as the
               ' other tests expect it.
               f.linkwitz.Checked = True
               f.orden4.Checked = True
               f.frecorte.Value = 110
               f.check_mic1.Checked = False
               f.mx1.Value = 0
               f.my1.Value = 0

               Assert.NotEqual(linkwitz, butterworth)
               Assert.NotEqual(butterworth, orden2)
               Assert.NotEqual(orden2, frecuencia150)
               ' The order change has already moved the corner frequencies with the slope.
               Assert.Equal(orden2, orden2y110)
               Assert.Equal(solo2, dos)
           End Sub)
    End Sub

    <Fact>
    Public Sub Las_herramientas_de_dibujo_se_alcanzan_en_la_pestana_de_audiencias()
        En(Sub(f)
               ' The tab is selected first, because a control's Visible reads false while its tab
               ' is hidden.
               f.tabprincipal.SelectedTab = f.TabPage7
               Assert.Same(f.TabPage7, f.paneldibuja.Parent)
               Assert.True(f.paneldibuja.Visible)
               Assert.True(f.paneldibuja.AutoScroll)
               Assert.False(f.paneldibuja.Bounds.IntersectsWith(f.panelDeAudiencias.Bounds))
               Assert.True(f.TabPage7.ClientRectangle.Contains(f.paneldibuja.Bounds))
               For Each herramienta As Control In New Control() {f.dibujoactivado, f.borrar_ultima, f.borrar, f.borrar_todo, f.dibujahumano, f.Button2, f.dibujasuperficie, f.Button4, f.medirdistancia, f.Panel2, f.Panel5, f.blocdenotas}
                   Assert.Same(f.paneldibuja, herramienta.Parent)
                   Assert.True(herramienta.Visible)
               Next
               f.dibujoactivado.PerformClick()
               ' The button turns red while the tool is active and light gray when it is off.
               Assert.Equal(Color.Red, f.dibujoactivado.BackColor)
               f.dibujoactivado.PerformClick()
               Assert.Equal(Color.LightGray, f.dibujoactivado.BackColor)
               ' Goes back to TabPage3 so later tests start on that tab.
               f.tabprincipal.SelectedTab = f.TabPage3
           End Sub)
    End Sub

    <Fact>
    Public Sub Un_click_en_el_campo_con_x_negativa_guarda_el_punto()
        En(Sub(f)
               ' The pixel column for x = -2 m, left of the origin; the row is simply pixel 100.
               Dim px = CInt(f.ordenada(-2))
               Levantar(f.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, px, 100, 0))
               Levantar(f.PictureBox1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, px, 100, 0))
               ' The negative x is kept in the memory readout, and both readouts are copied into
               ' the x and y boxes.
               Assert.True(Val(f.xmemoria.Text) < 0)
               Assert.Equal(CDec(Val(f.xmemoria.Text)), f.x.Value)
               Assert.Equal(CDec(Val(f.ymemoria.Text)), f.y.Value)
           End Sub)
    End Sub

    <Fact>
    Public Sub La_rueda_sobre_la_instalacion_dibuja_el_array_en_PictureBox8()
        En(Sub(f)
               ' After borrar_instalacion, PictureBox8 holds no black pixel, so any black found
               ' later comes from the wheel.
               f.borrar_instalacion()
               Assert.DoesNotContain(Color.Black.ToArgb(), Pixeles(f.PictureBox8.Image))
               ' The same wheel event that zooms the field draws the array here, after the pointer
               ' has entered recipiente.
               Levantar(f.recipiente, "OnMouseEnter", EventArgs.Empty)
               Levantar(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
               Levantar(f.recipiente, "OnMouseLeave", EventArgs.Empty)
               Assert.Contains(Color.Black.ToArgb(), Pixeles(f.PictureBox8.Image))
           End Sub)
    End Sub
End Class
