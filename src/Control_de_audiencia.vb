''' <summary>
''' One row of the Audiences tab: its panel is moved onto obvobex.panelDeAudiencias and edits the
''' audience line audiencia (a Superficie2 of obvobex.audiencia).
''' </summary>
Partial Public Class Control_de_audiencia
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' 1 to 10, set by Controles.inicializar; actualizar shows it on the row.
    ''' </summary>
    Public miNumero As Integer
    Public audiencia As Superficie2

    Public Sub actualizar()
        ' The previous flag value is kept and put back at the end, so the handlers below do not
        ' write the values back into audiencia while they are shown.
        Dim deshabilitacion_temporal_de_controles As Boolean = obvobex.controles_deshabilitados
        obvobex.controles_deshabilitados = True
        numero.Text = miNumero
        aEstado.Checked = audiencia.estado
        xinicial.Value = audiencia.p1.X / obvobex.unidad_de_medida
        yinicial.Value = audiencia.p1.Y / obvobex.unidad_de_medida
        xfinal.Value = audiencia.p2.X / obvobex.unidad_de_medida
        yfinal.Value = audiencia.p2.Y / obvobex.unidad_de_medida
        obvobex.controles_deshabilitados = deshabilitacion_temporal_de_controles
    End Sub

    ' Every user change writes into audiencia and redraws the field with the audience lines.
    Private Sub aEstado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aEstado.CheckedChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        audiencia.estado = aEstado.Checked
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    ' The controls hold display units; the model keeps metres.
    Private Sub xinicial_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xinicial.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        audiencia.p1.X = Convert.ToSingle(xinicial.Value) * obvobex.unidad_de_medida
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub yinicial_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yinicial.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        audiencia.p1.Y = Convert.ToSingle(yinicial.Value) * obvobex.unidad_de_medida
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub xfinal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xfinal.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        audiencia.p2.X = Convert.ToSingle(xfinal.Value) * obvobex.unidad_de_medida
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub yfinal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yfinal.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        audiencia.p2.Y = Convert.ToSingle(yfinal.Value) * obvobex.unidad_de_medida
        obvobex.variacion_respuesta_frecuencia()
    End Sub
End Class
