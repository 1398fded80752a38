Imports System.Diagnostics
Imports System.IO
Imports System.Linq
Imports System.Runtime.InteropServices
Imports WindowsApplication1

''' <summary>The settings file (language, unit) is written on closing and applied at start.</summary>
Public Class AjustesTests
    ' Relative on Linux: the folder "C:" inside the working directory.
    Private Const ajustes As String = "C:/Elipsis_audio/settings3"

    <Fact>
    Public Sub Cerrar_la_ventana_escribe_los_ajustes_y_termina_sin_excepcion()
        ' A fresh temporary folder per run becomes the program's working directory, so the
        ' relative settings path resolves inside it and the Finally block can remove everything
        ' the run wrote.
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "ajustes" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        ' The window ids that exist before launch are recorded, so the new program's window can be
        ' found later as the one id not in this list.
        Dim antes As String() = Ventanas()
        ' The built executable is run under mono from the test's output directory, quoted so that
        ' a path with spaces stays one argument.
        Dim inicio As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe") & """")
        inicio.WorkingDirectory = carpeta
        inicio.UseShellExecute = False
        ' Standard error is redirected and read asynchronously from the start; its text is only
        ' awaited after the process has exited.
        inicio.RedirectStandardError = True
        Dim programa As Process = Process.Start(inicio)
        Dim errores = programa.StandardError.ReadToEndAsync()
        Try
            Dim ventana As String = Nothing
            ' Polls up to 120 times at 500 ms, about one minute, for a new window id; if none
            ' appears, ventana stays Nothing and Long.Parse throws, failing the test.
            For espera = 1 To 120
                ventana = Ventanas().Except(antes).FirstOrDefault()
                If ventana IsNot Nothing Then Exit For
                Threading.Thread.Sleep(500)
            Next
            Threading.Thread.Sleep(2000) ' lets obvobex_Load finish
            ' Window ids come back as decimal text and are parsed into a 64-bit handle for the X11
            ' close request.
            X11.Cerrar(New IntPtr(Long.Parse(ventana)))
            ' Closing must end the process within 60 seconds with exit code 0, and nothing written
            ' to standard error may contain "Exception".
            Assert.True(programa.WaitForExit(60000))
            Assert.Equal(0, programa.ExitCode)
            Assert.DoesNotContain("Exception", errores.Result)
            ' The unit value 1 here is the metre setting, matching unidad_de_medida = 1 with
            ' letter "m" in the next test.
            Assert.Equal("idiomaespañol:unidad_de_medida1:", File.ReadAllText(Path.Combine(carpeta, ajustes)))
        Finally
            ' The program is killed only if an assertion failed before it exited; the folder is
            ' deleted recursively along with the settings it holds.
            If Not programa.HasExited Then programa.Kill()
            Directory.Delete(carpeta, True)
        End Try
    End Sub

    <Fact>
    Public Sub Al_arrancar_aplica_los_ajustes_y_los_controles_responden()
        En(Sub(f)
               ' Saves metres, then switches to imperial in memory only, so after
               ' revision_de_settings re-reads the file the assertions show that the saved unit
               ' wins.
               f.cambio_de_unidad_de_medida("metros")
               f.guardar_settings()
               f.cambio_de_unidad_de_medida("imperial")
               f.revision_de_settings()
               ' The file is removed at once so later tests on the same form start without saved
               ' settings.
               File.Delete(ajustes)
               Assert.Equal(1.0F, f.unidad_de_medida)
               Assert.Equal("m", f.letra_de_unidad_de_medida)
               Assert.Equal("Generar", f.botongenerar.Text)
               Assert.False(f.controles_deshabilitados)
               ' 8 boxes hanging from (4, 5) end above 2 m; 16 reach below it.
               Dim cajas = Controles.controlLineArray.numerodeclusters
               Assert.Equal(Color.White.ToArgb(), ColorEn(f, 3.75, 2).ToArgb())
               cajas.Value = 16
               Assert.Equal(Color.Black.ToArgb(), ColorEn(f, 3.75, 2).ToArgb())
               ' Putting back 8 boxes leaves the shared form as the other tests expect it.
               cajas.Value = 8
           End Sub)
    End Sub

    <Fact>
    Public Sub Con_pies_en_los_ajustes_los_ejes_microfonos_y_subs_se_muestran_en_pies()
        En(Sub(f)
               f.cambio_de_unidad_de_medida("imperial")
               f.guardar_settings()
               ' Positions are set as feet times pies_corrector; the controls must then read back
               ' 10, 5 and 20 once feet are applied.
               f.mic(1).x = 10 * f.pies_corrector
               f.mic(1).y = 5 * f.pies_corrector
               f.subbajo(1).imagen.ubicacion.X = 20 * f.pies_corrector
               f.cambio_de_unidad_de_medida("metros")
               ' A separate copy of the metres drawing is kept to compare against the drawing made
               ' after feet are applied.
               Dim enMetros = CType(f.PictureBox1.Image.Clone(), Bitmap)
               f.revision_de_settings()
               File.Delete(ajustes)
               Assert.Equal("ft", f.letra_de_unidad_de_medida)
               Assert.Equal(10.0, Math.Round(CDbl(f.controlMicsX(1).Value), 2))
               Assert.Equal(5.0, Math.Round(CDbl(f.controlMicsY(1).Value), 2))
               Assert.Equal(20.0, Math.Round(CDbl(f.controlBajosX(1).Value), 2))
               ' The label under the first tick (x = 150 px) reads 32.8ft instead of 10m.
               Dim enPies = CType(f.PictureBox1.Image, Bitmap)
               Dim fila = enPies.Height - 10
               ' Samples the row 10 px above the bottom edge across x = 130 to 189, around the
               ' first tick; any differing pixel shows the label changed.
               Assert.True(Enumerable.Range(130, 60).Any(Function(x) enPies.GetPixel(x, fila) <> enMetros.GetPixel(x, fila)))
               ' Resets the moved mic and sub, CheckBox19 and the unit, so later tests on the
               ' shared form see the defaults.
               f.mic(1).x = 0
               f.mic(1).y = 0
               f.subbajo(1).imagen.ubicacion.X = 0
               f.CheckBox19.Checked = False
               f.cambio_de_unidad_de_medida("metros")
           End Sub)
    End Sub

    ''' <summary>Ids of the program's windows on this display.</summary>
    Private Function Ventanas() As String()
        ' The window search matches names against the version string read from the in-process
        ' form.
        Dim titulo As String = En(Function(f) f.version)
        Dim busqueda As New ProcessStartInfo("xdotool", "search --name """ & titulo & """")
        busqueda.UseShellExecute = False
        busqueda.RedirectStandardOutput = True
        Using p = Process.Start(busqueda)
            Dim salida = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            ' The output holds one id per line; empty entries are dropped, so no match gives an
            ' empty array.
            Return salida.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function
End Class

''' <summary>Asks a window to close as a window manager's close button does (WM_DELETE_WINDOW).</summary>
Friend Module X11
    ''' <summary>
    ''' Sequential layout follows Xlib's client message event: type, serial, send flag, display,
    ''' window, message type, format, five data words, then padding so the marshalled struct covers
    ''' the whole event.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure MensajeCliente
        Public tipo As Integer
        Public serie As IntPtr
        Public enviado As Integer
        Public pantalla As IntPtr
        Public ventana As IntPtr
        Public mensaje As IntPtr
        Public formato As Integer
        Public d0, d1, d2, d3, d4 As IntPtr
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public relleno As IntPtr()
    End Structure

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal nombre As IntPtr) As IntPtr
    Private Declare Ansi Function XInternAtom Lib "libX11.so.6" (ByVal pantalla As IntPtr, ByVal nombre As String, ByVal siExiste As Integer) As IntPtr
    Private Declare Function XSendEvent Lib "libX11.so.6" (ByVal pantalla As IntPtr, ByVal ventana As IntPtr, ByVal propagar As Integer, ByVal mascara As IntPtr, ByRef evento As MensajeCliente) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal pantalla As IntPtr) As Integer

    Public Sub Cerrar(ByVal ventana As IntPtr)
        Dim pantalla = XOpenDisplay(IntPtr.Zero)
        Dim m As New MensajeCliente
        m.tipo = 33 ' ClientMessage
        m.ventana = ventana
        m.mensaje = XInternAtom(pantalla, "WM_PROTOCOLS", 0)
        m.formato = 32
        ' Format 32 makes the data words longs, and the first one carries the WM_DELETE_WINDOW
        ' atom inside a WM_PROTOCOLS message.
        m.d0 = XInternAtom(pantalla, "WM_DELETE_WINDOW", 0)
        ' Twelve elements, matching the SizeConst of the by-value array.
        m.relleno = New IntPtr(11) {}
        ' With propagate off and an empty mask, Xlib delivers the event to the client that created
        ' the window.
        XSendEvent(pantalla, ventana, 0, IntPtr.Zero, m)
        ' Closing the display flushes the queued request to the server.
        XCloseDisplay(pantalla)
    End Sub
End Module
