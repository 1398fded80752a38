' Keeps this user control and the lineArray object in step in both directions. actualizar and
' inicializar copy model values into the combos, numeric boxes and per-speaker control arrays. The
' change handlers write user edits back and then call variacionEnSistema to recompute the
' frequency response. Each programmatic fill saves obvobex.controles_deshabilitados, sets it True
' so the handlers return early instead of writing values back, and then restores the saved value.
' A model change runs reset, actualizar_puntos, a refresh and an angle-list rebuild, in that
' order.
Partial Public Class control_de_line_array
    Inherits System.Windows.Forms.UserControl

    Public Sub variacionEnSistema()
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Public Sub actualizar()
        ' The previous flag is restored rather than set to False, so any suppression a caller had
        ' already set stays in place.
        Dim deshabilitacion_temporal_de_controles As Boolean = obvobex.controles_deshabilitados
        obvobex.controles_deshabilitados = True
        elije_modelo_de_array.Text = lineArray.model.name
        jEstado.Checked = lineArray.estado
        xsuperior.Value = lineArray.ubicacion.X
        ysuperior.Value = lineArray.ubicacion.Y
        numerodeclusters.Value = lineArray.numero_de_speakers
        rotaciontotal.Value = lineArray.rotacion
        gain_master.Value = lineArray.gain_master
        delay_master.Value = lineArray.delay_master
        comboModeloSubArray.Text = lineArray.modelSub.name
        numeroDeSubs.Value = lineArray.numero_de_subbajos
        ' Loops to numero_maximo_de_speakers rather than numero_de_speakers, so every row is
        ' refreshed, including unused ones; the control arrays are indexed from 1.
        For i = 1 To lineArray.numero_maximo_de_speakers
            gains(i).Value = lineArray.speaker(i).gain
            delays(i).Value = lineArray.speaker(i).delay
            ' A mute value of 1 shows the muteoff image, and any other value shows muteon.
            If lineArray.speaker(i).mute = 1 Then
                mutes(i).Image = bodega.muteoff.Image
            Else
                mutes(i).Image = bodega.muteon.Image
            End If
            angulos(i).Text = lineArray.speaker(i).imagen.rotacion_propia
        Next
        obvobex.controles_deshabilitados = deshabilitacion_temporal_de_controles
    End Sub

    Public Sub inicializar()
        Dim deshabilitacion_temporal_de_controles As Boolean = obvobex.controles_deshabilitados
        obvobex.controles_deshabilitados = True
        For i = 1 To Modelos.numeroDeModelosLineArray
            elije_modelo_de_array.Items.Add(Modelos.lineArrayModel(i).name)
        Next


        elije_modelo_de_array.Text = lineArray.model.name

        For i = 1 To 2
            comboModeloSubArray.Items.Add(Modelos.subModel(i).name)
        Next
        comboModeloSubArray.Text = lineArray.modelSub.name

        ' The angle choices come from the current model's angulamiento list, so they must be
        ' rebuilt whenever the model changes.
        For i = 1 To 16
            angulos(i).Items.Clear()
            For ii = 1 To lineArray.model.numero_de_angulamientos
                angulos(i).Items.Add(lineArray.model.angulamiento(ii))
            Next
        Next

        obvobex.controles_deshabilitados = deshabilitacion_temporal_de_controles
    End Sub

    Private Sub elije_modelo_de_array_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles elije_modelo_de_array.SelectedIndexChanged
        'despues de un load, esto puede tronar
        If obvobex.controles_deshabilitados Then
            Exit Sub
        End If
        ' Reselecting the model already in use returns here, so the speaker settings are not
        ' reset.
        If elije_modelo_de_array.Text.Equals(lineArray.model.name) Then
            Exit Sub
        End If

        lineArray.model = Modelos.getModeloLineArrayByName(elije_modelo_de_array.Text)

        cambioDeModeloLineArray()
        variacionEnSistema()
    End Sub

    Private Sub cambioDeModeloLineArray()
        ' reset runs before actualizar_puntos so the points are computed from the reset state, and
        ' actualizar then displays those reset values.
        lineArray.reset()
        lineArray.actualizar_puntos()
        Me.actualizar()
        actualizar_controles_de_angulos()
    End Sub

    Public Sub actualizar_controles_de_angulos()
        Dim deshabilitacion_temporal_de_controles As Boolean = obvobex.controles_deshabilitados
        obvobex.controles_deshabilitados = True
        For i = 1 To 16
            angulos(i).Items.Clear()
            For ii = 1 To lineArray.model.numero_de_angulamientos
                angulos(i).Items.Add(lineArray.model.angulamiento(ii))
            Next
        Next
        obvobex.controles_deshabilitados = deshabilitacion_temporal_de_controles
    End Sub

    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jEstado.CheckedChanged
        'despues de un load, esto puede tronar
        If obvobex.controles_deshabilitados Then
            Exit Sub
        Else
            lineArray.estado = jEstado.Checked
            variacionEnSistema()
        End If
    End Sub

    Private Sub numerodeclusters_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numerodeclusters.ValueChanged
        If obvobex.controles_deshabilitados Then
            Exit Sub
        End If
        lineArray.numero_de_speakers = numerodeclusters.Value
        ' Points are recomputed right after the count changes, so the geometry matches the new
        ' speaker count before the response is recalculated.
        lineArray.actualizar_puntos()

        variacionEnSistema()
    End Sub


End Class
