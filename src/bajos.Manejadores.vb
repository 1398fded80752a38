' Keeps up to ten subwoofer slots in obvobex.subbajo (indices 1 to 10) in step with this form's
' controls, and draws the active slots onto the plan image in obvobex.PictureBox1. Each handler
' finds the control that fired by comparing sender with a slot-indexed array (mutes, fases, sets,
' borra, delay, gains) or reads every position box. It writes the values into the matching subbajo
' entries and then calls obvobex.variacion_respuesta_frecuencia, so every edit ends with that
' recalculation. Placement goes through nuevosubbajo, which sets obvobex.controles_deshabilitados
' to True only while it writes the slot's check box and X/Y boxes.
Partial Public Class bajos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws every active subwoofer onto the plan image. Slots run 1 to obvobex.numeromaximodesubbajos
    ''' and slot 0 is never filled.
    ''' </summary>
    Public Sub dibujasubbajos_respald()
        ' Second index per slot: 0 is the anchor for the number label, 1 to 4 are the outline
        ' corners, and 5 and 6 are the ends of one extra line. X goes through obvobex.ordenada and
        ' Y through obvobex.absisa, and each is rounded to whole pixels. Positions are computed
        ' for every slot, active or not.
        Dim locacion(obvobex.numeromaximodesubbajos, 6) As Point


        For i = 1 To obvobex.numeromaximodesubbajos
            ' Math.Round rounds halves to even, so 12.5 becomes 12 and 13.5 becomes 14.
            locacion(i, 0).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).x))
            locacion(i, 0).Y = Math.Round(obvobex.absisa(obvobex.subbajo(i).y))

            locacion(i, 1).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).p1.x))
            locacion(i, 1).Y = Math.Round(obvobex.absisa(obvobex.subbajo(i).p1.y))

            locacion(i, 2).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).p2.x))
            locacion(i, 2).Y = Math.Round(obvobex.absisa(obvobex.subbajo(i).p2.y))

            locacion(i, 3).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).p3.x))
            locacion(i, 3).Y = Math.Round(obvobex.absisa(obvobex.subbajo(i).p3.y))

            locacion(i, 4).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).p4.x))
            locacion(i, 4).Y = Math.Round(obvobex.absisa(obvobex.subbajo(i).p4.y))

            locacion(i, 5).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).p5.x))
            locacion(i, 5).Y = Math.Round(obvobex.absisa(obvobex.subbajo(i).p5.y))

            locacion(i, 6).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).p6.x))
            locacion(i, 6).Y = Math.Round(obvobex.absisa(obvobex.subbajo(i).p6.y))
        Next

        ' Drawing goes straight into the bitmap already shown. Assigning it back at the end makes
        ' the PictureBox show the result.
        Dim bmp As Bitmap = obvobex.PictureBox1.Image
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim cambiador = Color.White
        For i = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).estado Then
                g.DrawLine(obvobex.lapiz_sub, locacion(i, 1).X, locacion(i, 1).Y, locacion(i, 2).X, locacion(i, 2).Y)
                g.DrawLine(obvobex.lapiz_sub, locacion(i, 2).X, locacion(i, 2).Y, locacion(i, 3).X, locacion(i, 3).Y)
                g.DrawLine(obvobex.lapiz_sub, locacion(i, 3).X, locacion(i, 3).Y, locacion(i, 4).X, locacion(i, 4).Y)
                g.DrawLine(obvobex.lapiz_sub, locacion(i, 4).X, locacion(i, 4).Y, locacion(i, 1).X, locacion(i, 1).Y)
                g.DrawLine(obvobex.lapiz_sub, locacion(i, 5).X, locacion(i, 5).Y, locacion(i, 6).X, locacion(i, 6).Y)
            End If
        Next
        ' Text size follows the zoom, so factorzoom 2 gives a 10-point font.
        Dim fuente As New Font("arial", 5 * obvobex.factorzoom)

        For i = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).estado Then
                ' The label is the slot number, placed at point 0 plus the slot's own offset
                ' scaled by zoom. For example, lugarnumerox 3 at zoom 2 shifts it 6 pixels right.
                g.DrawString(i, fuente, obvobex.pinta_color_texto, locacion(i, 0).X + obvobex.subbajo(i).lugarnumerox * obvobex.factorzoom, locacion(i, 0).Y + obvobex.subbajo(i).lugarnumeroy * obvobex.factorzoom)
            End If
        Next
        g.DrawImage(bmp, 0, 0)
        ' The font and Graphics are released here, after all drawing is finished.
        fuente.Dispose()
        g.Dispose()
        obvobex.PictureBox1.Image = bmp


    End Sub
    ''' <summary>
    ''' All ten Y boxes share this handler. Whichever box fired, it copies every box into the model
    ''' and refreshes every slot's points.
    ''' </summary>
    Private Sub cajadelosy_valuechanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajay1_bajos.ValueChanged, cajay2_bajos.ValueChanged, cajay3_bajos.ValueChanged, cajay4_bajos.ValueChanged, cajay5_bajos.ValueChanged, cajay6_bajos.ValueChanged, cajay9_bajos.ValueChanged, cajay10_bajos.ValueChanged, cajay7_bajos.ValueChanged, cajay8_bajos.ValueChanged
        ' While obvobex.esmiprimeravezsubbajo is set, changes to the boxes are not copied into the
        ' model.
        If obvobex.esmiprimeravezsubbajo Then
            Exit Sub
        End If
        ' Uses this form's own numeromaximodesubbajos, not obvobex's.
        For i = 1 To numeromaximodesubbajos

            ' A model value is written only when it differs from the box, but actualizarp runs for
            ' every slot either way.
            If Not obvobex.subbajo(i).y = coordenaday(i).Value Then
                obvobex.subbajo(i).y = coordenaday(i).Value
            End If

            obvobex.subbajo(i).actualizarp()

        Next
        ' The recalculation runs once, after all ten slots are updated.
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' This is the X counterpart of the Y handler above, with the same skip flag and the same pass
    ''' over all slots.
    ''' </summary>
    Private Sub cajadelosx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajax1_bajos.ValueChanged, cajax2_bajos.ValueChanged, cajax3_bajos.ValueChanged, cajax4_bajos.ValueChanged, cajax5_bajos.ValueChanged, cajax6_bajos.ValueChanged, cajax9_bajos.ValueChanged, cajax10_bajos.ValueChanged, cajax7_bajos.ValueChanged, cajax8_bajos.ValueChanged
        If obvobex.esmiprimeravezsubbajo Then
            Exit Sub
        End If
        For i = 1 To numeromaximodesubbajos

            If Not obvobex.subbajo(i).x = coordenadax(i).Value Then
                obvobex.subbajo(i).x = coordenadax(i).Value
            End If
            obvobex.subbajo(i).actualizarp()
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Places a subwoofer at obvobex.xahora/obvobex.yahora. The boxes show the position divided by
    ''' obvobex.unidad_de_medida, e.g. 250 / 50 = 5.
    ''' </summary>
    Public Sub nuevosubbajo(ByVal cual As Integer)
        ' The slot is marked active before its points are rebuilt, so the recalculation at the
        ' next steps includes it.
        obvobex.subbajo(cual).estado = True
        obvobex.subbajo(cual).imagen.ubicacion.X = obvobex.xahora
        obvobex.subbajo(cual).imagen.ubicacion.Y = obvobex.yahora

        obvobex.subbajo(cual).imagen.actualizar_puntos()
        obvobex.variacion_respuesta_frecuencia()
        ' The flag is True only while the check box and X/Y boxes are written, and is set back to
        ' False right after.
        obvobex.controles_deshabilitados = True
        obvobex.controlBajosEstado(cual).Checked = True
        ' The boxes receive the position divided by the unit, the inverse of the multiplication in
        ' the overload below.
        obvobex.controlBajosX(cual).Value = obvobex.subbajo(cual).imagen.ubicacion.X / obvobex.unidad_de_medida
        obvobex.controlBajosY(cual).Value = obvobex.subbajo(cual).imagen.ubicacion.Y / obvobex.unidad_de_medida
        obvobex.controles_deshabilitados = False
    End Sub
    ''' <summary>
    ''' x and y are in the unit shown, as in the memory boxes, and are multiplied by
    ''' unidad_de_medida like the values of the X and Y boxes.
    ''' </summary>
    Public Sub nuevosubbajo(ByVal cual As Integer, ByVal x As Double, ByVal y As Double)
        obvobex.subbajo(cual).estado = True
        ' For example, x = 5 with unidad_de_medida 50 stores 250, and the box write below turns it
        ' back into 250 / 50 = 5.
        obvobex.subbajo(cual).imagen.ubicacion.X = x * obvobex.unidad_de_medida
        obvobex.subbajo(cual).imagen.ubicacion.Y = y * obvobex.unidad_de_medida

        obvobex.subbajo(cual).imagen.actualizar_puntos()
        obvobex.variacion_respuesta_frecuencia()
        obvobex.controles_deshabilitados = True
        obvobex.controlBajosEstado(cual).Checked = True
        obvobex.controlBajosX(cual).Value = obvobex.subbajo(cual).imagen.ubicacion.X / obvobex.unidad_de_medida
        obvobex.controlBajosY(cual).Value = obvobex.subbajo(cual).imagen.ubicacion.Y / obvobex.unidad_de_medida
        obvobex.controles_deshabilitados = False
    End Sub
    ''' <summary>
    ''' Draws a fixed white line from (10,10) to (100,100) on the plan image. A pen width of 0 makes
    ''' GDI+ draw it one pixel wide at any scale.
    ''' </summary>
    Public Sub dibuja_linea_de_prueba()

        Dim bmp As Bitmap = obvobex.PictureBox1.Image
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim cambiador = Color.White

        Dim p As New Pen(cambiador, 0)
        g.DrawLine(p, 10, 10, 100, 100)
        g.DrawImage(bmp, 0, 0)
        p.Dispose()
        g.Dispose()
        obvobex.PictureBox1.Image = bmp
        Return


    End Sub
    ''' <summary>
    ''' The loop checks all ten buttons but changes only the slot whose button is the sender. mute
    ''' flips between 1 and 0, and the button image changes with it.
    ''' </summary>
    Private Sub mute10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute10_bajos.Click, mute9_bajos.Click, mute8_bajos.Click, mute7_bajos.Click, mute6_bajos.Click, mute5_bajos.Click, mute4_bajos.Click, mute3_bajos.Click, mute2_bajos.Click, mute1_bajos.Click
        For i = 1 To 10
            If sender.Equals(mutes(i)) Then
                If obvobex.subbajo(i).mute = 1 Then
                    obvobex.subbajo(i).mute = 0
                    mutes(i).Image = bodega.muteon.Image
                Else
                    obvobex.subbajo(i).mute = 1
                    mutes(i).Image = bodega.muteoff.Image
                End If
            End If
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Polarity toggles between 0 and π radians, a half-cycle phase shift. Any value other than 0
    ''' is reset to 0.
    ''' </summary>
    Private Sub cambiodefase(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fase10_bajos.Click, fase9_bajos.Click, fase8_bajos.Click, fase7_bajos.Click, fase6_bajos.Click, fase5_bajos.Click, fase4_bajos.Click, fase3_bajos.Click, fase2_bajos.Click, fase1_bajos.Click
        For i = 1 To 10
            If sender.Equals(fases(i)) Then
                If obvobex.subbajo(i).polaridad = 0 Then
                    obvobex.subbajo(i).polaridad = Math.PI
                    fases(i).Image = bodega.faseinv.Image
                Else
                    obvobex.subbajo(i).polaridad = 0
                    fases(i).Image = bodega.faseok.Image
                End If

            End If

        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Only the first mute button has this hover tooltip.
    ''' </summary>
    Private Sub mute1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles mute1_bajos.MouseHover
        ToolTip1.Show("   Silencia el altavoz asociado.", mute1_bajos)
    End Sub
    ''' <summary>
    ''' cual stays 0 if no set button matches the sender.
    ''' </summary>
    Private Sub set9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles set9.Click, set8.Click, set7.Click, set6.Click, set5.Click, set4.Click, set3.Click, set2.Click, set10.Click, set1.Click
        Dim cual As Integer
        For i = 1 To 10
            If sender.Equals(sets(i)) Then
                cual = i
            End If
        Next
        ' Val reads the leading number of each memory box, so "3.5m" gives 3.5 and non-numeric
        ' text gives 0. The overload then scales the values by unidad_de_medida.
        nuevosubbajo(cual, Val(obvobex.xmemoria.Text), Val(obvobex.ymemoria.Text))
    End Sub
    ''' <summary>
    ''' Deleting a slot deactivates it, then zeroes and disables its X and Y boxes. The other slots
    ''' are left as they are.
    ''' </summary>
    Private Sub borra10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borra9.Click, borra8.Click, borra7.Click, borra6.Click, borra5.Click, borra4.Click, borra3.Click, borra2.Click, borra1.Click, borra10.Click
        For i = 1 To 10
            If sender.Equals(borra(i)) Then
                obvobex.subbajo(i).estado = False
                coordenadax(i).Value = 0
                coordenaday(i).Value = 0
                coordenadax(i).Enabled = False
                coordenaday(i).Enabled = False
            End If

        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Only the delay of the sender's slot is copied from its box.
    ''' </summary>
    Private Sub delay9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay9_bajos.ValueChanged, delay8_bajos.ValueChanged, delay7_bajos.ValueChanged, delay6_bajos.ValueChanged, delay5_bajos.ValueChanged, delay4_bajos.ValueChanged, delay3_bajos.ValueChanged, delay2_bajos.ValueChanged, delay10_bajos.ValueChanged, delay1_bajos.ValueChanged
        For i = 1 To 10
            If sender.Equals(delay(i)) Then
                obvobex.subbajo(i).delay = delay(i).Value
            End If
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Only the gain of the sender's slot is copied from its box.
    ''' </summary>
    Private Sub gain1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain9_bajos.ValueChanged, gain8_bajos.ValueChanged, gain7_bajos.ValueChanged, gain6_bajos.ValueChanged, gain5_bajos.ValueChanged, gain4_bajos.ValueChanged, gain3_bajos.ValueChanged, gain2_bajos.ValueChanged, gain10_bajos.ValueChanged, gain1_bajos.ValueChanged
        For i = 1 To 10
            If sender.Equals(gains(i)) Then
                obvobex.subbajo(i).gain = gains(i).Value
            End If
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Applies the same clearing as the per-slot delete button to all ten slots, then recalculates
    ''' once.
    ''' </summary>
    Private Sub subs_destruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subs_destruction.Click
        For i = 1 To 10
            obvobex.subbajo(i).estado = False
            coordenadax(i).Value = 0
            coordenaday(i).Value = 0
            coordenadax(i).Enabled = False
            coordenaday(i).Enabled = False
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' If any slot has mute 0, every slot is set to 1. Only when all ten are already 1 are they all
    ''' set back to 0. For example, with slots 1 to 9 at 1 and slot 10 at 0, all ten become 1.
    ''' </summary>
    Private Sub mute_master_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_master_bajos.Click
        Dim flag_mutes As Boolean
        For i = 1 To 10
            If obvobex.subbajo(i).mute = 0 Then
                flag_mutes = True
            End If
        Next
        If flag_mutes Then
            mute_master_bajos.Image = bodega.muteoff.Image
            For i = 1 To 10
                mutes(i).Image = bodega.muteoff.Image
                obvobex.subbajo(i).mute = 1
            Next
        Else
            mute_master_bajos.Image = bodega.muteon.Image
            For i = 1 To 10
                mutes(i).Image = bodega.muteon.Image
                obvobex.subbajo(i).mute = 0
            Next
        End If
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' The master gain is copied into all ten slots, active or not.
    ''' </summary>
    Private Sub gain_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master_bajos.ValueChanged
        For i = 1 To 10
            obvobex.subbajo(i).gain_master = gain_master_bajos.Value
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' The master delay is copied into all ten slots, active or not.
    ''' </summary>
    Private Sub delay_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master_bajos.ValueChanged
        For i = 1 To 10
            obvobex.subbajo(i).delay_master = delay_master_bajos.Value
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub
End Class
