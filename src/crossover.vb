''' <summary>
''' A form that keeps obvobex's crossover fields in step with its controls. The filter type sets the
''' attenuation at the cutoff, the order sets the slope, and the slider sets the nominal cutoff.
''' After any change, the handler shifts the nominal cutoff up and down by attenuation/slope octaves
''' and then calls variacion_respuesta_frecuencia. Each handler reads the values the others last
''' stored on obvobex.
''' </summary>
Public Class crossover

    ''' <summary>
    ''' This runs for both the radio being cleared and the one being set. If none is checked, the
    ''' attenuation keeps its previous value.
    ''' </summary>
    Private Sub linkwitz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkwitz.CheckedChanged, butterworth.CheckedChanged, bessel.CheckedChanged

        ' dB of attenuation at the cutoff for each filter type.
        If (linkwitz.Checked = True) Then
            obvobex.atenuacionpuntodecorte = 6
        ElseIf (butterworth.Checked = True) Then
            obvobex.atenuacionpuntodecorte = 3
        ElseIf (bessel.Checked = True) Then
            obvobex.atenuacionpuntodecorte = 8
        End If

        ' Shift by attenuation/slope octaves, e.g. 6 dB at 24 dB/oct and 110 Hz: 110*2^0.25 ≈
        ' 130.8 Hz and 110/1.189 ≈ 92.5 Hz.
        obvobex.fdecorterealsuperior = (2 ^ (obvobex.atenuacionpuntodecorte / obvobex.pendiente)) * obvobex.fdecorte
        obvobex.fdecorterealinferior = (obvobex.fdecorte) / (2 ^ (obvobex.atenuacionpuntodecorte / obvobex.pendiente))

        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub orden1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles orden1.CheckedChanged, orden2.CheckedChanged, orden3.CheckedChanged, orden4.CheckedChanged

        Dim cant As Integer

        If (orden1.Checked = True) Then
            cant = 1
        ElseIf (orden2.Checked = True) Then
            cant = 2
        ElseIf (orden3.Checked = True) Then
            cant = 3
        ElseIf (orden4.Checked = True) Then
            cant = 4
        End If

        ' dB per octave, 6 per order.
        obvobex.pendiente = 6 * cant

        ' With order 1 (6 dB/oct) and Butterworth (3 dB) at 110 Hz, the factor is 2^0.5 ≈ 1.414,
        ' giving about 155.6 Hz and 77.8 Hz.
        obvobex.fdecorterealsuperior = (2 ^ (obvobex.atenuacionpuntodecorte / obvobex.pendiente)) * obvobex.fdecorte
        obvobex.fdecorterealinferior = (obvobex.fdecorte) / (2 ^ (obvobex.atenuacionpuntodecorte / obvobex.pendiente))

        obvobex.variacion_respuesta_frecuencia()

    End Sub

    Private Sub crossover_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        frecorte.Minimum = 90
        ' Set before Value, since 110 exceeds the default Maximum of 100. Setting Value fires
        ' frecorte_ValueChanged.
        frecorte.Maximum = 130
        frecorte.Value = 110

    End Sub

    Private Sub frecorte_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frecorte.ValueChanged

        ' The nominal cutoff is stored here so the type and order handlers later shift from it.
        ' Load limits it to 90–130.
        obvobex.fdecorte = Convert.ToDouble(frecorte.Value)
        obvobex.fdecorterealsuperior = Convert.ToDouble(frecorte.Value) * (2 ^ (obvobex.atenuacionpuntodecorte / obvobex.pendiente))
        obvobex.fdecorterealinferior = Convert.ToDouble(frecorte.Value) / (2 ^ (obvobex.atenuacionpuntodecorte / obvobex.pendiente))
        ' This is called only after all three cutoff fields are updated.
        obvobex.variacion_respuesta_frecuencia()

    End Sub
End Class
