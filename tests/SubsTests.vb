Imports WindowsApplication1

''' <summary>A row of the Subs tab places, moves and turns its sub, and "Generar" computes the field with it.</summary>
Public Class SubsTests

    <Fact>
    Public Sub Una_fila_pone_el_sub_en_la_memoria_lo_mueve_lo_gira_y_Generar_lo_suma_al_campo()
        ' Runs both tabs' steps on a form supplied by EnYDeshacer; each test's Finally block
        ' restores the tab and settings it changed.
        EnYDeshacer(Sub(f)
               f.tabprincipal.SelectedTab = f.TabPage4
               f.cajafrecuencia.Value = 63
               Try
                   f.botongenerar.PerformClick()
                   ' Baseline colour at (22, 4) with no sub placed, compared after the second
                   ' Generar to show the sub changed the field there.
                   Dim sinSub = ColorEn(f, 22, 4).ToArgb()
                   ' With both memory coordinates cleared, the set below is expected to put the
                   ' sub at the origin, as the assertion after it checks.
                   f.xmemoria.Text = ""
                   f.ymemoria.Text = ""
                   f.sets_bajos(2).PerformClick()
                   Assert.True(f.subbajo(2).estado And f.controlBajosEstado(2).Checked)
                   Assert.Equal(New PointF(0, 0), f.subbajo(2).imagen.ubicacion)

                   f.controlBajosX(2).Value = 20
                   f.controlBajosY(2).Value = 2
                   Assert.Equal(New PointF(20, 2), f.subbajo(2).imagen.ubicacion)
                   ' Pixel snapshot taken before rotating, so the next assertion can show that
                   ' turning the sub redraws the picture.
                   Dim recto = Pixeles(f.PictureBox1.Image)
                   f.controlBajosRotacion(2).Value = 45
                   Assert.Equal(45.0, CDbl(f.subbajo(2).imagen.rotacion))
                   Assert.NotEqual(recto, Pixeles(f.PictureBox1.Image))

                   f.botongenerar.PerformClick()
                   Assert.NotEqual(sinSub, ColorEn(f, 22, 4).ToArgb())
                   ' Within half a metre of the sub the map is black.
                   Assert.Equal(Color.Black.ToArgb(), ColorEn(f, 20.3, 2.2).ToArgb())
               Finally
                   ' Runs even when an assertion fails, so later tests start from this frequency
                   ' and tab.
                   f.cajafrecuencia.Value = 1000
                   f.tabprincipal.SelectedTab = f.TabPage3
               End Try
           End Sub)
    End Sub

    <Fact>
    Public Sub En_pies_un_set_pone_el_sub_donde_se_hizo_click_o_se_pulso_F5()
        EnYDeshacer(Sub(f)
               ' Switches to feet; the Finally block switches back to metres.
               f.cambio_de_unidad_de_medida("imperial")
               f.tabprincipal.SelectedTab = f.TabPage4
               Try
                   ' Moving first updates the live coordinate fields, which a later assertion
                   ' compares with the X control.
                   Raton(f, "OnMouseMove", 20, 2)
                   Raton(f, "OnMouseClick", 20, 2)
                   f.sets_bajos(3).PerformClick()
                   Assert.Equal(20.0, f.subbajo(3).imagen.ubicacion.X, 1)
                   Assert.Equal(2.0, f.subbajo(3).imagen.ubicacion.Y, 1)
                   Assert.Equal(Val(f.xinmediato.Text), CDbl(f.controlBajosX(3).Value), 2)

                   Raton(f, "OnMouseMove", 30, 4)
                   ' F5 copies the live coordinates into the memory fields, and set 4 then places
                   ' its sub from them at (30, 4).
                   Levantar(f.PictureBox1, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.F5))
                   Assert.Equal(Val(f.xinmediato.Text), Val(f.xmemoria.Text), 2)
                   f.sets_bajos(4).PerformClick()
                   Assert.Equal(30.0, f.subbajo(4).imagen.ubicacion.X, 1)
                   Assert.Equal(4.0, f.subbajo(4).imagen.ubicacion.Y, 1)
               Finally
                   f.cambio_de_unidad_de_medida("metros")
                   f.tabprincipal.SelectedTab = f.TabPage3
               End Try
           End Sub)
    End Sub
End Class
