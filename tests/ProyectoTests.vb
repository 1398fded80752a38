Imports System.IO
Imports WindowsApplication1

''' <summary>Project files, through the toolbar buttons New (Button22), Open (Button21) and Save (Button19).</summary>
Public Class ProyectoTests
    Implements IDisposable

    Private Shared ReadOnly carpeta As String = Path.Combine(Path.GetTempPath(), "proyecto-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(carpeta) Then Directory.Delete(carpeta, True)
    End Sub

    Private Shared Function RutaNueva() As String
        Directory.CreateDirectory(carpeta)
        ' Mono's file dialogs open in the folder they remember in the user's settings; where that
        ' folder is gone they open the virtual Desktop, which takes no typed path. They start here.
        Dim configuracion = GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig")
        configuracion.GetMethod("SetValue").Invoke(Nothing, New Object() {"FileDialog", "LastFolder", carpeta})
        Return Path.Combine(carpeta, Guid.NewGuid().ToString("N") & ".telmera")
    End Function

    ''' <summary>12 boxes, mic 1 on at (30, 0), sub 1 placed at (20, 2), audience 2 from (20, 8.3) to (40, 8.3).</summary>
    Private Shared Sub Cambiar(ByVal f As obvobex)
        Controles.controlLineArray.numerodeclusters.Value = 12
        f.check_mic1.Checked = True
        f.mx1.Value = 30
        f.my1.Value = 0
        f.xahora = 20
        f.yahora = 2
        Global.WindowsApplication1.My.MyProject.Forms.bajos.nuevosubbajo(1)
        f.audiencia(2).estado = True
        f.audiencia(2).p1.X = 20
        f.audiencia(2).p1.Y = 8.3
        f.audiencia(2).p2.X = 40
        f.audiencia(2).p2.Y = 8.3
        ' A project never saved, as after start: proyecto holds no text.
        f.proyecto = ""
        f.proyecto_guardado_boolean = False
    End Sub

    ''' <summary>The file's lines holding the box count and mic 1 (state, x, y).</summary>
    Private Shared Function Leer(ByVal f As obvobex, ByVal ruta As String) As String()
        Dim lineas = File.ReadAllLines(ruta)
        Dim m = 13 + 4 * f.lineArray.numero_maximo_de_speakers + 9 * f.numeromaximodesubbajos
        Return {lineas(0), lineas(7), lineas(m), lineas(m + 1), lineas(m + 2)}
    End Function

    <Fact>
    Public Sub Guardar_escribe_el_proyecto_y_la_segunda_vez_lo_reescribe_sin_dialogo()
        Dim ruta = RutaNueva()
        EnYDeshacer(Sub(f)
               Cambiar(f)
               Dim c As New Contestador(Escribir(ruta))
               f.Button19.PerformClick()
               Assert.Equal(0, c.Terminar())
               Assert.Equal({f.codigo_save, "12", "True", "30", "0"}, Leer(f, ruta))

               Controles.controlLineArray.numerodeclusters.Value = 10
               c = New Contestador()
               f.Button19.PerformClick()
               Assert.Equal(0, c.Terminar())
               Assert.Equal("10", Leer(f, ruta)(1))
           End Sub)
    End Sub

    <Fact>
    Public Sub Nuevo_pregunta_cancelar_lo_conserva_y_si_guarda_y_vuelve_a_los_valores_de_inicio()
        Dim ruta = RutaNueva()
        EnYDeshacer(Sub(f)
               Cambiar(f)
               Dim c As New Contestador(Pulsar("Cancel"))
               f.Button22.PerformClick()
               Assert.Equal(0, c.Terminar())
               Assert.Equal(12, f.lineArray.numero_de_speakers)

               ' Yes, then Cancel in the Save dialog: nothing is written, so the project stays.
               c = New Contestador(Pulsar("Yes"), Pulsar("Cancel"))
               f.Button22.PerformClick()
               Assert.Equal(0, c.Terminar())
               Assert.Equal(12, f.lineArray.numero_de_speakers)

               c = New Contestador(Pulsar("Yes"), Escribir(ruta))
               f.Button22.PerformClick()
               Assert.Equal(0, c.Terminar())
               ' The file holds the project as it was before New, not the text confirmQuit put back.
               Assert.Equal({f.codigo_save, "12", "True", "30", "0"}, Leer(f, ruta))
               Assert.Equal(8, f.lineArray.numero_de_speakers)
               Assert.Equal(8D, Controles.controlLineArray.numerodeclusters.Value)
               Assert.False(f.mic(1).estado)
               Assert.False(f.check_mic1.Checked)
               Assert.False(f.subbajo(1).estado)
               Assert.False(f.audiencia(2).estado)
           End Sub)
    End Sub

    <Fact>
    Public Sub Abrir_pregunta_y_devuelve_los_valores_guardados()
        Dim ruta = RutaNueva()
        EnYDeshacer(Sub(f)
               Cambiar(f)
               f.escribeProyectoADisco(ruta)
               ' Just saved: New asks nothing.
               Dim c As New Contestador()
               f.Button22.PerformClick()
               Assert.Equal(0, c.Terminar())
               Assert.Equal(Color.White.ToArgb(), ColorEn(f, 33, 8.3).ToArgb())

               c = New Contestador(Pulsar("No"), Escribir(ruta))
               f.Button21.PerformClick()
               Assert.Equal(0, c.Terminar())
               Assert.Equal(12, f.lineArray.numero_de_speakers)
               Assert.Equal(12D, Controles.controlLineArray.numerodeclusters.Value)
               Assert.True(f.mic(1).estado)
               Assert.True(f.check_mic1.Checked)
               Assert.Equal(30D, f.mx1.Value)
               Assert.True(f.subbajo(1).estado)
               Assert.True(f.CheckBox3.Checked)
               Assert.Equal(20D, f.controlBajosX(1).Value)
               Assert.Equal(2D, f.controlBajosY(1).Value)
               Assert.True(f.audiencia(2).estado)
               Assert.Equal(40.0, f.audiencia(2).p2.X)
               ' The field is drawn again: the audience line crosses (33, 8.3).
               Assert.Equal(Color.Black.ToArgb(), ColorEn(f, 33, 8.3).ToArgb())
           End Sub)
    End Sub

    ''' <summary>Save goes by the project's own file, which New forgets and Open records.</summary>
    <Fact>
    Public Sub Guardar_tras_Nuevo_pide_un_nombre_y_tras_Abrir_reescribe_el_archivo_abierto()
        Dim ruta = RutaNueva()
        Dim otra = RutaNueva()
        EnYDeshacer(Sub(f)
               Cambiar(f)
               f.escribeProyectoADisco(ruta)
               Dim c As New Contestador(Escribir(otra))
               f.Button22.PerformClick()
               Controles.controlLineArray.numerodeclusters.Value = 10
               f.Button19.PerformClick()
               Assert.Equal(0, c.Terminar())
               Assert.Equal("12", Leer(f, ruta)(1))
               Assert.Equal("10", Leer(f, otra)(1))

               c = New Contestador(Escribir(ruta))
               f.Button21.PerformClick()
               Controles.controlLineArray.numerodeclusters.Value = 14
               f.Button19.PerformClick()
               Assert.Equal(0, c.Terminar())
               Assert.Equal("14", Leer(f, ruta)(1))
           End Sub)
    End Sub

    ''' <summary>obvobex_Load opens its argument while it holds a reader of its own on the file.</summary>
    <Fact>
    Public Sub Un_proyecto_dado_al_arrancar_se_abre_como_en_obvobex_Load()
        Dim ruta = RutaNueva()
        EnYDeshacer(Sub(f)
               Cambiar(f)
               f.escribeProyectoADisco(ruta)
               Controles.controlLineArray.numerodeclusters.Value = 5
               Dim lectorcillo As New StreamReader(ruta)
               f.abre_archivo_proyecto(ruta)
               lectorcillo.Close()
               Assert.Equal(12, f.lineArray.numero_de_speakers)
               Assert.Equal(12D, Controles.controlLineArray.numerodeclusters.Value)
           End Sub)
    End Sub

    ''' <summary>
    ''' Closing the window runs cuidado_con_los_cambios (then guardar_settings) from
    ''' obvobex_FormClosing; the test calls the former, the shared window stays open.
    ''' </summary>
    <Fact>
    Public Sub Cerrar_con_cambios_pregunta_y_OK_guarda_por_el_dialogo()
        Dim ruta = RutaNueva()
        EnYDeshacer(Sub(f)
               Cambiar(f)
               Dim c As New Contestador(Pulsar("OK_Button"), Escribir(ruta))
               GetType(obvobex).GetMethod("cuidado_con_los_cambios", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
               Assert.Equal(0, c.Terminar())
               Assert.Equal({f.codigo_save, "12", "True", "30", "0"}, Leer(f, ruta))
               Assert.True(f.proyecto_guardado_boolean)
               Assert.Equal(ruta, f.ruta_proyecto_guardado)
           End Sub)
    End Sub

    ' ----- answering the modal dialogs while the window's thread is inside them -----

    ''' <summary>Presses the button of the dialog whose Text or Name is texto.</summary>
    Private Shared Function Pulsar(ByVal texto As String) As Action(Of Form)
        Return Sub(d)
                   Dim b = Buscar(Of Button)(d, Function(x) x.Text = texto OrElse x.Name = texto)
                   If b Is Nothing Then d.DialogResult = DialogResult.Abort Else b.PerformClick()
               End Sub
    End Function

    ''' <summary>Types ruta as the file name of a file dialog and accepts it.</summary>
    Private Shared Function Escribir(ByVal ruta As String) As Action(Of Form)
        Return Sub(d)
                   Dim nombre = Buscar(Of ComboBox)(d, Function(x) x.GetType() Is GetType(ComboBox) AndAlso x.DropDownStyle = ComboBoxStyle.DropDown)
                   Dim aceptar = Buscar(Of Button)(d, Function(x) x.Text = "Save" OrElse x.Text = "Open")
                   If nombre Is Nothing OrElse aceptar Is Nothing Then d.DialogResult = DialogResult.Abort : Exit Sub
                   nombre.Text = ruta
                   aceptar.PerformClick()
               End Sub
    End Function

    Private Shared Function Buscar(Of T As Control)(ByVal padre As Control, ByVal cumple As Func(Of T, Boolean)) As T
        For Each h As Control In padre.Controls
            If TypeOf h Is T AndAlso cumple(CType(h, T)) Then Return CType(h, T)
            Dim dentro = Buscar(h, cumple)
            If dentro IsNot Nothing Then Return dentro
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Watches, from a timer on the window's thread, for modal dialogs the code under test opens,
    ''' and answers each with the next step (posted, so a step that opens another dialog doesn't
    ''' run inside the timer). A dialog beyond the steps is cancelled and counted.
    ''' </summary>
    Private Class Contestador
        Private ReadOnly pasos As Queue(Of Action(Of Form))
        Private ReadOnly vistos As New List(Of Form)
        Private ReadOnly reloj As New Timer With {.Interval = 100}
        Private sobrantes As Integer

        Public Sub New(ByVal ParamArray p() As Action(Of Form))
            pasos = New Queue(Of Action(Of Form))(p)
            AddHandler reloj.Tick, AddressOf Mirar
            reloj.Start()
        End Sub

        Private Sub Mirar(ByVal sender As Object, ByVal e As EventArgs)
            Dim abiertos As New List(Of Form)
            For Each d As Form In Application.OpenForms
                abiertos.Add(d)
            Next
            For Each d In abiertos
                If d.Modal AndAlso d.Visible AndAlso Not vistos.Contains(d) Then
                    vistos.Add(d)
                    If pasos.Count > 0 Then
                        Dim paso = pasos.Dequeue()
                        d.BeginInvoke(Sub() paso(d))
                    Else
                        sobrantes += 1
                        d.BeginInvoke(Sub() d.DialogResult = DialogResult.Cancel)
                    End If
                End If
            Next
        End Sub

        ''' <summary>Stops watching; returns the steps left unused plus the dialogs not foreseen.</summary>
        Public Function Terminar() As Integer
            reloj.Stop()
            reloj.Dispose()
            Return pasos.Count + sobrantes
        End Function
    End Class
End Class
