' Handles mouse and keyboard input on the field picture box, plus right-click help messages for
' the form's buttons. A mouse press records the start point; the release then acts on whichever
' mode flag is set: drawing a line, drawing a surface, erasing, or placing a human. Press and
' release share the fields xapreta/yapreta and linea_utilitaria, so each release depends on the
' press before it. Keys place microphones, sub-bass units and the line array at the cursor
' (xahora, yahora), zoom, and copy the cursor position into the memory text boxes. The field is
' redrawn after erasing and after placing a human, by calling borrar_campo and then DIBUJADOR.
Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Drawing.Imaging
Imports System.IO

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' The press point is saved in every mode; MouseUp compares it with the release point to
        ' tell a plain click from a drag.
        xapreta = xahora
        yapreta = yahora

        ' In the drawing, surface and measuring modes the press starts the shared utility line,
        ' and MouseUp completes it. In other modes the current view origin and start point are
        ' saved instead.
        If dibujando = True Or dibujando_superficie = True Or midiendo = True Then
            linea_utilitaria.x1 = xahora
            linea_utilitaria.y1 = yahora
        Else
            xizquierdo__ = xizquierdo
            yabajo__ = yabajo
            xinicio = xahora
            yinicio = yahora
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        boton_izquierdo_apretado = False
        xsuelta = xahora
        ysuelta = yahora
        xfinal = e.Location.X
        yfinal = e.Location.Y

        ' Appends a line from the press point to the current cursor. numerodelineas is raised
        ' first, so slot 1 is the first one used.
        If dibujando = True Then
            numerodelineas += 1
            linea(numerodelineas).estado = True
            linea_utilitaria.x2 = xahora
            linea_utilitaria.y2 = yahora
            linea(numerodelineas).x1 = linea_utilitaria.x1
            linea(numerodelineas).x2 = linea_utilitaria.x2
            linea(numerodelineas).y1 = linea_utilitaria.y1
            linea(numerodelineas).y2 = linea_utilitaria.y2
        End If
        If dibujando_superficie = True Then
            ' Once the surface table is full the handler returns at once, so none of the later
            ' mode blocks run for this release.
            If numerodesuperficies >= numero_maximo_de_superficies Then Exit Sub
            numerodesuperficies += 1
            piso(numerodesuperficies).estado = True
            linea_utilitaria.x2 = xahora
            linea_utilitaria.y2 = yahora
            piso(numerodesuperficies).p1.x = linea_utilitaria.x1
            piso(numerodesuperficies).p2.x = linea_utilitaria.x2
            piso(numerodesuperficies).p1.y = linea_utilitaria.y1
            piso(numerodesuperficies).p2.y = linea_utilitaria.y2
            ' Recomputes the surface's derived values after both corners are set. Without this
            ' call the entry keeps values from its earlier corners.
            piso(numerodesuperficies).actualizar_valores()
        End If

        If borrando = True Then
            ' A click with no movement deletes the single element chosen beforehand.
            ' indicador_borrar picks the table (1 lines, 2 humans, 3 surfaces), and indicedmenor
            ' holds the index.
            If xapreta = xahora And yapreta = yahora Then
                If indicador_borrar = 1 Then
                    linea(indicedmenor).estado = False
                    ' After deleting, the index is reset (1000 for lines, 0 for the others), so a
                    ' second click at the same spot does not use the old index again.
                    indicedmenor = 1000
                ElseIf indicador_borrar = 2 Then
                    humano(indicedmenor).estado = False
                    indicedmenor = 0
                ElseIf indicador_borrar = 3 Then
                    borrar_superficie(indicedmenor)
                    indicedmenor = 0
                End If
            End If

            ' Box erase only runs when both x and y changed. An element is removed only if it lies
            ' strictly inside the box. The box runs from the press x to the release x, and from
            ' the release y up to the press y. So the release must have larger x and smaller y
            ' than the press; for example, a press at (100, 300) and release at (200, 100) selects
            ' x in (100, 200) and y in (100, 300).
            If xsuelta <> xapreta And ysuelta <> yapreta Then

                Dim i As Integer
                i = 1
                ' Scans every slot up to numero_maximo_de_humanos whatever numero_de_humanos holds;
                ' only estado is cleared and the count is kept.
                Do
                    If humano(i).corazon.x < xsuelta And humano(i).corazon.x > xapreta And humano(i).corazon.y < yapreta And humano(i).corazon.y > ysuelta Then
                        humano(i).estado = False
                    End If
                    i += 1
                Loop Until i > numero_maximo_de_humanos

                i = 1
                Do
                    If linea(i).x1 > xapreta And linea(i).x1 < xahora And linea(i).x2 > xapreta And linea(i).x2 < xahora And linea(i).y1 < yapreta And linea(i).y1 > yahora And linea(i).y2 < yapreta And linea(i).y2 > yahora Then
                        linea(i).estado = False
                    End If
                    i += 1
                Loop Until i > 1000

                i = 1
                Do
                    ' AndAlso stops the test at numerodesuperficies, so slots past the live count
                    ' are never tested. When a surface is removed, i is not advanced.
                    ' borrar_superficie shifts the next surface into slot i, so that surface is
                    ' tested on the next pass.
                    If i <= numerodesuperficies AndAlso piso(i).p1.x > xapreta And piso(i).p1.x < xahora And piso(i).p2.x > xapreta And piso(i).p2.x < xahora And piso(i).p1.y < yapreta And piso(i).p1.y > yahora And piso(i).p2.y < yapreta And piso(i).p2.y > yahora Then
                        borrar_superficie(i)
                    Else
                        i += 1
                    End If
                Loop Until i > 5

            End If
            borrar_campo()
            DIBUJADOR()
        End If

        If dibujando_humanos = True Then
            ' Returns without drawing when all human slots are used; numero_de_humanos never
            ' passes numero_maximo_de_humanos.
            If numero_de_humanos = numero_maximo_de_humanos Then Exit Sub
            numero_de_humanos += 1
            humano(numero_de_humanos).estado = True
            ' configura_puntos is called both before and after the position is set; the second
            ' call uses the new x and y.
            humano(numero_de_humanos).configura_puntos()
            humano(numero_de_humanos).x = xahora
            humano(numero_de_humanos).y = yahora
            humano(numero_de_humanos).configura_puntos()
            borrar_campo()
            DIBUJADOR()

        End If
    End Sub


    ''' <summary>
    ''' Removes a surface by shifting every later entry down one slot, which keeps slots
    ''' 1..numerodesuperficies filled with no gaps. For example, with three surfaces, deleting
    ''' surface 2 sets the count to 2 and clears slot 3's flag; slot 2 then takes slot 3's corners,
    ''' so the old surfaces 1 and 3 sit in slots 1 and 2. With no surfaces it does nothing.
    ''' </summary>
    Private Sub borrar_superficie(ByVal que_superficie As Integer)
        If numerodesuperficies = 0 Then Exit Sub
        numerodesuperficies -= 1
        ' The flag of the old last slot is cleared because that slot drops out of the range once
        ' everything shifts down.
        piso(numerodesuperficies + 1).estado = False
        Dim i As Integer
        For i = que_superficie To numerodesuperficies
            piso(i).p1.x = piso(i + 1).p1.x
            piso(i).p1.y = piso(i + 1).p1.y
            piso(i).p2.x = piso(i + 1).p2.x
            piso(i).p2.y = piso(i + 1).p2.y
            ' Each shifted entry recomputes its derived values from the corners it just received.
            piso(i).actualizar_valores()
        Next i
    End Sub

    Private Sub PictureBox1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles PictureBox1.PreviewKeyDown
        Dim apretado As Integer
        ' KeyValue follows the Windows Keys values: 48–57 are the digit keys, 73 is I, 79 is O, 65
        ' is A, and 112–121 are F1–F10.
        apretado = e.KeyValue

        ' Digits 1–9 pick sub-bass units 1–9, and 0 (code 48) picks unit 10.
        If apretado = 49 Then bajos.nuevosubbajo(1)
        If apretado = 50 Then bajos.nuevosubbajo(2)
        If apretado = 51 Then bajos.nuevosubbajo(3)
        If apretado = 52 Then bajos.nuevosubbajo(4)
        If apretado = 53 Then bajos.nuevosubbajo(5)
        If apretado = 54 Then bajos.nuevosubbajo(6)
        If apretado = 55 Then bajos.nuevosubbajo(7)
        If apretado = 56 Then bajos.nuevosubbajo(8)
        If apretado = 57 Then bajos.nuevosubbajo(9)
        If apretado = 48 Then bajos.nuevosubbajo(10)

        If apretado = 73 Then zoomin()
        If apretado = 79 Then zoomout()

        ' A moves the line array to the cursor and recalculates its points, its coordinates and
        ' the frequency response. It then shows the new position in the xsuperior/ysuperior
        ' controls.
        If apretado = 65 Then
            lineArray.ubicacion.X = xahora
            lineArray.ubicacion.Y = yahora
            lineArray.actualizar_puntos()
            actualizarcoordenadas_array()
            variacion_respuesta_frecuencia()
            ' controles_deshabilitados stays True only while the two Value assignments run, and
            ' goes back to False right after.
            controles_deshabilitados = True
            ' Positions are stored in field units and shown in measurement units. For example,
            ' with unidad_de_medida at 50, an x of 250 is shown as 5.
            xsuperior.Value = lineArray.ubicacion.X / unidad_de_medida
            ysuperior.Value = lineArray.ubicacion.Y / unidad_de_medida
            controles_deshabilitados = False
        End If


        ' Any of F1–F10 stores the cursor position in the memory boxes, though only F1–F8 also
        ' place a microphone below. The number is formatted with the current culture and any comma
        ' is swapped for a dot. So 2.5 written as "2,5" is stored as "2.5", which Val can read
        ' back.
        If apretado > 111 And apretado < 122 Then
            xmemoria.Text = Replace(xahora / unidad_de_medida, ",", ".")
            ymemoria.Text = Replace(yahora / unidad_de_medida, ",", ".")
        End If

        If apretado = 112 Then nuevo_mic_en_p_inmediato(1)
        If apretado = 113 Then nuevo_mic_en_p_inmediato(2)
        If apretado = 114 Then nuevo_mic_en_p_inmediato(3)
        If apretado = 115 Then nuevo_mic_en_p_inmediato(4)
        If apretado = 116 Then nuevo_mic_en_p_inmediato(5)
        If apretado = 117 Then nuevo_mic_en_p_inmediato(6)
        If apretado = 118 Then nuevo_mic_en_p_inmediato(7)
        If apretado = 119 Then nuevo_mic_en_p_inmediato(8)

    End Sub

    ''' <summary>
    ''' Switches microphone i on at the cursor, ticks its check box, and updates its position
    ''' (actualizarp). It then shows x and y in measurement units and recalculates the frequency
    ''' response. i must be a valid index for both mic and the control arrays; the F-keys pass 1–8.
    ''' </summary>
    Public Sub nuevo_mic_en_p_inmediato(ByVal i As Integer)
        mic(i).estado = True
        mic(i).x = xahora
        mic(i).y = yahora
        controlMicsEstado(i).Checked = True
        mic(i).actualizarp()
        controles_deshabilitados = True
        controlMicsX(i).Value = mic(i).x / unidad_de_medida
        controlMicsY(i).Value = mic(i).y / unidad_de_medida
        controles_deshabilitados = False
        variacion_respuesta_frecuencia()
    End Sub


    Private Sub guardarproyecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only files with the .obvobex extension are listed in the save dialog, and the file name
        ' is cleared before the dialog opens.
        SaveFileDialog1.Filter = "Guardar Proyecto G.P.A. Elipsis |*.obvobex"
        SaveFileDialog1.Title = "Guarda un Proyecto G.P.A."
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        creditos.Visible = True
        creditos.Focus()
    End Sub


    ''' <summary>
    ''' Copies a tamaño-sized block of imagen, starting at punto2, into a new bitmap at posicion. It
    ''' then encodes the result as JPEG and returns a bitmap decoded from that data. Any area of the
    ''' new bitmap that the copy does not cover stays transparent before encoding. The caller gives
    ''' up imagen, because this method disposes it.
    ''' </summary>
    Public Function recortaImagen(ByVal imagen As Image, ByVal posicion As Point, ByVal tamaño As Size, ByVal punto2 As Point) As Image

        Dim bmDestino As New Bitmap(tamaño.Width, tamaño.Height)
        bmDestino.SetResolution(72, 72)    ' Resolución

        Dim grDestino As Graphics = Graphics.FromImage(bmDestino)

        grDestino.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        grDestino.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        grDestino.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality

        ' Source and destination rectangles are the same size, so the block is copied without
        ' scaling.
        grDestino.DrawImage(imagen, New Rectangle(posicion, tamaño), New Rectangle(punto2, tamaño), GraphicsUnit.Pixel)

        Dim msDestino As New MemoryStream
        ' JPEG is lossy, so the returned image can differ slightly from the pixels drawn.
        bmDestino.Save(msDestino, ImageFormat.Jpeg)    ' Si se quiere PNG o GIF cambiar esto :)

        ' The returned bitmap is built from msDestino, and GDI+ needs the stream to stay open
        ' while that bitmap is used. That is why the stream is not disposed here.
        imagen.Dispose()
        bmDestino.Dispose()
        grDestino.Dispose()

        Dim imgDestino As Image = New Bitmap(msDestino)

        Return imgDestino
    End Function

    Private Sub limpiargrafico_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Right-clicking a control shows its help text. The same pattern is repeated in each
        ' MouseDown handler below, with only the message changing.
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control L: Este botón permite limpiar el Campo de predicción acústica.")
        End If
    End Sub

    Private Sub grilla_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control G: Este botón permite ver y esconder la grilla.")
        End If
    End Sub

    Private Sub Button1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Set: Situa un altavoz en el último punto guardado en memoria. Para guardar puntos de coordenadas en memoria, simplemente haga click en un punto cualquiera del campo sonoro.")
        End If
    End Sub

    Private Sub gain1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Gain: Le indicamos a G.P.A. una ganancia o atenuación a los altavoces.")
        End If
    End Sub

    Private Sub delay2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Delay: Le indicamos a G.P.A. un delay para cada altavoz, en resolución máxima de 0,01 ms.")
        End If
    End Sub

    Private Sub rotacion1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Rotación: Aplicamos grados de rotación a los altavoces, en resolución de 1 grado sexagesimal.")
        End If
    End Sub

    Private Sub Checkdeth_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Check Maestro: Cuando este control está activado, se considerarán en MUTE los altavoces seleccionados. Este control morirá pronto, en nuevas actualizaciones del soft.")
        End If
    End Sub

    Private Sub importar1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Importar: Nos permite importar un archivo de Caja Acústica (*.sspeaker) y asignar sus caracterizaciones al altavoz seleccionado. De otra forma, los altavoces se consideraran perfectos planos omnidireccionales.")
        End If
    End Sub

    Private Sub resetcaja20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Resetear Caracterización: Este botón le quita al altavoz correspondiente la caracterización correspondiente a respuesta de frecuencia y diagrama polar. El altavoz queda plano en frecuencias y omnidireccional ideal.")
        End If
    End Sub

    Private Sub borra1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Borrar Altavoz: Saca el altavoz del campo sonoro y resetea sus valores de Gain, delay y rotación.")
        End If
    End Sub

    Private Sub uyu0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Información de Resumen de Impulso: En estos contenedores se escribe la información correspondiente a resumen de impulso (Distancias y delays asociados)")
        End If
    End Sub

    ''' <summary>
    ''' Unlike most help handlers here, this one carries a Handles clause, so it is wired to
    ''' botongenerar directly.
    ''' </summary>
    Private Sub botongenerar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles botongenerar.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("GENERAR: Genera la predicción acústica.")
        End If
    End Sub

    Private Sub fase1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Polaridad: Este control permite, para cada altavoz, invertir la polaridad.")
        End If
    End Sub

    Private Sub Check1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Check Multiuso: Este control nos permite realizar múltiples operaciones con grupos de altavoces, por ejemplo mover, asignar el mismo gain, delay, rotación, importar archivo de caracterización .sspeaker, etc. Atención: En la actual versión de OBVOBEX, este control también funciona como MUTE para los altavoces que esten seleccionados, SIEMPRE que el check maestro esté activado. El check maestro se encuentra en la esquina superior derecha.")
        End If
    End Sub

    Private Sub importarmultiple_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Control Importar Maestro: Mediante este control, podemos asignar un archivo .sspeaker, de caracterización de cajas acústicas OBVOBEX, a MULTIPLES altavoces. Exactamente, a todos los que tengan seleccionado su check-box particular.")
        End If
    End Sub


    Private Sub arriba_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            MsgBox("Controles de Movimiento de Altavoces: Este control nos permite mover altavoces por el campo sonoro. Los altavoces que se moverán, serán los que tengan seleccionado su check box, pudiendo mover varios altavoces al mismo tiempo. Si desea que los altavoces se muevan más rápido, puede aumentar el tamaño de paso, en el box a la derecha de estos controles, desde 0.1 mt a 1 mt.")
        End If
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows a general about-and-help message listing the program name and how to get help on
        ' each control.
        MsgBox("G.P.A. 1.0 GENERADOR DE PREDICCIONES ACUSTICAS. Para obtener ayuda sobre cualquier control, solo haga click-derecho sobre el control y obtendrá información. También puede bajar el manual de usuario desde http://obvobex.example")
    End Sub

    Private Sub microfono1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Places microphone 1 at the point held in the memory boxes. Val reads only a dot as the
        ' decimal separator, which matches the replacement done when the boxes are filled.
        mic(1).estado = True
        mic(1).x = Val(xmemoria.Text)
        mic(1).y = Val(ymemoria.Text)
        dibujamicrofonos()
    End Sub

    Private Sub MouseEnterdelpanel2(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub L_OAD()

    End Sub

End Class
