' Edits and draws the subwoofer settings stored in obvobex.subbajo: position, rotation, gain,
' delay, mute and polarity. On load, the designer controls are copied into indexed arrays so that
' slot i of each array matches subbajo(i), and they are then filled from the model. The
' esmiprimeravezsubbajo flag is cleared at the end of loading and set again on closing. The
' rotation handler checks it, so that filling the controls does not write back into the model.
' Rotation edits push every rotation into the model, recompute each subwoofer and redraw the
' field; dibujasubbajos paints the active ones onto the shared picture.
Partial Public Class bajos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control arrays must be filled before the loops below index them. Mute and polarity
    ''' images are only changed for muted or inverted subwoofers; the others keep whatever image the
    ''' designer gave them.
    ''' </summary>
    Private Sub array_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gain_master_bajos.Value = obvobex.subbajo(1).gain_master
        delay_master_bajos.Value = obvobex.subbajo(1).delay_master

        ' Only slots 1 to 10 are filled and slot 0 is left empty, so the loops that run to
        ' numeromaximodesubbajos need it to be at most 10.
        borra(1) = borra1
        borra(2) = borra2
        borra(3) = borra3
        borra(4) = borra4
        borra(5) = borra5
        borra(6) = borra6
        borra(7) = borra7
        borra(8) = borra8
        borra(9) = borra9
        borra(10) = borra10

        sets(1) = set1
        sets(2) = set2
        sets(3) = set3
        sets(4) = set4
        sets(5) = set5
        sets(6) = set6
        sets(7) = set7
        sets(8) = set8
        sets(9) = set9
        sets(10) = set10

        delay(1) = delay1_bajos
        delay(2) = delay2_bajos
        delay(3) = delay3_bajos
        delay(4) = delay4_bajos
        delay(5) = delay5_bajos
        delay(6) = delay6_bajos
        delay(7) = delay7_bajos
        delay(8) = delay8_bajos
        delay(9) = delay9_bajos
        delay(10) = delay10_bajos

        gains(1) = gain1_bajos
        gains(2) = gain2_bajos
        gains(3) = gain3_bajos
        gains(4) = gain4_bajos
        gains(5) = gain5_bajos
        gains(6) = gain6_bajos
        gains(7) = gain7_bajos
        gains(8) = gain8_bajos
        gains(9) = gain9_bajos
        gains(10) = gain10_bajos

        fases(1) = fase1_bajos
        fases(2) = fase2_bajos
        fases(3) = fase3_bajos
        fases(4) = fase4_bajos
        fases(5) = fase5_bajos
        fases(6) = fase6_bajos
        fases(7) = fase7_bajos
        fases(8) = fase8_bajos
        fases(9) = fase9_bajos
        fases(10) = fase10_bajos

        mutes(1) = mute1_bajos
        mutes(2) = mute2_bajos
        mutes(3) = mute3_bajos
        mutes(4) = mute4_bajos
        mutes(5) = mute5_bajos
        mutes(6) = mute6_bajos
        mutes(7) = mute7_bajos
        mutes(8) = mute8_bajos
        mutes(9) = mute9_bajos
        mutes(10) = mute10_bajos

        rotaciones(1) = rotacion1_bajos
        rotaciones(2) = rotacion2_bajos
        rotaciones(3) = rotacion3_bajos
        rotaciones(4) = rotacion4_bajos
        rotaciones(5) = rotacion5_bajos
        rotaciones(6) = rotacion6_bajos
        rotaciones(7) = rotacion7_bajos
        rotaciones(8) = rotacion8_bajos
        rotaciones(9) = rotacion9_bajos
        rotaciones(10) = rotacion10_bajos

        coordenadax(1) = cajax1_bajos
        coordenadax(2) = cajax2_bajos
        coordenadax(3) = cajax3_bajos
        coordenadax(4) = cajax4_bajos
        coordenadax(5) = cajax5_bajos
        coordenadax(6) = cajax6_bajos
        coordenadax(7) = cajax7_bajos
        coordenadax(8) = cajax8_bajos
        coordenadax(9) = cajax9_bajos
        coordenadax(10) = cajax10_bajos

        coordenaday(1) = cajay1_bajos
        coordenaday(2) = cajay2_bajos
        coordenaday(3) = cajay3_bajos
        coordenaday(4) = cajay4_bajos
        coordenaday(5) = cajay5_bajos
        coordenaday(6) = cajay6_bajos
        coordenaday(7) = cajay7_bajos
        coordenaday(8) = cajay8_bajos
        coordenaday(9) = cajay9_bajos
        coordenaday(10) = cajay10_bajos

        ' Only active subwoofers get their coordinates loaded and their boxes enabled; inactive
        ' ones stay in their designer state here, unlike in actualizarcoordenadas.
        For i = 1 To numeromaximodesubbajos
            If obvobex.subbajo(i).estado = True Then
                coordenadax(i).Value = obvobex.subbajo(i).x
                coordenaday(i).Value = obvobex.subbajo(i).y
                coordenadax(i).Enabled = True
                coordenaday(i).Enabled = True
            End If
        Next

        ' Rotation, gain and delay are loaded for every subwoofer, active or not. Each rotation
        ' assignment raises cambioderotacion, which returns early while esmiprimeravezsubbajo is
        ' True.
        For i = 1 To numeromaximodesubbajos
            rotaciones(i).Value = obvobex.subbajo(i).rotacion
            gains(i).Value = obvobex.subbajo(i).gain
            delay(i).Value = obvobex.subbajo(i).delay
        Next


        For i = 1 To numeromaximodesubbajos
            ' A mute value of 0 selects the muteon image.
            If obvobex.subbajo(i).mute = 0 Then
                mutes(i).Image = bodega.muteon.Image
            End If

        Next
        For i = 1 To numeromaximodesubbajos
            ' This is an exact floating-point comparison, so inverted polarity must be stored
            ' exactly as Math.PI to show the inverted image.
            If obvobex.subbajo(i).polaridad = Math.PI Then
                fases(i).Image = bodega.faseinv.Image
            End If
        Next

        ' From here on, rotation changes made by the user reach the model.
        obvobex.esmiprimeravezsubbajo = False
    End Sub

    ''' <summary>
    ''' A change to any rotation control copies all rotations, not only the sender's. Every
    ''' subwoofer is then recomputed with actualizarp before the field is cleared and redrawn, so
    ''' the drawing uses the new geometry.
    ''' </summary>
    Private Sub cambioderotacion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rotacion9_bajos.ValueChanged, rotacion10_bajos.ValueChanged, rotacion1_bajos.ValueChanged, rotacion2_bajos.ValueChanged, rotacion3_bajos.ValueChanged, rotacion4_bajos.ValueChanged, rotacion5_bajos.ValueChanged, rotacion6_bajos.ValueChanged, rotacion7_bajos.ValueChanged, rotacion8_bajos.ValueChanged
        If obvobex.esmiprimeravezsubbajo = True Then
            Exit Sub
        End If
        For i = 1 To numeromaximodesubbajos
            obvobex.subbajo(i).rotacion = rotaciones(i).Value
        Next
        For i = 1 To numeromaximodesubbajos
            obvobex.subbajo(i).actualizarp()
        Next
        obvobex.borrar_campo()
        obvobex.DIBUJADOR()
    End Sub
    ''' <summary>
    ''' Inactive subwoofers have their boxes zeroed and disabled, so this also resets rows that
    ''' loading left untouched.
    ''' </summary>
    Public Sub actualizarcoordenadas()
        For i = 1 To numeromaximodesubbajos
            If obvobex.subbajo(i).estado = True Then
                coordenadax(i).Enabled = True
                coordenaday(i).Enabled = True
                coordenadax(i).Value = obvobex.subbajo(i).x
                coordenaday(i).Value = obvobex.subbajo(i).y

            Else
                coordenadax(i).Value = 0
                coordenaday(i).Value = 0
                coordenadax(i).Enabled = False
                coordenaday(i).Enabled = False


            End If
        Next

    End Sub

    ''' <summary>
    ''' Setting the flag back makes the next Load's value assignments bypass the rotation handler.
    ''' </summary>
    Private Sub array_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        obvobex.esmiprimeravezsubbajo = True
    End Sub
    ''' <summary>
    ''' Draws the outline and number of each active subwoofer directly onto the bitmap already shown
    ''' in obvobex.PictureBox1. That image must not be Nothing. Graphics.FromImage also throws for
    ''' indexed-pixel-format bitmaps.
    ''' </summary>
    Public Sub dibujasubbajos()

        Dim bm As Bitmap
        bm = obvobex.PictureBox1.Image
        Dim g As Graphics
        Dim colorblanco = Color.White

        g = Graphics.FromImage(bm)


        For i = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).estado = True Then
                'dibujar el caso





                For j = 1 To obvobex.subbajo(i).imagen.numero_de_puntos
                    ' Each model point p is mapped to a picture point, with ordenada used for X
                    ' and absisa for Y, before any line uses it.
                    obvobex.subbajo(i).imagen.punto(j).X = obvobex.ordenada(obvobex.subbajo(i).imagen.p(j).X)
                    obvobex.subbajo(i).imagen.punto(j).Y = obvobex.absisa(obvobex.subbajo(i).imagen.p(j).Y)
                Next
                For j = 1 To obvobex.subbajo(i).imagen.numero_de_lineas
                    ' Line ends are taken from the already converted points by the index pairs in
                    ' par_de_puntos, so this loop must run after the conversion loop.
                    obvobex.subbajo(i).imagen.linea(j).p(1) = obvobex.subbajo(i).imagen.punto(obvobex.subbajo(i).imagen.par_de_puntos(j).numero_1)
                    obvobex.subbajo(i).imagen.linea(j).p(2) = obvobex.subbajo(i).imagen.punto(obvobex.subbajo(i).imagen.par_de_puntos(j).numero_2)
                Next
                For j = 1 To obvobex.subbajo(i).imagen.numero_de_lineas
                    g.DrawLine(obvobex.lapiz_sub, obvobex.subbajo(i).imagen.linea(j).p(1), obvobex.subbajo(i).imagen.linea(j).p(2))
                Next

            End If
        Next
        ' The font size scales with the zoom; for example, a factorzoom of 2 gives 10-point text.
        Dim fuente As New Font("arial", 5 * obvobex.factorzoom)
        For i = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).estado Then
                ' Each active subwoofer is labelled with its index, placed at its first converted
                ' point plus an offset scaled by the zoom. With lugarnumerox 3 and factorzoom 2,
                ' the label sits 6 pixels right of that point.
                g.DrawString(i, fuente, obvobex.pinta_color_texto, obvobex.subbajo(i).imagen.punto(1).X + obvobex.subbajo(i).lugarnumerox * obvobex.factorzoom, obvobex.subbajo(i).imagen.punto(1).Y + obvobex.subbajo(i).lugarnumeroy * obvobex.factorzoom)
            End If
        Next

        g.DrawImage(bm, 0, 0)
        ' The font and Graphics are disposed here, after all drawing on the bitmap is finished.
        fuente.Dispose()
        g.Dispose()
        obvobex.PictureBox1.Image = bm


    End Sub
End Class
