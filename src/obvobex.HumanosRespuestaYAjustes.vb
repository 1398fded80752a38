' Draws stick-figure humans onto the field bitmap, zooms the frequency-response and dB grid views,
' and handles mouse, focus, settings, project-saving and line-array controls. All of these work on
' shared form state rather than on arguments. Settings are kept in C:/Elipsis_audio/settings3 as
' "key value :" entries and read back by scanning the text with brasafen. Each line-array handler
' returns at once while controles_deshabilitados is True. Otherwise it writes the control's value
' into lineArray, recomputes points and coordinates when geometry changed, and then calls
' variacion_respuesta_frecuencia to recompute the response.
Imports System.IO
Imports System.IO.Ports
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws up to numero_maximo_de_humanos humans onto PictureBox1's bitmap, skipping any whose estado
    ''' is False.
    ''' </summary>
    Sub dibuja_humanos()
        'DIBUJADO DE HUMANOS

        Dim g As Graphics
        Dim foto As Bitmap
        Dim px1, py1, px2, py2, px As Integer

        Dim flechas_atras_jalando(2) As Point
        ' Drawing goes straight onto the bitmap the PictureBox already shows, so earlier drawings
        ' stay unless the field was cleared first.
        foto = PictureBox1.Image
        g = Graphics.FromImage(foto)
        ' Humans are indexed from 1. The pen colour set for one human carries over to the next
        ' whenever none of the colour conditions below applies.
        For px = 1 To numero_maximo_de_humanos


            ' In erase mode 2 with the button released, only the human whose index equals
            ' indicedmenor turns red, marking the one an erase would hit.
            If borrando = True And indicador_borrar = 2 And boton_izquierdo_apretado = False Then
                If px = indicedmenor Then
                    lapiz_humanos.Color = Color.Red

                Else
                    lapiz_humanos.Color = color_dibujos
                End If
            End If
            ' While dragging in erase mode, a human turns red only if its corazon lies strictly
            ' inside the dragged box. The box must run from larger to smaller y and from smaller
            ' to larger x. A drag with zero width or zero height changes no colour.
            If borrando = True And boton_izquierdo_apretado Then
                If Not xapreta = xahora And Not yapreta = yahora Then
                    If humano(px).corazon.x > xapreta And humano(px).corazon.x < xahora And humano(px).corazon.y < yapreta And humano(px).corazon.y > yahora Then
                        lapiz_humanos.Color = Color.Red

                    Else
                        lapiz_humanos.Color = color_dibujos
                    End If
                End If
            End If

            If borrando = True And boton_izquierdo_apretado Then
                If Not xapreta = xahora And Not yapreta = yahora Then
                    If humano(px).corazon.x > xapreta And humano(px).corazon.x < xahora And humano(px).corazon.y < yapreta And humano(px).corazon.y > yahora Then
                        lapiz_humanos.Color = Color.Red

                    Else
                        lapiz_humanos.Color = color_dibujos
                    End If
                End If
            End If

            ' Humans with estado False still get the colour logic above but are not drawn.
            If humano(px).estado = True Then


                'pene
                px1 = Math.Round(ordenada(humano(px).ubicacion.x))
                ' ordenada maps a model x and absisa a model y to pixels. Math.Round gives a
                ' Double that is narrowed to Integer.
                py1 = Math.Round(absisa(humano(px).ubicacion.y))
                px2 = Math.Round(ordenada(humano(px).pene.x))
                py2 = Math.Round(absisa(humano(px).pene.y))

                ' The first segment runs from ubicacion to pene, and the next from pene to pie2.
                g.DrawLine(lapiz_humanos, px1, py1, px2, py2)
                px1 = Math.Round(ordenada(humano(px).pene.x))
                py1 = Math.Round(absisa(humano(px).pene.y))
                px2 = Math.Round(ordenada(humano(px).pie2.x))
                py2 = Math.Round(absisa(humano(px).pie2.y))
                'pie 2

                g.DrawLine(lapiz_humanos, px1, py1, px2, py2)

                ' The neck is vertical: both ends use pene.x, going from pene.y up to cuello.y.
                px1 = Math.Round(ordenada(humano(px).pene.x))
                py1 = Math.Round(absisa(humano(px).pene.y))
                px2 = Math.Round(ordenada(humano(px).pene.x))
                py2 = Math.Round(absisa(humano(px).cuello.y))
                'cuello
                g.DrawLine(lapiz_humanos, px1, py1, px2, py2)

                Dim ubicacion_cabeza_rectangulo As Rectangle


                ' ubicacion_cabeza is one corner of the head's bounding box, and the opposite
                ' corner lies 2*radio_cabeza away in x and back in y. For example, radio_cabeza
                ' 0.15 gives a 0.3 by 0.3 box in model units.
                px1 = Math.Round(ordenada(humano(px).ubicacion_cabeza.x))
                py1 = Math.Round(absisa(humano(px).ubicacion_cabeza.y))
                px2 = Math.Round(ordenada(humano(px).ubicacion_cabeza.x + 2 * humano(px).radio_cabeza))
                py2 = Math.Round(absisa(humano(px).ubicacion_cabeza.y - 2 * humano(px).radio_cabeza))
                ubicacion_cabeza_rectangulo.X = px1
                ubicacion_cabeza_rectangulo.Y = py1
                ubicacion_cabeza_rectangulo.Width = px2 - px1
                ubicacion_cabeza_rectangulo.Height = py2 - py1

                g.DrawEllipse(lapiz_humanos, ubicacion_cabeza_rectangulo)

                'mano 1
                px1 = Math.Round(ordenada(humano(px).mano1.x))
                py1 = Math.Round(absisa(humano(px).mano1.y))
                px2 = Math.Round(ordenada(humano(px).mano2.x))
                py2 = Math.Round(absisa(humano(px).mano2.y))
                ' A single line from mano1 to mano2 stands for both arms.
                g.DrawLine(lapiz_humanos, px1, py1, px2, py2)


            End If

        Next

        g.DrawImage(foto, 0, 0)
        g.Dispose()
        PictureBox1.Image = foto

        ' Copies the current line count into the readout on the dibuja form.
        dibuja.numerodelineas.Text = numerodelineas

    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acercade.Click
        creditos.Visible = True
    End Sub


    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        ' mouse_campo records whether the pointer is over the field picture, for code that reacts
        ' only while it is inside.
        mouse_campo = True
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        mouse_campo = False
    End Sub

    Private Sub respfrecuencia_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles respfrecuencia.MouseEnter
        mouse_frecuencia = True
        ' Focusing the response graph on entry lets it receive keyboard and mouse-wheel input
        ' while the pointer is over it.
        respfrecuencia.Focus()




    End Sub
    Private Sub respfrecuencia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles respfrecuencia.MouseLeave
        mouse_frecuencia = False
        Me.Focus()
        ' On leaving, the ten per-point readouts and the frequency readout are blanked, so stale
        ' values under the pointer do not stay shown.
        For papa = 1 To 10
            nps_inmediato(papa).Text = ""
        Next
        frecinmediata.Text = ""


    End Sub

    Sub zoomin_frecuencia()

        ' octavas is the displayed span in octaves. Spans of 1 or more shrink one octave at a
        ' time, and below that the steps are 0.5 and then 1/3, which is the floor. For example, 1
        ' becomes 0 and then 0.5.
        If octavas >= 1 Then octavas = octavas - 1

        If octavas = 0 Then
            octavas = 0.5
        ElseIf octavas = 0.5 Then
            octavas = 1 / 3
        ElseIf octavas = 1 / 3 Then
            octavas = 1 / 3
        End If
        ' The window is centred geometrically on frecuencia_ahora. For example, 1000 Hz with 2
        ' octaves gives 500 to 2000 Hz.
        frecuencia_izquierda = frecuencia_ahora / (2 ^ (octavas / 2))
        ' raiz_n_de_2 is the frequency ratio per pixel of the graph. For example, a width of 600
        ' with 2 octaves gives 2^(1/300).
        raiz_n_de_2 = 2 ^ (1 / (respfrecuencia.Width / octavas))
        frecuencia_derecha = frecuencia_ahora * (2 ^ (octavas / 2))
        ' The two clamps move only frecuencia_izquierda. Above 20198 the left edge is set to
        ' 20198/2^octavas, while frecuencia_derecha keeps its computed value.
        If frecuencia_izquierda < 20 Then frecuencia_izquierda = 20
        If frecuencia_derecha > 20198 Then frecuencia_izquierda = 20198 / (2 ^ octavas)
        ' The response is regenerated here only when automaticamente is True.
        If automaticamente = True Then GENERADOR_respuesta()

    End Sub

    Sub zoomout_frecuencia()

        ' Zooming out mirrors zoom-in: 1/3 becomes 0.5, 0.5 becomes 1, and spans of 1 or more grow
        ' one octave at a time up to 10.
        If octavas >= 1 Then octavas = octavas + 1

        If octavas = 1 / 3 Then
            octavas = 0.5
        ElseIf octavas = 0.5 Then
            octavas = 1
        End If
        If octavas >= 10 Then octavas = 10
        ' When the right edge sits exactly at 20198, the widened octavas is kept but the edges are
        ' not recomputed.
        If frecuencia_derecha = 20198 Then Exit Sub
        frecuencia_izquierda = frecuencia_ahora / (2 ^ (octavas / 2))
        raiz_n_de_2 = 2 ^ (1 / (respfrecuencia.Width / octavas))
        frecuencia_derecha = frecuencia_ahora * (2 ^ (octavas / 2))
        If frecuencia_izquierda < 20 Then frecuencia_izquierda = 20
        If frecuencia_derecha > 20198 Then frecuencia_izquierda = 20198 / (2 ^ octavas)
        If automaticamente = True Then GENERADOR_respuesta()
    End Sub

    Sub zoomin_rejilla_db()
        ' The dB window narrows in 10 dB steps with a floor of 13 dB. 193 is both the largest
        ' range and the pixel height of the dB grid.
        rango_dinamico_db = rango_dinamico_db - 10


        If rango_dinamico_db < 13 Then rango_dinamico_db = 13

        ' factorzoom_db is dB per pixel. For example, a 93 dB range gives 93/193, about 0.48 dB
        ' per pixel.
        factorzoom_db = rango_dinamico_db / 193
        ' The window is centred on nivel_ahora_db, the level last under the pointer, and its
        ' bottom is clamped at 0.
        nivel_db_abajo = nivel_ahora_db - rango_dinamico_db / 2

        If nivel_db_abajo < 0 Then nivel_db_abajo = 0

        nivel_db_arriba = nivel_db_abajo + rango_dinamico_db

        ' If the top would pass 193, only the bottom is moved down to 193 minus the range.
        ' nivel_db_arriba keeps its earlier value.
        If nivel_db_arriba > 193 Then nivel_db_abajo = 193 - rango_dinamico_db


        ' Unlike frequency zoom, the dB zoom always regenerates the response.
        GENERADOR_respuesta()
    End Sub

    Sub zoomout_rejilla_db()

        ' Widening mirrors zoom-in in 10 dB steps, capped at 193 so the whole scale fits the grid.
        rango_dinamico_db = rango_dinamico_db + 10
        If rango_dinamico_db > 193 Then rango_dinamico_db = 193
        factorzoom_db = rango_dinamico_db / 193
        If factorzoom_db < 1 Then factorzoom = 1
        nivel_db_abajo = nivel_ahora_db - rango_dinamico_db / 2
        If nivel_db_abajo < 0 Then nivel_db_abajo = 0
        nivel_db_arriba = nivel_db_abajo + rango_dinamico_db

        If nivel_db_arriba > 193 Then nivel_db_abajo = 193 - rango_dinamico_db


        GENERADOR_respuesta()

    End Sub

    Private Sub rejilla_db_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rejilla_db.MouseMove

        ' Turns the pointer row into a level, with row 193 at nivel_db_abajo. For example, at
        ' factor 0.48 and bottom 50, row 93 gives 100*0.48+50, about 98 dB.
        nivel_ahora_db = ((193 - e.Y) * (factorzoom_db) + nivel_db_abajo)

    End Sub

    Private Sub check_mic1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        check_mic2.CheckedChanged, check_mic3.CheckedChanged, check_mic1.CheckedChanged, check_mic4.CheckedChanged, _
        check_mic5.CheckedChanged, check_mic6.CheckedChanged, check_mic7.CheckedChanged, check_mic8.CheckedChanged, _
        check_mic9.CheckedChanged, check_mic10.CheckedChanged

        Dim indice_del_que_llama_el_evento As Integer

        ' The calling checkbox is found by comparing sender with controlMicsEstado(1..10). If none
        ' matches, the index stays 0.
        For indice = 1 To 10
            If sender.equals(controlMicsEstado(indice)) Then indice_del_que_llama_el_evento = indice
        Next

        ' The microphone's estado follows its checkbox, and the response is then recomputed with
        ' the new set of active mics.
        If controlMicsEstado(indice_del_que_llama_el_evento).Checked = False Then mic(indice_del_que_llama_el_evento).estado = False Else mic(indice_del_que_llama_el_evento).estado = True
        variacion_respuesta_frecuencia()

    End Sub
    Private Sub elijesmoothing_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If OBVOBEX_ESTA_ENCENDIDO = False Then Exit Sub


    End Sub

    Private Sub colores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colores.Click
        ' Toggles the colour mode, then repaints the table colours before mapping the values onto
        ' them again.
        If colores_cambiados = True Then
            colores_cambiados = False
        Else
            colores_cambiados = True
        End If
        pinta_colores_tabla_nps()
        maneja_valores_versus_colores_tabla_nps()
    End Sub

    Private Sub respfrecuencia_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles respfrecuencia.MouseDown

        ' Records where the button went down, along with the left frequency and bottom dB level at
        ' that moment.
        memoria_frecuencia_x = e.X
        comparacion_frecuencia_x = frecuencia_izquierda

        memoria_frecuencia_y = e.Y
        comparacion_frecuencia_y = nivel_db_abajo

    End Sub

    Private Sub cuidado_con_los_cambios()
        Dim proyecto_volatil As String

        ' A copy of proyecto is taken before guarda_variable_proyecto, so a change made by that
        ' call can be detected below.
        proyecto_volatil = proyecto
        guarda_variable_proyecto()

        ' The save prompt appears when the project was never saved and is not the empty reference,
        ' or when the call changed proyecto. mensaje_acusete is set before the dialog opens.
        If proyecto_guardado_boolean = False And Not proyecto_vacio_para_comparacion = proyecto Then
            mensaje_acusete = "proyecto_guardado = False"
            desea_guardar.ShowDialog()

        ElseIf Not proyecto_volatil = proyecto Then

            If Not proyecto_volatil = proyecto And Not proyecto_vacio_para_comparacion = proyecto Then
                mensaje_acusete = "el proyecto ha cambiado"
                desea_guardar.ShowDialog()
            End If
        End If
    End Sub
    Public Sub guardar_settings()

        ' Any old settings file is deleted and the folder is created if needed. The file is
        ' created empty and closed before the StreamWriter reopens it for writing.
        If My.Computer.FileSystem.FileExists("C:/Elipsis_audio/settings3") = True Then My.Computer.FileSystem.DeleteFile("C:/Elipsis_audio/settings3")

        If Not My.Computer.FileSystem.DirectoryExists("C:/Elipsis_audio") Then My.Computer.FileSystem.CreateDirectory("C:/Elipsis_audio")
        Dim file As System.IO.FileStream
        file = System.IO.File.Create("C:/Elipsis_audio/settings3")
        file.Close()

        Dim ratonera As New StreamWriter("C:/Elipsis_audio/settings3")
        ' Each entry is the key, then its value, then a ":" terminator, and brasafen reads it
        ' back. For example: "idiomaingles:unidad_de_medida1:".
        ratonera.Write("idioma" & idioma & ":")
        ratonera.Write("unidad_de_medida" & unidad_de_medida & ":")
        ratonera.Close()

    End Sub
    Sub revision_de_settings()

        If My.Computer.FileSystem.DirectoryExists("C:/Elipsis_audio") = True Then
            If My.Computer.FileSystem.FileExists("C:/Elipsis_audio/settings3") = True Then
                ' The whole settings text is read and the reader closed before any key is looked
                ' up.
                Dim leo As StreamReader = New StreamReader("C:/Elipsis_audio/settings3")

                Dim texto_extraido_idioma As String = leo.ReadToEnd


                leo.Close()

                ' Any idioma value other than "ingles" selects Spanish. A missing key ("error")
                ' leaves the language as it is.
                If Not brasafen_string("idioma", texto_extraido_idioma) = "error" Then
                    Dim value_del_brasafen_idioma As String

                    value_del_brasafen_idioma = brasafen_string("idioma", texto_extraido_idioma)
                    If value_del_brasafen_idioma = "ingles" Then
                        cambio_de_idioma("ingles")


                    Else
                        cambio_de_idioma("español")


                    End If
                End If


                If Not brasafen("unidad_de_medida", texto_extraido_idioma).Equals("error") Then
                    ' Set while CheckBox19 is changed, so the handlers that test this flag return
                    ' early, and put back afterwards.
                    Dim deshabilitacionEstaba As Boolean = controles_deshabilitados
                    controles_deshabilitados = True

                    ' A stored unit of 1 means metres, with CheckBox19 unchecked. Any other value
                    ' means imperial, with CheckBox19 checked.
                    If brasafen("unidad_de_medida", texto_extraido_idioma) = 1 Then
                        cambio_de_unidad_de_medida("metros")

                        CheckBox19.Checked = False
                    Else
                        cambio_de_unidad_de_medida("imperial")
                        CheckBox19.Checked = True
                    End If
                    controles_deshabilitados = deshabilitacionEstaba
                End If


            End If
        End If
    End Sub
    ''' <summary>
    ''' "imperial" shows positions in feet (unidad_de_medida = pies_corrector); any other value
    ''' shows metres. The model stays in metres; only what is shown is redone.
    ''' </summary>
    Public Sub cambio_de_unidad_de_medida(ByVal unidad As String)
        If unidad = "imperial" Then
            unidad_de_medida = pies_corrector
            letra_de_unidad_de_medida = letra_de_pies
        Else
            unidad_de_medida = 1
            letra_de_unidad_de_medida = letra_de_metros
        End If

        ' Controls are refreshed first, then the field is cleared before redrawing, so figures in
        ' the old unit do not remain on the bitmap.
        Controles.actualizar()
        borrar_campo()
        DIBUJADOR()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' controles_deshabilitados is set here and is not put back in this handler, so
        ' value-change handlers keep returning early after the check.
        controles_deshabilitados = True
        cuidado_con_los_cambios()


    End Sub
    Private Function brasafen2(ByVal palabra As String, ByVal texto As String)
        Dim sebas As Integer
        Dim sebas2 As Integer
        Dim sebas3 As Integer
        Dim brasafen As String

        sebas = palabra.Length

        ' Unlike brasafen, a missing key is not caught here. IndexOf gives -1, and the next
        ' IndexOf throws ArgumentOutOfRangeException.
        sebas2 = texto.IndexOf(palabra, 0)

        ' The value ends at the first ":" after the key. IndexOf matches the key's first
        ' occurrence anywhere, including inside another entry's text.
        sebas3 = texto.IndexOf(":", sebas2)

        ' For example, with "idiomaingles:" and key "idioma", the key length is 6, the key starts
        ' at 0 and the colon is at 12, so Substring(6, 6) gives "ingles".
        brasafen = texto.Substring(sebas2 + sebas, sebas3 - sebas2 - sebas)


        If brasafen = "True" Then

            Return True
        ElseIf brasafen = "False" Then
            Return False
        Else
            ' Commas are turned into dots so that decimals written with a comma still parse. For
            ' example, "2,5" gives 2.5, and non-numeric text such as "ingles" gives 0.
            Return Val(Replace(brasafen, ",", "."))


        End If
    End Function


    ''' <summary>
    ''' Has no declared return type, so it returns Object. That holds "error" for a missing key, a
    ''' Boolean for "True" or "False", and otherwise a Double.
    ''' </summary>
    Private Function brasafen(ByVal palabra As String, ByVal texto As String)
        Dim sebas As Integer
        Dim sebas2 As Integer
        Dim sebas3 As Integer
        Dim extraido As String

        sebas = palabra.Length

        sebas2 = texto.IndexOf(palabra, 0)

        If sebas2 = -1 Then Return "error"

        sebas3 = texto.IndexOf(":", sebas2)
        ' For example, "unidad_de_medida1:" gives "1", which Val turns into 1.
        extraido = texto.Substring(sebas2 + sebas, sebas3 - sebas2 - sebas)

        If extraido = "True" Then

            Return True
        ElseIf extraido = "False" Then
            Return False
        Else
            Return Val(Replace(extraido, ",", "."))

        End If
    End Function
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click

        Dim proyecto_volatil As String

        proyecto_volatil = proyecto
        guarda_variable_proyecto()

        ' A project that was never saved only opens the save dialog here. Otherwise the file at
        ' ruta_proyecto_guardado is replaced with the text of proyecto.
        If proyecto_guardado_boolean = False Then

            SaveFileDialog1.Filter = "G.P.A. Elipsis |*.gpae"

            SaveFileDialog1.Title = "G.P.A. Elipsis"
            SaveFileDialog1.FileName = ""

            SaveFileDialog1.RestoreDirectory = True


            SaveFileDialog1.ShowDialog()
        Else


            If My.Computer.FileSystem.FileExists(ruta_proyecto_guardado) = True Then My.Computer.FileSystem.DeleteFile(ruta_proyecto_guardado)

            Dim ratonera As New StreamWriter(ruta_proyecto_guardado)
            ratonera.Write(proyecto)
            ratonera.Close()
            ratonera.Dispose()
        End If

    End Sub

#Region "eventos de cambio en acordeon 'line array'"
    Private Sub cambia_ganancia_altavozarray(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        gain3.ValueChanged, gain2.ValueChanged, gain1.ValueChanged, gain15.ValueChanged, _
        gain14.ValueChanged, gain13.ValueChanged, gain12.ValueChanged, gain11.ValueChanged, gain10.ValueChanged, _
        gain16.ValueChanged, gain9.ValueChanged, gain8.ValueChanged, gain7.ValueChanged, gain6.ValueChanged, _
        gain5.ValueChanged, gain4.ValueChanged

        If controles_deshabilitados = True Then Exit Sub

        Dim numero_de_altavoz_que_evento_llama As Integer

        ' Each gain control's Tag holds its speaker number. It is read late-bound and converted to
        ' Integer.
        numero_de_altavoz_que_evento_llama = sender.tag
        lineArray.speaker(numero_de_altavoz_que_evento_llama).gain = sender.Value

        variacion_respuesta_frecuencia()

    End Sub

    Private Sub cambia_delay_altavozarray(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
       delay13.ValueChanged, delay14.ValueChanged, delay15.ValueChanged, delay12.ValueChanged, _
       delay9.ValueChanged, delay10.ValueChanged, delay11.ValueChanged, delay1.ValueChanged, delay2.ValueChanged, _
       delay3.ValueChanged, delay4.ValueChanged, delay5.ValueChanged, delay6.ValueChanged, delay8.ValueChanged, _
       delay7.ValueChanged, delay16.ValueChanged

        If controles_deshabilitados = True Then Exit Sub

        Dim numero_de_altavoz_que_evento_llama As Integer

        numero_de_altavoz_que_evento_llama = sender.tag
        ' The delay is read from the delay array indexed by the Tag rather than from sender, so
        ' each control's Tag must equal its position in that array.
        lineArray.speaker(numero_de_altavoz_que_evento_llama).delay = delay(numero_de_altavoz_que_evento_llama).Value

        variacion_respuesta_frecuencia()
    End Sub

    Sub actualizarcoordenadas_array_resmald()

        ' Active speakers show their x and y, and inactive ones get blank boxes, so leftover
        ' numbers never describe a speaker that is off.
        For px = 1 To arrayelipsis.numeromaximodealtavoces

            If speaker(px).estado = True Then


                coordenadax(px).Text = speaker(px).x
                coordenaday(px).Text = speaker(px).y
            Else
                coordenadax(px).Text = ""
                coordenaday(px).Text = ""
            End If
        Next

    End Sub

    Private Sub mute_array(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
     mute2.Click, mute9.Click, mute8.Click, mute7.Click, mute6.Click, mute5.Click, mute4.Click, mute3.Click, _
     mute16.Click, mute15.Click, mute14.Click, mute13.Click, mute12.Click, mute11.Click, mute10.Click, mute1.Click

        Dim numero_de_altavoz_que_evento_llama As Integer


        numero_de_altavoz_que_evento_llama = sender.tag

        ' mute 1 means muted. Toggling to 0 shows the muteon image and toggling to 1 shows
        ' muteoff. This handler does not check controles_deshabilitados.
        If lineArray.speaker(numero_de_altavoz_que_evento_llama).mute = 1 Then
            lineArray.speaker(numero_de_altavoz_que_evento_llama).mute = 0
            mutes(numero_de_altavoz_que_evento_llama).Image = bodega.muteon.Image
        Else
            lineArray.speaker(numero_de_altavoz_que_evento_llama).mute = 1
            mutes(numero_de_altavoz_que_evento_llama).Image = bodega.muteoff.Image
        End If
        variacion_respuesta_frecuencia()

    End Sub
    Private Sub cambiodepolaridad_altavozarray(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The clicked phase button is found by comparing sender with each entry of fases. Polarity
        ' switches between 0 and π, a half-cycle phase offset.
        For indice = 1 To arrayelipsis.numeromaximodealtavoces
            If sender.equals(fases(indice)) Then
                If speaker(indice).polaridad = 0 Then
                    speaker(indice).polaridad = Math.PI 'NUEVO: 2010/07/12
                    fases(indice).Image = bodega.faseinv.Image
                Else
                    speaker(indice).polaridad = 0 'SI FALLA EN UNA AVERIA: CAMBIAR PI POR 0 'NUEVO: 2010/07/12
                    fases(indice).Image = bodega.faseok.Image
                End If
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

#End Region

#Region "line array geometrico"

    Private Sub autoangulamiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoangulamiento.Click
        auto_ajuste_geometrico()
    End Sub

#Region "geometria array"

    Private Sub numerodeclusters_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numerodeclusters.ValueChanged
        If controles_deshabilitados = True Then Exit Sub


        ' Changing the speaker count recomputes geometry and response, then rescales the
        ' installation view.
        lineArray.numero_de_speakers = sender.value

        lineArray.actualizar_puntos()
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()
        ' The view zoom grows with the speaker count and has a floor of 1. For example, 16
        ' speakers give 16/5.3, about 3.02.
        zoom_actual_instalacion = (lineArray.numero_de_speakers) / 5.3
        If zoom_actual_instalacion < 1 Then zoom_actual_instalacion = 1
        factorzoom_instalacion = zoom_actual_instalacion

        ' For example, 16 speakers give 100+10*20=300, and 4 speakers give 60, which is raised to
        ' 100.
        superx_instalacion = 100 + ((lineArray.numero_de_speakers - 6) * 20)

        If superx_instalacion < 100 Then superx_instalacion = 100

        actualizaydibuja_instalacion()
        actualizarejillas_instalacion()

    End Sub
    Sub rotaciontotal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rotaciontotal.ValueChanged
        If controles_deshabilitados = True Then Exit Sub

        lineArray.rotacion = sender.value
        lineArray.actualizar_puntos()
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub xsuperior_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xsuperior.ValueChanged
        If controles_deshabilitados = True Then Exit Sub

        ' The control shows the displayed unit and multiplying by unidad_de_medida gives the model
        ' value. With metres the factor is 1, so 3 stays 3.
        lineArray.ubicacion.x = sender.value * unidad_de_medida


        lineArray.actualizar_puntos()
        actualizarcoordenadas_array()


        variacion_respuesta_frecuencia()

    End Sub
    Private Sub ysuperior_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ysuperior.ValueChanged
        If controles_deshabilitados = True Then Exit Sub

        lineArray.ubicacion.y = sender.value * unidad_de_medida

        lineArray.actualizar_puntos()
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()
    End Sub

#End Region

#Region "funciones al array en general"
    Private Sub mute_master_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Speaker 1's state decides the action for all of them: if it is unmuted, every speaker up
        ' to numeromaximodealtavoces is muted, and otherwise all are unmuted.
        If lineArray.speaker(1).mute = 0 Then
            For px = 1 To arrayelipsis.numeromaximodealtavoces
                mutes(px).Image = bodega.muteoff.Image
                lineArray.speaker(px).mute = 1
            Next
        Else
            For px = 1 To arrayelipsis.numeromaximodealtavoces
                mutes(px).Image = bodega.muteon.Image
                lineArray.speaker(px).mute = 0
            Next
        End If
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub gain_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master.ValueChanged

        If controles_deshabilitados = True Then Exit Sub

        ' The master gain is stored once on lineArray and the response is recomputed.
        lineArray.gain_master = gain_master.Value

        variacion_respuesta_frecuencia()
        Exit Sub
    End Sub

    Private Sub delay_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master.ValueChanged

        If controles_deshabilitados = True Then Exit Sub

        For papa = 1 To lineArray.numero_maximo_de_speakers

            ' Every pass stores the same control value, so lineArray ends up holding one master
            ' delay.
            lineArray.delay_master = delay_master.Value
        Next

        variacion_respuesta_frecuencia()
        Exit Sub
    End Sub
#End Region

#End Region

End Class
