' Binds sixteen groups of per-cabinet controls (phase, mute, delay, gain, rotation, X and Y) into
' index-based arrays on load. It then fills them from the shared obvobex.speaker and
' obvobex.arrayelipsis state. User edits flow the other way: they write into that shared state,
' rebuild the speaker positions as a chain where each cabinet starts at the previous cabinet's p4
' point, and refresh the coordinate boxes and, when shown, the instalacion view. The shared
' obvobex.esmiprimeravez flag must stay True while Load fills the controls and become False only
' afterwards, so the rotation handlers ignore those programmatic assignments.
Partial Public Class array
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' End stops the whole process at once, so no FormClosing or other close events run for any
    ''' open form.
    ''' </summary>
    Public Sub exito()
        End

    End Sub


    Private Sub array_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 of each control array is never used, so the arrays line up with obvobex.speaker(i)
        ' for cabinets 1 to 16.
        fases(1) = fase1
        fases(2) = fase2
        fases(3) = fase3
        fases(4) = fase4
        fases(5) = fase5
        fases(6) = fase6
        fases(7) = fase7
        fases(8) = fase8
        fases(9) = fase9
        fases(10) = fase10
        fases(11) = fase11
        fases(12) = fase12
        fases(13) = fase13
        fases(14) = fase14
        fases(15) = fase15
        fases(16) = fase16

        mutes(1) = mute1
        mutes(2) = mute2
        mutes(3) = mute3
        mutes(4) = mute4
        mutes(5) = mute5
        mutes(6) = mute6
        mutes(7) = mute7
        mutes(8) = mute8
        mutes(9) = mute9
        mutes(10) = mute10
        mutes(11) = mute11
        mutes(12) = mute12
        mutes(13) = mute13
        mutes(14) = mute14
        mutes(15) = mute15
        mutes(16) = mute16

        delay(1) = delay1
        delay(2) = delay2
        delay(3) = delay3
        delay(4) = delay4
        delay(5) = delay5
        delay(6) = delay6
        delay(7) = delay7
        delay(8) = delay8
        delay(9) = delay9
        delay(10) = delay10
        delay(11) = delay11
        delay(12) = delay12
        delay(13) = delay13
        delay(14) = delay14
        delay(15) = delay15
        delay(16) = delay16


        ganancia(1) = gain1
        ganancia(2) = gain2
        ganancia(3) = gain3
        ganancia(4) = gain4
        ganancia(5) = gain5
        ganancia(6) = gain6
        ganancia(7) = gain7
        ganancia(8) = gain8
        ganancia(9) = gain9
        ganancia(10) = gain10
        ganancia(11) = gain11
        ganancia(12) = gain12
        ganancia(13) = gain13
        ganancia(14) = gain14
        ganancia(15) = gain15
        ganancia(16) = gain16


        rotaciones(1) = rotacion1
        rotaciones(2) = rotacion2
        rotaciones(3) = rotacion3
        rotaciones(4) = rotacion4
        rotaciones(5) = rotacion5
        rotaciones(6) = rotacion6
        rotaciones(7) = rotacion7
        rotaciones(8) = rotacion8
        rotaciones(9) = rotacion9
        rotaciones(10) = rotacion10
        rotaciones(11) = rotacion11
        rotaciones(12) = rotacion12
        rotaciones(13) = rotacion13
        rotaciones(14) = rotacion14
        rotaciones(15) = rotacion15
        rotaciones(16) = rotacion16


        coordenadax(1) = cajax1
        coordenadax(2) = cajax2
        coordenadax(3) = cajax3
        coordenadax(4) = cajax4
        coordenadax(5) = cajax5
        coordenadax(6) = cajax6
        coordenadax(7) = cajax7
        coordenadax(8) = cajax8
        coordenadax(9) = cajax9
        coordenadax(10) = cajax10
        coordenadax(11) = cajax11
        coordenadax(12) = cajax12
        coordenadax(13) = cajax13
        coordenadax(14) = cajax14
        coordenadax(15) = cajax15
        coordenadax(16) = cajax16
        coordenaday(1) = cajay1
        coordenaday(2) = cajay2
        coordenaday(3) = cajay3
        coordenaday(4) = cajay4
        coordenaday(5) = cajay5
        coordenaday(6) = cajay6
        coordenaday(7) = cajay7
        coordenaday(8) = cajay8
        coordenaday(9) = cajay9
        coordenaday(10) = cajay10
        coordenaday(11) = cajay11
        coordenaday(12) = cajay12
        coordenaday(13) = cajay13
        coordenaday(14) = cajay14
        coordenaday(15) = cajay15
        coordenaday(16) = cajay16

        ' Setting these fires their ValueChanged handlers, which return straight away because each
        ' value already matches speaker 1's position.
        xsuperior.Value = obvobex.speaker(1).x
        ysuperior.Value = obvobex.speaker(1).y

        Dim i As Integer

        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces

            ' Only the mute and inverted-phase cases change an image; any other value leaves the
            ' designer's default image in place.
            If obvobex.speaker(i).mute = 0 Then

                mutes(i).Image = bodega.muteon.Image

            End If

            If obvobex.speaker(i).polaridad = Math.PI Then

                fases(i).Image = bodega.faseinv.Image

            End If

            ganancia(i).Value = obvobex.speaker(i).gain

            delay(i).Value = obvobex.speaker(i).delay

        Next


        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' Only active cabinets get coordinates here; boxes for inactive ones keep whatever
            ' text they had.
            If obvobex.speaker(i).estado Then
                coordenadax(i).Text = obvobex.speaker(i).x
                coordenaday(i).Text = obvobex.speaker(i).y
            End If

        Next


        ' The numerodeclusters handler returns at once here, because the value equals
        ' numerodealtavoces.
        numerodeclusters.Value = obvobex.arrayelipsis.numerodealtavoces


        ' Each assignment fires cambioderotacion. The handler returns early while
        ' obvobex.esmiprimeravez is True, which avoids rebuilding the chain up to 16 times.
        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            rotaciones(i).Value = obvobex.speaker(i).imagen.rotacion_propia
        Next

        ' This must happen while esmiprimeravez is still True, so the handler returns instead of
        ' rebuilding the chain; clearing the flag only afterwards lets later user edits take
        ' effect.
        rotaciontotal.Value = obvobex.arrayelipsis.rotaciontotal
        obvobex.esmiprimeravez = False

    End Sub


    Private Sub ActualizarAltavocesArray()
    End Sub



    Private Sub xsuperior_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xsuperior.ValueChanged
        ' The early return skips a move when the control already equals speaker 1's X, which is
        ' the case when Load sets it.
        If xsuperior.Value = obvobex.speaker(1).x Then
            Return
        End If


        ' Both current control values are passed, so a change to X keeps the existing Y and the
        ' reverse; the coordinate refresh is the one on arrayelipsis, not this form's method.
        obvobex.arrayelipsis.moverelarray(xsuperior.Value, ysuperior.Value)
        obvobex.arrayelipsis.actualizarcoordenadas()
    End Sub

    Private Sub ysuperior_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ysuperior.ValueChanged
        If ysuperior.Value = obvobex.speaker(1).y Then
            Return
        End If
        obvobex.arrayelipsis.moverelarray(xsuperior.Value, ysuperior.Value)
        obvobex.arrayelipsis.actualizarcoordenadas()

    End Sub

    Private Sub actualizararray(ByVal parametro1 As Double, ByVal quedatocambia As Integer)
        If quedatocambia = 1 Then
        End If

    End Sub


    Private Sub numerodeclusters_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numerodeclusters.ValueChanged

        Dim i As Integer
        Dim valor As Integer = numerodeclusters.Value

        ' Without this check, the assignment made during Load would recompute the whole array.
        If numerodeclusters.Value = obvobex.arrayelipsis.numerodealtavoces Then
            Return
        End If
        ' Values below 1 are clamped, so at least one cabinet always stays active; writing 1 back
        ' into the control fires this handler again.
        If numerodeclusters.Value < 1 Then
            valor = 1
            numerodeclusters.Value = 1

        End If


        ' Cabinets 1 to valor are marked active before calculaarray runs, with speaker 1's current
        ' position as the anchor.
        obvobex.arrayelipsis.numerodealtavoces = valor
        For i = 1 To valor
            obvobex.speaker(i).estado = True
        Next

        obvobex.arrayelipsis.calculaarray(obvobex.speaker(1).x, obvobex.speaker(1).y)


        ' Every cabinet past the new count is switched off, for example 5 to 16 when valor is 4.
        For i = valor + 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(i).estado = False
        Next


        ' Every cabinet is recalculated, inactive ones included, so their stored points stay
        ' consistent.
        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(i).actualizarp()
        Next


        ' Inactive cabinets get blank coordinate boxes, so the list shows only the active count.
        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            If obvobex.speaker(i).estado Then
                coordenadax(i).Text = obvobex.speaker(i).x
                coordenaday(i).Text = obvobex.speaker(i).y
            Else
                coordenadax(i).Text = ""
                coordenaday(i).Text = ""

            End If

        Next

        obvobex.variacion_respuesta_frecuencia()


        If instalacion.Visible Then

            ' Zoom grows with the cabinet count but never drops below 1: 8 cabinets give about
            ' 1.51, while 4 give about 0.75, which is clamped to 1.
            obvobex.zoom_actual_instalacion = obvobex.arrayelipsis.numerodealtavoces / 5.3



            If obvobex.zoom_actual_instalacion < 1 Then
                obvobex.zoom_actual_instalacion = 1
            End If

            instalacion.factorzoom = obvobex.zoom_actual_instalacion




            ' The offset is 100 plus 20 for each cabinet beyond 6, with a floor of 100: 10
            ' cabinets give 180, and 4 would give 60, which is raised to 100.
            instalacion.superx = 100 + (obvobex.arrayelipsis.numerodealtavoces - 6) * 20

            If instalacion.superx < 100 Then
                instalacion.superx = 100
            End If

            instalacion.actualizaydibuja()
            instalacion.actualizarejillas()


        End If




    End Sub


    ''' <summary>
    ''' A single handler serves all sixteen rotation controls, and it copies every control's value
    ''' rather than only the sender's, so one edit resyncs all cabinets.
    ''' </summary>
    Private Sub cambioderotacion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rotacion1.ValueChanged, rotacion2.ValueChanged, rotacion3.ValueChanged, rotacion4.ValueChanged, rotacion5.ValueChanged, rotacion6.ValueChanged, rotacion7.ValueChanged, rotacion8.ValueChanged, rotacion9.ValueChanged, rotacion10.ValueChanged, rotacion11.ValueChanged, rotacion12.ValueChanged, rotacion13.ValueChanged, rotacion14.ValueChanged, rotacion15.ValueChanged, rotacion16.ValueChanged

        If obvobex.esmiprimeravez Then
            Return
        End If

        Dim i As Integer

        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces

            obvobex.speaker(i).imagen.rotacion = rotaciones(i).Value
            obvobex.speaker(i).imagen.rotacion_propia = rotaciones(i).Value

        Next


        ' Speaker 1 is recomputed first because each later cabinet is placed at the p4 point of
        ' the one before it; reversing the order would place cabinets using stale points.
        obvobex.speaker(1).actualizarp()

        For i = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(i).x = obvobex.speaker(i - 1).p4.x
            obvobex.speaker(i).y = obvobex.speaker(i - 1).p4.y

            obvobex.speaker(i).actualizarp()

        Next

        actualizarcoordenadas()

        obvobex.variacion_respuesta_frecuencia()
        If instalacion.Visible Then
            instalacion.actualizaydibuja()
        End If
    End Sub
    Public Sub rotaciontotal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rotaciontotal.ValueChanged

        If obvobex.esmiprimeravez Then
            Return
        End If


        ' The new total rotation is stored before the chain is rebuilt, so each actualizarp call
        ' can see it.
        obvobex.arrayelipsis.rotaciontotal = rotaciontotal.Value

        obvobex.speaker(1).actualizarp()

        For i = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(i).x = obvobex.speaker(i - 1).p4.x
            obvobex.speaker(i).y = obvobex.speaker(i - 1).p4.y

            obvobex.speaker(i).actualizarp()

        Next


        actualizarcoordenadas()

        obvobex.variacion_respuesta_frecuencia()
        If instalacion.Visible Then
            instalacion.actualizaydibuja()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the same position chain as the rotation handlers but refreshes neither the
    ''' coordinate boxes nor the drawing; a caller that needs those must call actualizarcoordenadas
    ''' and redraw itself.
    ''' </summary>
    Public Sub cambioderotaciontotal()
        obvobex.speaker(1).actualizarp()

        For i = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(i).x = obvobex.speaker(i - 1).p4.x
            obvobex.speaker(i).y = obvobex.speaker(i - 1).p4.y

            obvobex.speaker(i).actualizarp()

        Next
    End Sub

    Public Sub actualizarcoordenadas()

        ' The loop runs up to the maximum rather than the active count, so boxes for cabinets that
        ' were just switched off get cleared.
        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces

            If obvobex.speaker(i).estado Then

                coordenadax(i).Text = obvobex.speaker(i).x
                coordenaday(i).Text = obvobex.speaker(i).y
            Else
                coordenadax(i).Text = ""
                coordenaday(i).Text = ""
            End If



        Next

    End Sub


    Private Sub array_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Setting the flag back to True means the next Load's rotation assignments are ignored,
        ' just as on the first opening.
        obvobex.esmiprimeravez = True
    End Sub

    Private Sub vScroll_change()
        MsgBox("hola")
    End Sub

End Class
