Public Class creararray
    Dim coordenadax(10), coordenaday(10) As Object

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim i As Integer
        Dim xx, yy As Double
        ' The values are read before Close, and the count ranges from 0 to 16.
        i = numerodeclusters.Value
        xx = x.Value
        yy = y.Value
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        calculararrayinicial(xx, yy, i)
    End Sub

  

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub creararray_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim xx, yy As Double
        xx = Val(obvobex.xmemoria.Text) 'leer la caja de texto "x" del array que guarda la memoria
        yy = Val(obvobex.ymemoria.Text) 'leer la caja de texto "y" del array que guarda la memoria
        ' The stored coordinates replace the defaults only when they are above the control minimum
        ' of 2.
        If xx > x.Minimum Then
            x.Value = xx
        End If
        If yy > y.Minimum Then
            y.Value = yy
        End If
    End Sub
    ''' <summary>
    ''' Places speakers 1 to cuantos in one column at xx, each one p1p4 of speaker 1 below the
    ''' previous; index 0 is never used.
    ''' </summary>
    Private Sub calculararrayinicial(ByVal xx As Double, ByVal yy As Double, ByVal cuantos As Integer)
        Dim contador As Integer
        For contador = 1 To cuantos 'altavoces posicionados en el origen y equiespaciados
            obvobex.speaker(contador).x = xx
            ' With yy = 5, p1p4 = 0.5 and contador = 3, y = 5 - 0.5 * 2 = 4.
            obvobex.speaker(contador).y = yy - obvobex.speaker(1).p1p4 * (contador - 1)
            obvobex.speaker(contador).actualizarp()
            obvobex.speaker(contador).estado = True
        Next
        obvobex.arrayelipsis.estado = True
        obvobex.arrayelipsis.numerodealtavoces = cuantos
        array.Visible = True 'ver ventana Array
        array.Focus()
        obvobex.borrar_campo() 'borra los píxels analizando del campo acústico
        obvobex.DIBUJADOR() 'refresca el campo acústico (dibujando espacios libres sin el análisis anterior
        obvobex.variacion_respuesta_frecuencia() 'calcula la respuesta en frecuencia en una posición determinada
    End Sub
End Class
