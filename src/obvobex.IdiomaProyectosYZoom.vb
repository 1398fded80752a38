' Handles three jobs of the obvobex form: switching control captions between English and Spanish,
' creating, saving and loading project files, and zooming the plan and aerial views.
' guarda_variable_proyecto turns a project into the shared string proyecto, one value per line.
' abre_archivo_proyecto reads that same sequence back in the same order, so the two must change
' together. ruta_proyecto_guardado and proyecto_guardado_boolean record where the project lives,
' and confirmQuit compares a fresh serialization with proyecto before a New or Open replaces the
' project. The zoom routines change the visible width in steps of 5, derive the scale and height
' from it, clamp the window to the x/y limits and redraw.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets idioma and rewrites each caption listed below. Only the exact text "ingles" selects
    ''' English, and any other value takes the Spanish branch. A control must be listed in both
    ''' branches; otherwise switching language leaves it with whichever text it was given last.
    ''' </summary>
    Public Sub cambio_de_idioma(ByVal idioma_escogido As String)
        If idioma_escogido = "ingles" Then
            idioma = "ingles"

            botongenerar.Text = "Generate"
            Label25.Text = "Frequency (Hz)"
            Label14.Text = "Bandwidth"
            Label29.Text = "---- Instantaneous ----"
            Label30.Text = "------ Memory ------"
            Label16.Text = "Frequency:"

            Label1.Text = "Mics Location"
            Label106.Text = "Options"
            check_automaticamente.Text = "Automatic frequency response refresh"
            Label103.Text = "Better"
            Label105.Text = "Resolution"
            Label102.Text = "Better"
            Label104.Text = "Speed"
            Label101.Text = "Accuracy/Speed (Sound field)"
            CheckBox1.Text = "Sound field grid"
            CheckBox2.Text = "Frequency response grid"
            rayos.Text = "Draw Ray line"
            inviertecolores.Text = "Sound field back color"
            CheckBox19.Text = "Imperial mode (feets instead of meters)"

            Label112.Text = "Model:"
            Label78.Text = "Array coordinates:"
            Label76.Text = "Box count :"
            Label61.Text = "Model"
            Label58.Text = "Angle"
            Label20.Text = "Location :"
            Label22.Text = "Box count :"
            Label23.Text = "Bumper angle :"
            autoangulamiento.Text = "Auto - Splay"
            TabPage1.Text = "Location"
            TabPage2.Text = "Processing"
            Label39.Text = "Angle"
            Label34.Text = "Model"
            Label109.Text = "Master section subs:"
            Label55.Text = "Installation"

            Label54.Text = "Installation"
            Label51.Text = "System total weight"
            Label52.Text = "Box count :"
            Label45.Text = "Line array height"

            Label86.Text = "X - Frequency :"
            Label89.Text = "Filter type"
            orden1.Text = "1st order"
            orden2.Text = "2nd order"
            orden3.Text = "3rd order"
            orden4.Text = "4th order"

            dibujoactivado.Text = "Draw line"
            borrar_ultima.Text = "Delete last"
            borrar.Text = "Erase"
            borrar_todo.Text = "Delete all lines"
            Button2.Text = "Delete all humans"
            Label97.Text = "Add line by coordinates:"
            ingresalinea.Text = "Line from (x1,y1) to (x2,y2)"
            dibujahumano.Text = "Draw human"
            medirdistancia.Text = "Measure distance"
            dibujasuperficie.Text = "Draw audience"
            Label92.Text = "Draw audience by coordinates:"
            Button3.Text = "Audience line from (x1,y1) to (x2,y2)"
            Button4.Text = "Delete all audience lines"
            Label5.Text = "Notepad:"


            Label82.Text = "G.P.A. Elipsis project"
            Button31.Text = "Open"
            Button29.Text = "Save"
            guardarcomo.Text = "Save as"
            acercade.Text = "About"


        Else
            idioma = "español"
            Label1.Text = "Micrófonos"

            botongenerar.Text = "Generar"
            Label25.Text = "Frecuencia (Hz)"
            Label14.Text = "Ancho de banda"
            Label29.Text = "---- Instantaneo ----"
            Label30.Text = "------ Memoria ------"
            Label16.Text = "Frecuencia:"

            Label106.Text = "Opciones"
            check_automaticamente.Text = "Actualiza Respuesta de Frecuencia automáticamente"
            Label103.Text = "Mejor"
            Label105.Text = "Resolución"
            Label102.Text = "Mejor"
            Label104.Text = "Velocidad"
            Label101.Text = "Precisión/Rapidez (Campo Sonoro)"
            CheckBox1.Text = "Dibujar grilla de Campo Sonoro"
            CheckBox2.Text = "Dibujar grilla de Respuesta de Frecuencia"
            rayos.Text = "Dibujar rayos line array"
            inviertecolores.Text = "Invertir colores de fondo"
            CheckBox19.Text = "Modo imperial (Se usan pies en vez de metros)"

            Label112.Text = "Modelo:"
            Label78.Text = "Coordenadas del array:"
            Label76.Text = "Número de cajas:"
            Label61.Text = "Modelo"
            Label58.Text = "Angulo"
            Label20.Text = "Ubicación :"
            Label22.Text = "Nº de cajas :"
            Label23.Text = "Rotación total :"
            autoangulamiento.Text = "Auto - Angulamiento"
            TabPage1.Text = "Ubicación"
            TabPage2.Text = "Procesamiento"
            Label39.Text = "Angulo"
            Label34.Text = "Modelo"
            Label109.Text = "Sección master subs:"
            Label55.Text = "Instalación"

            Label54.Text = "Instalación"
            Label51.Text = "Peso total del sistema"
            Label52.Text = "Número de cajas"
            Label45.Text = "Alto del arreglo"

            Label86.Text = "Frecuencia de Corte:"
            Label89.Text = "Tipo de filtro"
            orden1.Text = "1er orden"
            orden2.Text = "2do orden"
            orden3.Text = "3er orden"
            orden4.Text = "4to orden"

            dibujoactivado.Text = "Dibuja linea"
            borrar_ultima.Text = "Borrar última"
            borrar.Text = "Borrar"
            borrar_todo.Text = "Borrar todas las lineas"
            Button2.Text = "Borrar todos los humanos"
            Label97.Text = "Ingresar linea por coordenadas:"
            ingresalinea.Text = "Linea desde (x1,y1) a (x2,y2)"
            dibujahumano.Text = "Dibuja  humano"
            medirdistancia.Text = "Medir distancia"
            dibujasuperficie.Text = "Dibuja superficie"
            Label92.Text = "Ingresar superficie por coordenadas:"
            Button3.Text = "Superficie de público desde (x1,y1) a (x2,y2)"
            Button4.Text = "Eliminar todas las superficies"
            Label5.Text = "Bloc de notas:"
            Label82.Text = "Proyecto G.P.A. Elipsis"

            Button31.Text = "Abrir"
            Button29.Text = "Guardar"
            guardarcomo.Text = "Guardar cómo"
            acercade.Text = "Créditos"


        End If
    End Sub


#Region "manejador de archivos"

    ''' <summary>
    ''' Decides whether a New or Open may replace the current project, returning True to go on and
    ''' False to stop. It serializes the project again and compares the result with proyecto to
    ''' detect changes.
    ''' </summary>
    Private Function confirmQuit()
        Dim dialogQuestionResult As Windows.Forms.DialogResult
        ' Snapshot of the text proyecto held before this check, which escribeProyectoADisco leaves
        ' equal to what it last wrote.
        Dim Proyecto_actual_para_archivo_temporal As String = proyecto
        guarda_variable_proyecto()
        Dim proyecto_actualizado As String = proyecto
        ' The old text is put back so the check itself does not move the baseline; otherwise a
        ' second call would find no change even though nothing was written.
        proyecto = Proyecto_actual_para_archivo_temporal
        ' Returns without asking only when the project already has a file and the fresh text
        ' equals the snapshot; a project never saved always prompts.
        If proyecto_guardado_boolean = True Then
            If Proyecto_actual_para_archivo_temporal.Equals(proyecto_actualizado) Then
                Return True
            End If
        End If
        ' The answer is matched below by the name of the DialogResult value.
        dialogQuestionResult = MessageBox.Show("Save Project before close?", "Line Array", MessageBoxButtons.YesNoCancel)

        Select Case dialogQuestionResult.ToString
            Case "Yes"
                If proyecto_guardado_boolean Then
                    guarda_variable_proyecto()
                    escribeProyectoADisco(ruta_proyecto_guardado)
                Else
                    muestraDialogoParaGuardarProyecto()
                End If
                ' The caller goes ahead only if the project was written; a Save dialog left with
                ' Cancel keeps it.
                Return proyecto_guardado_boolean
            ' No discards the changes and lets the caller go on.
            Case "No"
                Return True
            ' Cancel, which is also the result of closing the box, stops the caller.
            Case "Cancel"
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Writes only when the user confirms with OK. On Cancel nothing changes, so
    ''' proyecto_guardado_boolean keeps its value and confirmQuit reports the project as unsaved.
    ''' </summary>
    Public Sub muestraDialogoParaGuardarProyecto()
        Dim saveFd As New SaveFileDialog()

        saveFd.Filter = filtroTxtGuardar
        saveFd.Title = "Save project"
        saveFd.FileName = ""
        ' RestoreDirectory puts the process's current directory back after the dialog closes.
        saveFd.RestoreDirectory = True
        Dim result As DialogResult = saveFd.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            escribeProyectoADisco(saveFd.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds proyecto from the project as it is now, because some callers hold an older text
    ''' in it, writes it to ruta, and remembers ruta as the place the project is saved.
    ''' </summary>
    Public Sub escribeProyectoADisco(ByVal ruta As String)
        guarda_variable_proyecto()
        ' The StreamWriter overwrites any file at ruta. If creating or writing it throws, the two
        ' assignments below are skipped, so the saved state and path stay as they were.
        Dim escritor As New IO.StreamWriter(ruta)
        escritor.Write(proyecto)
        escritor.Close()
        ruta_proyecto_guardado = ruta
        proyecto_guardado_boolean = True
    End Sub

    Private Sub boton_nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        manejadorNewFile()
    End Sub

    Private Sub boton_abrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        manejadorOpenFile()
    End Sub

    ''' <summary>
    ''' The same steps as the "Yes" of confirmQuit: a saved project is rewritten where it was
    ''' saved, a new one asks for a file name.
    ''' </summary>
    Private Sub boton_guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If proyecto_guardado_boolean Then
            escribeProyectoADisco(ruta_proyecto_guardado)
        Else
            muestraDialogoParaGuardarProyecto()
        End If
    End Sub

    ''' <summary>
    ''' Resets the project only when confirmQuit returns True: the project was unchanged, was saved
    ''' just now, or the user chose No.
    ''' </summary>
    Private Sub manejadorNewFile()
        Dim okToProceed As Boolean
        Dim asdasdasd As Object = confirmQuit()
        If asdasdasd Then
            okToProceed = True
        Else
            okToProceed = False
        End If
        If (okToProceed) Then
            nuevoProyecto()

        End If
    End Sub

    ''' <summary>
    ''' Puts every serialized field back to a default, in the same groups that
    ''' guarda_variable_proyecto writes, so a new project saved straight away still produces a
    ''' complete file. controles_deshabilitados stays True until the controls and the frequency
    ''' response have been refreshed at the end.
    ''' </summary>
    Private Sub nuevoProyecto()
        controles_deshabilitados = True
        proyecto_guardado_boolean = False
        ' The model is set before actualizar_controles_de_angulos so the angle controls follow the
        ' new model.
        lineArray.model = Modelos.lineArrayModel(1)
        Controles.controlLineArray.actualizar_controles_de_angulos()
        lineArray.estado = True
        lineArray.ubicacion.X = 4
        lineArray.ubicacion.Y = 5
        lineArray.numero_de_speakers = 8
        lineArray.rotacion = 0
        lineArray.gain_master = 0
        lineArray.delay_master = 0
        lineArray.modelSub = Modelos.subModel(1)
        lineArray.numero_de_subbajos = 0

        ' Every slot up to numero_maximo_de_speakers is reset, not just the 8 in use, because all
        ' slots are saved and loaded.
        For i = 1 To lineArray.numero_maximo_de_speakers

            lineArray.speaker(i).mute = 1
            lineArray.speaker(i).gain = 0
            lineArray.speaker(i).delay = 0
            lineArray.speaker(i).imagen.rotacion_propia = 0
        Next

        ' actualizar_puntos runs after position, rotation and per-speaker rotations are set, so
        ' the computed points use the new values.
        lineArray.actualizar_puntos()
        For i = 1 To numeromaximodesubbajos
            subbajo(i).estado = False
            subbajo(i).mute = 1
            subbajo(i).polaridad = 0
            subbajo(i).imagen.ubicacion.X = 0
            subbajo(i).imagen.ubicacion.Y = 0
            subbajo(i).imagen.rotacion = 0
            subbajo(i).gain = 0
            subbajo(i).delay = 0
            subbajo(i).model = Modelos.subModel(1)
            subbajo(i).imagen.actualizar_puntos()
        Next
        ' Ten mic slots and ten audience slots match the fixed counts in the file format.
        For i = 1 To 10
            mic(i).estado = False
            mic(i).x = 0
            mic(i).y = 0
            mic(i).actualizarp()
        Next
        For i = 1 To 10
            audiencia(i).estado = False
            audiencia(i).p1.X = 0
            audiencia(i).p1.Y = 0
            audiencia(i).p2.X = 0
            audiencia(i).p2.Y = 0
        Next

        ' The refresh comes last, once every value is in place.
        Controles.actualizar()
        variacion_respuesta_frecuencia()
        controles_deshabilitados = False
    End Sub

    ''' <summary>
    ''' Uses the same confirmQuit guard as manejadorNewFile, then loads the file picked in the
    ''' dialog. Cancelling either the question or the dialog leaves the current project as it is.
    ''' </summary>
    Private Sub manejadorOpenFile()


        Dim okToProceed As Boolean
        Dim asdasdasd As Object = confirmQuit()
        If asdasdasd Then
            okToProceed = True
        Else
            okToProceed = False
        End If
        If (okToProceed) Then
            Dim oFd As New OpenFileDialog()
            oFd.Filter = filtroTxtAbrir
            oFd.FilterIndex = 0
            oFd.Title = "Open a Project File"
            oFd.RestoreDirectory = True
            oFd.FileName = ""
            If oFd.ShowDialog() = DialogResult.OK Then
                abre_archivo_proyecto(oFd.FileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads a project in exactly the order guarda_variable_proyecto writes it, one value per line.
    ''' The file holds 93 + 4 × numero_maximo_de_speakers + 9 × numeromaximodesubbajos lines: 3
    ''' marker lines, 10 line-array values, 4 per speaker, 9 per sub, 3 per mic and 5 per audience
    ''' line. For example, with 16 speaker slots and 10 sub slots that is 93 + 64 + 90 = 247 lines.
    ''' </summary>
    Public Sub abre_archivo_proyecto(ByVal ruta As String)
        Dim miStreamReader2 As New IO.StreamReader(ruta)
        Dim primera_linea_txt As String

        primera_linea_txt = miStreamReader2.ReadLine

        ' A file whose first line is not codigo_save is closed and ignored without a message,
        ' leaving the current project untouched.
        If primera_linea_txt <> codigo_save Then
            miStreamReader2.Close()
            Exit Sub
        End If

        controles_deshabilitados = True
        ' Skips the SECCION and linearray marker lines that follow codigo_save.
        miStreamReader2.ReadLine()
        miStreamReader2.ReadLine()
        ' Models are stored by name and looked up again through Modelos.
        lineArray.model = CType(Modelos.getModeloLineArrayByName(miStreamReader2.ReadLine), ModeloDeLineArray)
        Controles.controlLineArray.actualizar_controles_de_angulos()
        lineArray.estado = getBooleanFromString(miStreamReader2.ReadLine)
        ' Val reads the leading number of a line and gives 0 when there is none, so a damaged
        ' numeric line loads as 0.
        lineArray.ubicacion.X = Val(miStreamReader2.ReadLine)
        lineArray.ubicacion.Y = Val(miStreamReader2.ReadLine)
        lineArray.numero_de_speakers = Val(miStreamReader2.ReadLine)
        lineArray.rotacion = Val(miStreamReader2.ReadLine)
        lineArray.gain_master = Val(miStreamReader2.ReadLine)
        lineArray.delay_master = Val(miStreamReader2.ReadLine)
        lineArray.modelSub = CType(Modelos.getModeloSubByName(miStreamReader2.ReadLine), ModeloDeSub)
        lineArray.numero_de_subbajos = Val(miStreamReader2.ReadLine)
        Dim i As Integer
        For i = 1 To lineArray.numero_maximo_de_speakers

            lineArray.speaker(i).mute = Val(miStreamReader2.ReadLine)
            lineArray.speaker(i).gain = Val(miStreamReader2.ReadLine)
            lineArray.speaker(i).delay = Val(miStreamReader2.ReadLine)
            lineArray.speaker(i).imagen.rotacion_propia = Val(miStreamReader2.ReadLine)
        Next


        ' Points are rebuilt only after all speaker values have been read.
        lineArray.actualizar_puntos()


        For i = 1 To numeromaximodesubbajos
            subbajo(i).estado = getBooleanFromString(miStreamReader2.ReadLine)
            subbajo(i).mute = Val(miStreamReader2.ReadLine)
            subbajo(i).polaridad = Val(miStreamReader2.ReadLine)
            subbajo(i).imagen.ubicacion.X = Val(miStreamReader2.ReadLine)
            subbajo(i).imagen.ubicacion.Y = Val(miStreamReader2.ReadLine)
            subbajo(i).imagen.rotacion = Val(miStreamReader2.ReadLine)
            subbajo(i).gain = Val(miStreamReader2.ReadLine)
            subbajo(i).delay = Val(miStreamReader2.ReadLine)
            subbajo(i).model = CType(Modelos.getModeloSubByName(miStreamReader2.ReadLine), ModeloDeSub)
            subbajo(i).imagen.actualizar_puntos()
        Next


        For i = 1 To 10
            mic(i).estado = getBooleanFromString(miStreamReader2.ReadLine)
            mic(i).x = Val(miStreamReader2.ReadLine)
            mic(i).y = Val(miStreamReader2.ReadLine)
            mic(i).actualizarp()
        Next
        For i = 1 To 10
            audiencia(i).estado = getBooleanFromString(miStreamReader2.ReadLine)
            audiencia(i).p1.X = Val(miStreamReader2.ReadLine)
            audiencia(i).p1.Y = Val(miStreamReader2.ReadLine)
            audiencia(i).p2.X = Val(miStreamReader2.ReadLine)
            audiencia(i).p2.Y = Val(miStreamReader2.ReadLine)
        Next
        miStreamReader2.Close()
        ' Remembering the path lets Save overwrite this file instead of asking for a name.
        ruta_proyecto_guardado = ruta
        proyecto_guardado_boolean = True

        Controles.actualizar()
        variacion_respuesta_frecuencia()
        controles_deshabilitados = False
    End Sub


    ''' <summary>
    ''' Only "True" and "true" give True; any other text, such as "1" or "TRUE", gives False. A
    ''' Nothing argument, which ReadLine returns past the end of the file, throws on the Equals
    ''' call.
    ''' </summary>
    Private Function getBooleanFromString(ByVal s As String)
        If s.Equals("True") Or s.Equals("true") Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Finds the first occurrence of palabra in texto and returns the text between its end and the
    ''' next colon. "True" and "False" become Boolean values, and "error" comes back when palabra is
    ''' absent. Example: palabra "gain" in "gain-3:delay2:" gives start 0, size 4 and a colon at 6,
    ''' so Substring(4, 2) returns "-3". A key with no colon after it makes the length negative, and
    ''' Substring throws.
    ''' </summary>
    Private Function brasafen_string(ByVal palabra As String, ByVal texto As String)
        Dim tamano As Integer
        Dim posicion_inicial As Integer
        Dim posicion_final As Integer
        Dim extracto As String

        tamano = palabra.Length
        ' IndexOf takes the first match, so a key must not also be the start of a different key
        ' that appears earlier in texto.
        posicion_inicial = texto.IndexOf(palabra, 0)
        If posicion_inicial = -1 Then
            Return "error"
        End If
        posicion_final = texto.IndexOf(":", posicion_inicial)

        extracto = texto.Substring(posicion_inicial + tamano, posicion_final - posicion_inicial - tamano)
        If palabra = "ubicacionsubx10" Then
            MsgBox(palabra)
            MsgBox(posicion_final & "-" & posicion_inicial & "-" & tamano)
            MsgBox(posicion_final)

        End If
        If extracto = "True" Then
            Return True
        Else
            If extracto = "False" Then
                Return False
            End If
        End If
        Return extracto
    End Function

    ''' <summary>
    ''' Builds proyecto from scratch, one value per line, in the order abre_archivo_proyecto reads
    ''' it back: marker lines, line-array values, then every speaker, sub, mic and audience slot,
    ''' whether in use or not. proyecto is cleared first so repeated calls do not accumulate text;
    ''' confirmQuit relies on two calls over an unchanged project giving equal strings.
    ''' </summary>
    Public Sub guarda_variable_proyecto()
        Dim i As Integer
        proyecto = ""

        agrega_a_proyecto(codigo_save)
        agrega_a_proyecto("SECCION")
        agrega_a_proyecto("linearray")
        agrega_a_proyecto(lineArray.model.name)
        ' Boolean and numeric values become text through the String parameter of
        ' agrega_a_proyecto. A Boolean becomes "True" or "False", which getBooleanFromString reads
        ' back.
        agrega_a_proyecto(lineArray.estado)
        agrega_a_proyecto(lineArray.ubicacion.X)
        agrega_a_proyecto(lineArray.ubicacion.Y)
        agrega_a_proyecto(lineArray.numero_de_speakers)
        agrega_a_proyecto(lineArray.rotacion)
        agrega_a_proyecto(lineArray.gain_master)
        agrega_a_proyecto(lineArray.delay_master)
        agrega_a_proyecto(lineArray.modelSub.name)
        agrega_a_proyecto(lineArray.numero_de_subbajos)

        For i = 1 To lineArray.numero_maximo_de_speakers

            agrega_a_proyecto(lineArray.speaker(i).mute)
            agrega_a_proyecto(lineArray.speaker(i).gain)
            agrega_a_proyecto(lineArray.speaker(i).delay)
            agrega_a_proyecto(lineArray.speaker(i).imagen.rotacion_propia)
        Next


        For i = 1 To numeromaximodesubbajos
            agrega_a_proyecto(subbajo(i).estado)
            agrega_a_proyecto(subbajo(i).mute)
            agrega_a_proyecto(subbajo(i).polaridad)
            agrega_a_proyecto(subbajo(i).imagen.ubicacion.X)
            agrega_a_proyecto(subbajo(i).imagen.ubicacion.Y)
            agrega_a_proyecto(subbajo(i).imagen.rotacion)
            agrega_a_proyecto(subbajo(i).gain)
            agrega_a_proyecto(subbajo(i).delay)
            agrega_a_proyecto(subbajo(i).model.name)
        Next


        For i = 1 To 10
            agrega_a_proyecto(mic(i).estado)
            agrega_a_proyecto(mic(i).x)
            agrega_a_proyecto(mic(i).y)
        Next
        For i = 1 To 10
            agrega_a_proyecto(audiencia(i).estado)
            agrega_a_proyecto(audiencia(i).p1.X)
            agrega_a_proyecto(audiencia(i).p1.Y)
            agrega_a_proyecto(audiencia(i).p2.X)
            agrega_a_proyecto(audiencia(i).p2.Y)
        Next

    End Sub

    ''' <summary>
    ''' Appends texto and vbNewLine, the carriage return and line feed that ReadLine splits on. A
    ''' value must not contain a line break itself, since one extra line would shift every later
    ''' field when loading.
    ''' </summary>
    Private Sub agrega_a_proyecto(ByVal texto As String)
        proyecto = proyecto & texto & vbNewLine
    End Sub


#End Region

#Region "Zoom"
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Narrows the aerial window by 5 units around the point typed in xinmediato and yinmediato,
    ''' then redraws only the rulers. factorzoom_aereo = 50 / ancho_aereo and alto_aereo = 30 /
    ''' factorzoom_aereo keep a 5:3 shape; for example, ancho_aereo 45 gives a factor of about 1.111
    ''' and a height of 27.
    ''' </summary>
    Private Sub zoomin_aereo()
        Dim x_3d As Double
        Dim z_3d As Double
        Dim xaux As Double
        Dim yaux As Double
        Dim xderecha_aux As Double
        Dim zarriba_aux As Double
        Dim zabajo_aux As Double


        x_3d = Val(xinmediato.Text)
        z_3d = Val(yinmediato.Text)
        ' Stops once ancho_minimo_aereo is reached; the width only moves in steps of 5.
        If ancho_aereo = ancho_minimo_aereo Then
            Exit Sub
        End If
        ancho_aereo = ancho_aereo - 5
        factorzoom_aereo = 50 / ancho_aereo
        alto_aereo = 30 / factorzoom_aereo
        ' The window is centred on the point and then pushed inside the limits. A left edge below
        ' xminimo_aereo is raised to it, and a right edge past xmaximo shifts the window left so
        ' the width stays ancho_aereo.
        xaux = x_3d - ancho_aereo / 2
        If xaux < xminimo_aereo Then
            xaux = xminimo_aereo
        End If
        xderecha_aux = xaux + ancho_aereo
        If xderecha_aux > xmaximo Then
            xderecha_aux = xmaximo
            xaux = xmaximo - ancho_aereo
        End If
        ' The vertical extent is clamped the same way against yminimo and ymaximo.
        yaux = z_3d - alto_aereo / 2
        If yaux < yminimo Then
            yaux = yminimo
        End If
        zarriba_aux = yaux + alto_aereo
        If zarriba_aux > ymaximo Then
            zarriba_aux = ymaximo
            yaux = ymaximo - alto_aereo
        End If
        xizquierdo_aereo = xaux
        xderecho_aereo = xderecha_aux
        zarriba_aereo = zarriba_aux
        zabajo_aereo = yaux
        actualiza_rejillas_aereo()
    End Sub

    ''' <summary>
    ''' Shrinks the plan view by 5 units, centres it on the last cursor position xahora, yahora,
    ''' then clears and redraws the field. With ancho 50, factorzoom is 1, or 10 pixels per unit;
    ''' one step to ancho 45 gives factorzoom 50/45 ≈ 1.111 and alto 27.
    ''' </summary>
    Private Sub zoomin()
        Dim xaux As Double
        Dim yaux As Double
        Dim xderecha_aux As Double
        Dim yarriba_aux As Double
        Dim yabajo_aux As Double
        Dim xmedio_antes_zoom As Double
        Dim ymedio_antes_zoom As Double
        xmedio_antes_zoom = xahora
        ymedio_antes_zoom = yahora
        Dim xprimera_pos As Double
        Dim ultimapos As Double
        xprimera_pos = xmedio_antes_zoom
        If ancho = anchominimo Then
            Exit Sub
        End If
        ancho = ancho - 5
        factorzoom = 50 / ancho
        alto = 30 / factorzoom
        ' Centring puts the left edge half a width left of the point. A left edge below xminimo is
        ' raised, and a right edge past xmaximo shifts the window left, so near a border the point
        ' is no longer in the centre.
        xaux = xmedio_antes_zoom - ancho / 2
        If xaux < xminimo Then
            xaux = xminimo
        End If
        xderecha_aux = xaux + ancho
        If xderecha_aux > xmaximo Then
            xderecha_aux = xmaximo
            xaux = xmaximo - ancho
        End If
        yaux = ymedio_antes_zoom - alto / 2
        If yaux < yminimo Then
            yaux = yminimo
        End If
        yarriba_aux = yaux + alto
        If yarriba_aux > ymaximo Then
            yarriba_aux = ymaximo
            yaux = ymaximo - alto
        End If
        xizquierdo = xaux
        xderecho = xderecha_aux
        yarriba = yarriba_aux
        yabajo = yaux
        ' Order matters: clear, then draw the field, which draws the lines on top.
        borrar_campo()
        DIBUJADOR()

    End Sub

    ''' <summary>
    ''' Zooms in around the cursor while keeping the point under it on the same pixel, instead of
    ''' centring. xaux and yaux are that point's pixel column and row under the old scale, so they
    ''' must be computed before factorzoom changes. Pixel rows grow downward while y grows upward,
    ''' hence PictureBox1.Height minus the offset.
    ''' </summary>
    Private Sub zoomin2()
        Dim xaux As Double
        Dim yaux As Double
        Dim xderecha_aux As Double
        Dim yarriba_aux As Double
        Dim yabajo_aux As Double
        Dim xmedio_antes_zoom As Double
        Dim ymedio_antes_zoom As Double
        xmedio_antes_zoom = xahora
        ymedio_antes_zoom = yahora
        Dim xprimera_pos As Double
        Dim ultimapos As Double


        xaux = (xmedio_antes_zoom - xizquierdo) * 10 * factorzoom
        yaux = PictureBox1.Height - (ymedio_antes_zoom - yabajo) * factorzoom * 10

        If ancho = anchominimo Then
            Exit Sub
        End If
        ancho = ancho - 5
        factorzoom = 50 / ancho
        alto = 30 / factorzoom

        ' Solves for the new left edge that maps xahora back to column xaux. Example: xizquierdo
        ' 0, factorzoom 1 and xahora 20 give column 200. After ancho 45, 10 × factorzoom ≈ 11.11,
        ' so xizquierdo = 20 − 200/11.11 = 2 and xderecho = 47, and (20 − 2) × 11.11 = 200 again.
        xizquierdo = xmedio_antes_zoom - xaux / (10 * factorzoom)
        xderecho = xizquierdo + ancho
        yabajo = ymedio_antes_zoom - (PictureBox1.Height - yaux) / (10 * factorzoom)
        yarriba = yabajo + alto
        ' Clamping keeps the width but may move the window, and then the point no longer sits
        ' under the same pixel.
        If xizquierdo < xminimo Then
            xizquierdo = xminimo
            xderecho = xminimo + ancho
        End If
        If xderecho > xmaximo Then
            xderecho = xmaximo
            xizquierdo = xmaximo - ancho
        End If
        If yabajo < yminimo Then
            yabajo = yminimo
            yarriba = yabajo + alto
        End If
        If yarriba > ymaximo Then
            yarriba = ymaximo
            yabajo = ymaximo - alto
        End If

        ' Shows the coordinate now under the original pixel; it equals xahora, yahora unless
        ' clamping moved the window.
        xinmediato.Text = CType(xaux / 10 / factorzoom + xizquierdo, String)
        yinmediato.Text = CType((PictureBox1.Height - yaux) / (10 * factorzoom) + yabajo, String)

        borrar_campo()
        DIBUJADOR()
    End Sub

    ''' <summary>
    ''' Widens the aerial window by 5 up to ancho_maximo_aereo, centred on the values in x3d and
    ''' z3d. It keeps the same 5:3 ratio and clamping as zoomin_aereo, then redraws the rulers.
    ''' </summary>
    Private Sub zoomout_aereo()
        Dim xaux As Double
        Dim yaux As Double
        Dim xderecha_aux As Double
        Dim zarriba_aux As Double
        Dim zabajo_aux As Double
        Dim x_3d As Double
        Dim z_3d As Double

        x_3d = Val(x3d.Text)
        z_3d = Val(z3d.Text)

        If ancho_aereo = ancho_maximo_aereo Then
            Exit Sub
        End If
        ancho_aereo = ancho_aereo + 5
        factorzoom_aereo = 50 / ancho_aereo
        alto_aereo = 30 / factorzoom_aereo
        xaux = x_3d - ancho_aereo / 2
        If xaux < xminimo_aereo Then
            xaux = xminimo_aereo
        End If
        xderecha_aux = xaux + ancho_aereo
        If xderecha_aux > xmaximo Then
            xderecha_aux = xmaximo
            xaux = xmaximo - ancho_aereo
        End If
        yaux = z_3d - alto_aereo / 2
        If yaux < yminimo Then
            yaux = yminimo
        End If
        zarriba_aux = yaux + alto_aereo
        If zarriba_aux > ymaximo Then
            zarriba_aux = ymaximo
            yaux = ymaximo - alto_aereo
        End If
        xizquierdo_aereo = xaux
        xderecho_aereo = xderecha_aux
        zarriba_aereo = zarriba_aux
        zabajo_aereo = yaux

        actualiza_rejillas_aereo()

    End Sub

    ''' <summary>
    ''' Widens the plan view by 5 units up to anchomaximo. Unlike zoomin, it centres on the
    ''' coordinates shown in xinmediato and yinmediato, which zoomin2 and zoomout2 write. Example:
    ''' ancho 45 becomes 50, giving factorzoom 1 and alto 30.
    ''' </summary>
    Private Sub zoomout()
        Dim xaux As Double
        Dim yaux As Double
        Dim xderecha_aux As Double
        Dim yarriba_aux As Double
        Dim yabajo_aux As Double
        Dim xmedio_antes_zoom As Double
        Dim ymedio_antes_zoom As Double
        xmedio_antes_zoom = Val(xinmediato.Text)
        ymedio_antes_zoom = Val(yinmediato.Text)
        If ancho = anchomaximo Then
            Exit Sub
        End If
        ancho = ancho + 5
        factorzoom = 50 / ancho
        alto = 30 / factorzoom
        xaux = xmedio_antes_zoom - ancho / 2
        If xaux < xminimo Then
            xaux = xminimo
        End If

        xderecha_aux = xaux + ancho
        If xderecha_aux > xmaximo Then
            xderecha_aux = xmaximo
            xaux = xmaximo - ancho
        End If
        yaux = ymedio_antes_zoom - alto / 2
        If yaux < yminimo Then
            yaux = yminimo
        End If
        yarriba_aux = yaux + alto
        If yarriba_aux > ymaximo Then
            yarriba_aux = ymaximo
            yaux = ymaximo - alto
        End If
        xizquierdo = xaux
        xderecho = xderecha_aux
        yarriba = yarriba_aux
        yabajo = yaux

        borrar_campo()
        DIBUJADOR()
    End Sub

    ''' <summary>
    ''' Cursor-anchored counterpart of zoomin2 that widens by 5. The pixel position of xahora,
    ''' yahora is taken under the old scale, then the new edges are solved so that point stays on
    ''' that pixel before clamping.
    ''' </summary>
    Private Sub zoomout2()
        Dim xaux As Double
        Dim yaux As Double
        Dim xderecha_aux As Double
        Dim yarriba_aux As Double
        Dim yabajo_aux As Double
        Dim xmedio_antes_zoom As Double
        Dim ymedio_antes_zoom As Double

        xmedio_antes_zoom = xahora
        ymedio_antes_zoom = yahora

        ' Example: xizquierdo 2, factorzoom 50/45 and xahora 20 give column (20 − 2) × 11.11 =
        ' 200. At ancho 50, factorzoom is 1, so xizquierdo = 20 − 200/10 = 0 and xderecho = 50.
        xaux = (xmedio_antes_zoom - xizquierdo) * 10 * factorzoom
        yaux = PictureBox1.Height - (ymedio_antes_zoom - yabajo) * factorzoom * 10

        If ancho = anchomaximo Then
            Exit Sub
        End If
        ancho = ancho + 5
        factorzoom = 50 / ancho
        alto = 30 / factorzoom

        xizquierdo = xmedio_antes_zoom - xaux / (10 * factorzoom)
        xderecho = xizquierdo + ancho
        yabajo = ymedio_antes_zoom - (PictureBox1.Height - yaux) / (10 * factorzoom)
        yarriba = yabajo + alto
        If xizquierdo < xminimo Then
            xizquierdo = xminimo
            xderecho = xminimo + ancho
        End If
        If xderecho > xmaximo Then
            xderecho = xmaximo
            xizquierdo = xmaximo - ancho
        End If
        If yabajo < yminimo Then
            yabajo = yminimo
            yarriba = yabajo + alto
        End If
        If yarriba > ymaximo Then
            yarriba = ymaximo
            yabajo = ymaximo - alto
        End If

        xinmediato.Text = CType(xaux / 10 / factorzoom + xizquierdo, String)
        yinmediato.Text = CType((PictureBox1.Height - yaux) / (10 * factorzoom) + yabajo, String)

        borrar_campo()
        DIBUJADOR()

    End Sub

    ''' <summary>
    ''' Redraws the two aerial rulers from blank templates held on the bodega form. New
    ''' Bitmap(image) makes a copy, so the templates stay blank and each call starts from an empty
    ''' ruler. Marks are drawn every 50 pixels and labelled with the coordinate at that pixel.
    ''' </summary>
    Private Sub actualiza_rejillas_aereo()
        Dim g As System.Drawing.Graphics
        Dim g2 As System.Drawing.Graphics


        Dim bm As System.Drawing.Bitmap = New System.Drawing.Bitmap(My.Forms.bodega.barrax_aereo_borrador.Image)
        barrax_aereo.Image = bm
        Dim bm2 As System.Drawing.Bitmap = New System.Drawing.Bitmap(My.Forms.bodega.barray_aereo_borrador.Image)
        barray_aereo.Image = bm2


        Dim azul As System.Drawing.Color
        Dim x As Integer
        Dim yflotante As Double
        Dim xflotante As Double
        Dim fuente As Font
        Dim lapiz As Pen
        Dim y As Integer


        bm = CType(barrax_aereo.Image, Bitmap)
        bm2 = CType(barray_aereo.Image, Bitmap)

        g = Graphics.FromImage(bm)
        g2 = Graphics.FromImage(bm2)

        azul = Color.Black
        lapiz = New Pen(azul, 0)
        fuente = New Font("arial", 10)
        ' Pixel rows are counted from the top, so the label is (vista_aerea.Height − y) / 10 /
        ' factorzoom_aereo + zabajo_aereo. Example: height 300, row 50, factor 1 and zabajo_aereo
        ' 0 give 25.
        For y = 50 To vista_aerea.Height - 1 Step 50


            yflotante = (vista_aerea.Height - y) / 10
            yflotante = yflotante / factorzoom_aereo + zabajo_aereo
            ' Multiplying by 100, rounding and dividing keeps two decimals: 11.4567 becomes 11.46.
            yflotante *= 100
            yflotante = Math.Round(yflotante)
            yflotante /= 100

            g2.DrawString(yflotante, fuente, System.Drawing.Brushes.Black, 11, y - 8)

            g2.DrawLine(lapiz, 45, y, 90, y)

        Next

        ' Columns 50 to 450 are labelled x / 10 / factorzoom_aereo + xizquierdo_aereo. Example:
        ' column 100 with factor 1.25 and left edge 3 gives 10 / 1.25 + 3 = 11.
        For x = 50 To 499 Step 50

            g.DrawLine(lapiz, x, 0, x, 10)
            xflotante = x / 10
            xflotante = xflotante / factorzoom_aereo + xizquierdo_aereo
            xflotante *= 100
            xflotante = Math.Round(xflotante)
            xflotante /= 100

            g.DrawString(xflotante, fuente, System.Drawing.Brushes.Black, x - 7, 10)


        Next



        g2.DrawImage(bm2, 0, 0)
        barray_aereo.Image = bm2

        g.DrawImage(bm, 0, 0)
        barrax_aereo.Image = bm
    End Sub

#End Region

    ''' <summary>
    ''' Converts a plan x coordinate to a pixel column with the scale the zoom routines set, 10 ×
    ''' factorzoom pixels per unit measured from xizquierdo. Example: factorzoom 2, xizquierdo 5 and
    ''' x 7.3 give 46. Math.Round sends halves to the even integer, so 46.5 gives 46 and 47.5 gives
    ''' 48. Coordinates outside the window give negative columns or columns past the picture.
    ''' </summary>
    Public Function ordenada(ByVal x_ As Double)
        x_ = factorzoom * 10 * (x_ - xizquierdo)
        Dim y As Integer
        y = Math.Round(x_)
        Return y
    End Function

End Class
