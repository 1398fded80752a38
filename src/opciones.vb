''' <summary>
''' Loads obvobex.vel and obvobex.automaticamente into the form's controls when it opens; each
''' scroll writes vel back, then calls borrar_campo and DIBUJADOR in that order.
''' </summary>
Public Class opciones

    Private Sub opciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        presicionvelocidad.Value = obvobex.vel
        check_automaticamente.Checked = obvobex.automaticamente
    End Sub

    Private Sub presicionvelocidad_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presicionvelocidad.Scroll
        obvobex.vel = presicionvelocidad.Value
        obvobex.borrar_campo()
        obvobex.DIBUJADOR()
    End Sub
End Class
