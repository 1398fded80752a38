' Paints a sound-level map into PictureBox1's bitmap. For each vel×vel block of pixels it maps the
' block to world coordinates, gets calculaSplEn values over a set of frequencies around the
' entered one, averages their scaled dB values and picks a colour from one of two palettes. After
' painting, it optionally redraws the grid and calls DIBUJADOR.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Private Sub GENERADOR(ByVal cuantos As Integer)
        Dim N, pe As Double
        Dim PRIM As Boolean
        Dim valor As Double
        Dim f As Graphics, pen1 As Pen
        Dim biggestbmp As Bitmap
        Dim c, M As Integer
        Dim colorr As Color
        Dim p As PointF
        Dim indicecolor As Double
        Dim fila, columna, banda As Integer
        Dim NPS As Double, incremento As Single
        Dim frec() As Single
        Dim frecm As Double, aca As Single
        Dim frecentera As Integer
        Dim valores1(), valores2() As Double
        Dim tabla1(), tabla2(), tabla3() As Double
        Dim vector() As Single


        borrar_campo()

        p = New PointF
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = PictureBox1.Height
        ProgressBar1.Value = 1
        ' Rows advance by vel and the bar steps by vel per row, so the bar tracks fila up to
        ' Maximum = Height.
        ProgressBar1.Step = 1 * vel ' delta_en_pixeles
        Dim datosfc() As Double
        ReDim datosfc(20)
        Dim frecuenciaminima As Double
        Dim auxilia As Double
        frecuenciaminima = 0.00000000001
        Dim fraccionamiento As Integer
        biggestbmp = PictureBox1.Image
        f = Graphics.FromImage(biggestbmp)
        colorr = Color.White
        pen1 = New Pen(colorr, 1)


        ReDim valores1(20)
        ReDim valores2(20)

        pe = cuantos
        c = 1
        M = 1
        NPS = 0
        auxilia = 0
        PRIM = False
        columna = 0


        frecm = Val(cajafrecuencia.Text)
        ReDim tabla1(20)
        ReDim tabla2(20)
        ReDim tabla3(20)
        ' The inner loop runs banda from 0 to 2*fraccionamiento. So "1/6 Oct." uses 3 frequencies,
        ' "1 Oct." uses 13, "2 Oct." uses all 25, "Wideband" uses the first 15, and an unknown
        ' text uses only frec(0).
        If anchobanda.Text = "1/6 Oct." Then
            fraccionamiento = 1
        ElseIf anchobanda.Text = "1/3 Oct." Then
            fraccionamiento = 2
        ElseIf anchobanda.Text = "1/2 Oct." Then
            fraccionamiento = 3
        ElseIf anchobanda.Text = "1 Oct." Then
            fraccionamiento = 6
        ElseIf anchobanda.Text = "2 Oct." Then
            fraccionamiento = 12
        ElseIf anchobanda.Text = "Wideband" Then
            fraccionamiento = 7
        Else
            fraccionamiento = 0
        End If

        frecm = Val(cajafrecuencia.Text)
        frecentera = CInt(frecm)
        ReDim frec(24) 'aca debe ser 1 mas que la pagina 8 o 9
        ' aca is the twelfth root of two, one semitone. Odd indices step up and even indices step
        ' down. For example, frecm = 1000 gives frec(1) ≈ 1059.5 and frec(2) ≈ 943.9.
        aca = 1.0594631
        frec(0) = CSng(frecm)
        frec(1) = frecm * aca
        frec(2) = frecm / aca
        frec(3) = frecm * (aca ^ 2)
        frec(4) = frecm / (aca ^ 2)
        frec(5) = frecm * (aca ^ 3)
        frec(6) = frecm / (aca ^ 3)
        frec(7) = frecm * (aca ^ 4)
        frec(8) = frecm / (aca ^ 4)
        frec(9) = frecm * (aca ^ 5)
        frec(10) = frecm / (aca ^ 5)
        frec(11) = frecm * (aca ^ 6)
        frec(12) = frecm / (aca ^ 6)
        frec(13) = frecm * (aca ^ 7)
        frec(14) = frecm / (aca ^ 7)
        frec(15) = frecm * (aca ^ 8)
        frec(16) = frecm / (aca ^ 8)
        frec(17) = frecm * (aca ^ 9)
        frec(18) = frecm / (aca ^ 9)
        frec(19) = frecm * (aca ^ 10)
        frec(20) = frecm / (aca ^ 10)
        frec(21) = frecm * (aca ^ 11)
        frec(22) = frecm / (aca ^ 11)
        frec(23) = frecm * (aca ^ 12)
        frec(24) = frecm / (aca ^ 12)
        ' This fixed list replaces the semitone table. Its fraccionamiento of 7 only reaches
        ' indices 0 to 14.
        If anchobanda.Text = "Wideband" Then
            frec(0) = CSng(40)
            frec(1) = CSng(80)
            frec(2) = CSng(100)
            frec(3) = CSng(125)
            frec(4) = CSng(160)
            frec(5) = CSng(200)
            frec(6) = CSng(250)
            frec(7) = CSng(315)
            frec(8) = CSng(400)
            frec(9) = CSng(630)
            frec(10) = CSng(800)
            frec(11) = CSng(5000)
            frec(12) = CSng(5000)
            frec(13) = CSng(80)
            frec(14) = CSng(100)
            frec(15) = CSng(2500)
            frec(16) = CSng(3150)
            frec(17) = CSng(4000)
            frec(18) = CSng(5000)
            frec(19) = CSng(5000)
            frec(20) = CSng(5000)
            frec(21) = CSng(6300)
            frec(22) = CSng(8000)
            frec(23) = CSng(10000)
            frec(24) = CSng(12500)
        End If
        ReDim vector(20)

        incremento = 0
        For fila = 0 To PictureBox1.Height - 1 Step vel
            ProgressBar1.PerformStep()
            For columna = 0 To PictureBox1.Width - 1 Step vel
                For banda = 0 To fraccionamiento * 2
                    frecm = frec(banda)
                    ' Pixels are divided by 10 and Y is flipped so the bottom row maps to yabajo.
                    ' The point is then scaled by factorzoom and offset. For example, columna 50
                    ' with zoom 1 and xizquierdo 0 gives X = 5.
                    p.X = CSng(columna / 10.0)
                    p.Y = CSng((PictureBox1.Height - fila) / 10.0)
                    p.X = CSng(((p.X / factorzoom) + xizquierdo))
                    p.Y = CSng(((p.Y / factorzoom) + yabajo))
                    valor = calculaSplEn(frecm, p)
                    ' The value becomes tenths of a dB above minimonps. A value 25.3 dB over the
                    ' minimum yields N = 253.
                    N = 20 * Math.Log10(valor)
                    N = N - minimonps
                    N = Math.Round(10 * (N))
                    incremento = incremento + N
                    auxilia = 0
                    NPS = 0
                    ' When distancias is set, every block is forced to black below.
                    If distancias Then PRIM = True
                Next
                ' This is the mean over the 2*fraccionamiento+1 bands. incremento is cleared
                ' afterwards so the next block starts from zero.
                N = incremento / ((2 * fraccionamiento) + 1)
                incremento = 0
                If colores_cambiados = False Then
                    If PRIM = True Then
                        pen1.Color = Color.Black
                    ElseIf N < 400.0 And N >= 0.0 Then
                        pen1.Color = colornps(N)
                    ElseIf N < 0.0 Then
                        pen1.Color = colornpscero
                    Else
                        pen1.Color = colorpotente
                    End If

                Else
                    ' Each palette step spans 50 tenths (5 dB), clamped to indices 1–9. For
                    ' example, N = 237 gives 4 + 1 = 5.
                    indicecolor = Math.Truncate(CDbl(N / 50)) + 1
                    If indicecolor > 9.0 Then
                        indicecolor = 9.0
                    End If
                    If indicecolor < 1 Then
                        indicecolor = 1
                    End If
                    pen1.Color = colorescambiados(CInt(indicecolor))
                End If
                ' Lines are drawn from the block's top-left corner for every (c, M) pair, which
                ' paints the whole vel×vel block in the chosen colour.
                For M = 1 To vel
                    For c = 1 To vel

                        f.DrawLine(pen1, columna, fila, columna + 1 + c - 1, fila + M - 1) 'ojo con los limites

                    Next
                Next
                auxilia = 0
                NPS = 0
                ' PRIM is cleared so that each block gets its own colour decision.
                PRIM = False
            Next
        Next fila
        f.DrawImage(biggestbmp, 0, 0)
        f.Dispose()
        pen1.Dispose()
        ' The bitmap is reassigned so the PictureBox shows the painted image.
        PictureBox1.Image = (biggestbmp)
        If grilladibujada = True Then
            dibujargrilla()
        End If

        ' For colour type 2, DIBUJADOR runs with palette 1 selected. Palette 2 is restored
        ' afterwards.
        If tipo_de_color_obvobex = 2 Then
            seleccionar_colores_dibujo(1)
            DIBUJADOR()
            seleccionar_colores_dibujo(2)

        Else
            DIBUJADOR()
        End If

    End Sub
End Class
