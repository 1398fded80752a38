' Turns value changes and clicks on the sixteen per-speaker control families of the array form
' into changes on the shared obvobex.speaker entries, then asks obvobex to recompute the frequency
' response. Each handler serves a whole family and finds the sender's index by scanning the
' ganancia, delay, mutes or fases lookup arrays, so those arrays must hold the same controls in
' the same slots as the Handles lists. Button images are swapped together with the stored flag, so
' the icon follows the stored state.
Partial Public Class array
    Inherits System.Windows.Forms.Form

    Private Sub cambia_ganancia_altavozarray(ByVal sender As Object, ByVal e As EventArgs) Handles gain1.ValueChanged, gain2.ValueChanged, gain3.ValueChanged, gain4.ValueChanged, gain5.ValueChanged, gain6.ValueChanged, gain7.ValueChanged, gain8.ValueChanged, gain9.ValueChanged, gain10.ValueChanged, gain11.ValueChanged, gain12.ValueChanged, gain13.ValueChanged, gain14.ValueChanged, gain15.ValueChanged, gain16.ValueChanged

        ' The scan runs from 1 to numeromaximodealtavoces (16 by default) and compares by
        ' reference; a sender found at ganancia(5), for example, writes speaker(5).gain.
        For k = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            If sender.Equals(ganancia(k)) Then obvobex.speaker(k).gain = Convert.ToDouble(ganancia(k).Value)

        Next
        ' Runs once after the scan, even if no slot matched, so one control change triggers one
        ' response update.
        obvobex.variacion_respuesta_frecuencia()
        

    End Sub
    Private Sub cambia_delay_altavozarray(ByVal sender As Object, ByVal e As EventArgs) Handles delay8.ValueChanged, delay7.ValueChanged, delay6.ValueChanged, delay5.ValueChanged, delay4.ValueChanged, delay3.ValueChanged, delay2.ValueChanged, delay1.ValueChanged, delay9.ValueChanged, delay10.ValueChanged, delay11.ValueChanged, delay12.ValueChanged, delay13.ValueChanged, delay14.ValueChanged, delay15.ValueChanged, delay16.ValueChanged

        For k = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            If sender.Equals(delay(k)) Then obvobex.speaker(k).delay = Convert.ToDouble(delay(k).Value)
        Next
        obvobex.variacion_respuesta_frecuencia()

    End Sub
    Private Sub mute_array(ByVal sender As Object, ByVal e As EventArgs) Handles mute1.Click, mute2.Click, mute3.Click, mute4.Click, mute5.Click, mute6.Click, mute7.Click, mute8.Click, mute9.Click, mute10.Click, mute11.Click, mute12.Click, mute13.Click, mute14.Click, mute15.Click, mute16.Click
        For k = 1 To obvobex.arrayelipsis.numeromaximodealtavoces

            If sender.Equals(mutes(k)) Then
                ' Mute is a 0/1 flag toggled per click: 1 becomes 0 and shows muteon, and any
                ' other value becomes 1 and shows muteoff. mute_master_Click uses the same
                ' pairing.
                If obvobex.speaker(k).mute = 1 Then
                    obvobex.speaker(k).mute = 0
                    mutes(k).Image = bodega.muteon.Image
                Else
                    obvobex.speaker(k).mute = 1
                    mutes(k).Image = bodega.muteoff.Image

                End If
                

            End If
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub
    Private Sub cambiodepolaridad_altavozarray(ByVal sender As Object, ByVal e As EventArgs) Handles fase1.Click, fase2.Click, fase3.Click, fase4.Click, fase5.Click, fase6.Click, fase7.Click, fase8.Click, fase9.Click, fase10.Click, fase11.Click, fase12.Click, fase13.Click, fase14.Click, fase15.Click, fase16.Click
        For k = 1 To obvobex.arrayelipsis.numeromaximodealtavoces

            If sender.Equals(fases(k)) Then
                ' Polarity holds a phase in radians: exactly 0 flips to π (the literal equals
                ' Math.PI, half a cycle) and shows faseinv, while any other value resets to 0 and
                ' shows faseok.
                If obvobex.speaker(k).polaridad = 0 Then
                    obvobex.speaker(k).polaridad = 3.141592653589793
                    fases(k).Image = bodega.faseinv.Image
                Else
                    obvobex.speaker(k).polaridad = 0
                    fases(k).Image = bodega.faseok.Image
                End If


            End If
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub mute_master_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_master.Click
        ' The master button overrides every slot up to the maximum, whatever each speaker's own
        ' mute was. Turning mute_master off sets all flags to 1 with muteoff images, and turning
        ' it on sets all to 0 with muteon. Per-speaker clicks made later do not change
        ' mute_master.
        If obvobex.arrayelipsis.mute_master = True Then
            obvobex.arrayelipsis.mute_master = False
            mute_master.Image = bodega.muteoff.Image
            For r = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
                mutes(r).Image = bodega.muteoff.Image
                obvobex.speaker(r).mute = 1

            Next
        Else
            obvobex.arrayelipsis.mute_master = True
            mute_master.Image = bodega.muteon.Image
            For r = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
                mutes(r).Image = bodega.muteon.Image
                obvobex.speaker(r).mute = 0
            Next
        End If
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub gain_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master.ValueChanged
        For r = 1 To obvobex.arrayelipsis.numeromaximodealtavoces

        Next

        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub delay_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master.ValueChanged
        For r = 1 To obvobex.arrayelipsis.numeromaximodealtavoces

        Next


        obvobex.variacion_respuesta_frecuencia()
    End Sub
End Class
