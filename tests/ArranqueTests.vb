''' <summary>The program starts with its defaults drawn, and "Generar" colours the field.</summary>
Public Class ArranqueTests

    <Fact>
    Public Sub Arranca_con_la_lista_de_modelos_el_array_la_audiencia_y_la_leyenda()
        En(Sub(f)
               Assert.Equal("CLA 228", f.elije_modelo_de_array.Items(0))
               Assert.Equal(2, f.elije_modelo_de_array.Items.Count)
               f.borrar_campo()
               f.DIBUJADOR()
               ' The front of the top box of the array hangs from (4, 5).
               Assert.Equal(Color.Black.ToArgb(), ColorEn(f, 4, 4.9).ToArgb())
               ' The audience line runs from (10, 0) to (50, 3): its middle is at (30, 1.5).
               Assert.Equal(Color.Black.ToArgb(), ColorEn(f, 30, 1.5).ToArgb())
               Dim leyenda = CType(f.colores.Image, Bitmap)
               Assert.NotEqual(Color.White.ToArgb(), leyenda.GetPixel(12, 200).ToArgb())
           End Sub)
    End Sub

    <Fact>
    Public Sub Generar_colorea_el_campo()
        En(Sub(f)
               f.borrar_campo()
               f.DIBUJADOR()
               Assert.Equal(Color.White.ToArgb(), ColorEn(f, 63, 8.3).ToArgb())
               f.botongenerar.PerformClick()
               Assert.NotEqual(Color.White.ToArgb(), ColorEn(f, 63, 8.3).ToArgb())
           End Sub)
    End Sub
End Class
