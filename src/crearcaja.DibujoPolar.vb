' Lets the user set a level for each of 36 ten-degree sectors at seven frequencies, and marks each
' sector's point on a polar picture, while a second picture reports the frequency and level under
' the mouse. The shared state is the row index estamosen. The seven frequency buttons set it to 0
' through 6, and it selects the row of niv1, px and py that the click, drawing and text-box
' methods read or write. A click on PictureBox1 takes the sector from Label1 and the value from
' Label4, stores the value in niv1, copies it to that sector's text box and calls superdibuja to
' move the sector's marker. Each frequency button first calls determinaygraba, then changes
' estamosen, recolours the buttons, reloads the 36 text boxes through seteainfo and shows that
' frequency's image, while PictureBox2_MouseMove uses none of this state.
Partial Public Class crearcaja
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label1 must hold one of the 36 sector strings exactly, and the column index is the sector's
    ''' lower bound divided by 10, so "120-130" writes column 12 and moves marker 12. Any other
    ''' text, an empty label included, matches no branch, and nothing is stored or drawn. Val turns
    ''' a non-numeric Label4 into 0 and reads only a leading number, so "12abc" shows as text in the
    ''' box while niv1 receives 12.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If Label1.Text = "0-10" Then
            TextBox010.Text = Label4.Text
            ' Only the row chosen by estamosen changes, so the same sector keeps a separate value
            ' for each frequency.
            niv1(estamosen, 0) = Val(Label4.Text)
            superdibuja(0)
        ElseIf Label1.Text = "10-20" Then
            TextBox1020.Text = Label4.Text
            niv1(estamosen, 1) = Val(Label4.Text)
            superdibuja(1)
        ElseIf Label1.Text = "20-30" Then
            TextBox2030.Text = Label4.Text
            niv1(estamosen, 2) = Val(Label4.Text)
            superdibuja(2)
        ElseIf Label1.Text = "30-40" Then
            TextBox3040.Text = Label4.Text
            niv1(estamosen, 3) = Val(Label4.Text)
            superdibuja(3)
        ElseIf Label1.Text = "40-50" Then
            TextBox4050.Text = Label4.Text
            niv1(estamosen, 4) = Val(Label4.Text)
            superdibuja(4)
        ElseIf Label1.Text = "50-60" Then
            TextBox5060.Text = Label4.Text
            niv1(estamosen, 5) = Val(Label4.Text)
            superdibuja(5)
        ElseIf Label1.Text = "60-70" Then
            TextBox6070.Text = Label4.Text
            niv1(estamosen, 6) = Val(Label4.Text)
            superdibuja(6)
        ElseIf Label1.Text = "70-80" Then
            TextBox7080.Text = Label4.Text
            niv1(estamosen, 7) = Val(Label4.Text)
            superdibuja(7)
        ElseIf Label1.Text = "80-90" Then
            TextBox8090.Text = Label4.Text
            niv1(estamosen, 8) = Val(Label4.Text)
            superdibuja(8)
        ElseIf Label1.Text = "90-100" Then
            TextBox90100.Text = Label4.Text
            niv1(estamosen, 9) = Val(Label4.Text)
            superdibuja(9)
        ElseIf Label1.Text = "100-110" Then
            TextBox100110.Text = Label4.Text
            niv1(estamosen, 10) = Val(Label4.Text)
            superdibuja(10)
        ElseIf Label1.Text = "110-120" Then
            TextBox110120.Text = Label4.Text
            niv1(estamosen, 11) = Val(Label4.Text)
            superdibuja(11)
        ElseIf Label1.Text = "120-130" Then
            TextBox120130.Text = Label4.Text
            niv1(estamosen, 12) = Val(Label4.Text)
            superdibuja(12)
        ElseIf Label1.Text = "130-140" Then
            TextBox130140.Text = Label4.Text
            niv1(estamosen, 13) = Val(Label4.Text)
            superdibuja(13)
        ElseIf Label1.Text = "140-150" Then
            TextBox140150.Text = Label4.Text
            niv1(estamosen, 14) = Val(Label4.Text)
            superdibuja(14)
        ElseIf Label1.Text = "150-160" Then
            TextBox150160.Text = Label4.Text
            niv1(estamosen, 15) = Val(Label4.Text)
            superdibuja(15)
        ElseIf Label1.Text = "160-170" Then
            TextBox160170.Text = Label4.Text
            niv1(estamosen, 16) = Val(Label4.Text)
            superdibuja(16)
        ElseIf Label1.Text = "170-180" Then
            TextBox170180.Text = Label4.Text
            niv1(estamosen, 17) = Val(Label4.Text)
            superdibuja(17)
        ElseIf Label1.Text = "180-190" Then
            TextBox180190.Text = Label4.Text
            niv1(estamosen, 18) = Val(Label4.Text)
            superdibuja(18)
        ElseIf Label1.Text = "190-200" Then
            TextBox190200.Text = Label4.Text
            niv1(estamosen, 19) = Val(Label4.Text)
            superdibuja(19)
        ElseIf Label1.Text = "200-210" Then
            TextBox200210.Text = Label4.Text
            niv1(estamosen, 20) = Val(Label4.Text)
            superdibuja(20)
        ElseIf Label1.Text = "210-220" Then
            TextBox210220.Text = Label4.Text
            niv1(estamosen, 21) = Val(Label4.Text)
            superdibuja(21)
        ElseIf Label1.Text = "220-230" Then
            TextBox220230.Text = Label4.Text
            niv1(estamosen, 22) = Val(Label4.Text)
            superdibuja(22)
        ElseIf Label1.Text = "230-240" Then
            TextBox230240.Text = Label4.Text
            niv1(estamosen, 23) = Val(Label4.Text)
            superdibuja(23)
        ElseIf Label1.Text = "240-250" Then
            TextBox240250.Text = Label4.Text
            niv1(estamosen, 24) = Val(Label4.Text)
            superdibuja(24)
        ElseIf Label1.Text = "250-260" Then
            TextBox250260.Text = Label4.Text
            niv1(estamosen, 25) = Val(Label4.Text)
            superdibuja(25)
        ElseIf Label1.Text = "260-270" Then
            TextBox260270.Text = Label4.Text
            niv1(estamosen, 26) = Val(Label4.Text)
            superdibuja(26)
        ElseIf Label1.Text = "270-280" Then
            TextBox270280.Text = Label4.Text
            niv1(estamosen, 27) = Val(Label4.Text)
            superdibuja(27)
        ElseIf Label1.Text = "280-290" Then
            TextBox280290.Text = Label4.Text
            niv1(estamosen, 28) = Val(Label4.Text)
            superdibuja(28)
        ElseIf Label1.Text = "290-300" Then
            TextBox290300.Text = Label4.Text
            niv1(estamosen, 29) = Val(Label4.Text)
            superdibuja(29)
        ElseIf Label1.Text = "300-310" Then
            TextBox300310.Text = Label4.Text
            niv1(estamosen, 30) = Val(Label4.Text)
            superdibuja(30)
        ElseIf Label1.Text = "310-320" Then
            TextBox310320.Text = Label4.Text
            niv1(estamosen, 31) = Val(Label4.Text)
            superdibuja(31)
        ElseIf Label1.Text = "320-330" Then
            TextBox320330.Text = Label4.Text
            niv1(estamosen, 32) = Val(Label4.Text)
            superdibuja(32)
        ElseIf Label1.Text = "330-340" Then
            TextBox330340.Text = Label4.Text
            niv1(estamosen, 33) = Val(Label4.Text)
            superdibuja(33)
        ElseIf Label1.Text = "340-350" Then
            TextBox340350.Text = Label4.Text
            niv1(estamosen, 34) = Val(Label4.Text)
            superdibuja(34)
        ElseIf Label1.Text = "350-360" Then
            TextBox350360.Text = Label4.Text
            niv1(estamosen, 35) = Val(Label4.Text)
            superdibuja(35)
        End If

    End Sub
    ''' <summary>
    ''' Moves the marker for sector a in the current frequency row. The point saved in px/py is
    ''' painted black, and the point read from Label43/Label44 is painted white and saved.
    ''' PictureBox1 must be showing a Bitmap, and both points must lie inside it or SetPixel throws.
    ''' Val gives 0 for non-numeric label text, which targets the top-left pixel.
    ''' </summary>
    Private Sub superdibuja(ByVal a As Integer)
        Dim bmp As Bitmap
        Dim x, y As Integer
        bmp = PictureBox1.Image
        x = Val(Label43.Text)
        y = Val(Label44.Text)
        ' The old point is erased before the new one is drawn, so if both points are the same
        ' pixel, the white write comes second and wins.
        bmp.SetPixel(px(estamosen, a), py(estamosen, a), Color.Black)
        bmp.SetPixel(x, y, Color.White)
        ' Remembering the point lets the next call for this sector and row erase it.
        px(estamosen, a) = x
        py(estamosen, a) = y
        ' Hands the edited bitmap back to the picture box for display.
        PictureBox1.Image = bmp
    End Sub
    ''' <summary>
    ''' Fills all 36 sector text boxes from the niv1 row chosen by estamosen, with each number
    ''' converted to text implicitly. It must run after estamosen changes, or the boxes show the
    ''' previous frequency's values.
    ''' </summary>
    Private Sub seteainfo()
        TextBox010.Text = niv1(estamosen, 0)
        TextBox1020.Text = niv1(estamosen, 1)
        TextBox2030.Text = niv1(estamosen, 2)
        TextBox3040.Text = niv1(estamosen, 3)
        TextBox4050.Text = niv1(estamosen, 4)
        TextBox5060.Text = niv1(estamosen, 5)
        TextBox6070.Text = niv1(estamosen, 6)
        TextBox7080.Text = niv1(estamosen, 7)
        TextBox8090.Text = niv1(estamosen, 8)
        TextBox90100.Text = niv1(estamosen, 9)
        TextBox100110.Text = niv1(estamosen, 10)
        TextBox110120.Text = niv1(estamosen, 11)
        TextBox120130.Text = niv1(estamosen, 12)
        TextBox130140.Text = niv1(estamosen, 13)
        TextBox140150.Text = niv1(estamosen, 14)
        TextBox150160.Text = niv1(estamosen, 15)
        TextBox160170.Text = niv1(estamosen, 16)
        TextBox170180.Text = niv1(estamosen, 17)
        TextBox180190.Text = niv1(estamosen, 18)
        TextBox190200.Text = niv1(estamosen, 19)
        TextBox200210.Text = niv1(estamosen, 20)
        TextBox210220.Text = niv1(estamosen, 21)
        TextBox220230.Text = niv1(estamosen, 22)
        TextBox230240.Text = niv1(estamosen, 23)
        TextBox240250.Text = niv1(estamosen, 24)
        TextBox250260.Text = niv1(estamosen, 25)
        TextBox260270.Text = niv1(estamosen, 26)
        TextBox270280.Text = niv1(estamosen, 27)
        TextBox280290.Text = niv1(estamosen, 28)
        TextBox290300.Text = niv1(estamosen, 29)
        TextBox300310.Text = niv1(estamosen, 30)
        TextBox310320.Text = niv1(estamosen, 31)
        TextBox320330.Text = niv1(estamosen, 32)
        TextBox330340.Text = niv1(estamosen, 33)
        TextBox340350.Text = niv1(estamosen, 34)
        TextBox350360.Text = niv1(estamosen, 35)
    End Sub
    ''' <summary>
    ''' Selects the 250 Hz row, index 0. determinaygraba is called before the assignment, so it runs
    ''' while estamosen still names the previously selected frequency.
    ''' </summary>
    Private Sub boton250_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton250.Click
        determinaygraba()
        estamosen = 0
        boton250.BackColor = Color.Red
        ' The unselected buttons get Color.FromArgb(64, 64, 64, 64), a dark grey whose alpha of 64
        ' out of 255 makes it about a quarter opaque. Only the chosen button turns red.
        boton1k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton2k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton4k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton8k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton16k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton500.BackColor = Color.FromArgb(64, 64, 64, 64)
        ' Must follow the assignment to estamosen so the boxes show the new row.
        seteainfo()
        indicador.Text = "Direccionalidad para 250 Hz"
        ' The polar picture switches to the image held by imagen250 for this frequency.
        PictureBox1.Image = imagen250.Image
    End Sub
    ''' <summary>
    ''' Same sequence as the 250 Hz button, for row 1. The rows follow the frequency order 250, 500,
    ''' 1k, 2k, 4k, 8k and 16k as indices 0 to 6.
    ''' </summary>
    Private Sub boton500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton500.Click
        determinaygraba()
        estamosen = 1
        boton250.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton1k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton2k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton4k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton8k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton16k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton500.BackColor = Color.Red
        seteainfo()
        indicador.Text = "Direccionalidad para 500 Hz"
        PictureBox1.Image = imagen500.Image
    End Sub
    ''' <summary>
    ''' Same sequence for 1 kHz, row 2.
    ''' </summary>
    Private Sub boton1k_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton1k.Click
        determinaygraba()
        estamosen = 2

        boton250.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton1k.BackColor = Color.Red
        boton2k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton4k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton8k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton16k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton500.BackColor = Color.FromArgb(64, 64, 64, 64)
        seteainfo()
        indicador.Text = "Direccionalidad para 1 kHz"
        PictureBox1.Image = imagen1k.Image
    End Sub
    ''' <summary>
    ''' Same sequence for 2 kHz, row 3.
    ''' </summary>
    Private Sub boton2k_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton2k.Click
        determinaygraba()
        estamosen = 3


        boton250.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton1k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton2k.BackColor = Color.Red
        boton4k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton8k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton16k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton500.BackColor = Color.FromArgb(64, 64, 64, 64)
        seteainfo()
        indicador.Text = "Direccionalidad para 2 kHz"
        PictureBox1.Image = imagen2k.Image
    End Sub
    ''' <summary>
    ''' Same sequence for 4 kHz, row 4.
    ''' </summary>
    Private Sub boton4k_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton4k.Click
        determinaygraba()
        estamosen = 4


        boton250.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton1k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton2k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton4k.BackColor = Color.Red
        boton8k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton16k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton500.BackColor = Color.FromArgb(64, 64, 64, 64)
        seteainfo()
        indicador.Text = "Direccionalidad para 4 kHz"
        PictureBox1.Image = imagen4k.Image
    End Sub
    ''' <summary>
    ''' Same sequence for 8 kHz, row 5.
    ''' </summary>
    Private Sub boton8k_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton8k.Click
        determinaygraba()
        estamosen = 5


        boton250.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton1k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton2k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton4k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton8k.BackColor = Color.Red
        boton16k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton500.BackColor = Color.FromArgb(64, 64, 64, 64)
        seteainfo()
        indicador.Text = "Direccionalidad para 8 kHz"
        PictureBox1.Image = imagen8k.Image
    End Sub
    ''' <summary>
    ''' Same sequence for 16 kHz, row 6.
    ''' </summary>
    Private Sub boton16k_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton16k.Click
        determinaygraba()
        estamosen = 6


        boton250.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton1k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton2k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton4k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton8k.BackColor = Color.FromArgb(64, 64, 64, 64)
        boton16k.BackColor = Color.Red
        boton500.BackColor = Color.FromArgb(64, 64, 64, 64)
        seteainfo()
        indicador.Text = "Direccionalidad para 16 kHz"
        PictureBox1.Image = imagen16k.Image
    End Sub

    ''' <summary>
    ''' Turns the mouse position over PictureBox2 into a frequency label from the horizontal pixel
    ''' and a level label from the vertical pixel. Each of the 31 columns, 20Hz to 20kHz, is a
    ''' half-open pixel range of uneven width, so x = 309 reads "250Hz" and x = 308 reads "200Hz".
    ''' Positions left of 12, or from 935 on, match no band.
    ''' </summary>
    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        Dim xi, yi As Integer
        xi = e.X
        ' The "/" is a floating division, and storing the result in an Integer rounds it, with
        ' halves going to the even number. For example, e.Y = 0 gives 18.9 and yi = 19, e.Y = 14
        ' gives 17.5 and yi = 18, and e.Y = 59 gives 13.
        yi = (189 - e.Y) / 10
        If xi >= 12 And xi < 37 Then
            frec.Text = "20Hz"
        ElseIf xi >= 37 And xi < 60 Then
            frec.Text = "25Hz"
        ElseIf xi >= 60 And xi < 86 Then
            frec.Text = "31Hz"
        ElseIf xi >= 86 And xi < 109 Then
            frec.Text = "40Hz"
        ElseIf xi >= 109 And xi < 132 Then
            frec.Text = "50Hz"
        ElseIf xi >= 132 And xi < 155 Then
            frec.Text = "63Hz"
        ElseIf xi >= 155 And xi < 179 Then
            frec.Text = "80Hz"
        ElseIf xi >= 179 And xi < 211 Then
            frec.Text = "100Hz"
        ElseIf xi >= 211 And xi < 244 Then
            frec.Text = "125Hz"
        ElseIf xi >= 244 And xi < 277 Then
            frec.Text = "160Hz"
        ElseIf xi >= 277 And xi < 309 Then
            frec.Text = "200Hz"
        ElseIf xi >= 309 And xi < 340 Then
            frec.Text = "250Hz"
        ElseIf xi >= 340 And xi < 370 Then
            frec.Text = "315Hz"
        ElseIf xi >= 370 And xi < 404 Then
            frec.Text = "400Hz"
        ElseIf xi >= 404 And xi < 435 Then
            frec.Text = "500Hz"
        ElseIf xi >= 435 And xi < 466 Then
            frec.Text = "630Hz"
        ElseIf xi >= 466 And xi < 497 Then
            frec.Text = "800Hz"
        ElseIf xi >= 497 And xi < 524 Then
            frec.Text = "1kHz"
        ElseIf xi >= 524 And xi < 562 Then
            frec.Text = "1.25kHz"
        ElseIf xi >= 562 And xi < 602 Then
            frec.Text = "1.6kHz"
        ElseIf xi >= 602 And xi < 627 Then
            frec.Text = "2kHz"
        ElseIf xi >= 627 And xi < 663 Then
            frec.Text = "2.5kHz"
        ElseIf xi >= 663 And xi < 699 Then
            frec.Text = "3.15kHz"
        ElseIf xi >= 699 And xi < 731 Then
            frec.Text = "4kHz"
        ElseIf xi >= 731 And xi < 758 Then
            frec.Text = "5kHz"
        ElseIf xi >= 758 And xi < 787 Then
            frec.Text = "6.3kHz"
        ElseIf xi >= 787 And xi < 811 Then
            frec.Text = "8kHz"
        ElseIf xi >= 811 And xi < 838 Then
            frec.Text = "10kHz"
        ElseIf xi >= 838 And xi < 874 Then
            frec.Text = "12.5kHz"
        ElseIf xi >= 874 And xi < 904 Then
            frec.Text = "16kHz"
        ElseIf xi >= 904 And xi < 935 Then
            frec.Text = "20kHz"
        Else
            frec.Text = ""
            ' Outside every band both labels are cleared, because forcing yi to 1 selects the
            ' blank-level branch below.
            yi = 1
        End If
        ' Rows 19 and 9 to 18 show yi - 18, so both 19 and 18 give 0 and 12 gives -6. Rows 3 to 8
        ' use fixed values that fall faster, down to -42 at row 3. Rows 0 to 2 show no level.
        If yi = 19 Then
            nivelfrec.Text = 0
        ElseIf yi = 8 Then
            nivelfrec.Text = -9
        ElseIf yi = 7 Then
            nivelfrec.Text = -12
        ElseIf yi = 6 Then
            nivelfrec.Text = -15
        ElseIf yi = 5 Then
            nivelfrec.Text = -18
        ElseIf yi = 4 Then
            nivelfrec.Text = -25
        ElseIf yi = 3 Then
            nivelfrec.Text = -42
        ElseIf yi = 0 Or yi = 1 Or yi = 2 Then
            nivelfrec.Text = ""
        Else
            ' For example, e.Y = 59 gives yi = 13 and a level of -5.
            nivelfrec.Text = yi - 18
        End If
    End Sub
End Class
