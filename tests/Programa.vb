Imports System.Diagnostics
Imports System.Threading
Imports WindowsApplication1

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's main window, started once as the program starts it (its default instance, shown,
''' so obvobex_Load runs) on a thread of its own with a message loop. Every test works on it
''' through En, which runs the test's code on that thread.
''' </summary>
Public Module Programa
    Private ventana As obvobex
    Private ReadOnly lista As New ManualResetEvent(False)
    Private falloAlArrancar As Exception

    Private Sub Arrancar()
        Dim hilo As New Thread(
            Sub()
                Try
                    ventana = Global.WindowsApplication1.My.MyProject.Forms.obvobex
                    ventana.Show()
                Catch ex As Exception
                    falloAlArrancar = ex
                End Try
                lista.Set()
                Application.Run()
            End Sub)
        ' At the end of the run the window goes without its closing events, so no "save the
        ' changes?" dialog is left waiting for an answer, and its message loop ends.
        AddHandler AppDomain.CurrentDomain.DomainUnload,
            Sub()
                ventana.BeginInvoke(New Action(Sub()
                                                   ventana.Dispose()
                                                   Application.ExitThread()
                                               End Sub))
                hilo.Join(5000)
            End Sub
        hilo.IsBackground = True
        hilo.SetApartmentState(ApartmentState.STA)
        hilo.Start()
        If Not lista.WaitOne(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("The window did not open")
        If falloAlArrancar IsNot Nothing Then Throw New Exception("The window did not open", falloAlArrancar)
    End Sub

    ''' <summary>
    ''' Runs accion on the window's thread and returns its result. A dialog that nobody answers
    ''' would hold that thread: after a minute the test fails, naming the windows still open.
    ''' </summary>
    Public Function En(Of T)(ByVal accion As Func(Of obvobex, T)) As T
        SyncLock lista
            If ventana Is Nothing Then Arrancar()
        End SyncLock
        Dim resultado As T
        Dim fallo As Exception = Nothing
        Dim hecho = ventana.BeginInvoke(New Action(Sub()
                                                       Try
                                                           resultado = accion(ventana)
                                                       Catch ex As Exception
                                                           fallo = ex
                                                       End Try
                                                   End Sub))
        If Not hecho.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(1)) Then
            Dim abiertas As New List(Of String)
            For Each forma As Form In Application.OpenForms
                abiertas.Add(forma.Name & " """ & forma.Text & """")
            Next
            Throw New TimeoutException("The window's thread is still busy; open: " & String.Join(", ", abiertas))
        End If
        If fallo IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fallo).Throw()
        Return resultado
    End Function

    Public Sub En(ByVal accion As Action(Of obvobex))
        En(Function(f)
               accion(f)
               Return True
           End Function)
    End Sub

    ''' <summary>
    ''' Runs accion on the window, then puts back the project it found (through a file of its own),
    ''' so the other tests see the program as before.
    ''' </summary>
    Public Sub EnYDeshacer(ByVal accion As Action(Of obvobex))
        Dim copia = IO.Path.GetTempFileName()
        Dim antes As Object() = En(Function(f)
                                       Dim texto = f.proyecto
                                       f.guarda_variable_proyecto()
                                       IO.File.WriteAllText(copia, f.proyecto)
                                       Return New Object() {texto, f.proyecto_guardado_boolean, f.ruta_proyecto_guardado}
                                   End Function)
        Try
            En(accion)
        Finally
            En(Sub(f)
                   f.abre_archivo_proyecto(copia)
                   f.proyecto = antes(0)
                   f.proyecto_guardado_boolean = antes(1)
                   f.ruta_proyecto_guardado = antes(2)
               End Sub)
            IO.File.Delete(copia)
        End Try
    End Sub

    ''' <summary>Raises a control's event through its protected On... method, as the mouse or the keyboard would.</summary>
    Public Sub Levantar(ByVal control As Control, ByVal metodo As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(metodo, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New Type() {e.GetType()}, Nothing).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>
    ''' Raises a mouse event of the field at (x, y) in metres, as the mouse would. The field's
    ''' handlers read the buttons held from the real mouse, not from the event.
    ''' </summary>
    Public Sub Raton(ByVal f As obvobex, ByVal evento As String, ByVal x As Double, ByVal y As Double)
        Levantar(f.PictureBox1, evento, New MouseEventArgs(MouseButtons.Left, 1, CInt(f.ordenada(x)), CInt(f.absisa(y)), 0))
    End Sub

    Public Function Pixeles(ByVal imagen As Image) As Integer()
        Dim bmp = CType(imagen, Bitmap)
        Dim lista As New List(Of Integer)
        For px = 0 To bmp.Width - 1
            For py = 0 To bmp.Height - 1
                lista.Add(bmp.GetPixel(px, py).ToArgb())
            Next
        Next
        Return lista.ToArray()
    End Function

    ''' <summary>Runs xdotool on the test's display: it moves and presses the real mouse.</summary>
    Public Sub Xdotool(ByVal argumentos As String)
        Process.Start(New ProcessStartInfo("xdotool", argumentos) With {.UseShellExecute = False}).WaitForExit()
        Thread.Sleep(500)
    End Sub

    ''' <summary>Colour of a pixel of the sound field, in model metres.</summary>
    Public Function ColorEn(ByVal f As obvobex, ByVal x As Double, ByVal y As Double) As Color
        Return CType(f.PictureBox1.Image, Bitmap).GetPixel(CInt(f.ordenada(x)), CInt(f.absisa(y)))
    End Function
End Module
