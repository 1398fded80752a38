''' <summary>
''' Copies model state into the on-screen controls. inicializar must run before actualizar: it
''' creates the ten audience controls and the line-array control that actualizar later refreshes.
''' actualizar then writes each sub and mic value into the obvobex controls. While writing, each
''' copy routine sets obvobex.controles_deshabilitados and afterwards restores the value it found,
''' so ValueChanged handlers that check that flag ignore these programmatic writes.
''' </summary>
Public Class Controles
    Public Shared controlLineArray As control_de_line_array
    ''' <summary>
    ''' Arrays are declared with upper bound 10 and used from index 1, so element 0 stays Nothing.
    ''' </summary>
    Public Shared controlAudiencia(10) As Control_de_audiencia
    Public Shared Sub inicializar()
        For i% = 1 To 10
            controlAudiencia(i%) = New Control_de_audiencia
            ' Each control is told its own 1-based slot number.
            controlAudiencia(i%).miNumero = i%
        Next
        controlLineArray = New control_de_line_array

    End Sub
    Public Shared Sub actualizar()
        For i% = 1 To 10
            controlAudiencia(i%).actualizar()
        Next
        controlLineArray.actualizar()
        controlBajos_Actualizar()
        controlMics_Actualizar()
    End Sub
    
    Private Shared Sub controlMics_Actualizar()
        ' The previous flag value is saved rather than cleared at the end, so a caller that had
        ' already set the flag still has it set afterwards.
        Dim deshabilitacionEstaba As Boolean = obvobex.controles_deshabilitados
        obvobex.controles_deshabilitados = True
        For i% = 1 To 10
            obvobex.controlMicsEstado(i%).Checked = obvobex.mic(i%).estado
            ' Stored positions are divided by unidad_de_medida for display; a stored x of 300 with
            ' unidad_de_medida 100 shows 3.
            obvobex.controlMicsX(i%).Value = obvobex.mic(i%).x / obvobex.unidad_de_medida
            obvobex.controlMicsY(i%).Value = obvobex.mic(i%).y / obvobex.unidad_de_medida
        Next
        obvobex.controles_deshabilitados = deshabilitacionEstaba
    End Sub
    Private Shared Sub controlBajos_Actualizar()
        Dim deshabilitacionEstaba As Boolean = obvobex.controles_deshabilitados
        obvobex.controles_deshabilitados = True
        For i% = 1 To 16
            obvobex.controlBajosEstado(i%).Checked = obvobex.subbajo(i%).estado
            ' A mute value of 1 shows the muteoff image and any other value shows muteon, the same
            ' pairing the line-array mute toggle uses.
            If obvobex.subbajo(i%).mute = 1 Then
                obvobex.controlBajosMute(i%).Image = bodega.muteoff.Image
            Else
                obvobex.controlBajosMute(i%).Image = bodega.muteon.Image
            End If
            If obvobex.subbajo(i%).polaridad = 0 Then
                obvobex.controlBajosPolaridad(i%).Image = bodega.faseok.Image
            Else
                obvobex.controlBajosPolaridad(i%).Image = bodega.faseinv.Image
            End If
            obvobex.controlBajosX(i%).Value = obvobex.subbajo(i%).imagen.ubicacion.X / obvobex.unidad_de_medida
            obvobex.controlBajosY(i%).Value = obvobex.subbajo(i%).imagen.ubicacion.Y / obvobex.unidad_de_medida
            ' Rotation, gain and delay are copied without the unit scaling applied to X and Y.
            obvobex.controlBajosRotacion(i%).Value = obvobex.subbajo(i%).imagen.rotacion
            obvobex.controlBajosGain(i%).Value = obvobex.subbajo(i%).gain
            obvobex.controlBajosDelay(i%).Value = obvobex.subbajo(i%).delay
            obvobex.controlBajosModelo(i%).Text = obvobex.subbajo(i%).model.name

        Next
        obvobex.controles_deshabilitados = deshabilitacionEstaba

    End Sub
End Class
