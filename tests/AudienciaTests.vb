Imports WindowsApplication1

''' <summary>The rows of the Audiences tab edit the audience lines on the field.</summary>
Public Class AudienciaTests

    ''' <summary>Puts the program's default audience back (row 1 on at 10,0 to 50,3, others off).</summary>
    Private Shared Sub AudienciaPorDefecto(ByVal f As obvobex)
        ' Rows are indexed 1 to 10; only row 1 is enabled, and every other row's endpoints are
        ' cleared to PointF.Empty, that is (0, 0).
        For i = 1 To 10
            f.audiencia(i).estado = (i = 1)
            f.audiencia(i).p1 = If(i = 1, New PointF(10, 0), PointF.Empty)
            f.audiencia(i).p2 = If(i = 1, New PointF(50, 3), PointF.Empty)
            Controles.controlAudiencia(i).actualizar()
        Next
        f.variacion_respuesta_frecuencia()
    End Sub

    <Fact>
    Public Sub La_pestana_muestra_diez_filas_numeradas_y_la_audiencia_por_defecto()
        En(Sub(f)
               For i = 1 To 10
                   ' Each row's panel must sit inside panelDeAudiencias and show its 1-based
                   ' index.
                   Assert.Same(f.panelDeAudiencias, Controles.controlAudiencia(i).panel.Parent)
                   Assert.Equal(i.ToString(), Controles.controlAudiencia(i).numero.Text)
               Next
               Dim fila1 = Controles.controlAudiencia(1)
               Assert.True(fila1.aEstado.Checked)
               Assert.Equal({10D, 0D, 50D, 3D}, {fila1.xinicial.Value, fila1.yinicial.Value, fila1.xfinal.Value, fila1.yfinal.Value})
               Assert.False(Controles.controlAudiencia(2).aEstado.Checked)
           End Sub)
    End Sub

    <Fact>
    Public Sub Las_filas_encienden_apagan_y_mueven_las_lineas_del_campo()
        En(Sub(f)
               Dim fila1 = Controles.controlAudiencia(1)
               Dim fila2 = Controles.controlAudiencia(2)
               Try
                   ' Row 2's endpoints are set while it is still off, so its line from (20, 8) to
                   ' (40, 8) must not appear until the checkbox enables it.
                   fila2.xinicial.Value = 20
                   fila2.yinicial.Value = 8
                   fila2.xfinal.Value = 40
                   fila2.yfinal.Value = 8
                   Assert.NotEqual(Color.Black.ToArgb(), ColorEn(f, 35, 8).ToArgb())
                   fila2.aEstado.Checked = True
                   Assert.True(f.audiencia(2).estado)
                   Assert.Equal(Color.Black.ToArgb(), ColorEn(f, 35, 8).ToArgb())

                   ' On the default line from (10, 0) to (50, 3), x = 35 gives y = 3 × 25 / 40 =
                   ' 1.875, so this pixel lies on row 1's line.
                   Assert.Equal(Color.Black.ToArgb(), ColorEn(f, 35, 1.875).ToArgb())
                   fila1.aEstado.Checked = False
                   Assert.False(f.audiencia(1).estado)
                   Assert.NotEqual(Color.Black.ToArgb(), ColorEn(f, 35, 1.875).ToArgb())

                   ' (20, 8) to (40, 12) passes through (35, 11).
                   fila2.yfinal.Value = 12
                   ' An edit to a row control reaches the model at once, with no separate apply
                   ' step.
                   Assert.Equal(12.0F, f.audiencia(2).p2.Y)
                   Assert.Equal(Color.Black.ToArgb(), ColorEn(f, 35, 11).ToArgb())
                   ' The old point (35, 8) must no longer be drawn once the line has moved.
                   Assert.NotEqual(Color.Black.ToArgb(), ColorEn(f, 35, 8).ToArgb())
               Finally
                   ' The defaults are restored even when an assertion fails, because the other
                   ' tests share this form.
                   AudienciaPorDefecto(f)
               End Try
           End Sub)
    End Sub

    <Fact>
    Public Sub Abrir_un_proyecto_muestra_sus_audiencias_en_las_filas()
        Dim ruta = IO.Path.Combine(IO.Path.GetTempPath(), "audiencias_del_proyecto.txt")
        En(Sub(f)
               Dim proyectoAntes = f.proyecto
               Try
                   f.audiencia(3).estado = True
                   f.audiencia(3).p1 = New PointF(5, 1)
                   f.audiencia(3).p2 = New PointF(25, 6)
                   ' guarda_variable_proyecto fills f.proyecto with text that, once written to the
                   ' file, reopens with audience 3 on.
                   f.guarda_variable_proyecto()
                   IO.File.WriteAllText(ruta, f.proyecto)
                   ' Resetting first means row 3's values can only come from the file.
                   AudienciaPorDefecto(f)
                   Assert.False(Controles.controlAudiencia(3).aEstado.Checked)

                   f.abre_archivo_proyecto(ruta)
                   Dim fila3 = Controles.controlAudiencia(3)
                   Assert.True(fila3.aEstado.Checked)
                   Assert.Equal({5D, 1D, 25D, 6D}, {fila3.xinicial.Value, fila3.yinicial.Value, fila3.xfinal.Value, fila3.yfinal.Value})
                   ' Row 1 stays on because the saved project also had it enabled.
                   Assert.True(Controles.controlAudiencia(1).aEstado.Checked)
               Finally
                   AudienciaPorDefecto(f)
                   ' f.proyecto is restored because saving overwrote it.
                   f.proyecto = proyectoAntes
                   IO.File.Delete(ruta)
               End Try
           End Sub)
    End Sub
End Class
