''' <summary>"Generar" over a bandwidth: "Wideband" uses the wide-band frequency set, and bands below 20 Hz take the lowest third octave.</summary>
Public Class BandaAnchaTests

    ''' <summary>
    ''' Sets the band and the frequency box, then presses Generate and returns a new Bitmap made
    ''' from the field's image. Because it is a copy, a later Generate cannot change a map taken
    ''' earlier.
    ''' </summary>
    Private Shared Function Mapa(ByVal f As WindowsApplication1.obvobex, ByVal banda As String, ByVal frecuencia As Integer) As Bitmap
        f.anchobanda.Text = banda
        f.cajafrecuencia.Value = frecuencia
        f.botongenerar.PerformClick()
        Return New Bitmap(f.PictureBox1.Image)
    End Function

    ''' <summary>
    ''' Compares only every third pixel in each direction, so a difference that falls only between
    ''' the sampled pixels goes unseen. It reads b at a's coordinates, so b must be at least as
    ''' large as a.
    ''' </summary>
    Private Shared Function Iguales(ByVal a As Bitmap, ByVal b As Bitmap) As Boolean
        For x = 0 To a.Width - 1 Step 3
            For y = 0 To a.Height - 1 Step 3
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub Wideband_no_depende_de_la_frecuencia_de_la_caja()
        En(Sub(f)
               Dim ancha1000 = Mapa(f, "Wideband", 1000)
               Dim ancha250 = Mapa(f, "Wideband", 250)
               Dim cero1000 = Mapa(f, "0", 1000)
               Assert.True(Iguales(ancha1000, ancha250))
               ' This guards the first assert: band "0" at the same 1000 Hz gives a different map,
               ' so the comparison can tell maps apart.
               Assert.False(Iguales(ancha1000, cero1000))
           End Sub)
    End Sub

    <Fact>
    Public Sub A_20_Hz_las_bandas_por_debajo_de_20_Hz_dan_el_nivel_de_la_banda_mas_baja()
        En(Sub(f)
               Mapa(f, "0", 20)
               Dim centro = ColorEn(f, 63, 8.3).ToArgb()
               Mapa(f, "1/3 Oct.", 20)
               Dim tercio = ColorEn(f, 63, 8.3).ToArgb()
               ' The window goes back to band "0" at 1000 Hz before the assert, so a failure does
               ' not leave it at 20 Hz for the next test.
               Mapa(f, "0", 1000)
               Assert.Equal(centro, tercio)
           End Sub)
    End Sub
End Class
