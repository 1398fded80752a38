Imports WindowsApplication1

''' <summary>The Line Array tab's bumper angle and box angles bend the array that is drawn and the field "Generar" computes.</summary>
Public Class AngulosTests

    ''' <summary>The field computed by "Generar", sampled each metre away from the array.</summary>
    Private Shared Function Campo(ByVal f As obvobex) As Integer()
        f.botongenerar.PerformClick()
        Dim lista As New List(Of Integer)
        For x = 20 To 60
            For y = 0 To 15
                lista.Add(ColorEn(f, x, y).ToArgb())
            Next
        Next
        Return lista.ToArray()
    End Function

    <Fact>
    Public Sub El_angulo_del_bumper_y_el_de_una_caja_doblan_el_array_y_cambian_el_campo()
        EnYDeshacer(Sub(f)
               Dim c = Controles.controlLineArray
               Dim recto = Campo(f)
               Dim dibujo = Pixeles(f.PictureBox1.Image)
               c.rotaciontotal.Value = 10
               Assert.Equal(10.0, f.lineArray.rotacion)
               Assert.NotEqual(dibujo, Pixeles(f.PictureBox1.Image))
               Dim bumper = Campo(f)
               Assert.NotEqual(recto, bumper)

               dibujo = Pixeles(f.PictureBox1.Image)
               c.angulos(5).SelectedIndex = c.angulos(5).Items.Count - 1
               Assert.Equal(CDbl(c.angulos(5).Items(c.angulos(5).Items.Count - 1)), f.lineArray.speaker(5).imagen.rotacion_propia)
               Assert.NotEqual(dibujo, Pixeles(f.PictureBox1.Image))
               Assert.NotEqual(bumper, Campo(f))
           End Sub)
    End Sub
End Class
