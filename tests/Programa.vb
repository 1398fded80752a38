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

    ''' <summary>Colour of a pixel of the sound field, in model metres.</summary>
    Public Function ColorEn(ByVal f As obvobex, ByVal x As Double, ByVal y As Double) As Color
        Return CType(f.PictureBox1.Image, Bitmap).GetPixel(CInt(f.ordenada(x)), CInt(f.absisa(y)))
    End Function
End Module
