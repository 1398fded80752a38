' Handles user edits on the line-array panel and writes them into lineArray. Each ValueChanged or
' SelectedIndexChanged handler returns at once while obvobex.controles_deshabilitados is set, so
' refreshes done in code do not echo back into the model. Otherwise it stores the new value.
' Position, rotation, sub count, model and per-speaker angle changes also call
' lineArray.actualizar_puntos, and every handler ends with variacionEnSistema. Handlers shared by
' sixteen controls take the speaker number from the sender's Tag, which must match the control's
' slot in the arrays filled by New.
Partial Public Class control_de_line_array
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Upper bound 16 with slots 1 to 16 used; slot 0 is left empty so a control's Tag can index
    ''' these arrays directly.
    ''' </summary>
    Public mutes(16) As Button
    Public gains(16) As NumericUpDown
    Public delays(16) As NumericUpDown
    Public angulos(16) As ComboBox

    Private Sub xsuperior_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xsuperior.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        ' NumericUpDown.Value is Decimal, so it is converted to the Single the location stores;
        ' changing position moves the points, hence actualizar_puntos.
        lineArray.ubicacion.X = Convert.ToSingle(xsuperior.Value)
        lineArray.actualizar_puntos()
        variacionEnSistema()
    End Sub
    Private Sub ysuperior_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ysuperior.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        lineArray.ubicacion.Y = Convert.ToSingle(ysuperior.Value)
        lineArray.actualizar_puntos()
        variacionEnSistema()
    End Sub
    Private Sub rotaciontotal_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rotaciontotal.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        lineArray.rotacion = Convert.ToDouble(rotaciontotal.Value)
        lineArray.actualizar_puntos()
        variacionEnSistema()
    End Sub
    Private Sub gain_master_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gain_master.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        ' Master gain and delay do not change geometry, so no point recalculation is done here.
        lineArray.gain_master = Convert.ToDouble(gain_master.Value)
        variacionEnSistema()
    End Sub
    Private Sub delay_master_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles delay_master.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        lineArray.delay_master = Convert.ToDouble(delay_master.Value)
        variacionEnSistema()
    End Sub
    Private Sub NumericUpDown124_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numeroDeSubs.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        ' Convert.ToInt32 on a Decimal rounds to the nearest integer, with halves going to the
        ' even one.
        lineArray.numero_de_subbajos = Convert.ToInt32(numeroDeSubs.Value)
        lineArray.actualizar_puntos()
        variacionEnSistema()
    End Sub
    Private Sub comboModeloSubArray_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboModeloSubArray.SelectedIndexChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        ' The selected item's text is used as the model name to look up.
        Dim comboboxTmp As ComboBox = sender
        Dim Letratmp As String = comboboxTmp.Text
        lineArray.modelSub = Modelos.getModeloSubByName(Letratmp)
        lineArray.actualizar_puntos()
        variacionEnSistema()
    End Sub
    Private Sub mute1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mute16.Click, mute15.Click, mute14.Click, mute13.Click, mute12.Click, mute11.Click, mute10.Click, mute9.Click, mute8.Click, mute7.Click, mute6.Click, mute5.Click, mute4.Click, mute3.Click, mute2.Click, mute1.Click
        ' sender is Object, so reading tag is late-bound and converted to Integer; a Tag outside 1
        ' to 16 makes the speaker and mutes lookups fail.
        Dim subbajoN% = sender.tag
        ' This handler has no flag check and toggles between 1 and 0 on every click; 1 becomes 0
        ' with the muteon image, and anything else becomes 1 with muteoff.
        If lineArray.speaker(subbajoN%).mute = 1 Then
            lineArray.speaker(subbajoN%).mute = 0
            mutes(subbajoN%).Image = bodega.muteon.Image
        Else
            lineArray.speaker(subbajoN%).mute = 1
            mutes(subbajoN%).Image = bodega.muteoff.Image
        End If
        variacionEnSistema()
    End Sub
    Public Sub New()
        InitializeComponent()
        ' Controls named N are stored at index N so that Tag-based lookups in the shared handlers
        ' reach the control that raised the event.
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
        gains(1) = gain1
        gains(2) = gain2
        gains(3) = gain3
        gains(4) = gain4
        gains(5) = gain5
        gains(6) = gain6
        gains(7) = gain7
        gains(8) = gain8
        gains(9) = gain9
        gains(10) = gain10
        gains(11) = gain11
        gains(12) = gain12
        gains(13) = gain13
        gains(14) = gain14
        gains(15) = gain15
        gains(16) = gain16
        delays(1) = delay1
        delays(2) = delay2
        delays(3) = delay3
        delays(4) = delay4
        delays(5) = delay5
        delays(6) = delay6
        delays(7) = delay7
        delays(8) = delay8
        delays(9) = delay9
        delays(10) = delay10
        delays(11) = delay11
        delays(12) = delay12
        delays(13) = delay13
        delays(14) = delay14
        delays(15) = delay15
        delays(16) = delay16
        angulos(1) = ComboBox1
        angulos(2) = ComboBox2
        angulos(3) = ComboBox3
        angulos(4) = ComboBox4
        angulos(5) = ComboBox5
        angulos(6) = ComboBox6
        angulos(7) = ComboBox7
        angulos(8) = ComboBox8
        angulos(9) = ComboBox9
        angulos(10) = ComboBox10
        angulos(11) = ComboBox11
        angulos(12) = ComboBox12
        angulos(13) = ComboBox13
        angulos(14) = ComboBox14
        angulos(15) = ComboBox15
        angulos(16) = ComboBox16
    End Sub
    Private Sub gain1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gain16.ValueChanged, gain15.ValueChanged, gain14.ValueChanged, gain13.ValueChanged, gain12.ValueChanged, gain11.ValueChanged, gain10.ValueChanged, gain9.ValueChanged, gain8.ValueChanged, gain7.ValueChanged, gain6.ValueChanged, gain5.ValueChanged, gain4.ValueChanged, gain3.ValueChanged, gain2.ValueChanged, gain1.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        Dim subbajoN% = sender.tag
        ' Value is read late-bound from sender and converted to the type of the speaker's gain
        ' field.
        lineArray.speaker(subbajoN%).gain = sender.Value
        variacionEnSistema()
    End Sub
    Private Sub delay1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles delay1.ValueChanged, delay2.ValueChanged, delay3.ValueChanged, delay4.ValueChanged, delay5.ValueChanged, delay6.ValueChanged, delay7.ValueChanged, delay8.ValueChanged, delay9.ValueChanged, delay10.ValueChanged, delay11.ValueChanged, delay12.ValueChanged, delay13.ValueChanged, delay14.ValueChanged, delay15.ValueChanged, delay16.ValueChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        Dim subbajoN% = sender.tag
        ' The value is read through delays(subbajoN%) rather than sender, so it is only right when
        ' delays(N) is the control whose Tag is N.
        lineArray.speaker(subbajoN%).delay = Convert.ToDouble((delays(subbajoN%).Value))
        variacionEnSistema()
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox4.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, ComboBox6.SelectedIndexChanged, ComboBox7.SelectedIndexChanged, ComboBox8.SelectedIndexChanged, ComboBox9.SelectedIndexChanged, ComboBox10.SelectedIndexChanged, ComboBox11.SelectedIndexChanged, ComboBox12.SelectedIndexChanged, ComboBox13.SelectedIndexChanged, ComboBox14.SelectedIndexChanged, ComboBox15.SelectedIndexChanged, ComboBox16.SelectedIndexChanged
        If obvobex.controles_deshabilitados = True Then Exit Sub
        Dim subbajoN% = sender.tag
        ' Val reads the leading number of the combo text, so "2.5" gives 2.5 and text without a
        ' leading number gives 0; the angle changes geometry, so the points are recomputed.
        lineArray.speaker(subbajoN%).imagen.rotacion_propia = Val(sender.text)
        lineArray.actualizar_puntos()
        variacionEnSistema()
    End Sub
End Class
