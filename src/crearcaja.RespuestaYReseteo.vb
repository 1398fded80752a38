' Handles the editing and resetting of a frequency-response chart in PictureBox2 and a
' directionality drawing in PictureBox1, using the shared arrays niv2 (31 frequency levels) and
' niv1 (7 rows of 36 values) and the row selector estamosen. A click on PictureBox2 stores the
' level typed in nivelfrec for the band named in frec, in both niv2 and that band's text box, and
' then redraws the band's column through dibujacruz. determinaygraba keeps a copy of PictureBox1's
' current drawing in one of seven hidden picture boxes chosen by estamosen. The reset handlers
' never draw on the blank template images (PictureBoxnadaangulo, PictureBoxnadafrecuencia)
' themselves; they copy them and then zero the matching arrays and text boxes.
Imports System.Drawing.Bitmap
Imports system.io

Partial Public Class crearcaja
   Inherits System.Windows.Forms.Form


   ''' <summary>
   ''' Each branch matches frec.Text exactly and uses its position in the list as the niv2 index (0
   ''' for "20Hz" up to 30 for "20kHz"), plus a fixed x pixel for that band's column. Text that
   ''' matches no branch changes nothing. Val reads the leading number of nivelfrec and gives 0 when
   ''' there is none.
   ''' </summary>
   Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
      ' Worked case: frec "20Hz" with nivelfrec "-6" sets t20 to "-6", sets niv2(0) to -6 and
      ' calls dibujacruz(23, -6), which draws in pixel columns 20 to 26 with the cross centred on
      ' row 67.
      If frec.Text = "20Hz" Then
         t20.Text = nivelfrec.Text
         niv2(0) = Val(nivelfrec.Text)
         dibujacruz(23, Val(nivelfrec.Text))
      ElseIf frec.Text = "25Hz" Then
         t25.Text = nivelfrec.Text
         niv2(1) = Val(nivelfrec.Text)
         dibujacruz(49, Val(nivelfrec.Text))
      ElseIf frec.Text = "31Hz" Then
         t31.Text = nivelfrec.Text
         niv2(2) = Val(nivelfrec.Text)
         dibujacruz(73, Val(nivelfrec.Text))
      ElseIf frec.Text = "40Hz" Then
         t40.Text = nivelfrec.Text
         niv2(3) = Val(nivelfrec.Text)
         dibujacruz(97, Val(nivelfrec.Text))
      ElseIf frec.Text = "50Hz" Then
         t50.Text = nivelfrec.Text
         niv2(4) = Val(nivelfrec.Text)
         dibujacruz(120, Val(nivelfrec.Text))
      ElseIf frec.Text = "63Hz" Then
         t63.Text = nivelfrec.Text
         niv2(5) = Val(nivelfrec.Text)
         dibujacruz(144, Val(nivelfrec.Text))
      ElseIf frec.Text = "80Hz" Then
         t80.Text = nivelfrec.Text
         niv2(6) = Val(nivelfrec.Text)
         dibujacruz(167, Val(nivelfrec.Text))
      ElseIf frec.Text = "100Hz" Then
         t100.Text = nivelfrec.Text
         niv2(7) = Val(nivelfrec.Text)
         dibujacruz(195, Val(nivelfrec.Text))
      ElseIf frec.Text = "125Hz" Then
         t125.Text = nivelfrec.Text
         niv2(8) = Val(nivelfrec.Text)
         dibujacruz(228, Val(nivelfrec.Text))
      ElseIf frec.Text = "160Hz" Then
         t160.Text = nivelfrec.Text
         niv2(9) = Val(nivelfrec.Text)
         dibujacruz(261, Val(nivelfrec.Text))
      ElseIf frec.Text = "200Hz" Then
         t200.text = nivelfrec.text
         niv2(10) = Val(nivelfrec.Text)
         dibujacruz(293, Val(nivelfrec.Text))
      ElseIf frec.text = "250Hz" Then
         t250.text = nivelfrec.text
         niv2(11) = Val(nivelfrec.Text)
         dibujacruz(324, Val(nivelfrec.Text))
      ElseIf frec.text = "315Hz" Then
         t315.text = nivelfrec.text
         niv2(12) = Val(nivelfrec.Text)
         dibujacruz(355, Val(nivelfrec.Text))
      ElseIf frec.text = "400Hz" Then
         t400.text = nivelfrec.text
         niv2(13) = Val(nivelfrec.Text)
         dibujacruz(388, Val(nivelfrec.Text))
      ElseIf frec.text = "500Hz" Then
         t500.text = nivelfrec.text
         niv2(14) = Val(nivelfrec.Text)
         dibujacruz(419, Val(nivelfrec.Text))
      ElseIf frec.text = "630Hz" Then
         t630.text = nivelfrec.text
         niv2(15) = Val(nivelfrec.Text)
         dibujacruz(450, Val(nivelfrec.Text))
      ElseIf frec.text = "800Hz" Then
         t800.text = nivelfrec.text
         niv2(16) = Val(nivelfrec.Text)
         dibujacruz(481, Val(nivelfrec.Text))
      ElseIf frec.text = "1kHz" Then
         t1000.text = nivelfrec.text
         niv2(17) = Val(nivelfrec.Text)
         dibujacruz(510, Val(nivelfrec.Text))
      ElseIf frec.text = "1.25kHz" Then
         t1250.text = nivelfrec.text
         niv2(18) = Val(nivelfrec.Text)
         dibujacruz(543, Val(nivelfrec.Text))
      ElseIf frec.text = "1.6kHz" Then
         t1600.text = nivelfrec.text
         niv2(19) = Val(nivelfrec.Text)
         dibujacruz(582, Val(nivelfrec.Text))
      ElseIf frec.text = "2kHz" Then
         t2000.text = nivelfrec.text
         niv2(20) = Val(nivelfrec.Text)
         dibujacruz(615, Val(nivelfrec.Text))
      ElseIf frec.text = "2.5kHz" Then
         t2500.text = nivelfrec.text
         niv2(21) = Val(nivelfrec.Text)
         dibujacruz(645, Val(nivelfrec.Text))
      ElseIf frec.text = "3.15kHz" Then
         t3150.text = nivelfrec.text
         niv2(22) = Val(nivelfrec.Text)
         dibujacruz(680, Val(nivelfrec.Text))
      ElseIf frec.text = "4kHz" Then
         t4000.text = nivelfrec.text
         niv2(23) = Val(nivelfrec.Text)
         dibujacruz(715, Val(nivelfrec.Text))
      ElseIf frec.text = "5kHz" Then
         t5000.text = nivelfrec.text
         niv2(24) = Val(nivelfrec.Text)
         dibujacruz(744, Val(nivelfrec.Text))
      ElseIf frec.text = "6.3kHz" Then
         t6300.text = nivelfrec.text
         niv2(25) = Val(nivelfrec.Text)
         dibujacruz(772, Val(nivelfrec.Text))
      ElseIf frec.text = "8kHz" Then
         t8000.text = nivelfrec.text
         niv2(26) = Val(nivelfrec.Text)
         dibujacruz(799, Val(nivelfrec.Text))
      ElseIf frec.text = "10kHz" Then
         t10000.text = nivelfrec.text
         niv2(27) = Val(nivelfrec.Text)
         dibujacruz(824, Val(nivelfrec.Text))
      ElseIf frec.text = "12.5kHz" Then
         t12500.text = nivelfrec.text
         niv2(28) = Val(nivelfrec.Text)
         dibujacruz(856, Val(nivelfrec.Text))
      ElseIf frec.text = "16kHz" Then
         t16000.text = nivelfrec.text
         niv2(29) = Val(nivelfrec.Text)
         dibujacruz(889, Val(nivelfrec.Text))
      ElseIf frec.text = "20kHz" Then
         t20000.text = nivelfrec.text
         niv2(30) = Val(nivelfrec.Text)
         dibujacruz(919, Val(nivelfrec.Text))
      End If

   End Sub

   
      ''' <summary>
      ''' The parameters have no declared type, so they take whatever numeric value Val returned,
      ''' and yy is compared against whole numbers. Only the 15 levels listed below are drawn. Any
      ''' other level exits before touching the image, but the caller has already stored it in niv2
      ''' and the text box.
      ''' </summary>
      Private Sub dibujacruz(ByVal xx, ByVal yy)
      'dibuja en el picture2
      Dim miimagendibuja As System.Drawing.Bitmap =PictureBox2.Image
      Dim a, x, y As Integer
      ' Sets the cross's centre row for each allowed level. Steps are 10 pixels down to -7, and 12
      ' pixels or so after that, for example -9 gives 102 and -12 gives 114.
      If yy = 0 Then
         y = 7
      ElseIf yy = -1 Then
         y = 17
      ElseIf yy = -2 Then
         y = 27
      ElseIf yy = -3 Then
         y = 37
      ElseIf yy = -4 Then
         y = 47
      ElseIf yy = -5 Then
         y = 57
      ElseIf yy = -6 Then
         y = 67
      ElseIf yy = -7 Then
         y = 77
      ElseIf yy = -8 Then
         y = 90
      ElseIf yy = -9 Then
         y = 102
      ElseIf yy = -12 Then
         y = 114
      ElseIf yy = -15 Then
         y = 126
      ElseIf yy = -18 Then
         y = 138
      ElseIf yy = -25 Then
         y = 150
      ElseIf yy = -42 Then
         y = 161
      Else : Exit Sub
      End If
      ' Shifts the start left by 3 so the 7-pixel-wide column is centred on the given x. An x of
      ' 23 covers columns 20 to 26.
      xx = xx - 3
      For a = 0 To 6
      ' Paints rows 0 to 163 of the column black, which wipes any earlier cross for this band. The
      ' 14 excluded rows are left as they already are in the image.
      For x = 0 To 163
         If x <> 11 And x <> 23 And x <> 33 And x <> 43 And x <> 53 And x <> 63 And x <> 73 And x <> 83 And x <> 95 And x <> 108 And x <> 120 And x <> 131 And x <> 143 And x <> 153 Then
            miimagendibuja.SetPixel(xx + a, x, Color.Black)
            End If
      Next
      Next
      ' Draws the horizontal bar of the cross: 7 white pixels on row y.
      For a = 0 To 6
         miimagendibuja.SetPixel(xx + a, y, Color.White)
      Next
      ' Moving y up by 3 makes the vertical bar run from y-3 to y+3 down column xx+3, so it
      ' crosses the horizontal bar at its middle. For level 0 that is rows 4 to 10 at column 23.
      y = y - 3
      For a = 0 To 6
         miimagendibuja.SetPixel(xx + 3, y + a, Color.White)
      Next
      ' Assigns the edited bitmap back to the PictureBox so it shows the new pixels. SetPixel
      ' needs PictureBox2.Image to be a Bitmap with a non-indexed pixel format.
      PictureBox2.Image = miimagendibuja
   End Sub
   ''' <summary>
   ''' Saves a snapshot of PictureBox1 into the hidden box for row estamosen, from 0 to 6. Any other
   ''' value of estamosen saves nothing.
   ''' </summary>
   Private Sub determinaygraba()

   'determina y graba la imagen del actual estamosen
   Dim miimagendibuja As Image
   miimagendibuja = PictureBox1.Image
   ' A new Bitmap built from the image is a separate copy, so later drawing on PictureBox1 does
   ' not change the saved snapshot.
   Dim imagengrabar As New System.Drawing.Bitmap(miimagendibuja)

      If estamosen = 0 Then
         imagen250.Image = imagengrabar
         imagen250.Visible = False
      ElseIf estamosen = 1 Then
         imagen500.Image = imagengrabar
         imagen500.Visible = False
      ElseIf estamosen = 2 Then
         imagen1k.Image = imagengrabar
         imagen1k.Visible = False
      ElseIf estamosen = 3 Then
         imagen2k.Image = imagengrabar
         imagen2k.Visible = False
      ElseIf estamosen = 4 Then
         imagen4k.Image = imagengrabar
         imagen4k.Visible = False
      ElseIf estamosen = 5 Then
         imagen8k.Image = imagengrabar
         imagen8k.Visible = False
      ElseIf estamosen = 6 Then
         imagen16k.Image = imagengrabar
         imagen16k.Visible = False
      End If
   End Sub
   ''' <summary>
   ''' Closing the form ends all editing. Nothing in this handler saves the arrays first.
   ''' </summary>
   Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
      Me.Close()
   End Sub
   ''' <summary>
   ''' Resets only the current row, the one estamosen points to. PictureBox1 gets a fresh copy of
   ''' the blank template so that later drawing never alters the template. The 36 niv1 values of
   ''' that row and the 36 text boxes are set to zero. The saved snapshots for the other rows are
   ''' left alone.
   ''' </summary>
   Private Sub reseteardireccionalidadpresente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reseteardireccionalidadpresente.Click
      'resetea valores guardados de derecionalidad 
      'y resetea el matriz correspondiente

      Dim miimagendibuja As System.Drawing.Bitmap = PictureBoxnadaangulo.Image
      Dim imagengrabar As New System.Drawing.Bitmap(miimagendibuja)
      PictureBox1.Image = imagengrabar
      Dim a As Integer
      For a = 0 To 35
         niv1(estamosen, a) = 0
      Next a

      ' Assigning the integer 0 to Text shows the string "0" in each box.
      TextBox010.text = 0
      TextBox1020.text = 0
      TextBox2030.text = 0
      TextBox3040.text = 0
      TextBox4050.text = 0
      TextBox5060.text = 0
      TextBox6070.text = 0
      TextBox7080.text = 0
      TextBox8090.text = 0
      TextBox90100.text = 0
      TextBox100110.text = 0
      TextBox110120.text = 0
      TextBox120130.text = 0
      TextBox130140.text = 0
      TextBox140150.text = 0
      TextBox150160.text = 0
      TextBox160170.text = 0
      TextBox170180.text = 0
      TextBox180190.text = 0
      TextBox190200.text = 0
      TextBox200210.text = 0
      TextBox210220.text = 0
      TextBox220230.text = 0
      TextBox230240.text = 0
      TextBox240250.text = 0
      TextBox250260.text = 0
      TextBox260270.text = 0
      TextBox270280.text = 0
      TextBox280290.text = 0
      TextBox290300.text = 0
      TextBox300310.text = 0
      TextBox310320.text = 0
      TextBox320330.text = 0
      TextBox330340.text = 0
      TextBox340350.text = 0
      TextBox350360.text = 0

   End Sub
   ''' <summary>
   ''' Resets every row. With "As New" on a list of variables, each variable gets its own new Bitmap
   ''' from the template, so PictureBox1 and each of the seven snapshot boxes hold separate copies.
   ''' None of them shares pixels with another or with the template.
   ''' </summary>
   Private Sub reseteardireccionalidadtotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reseteardireccionalidadtotal.Click

      'resetea valores guardados de derecionalidad y el matriz

      Dim miimagendibuja As System.Drawing.Bitmap = PictureBoxnadaangulo.Image
      Dim imagengrabar, imagengrabar3, imagengrabar4, imagengrabar5, imagengrabar6, imagengrabar7, imagengrabar8 As New System.Drawing.Bitmap(miimagendibuja)
      PictureBox1.Image = imagengrabar
      imagen250.Image = imagengrabar3
      imagen500.Image = imagengrabar4
      imagen1k.Image = imagengrabar5
      imagen2k.Image = imagengrabar6
      imagen4k.Image = imagengrabar7
      imagen8k.Image = imagengrabar8
      imagen16k.Image = New System.Drawing.Bitmap(miimagendibuja)

      Dim a, b As Integer
      ' Zeroes all 7 x 36 entries of niv1. The outer loop runs over the 36 columns and the inner
      ' loop over the 7 rows.
      For b = 0 To 35
         For a = 0 To 6
            niv1(a, b) = 0
         Next a
      Next b

         TextBox010.text = 0
      TextBox1020.text = 0
      TextBox2030.text = 0
      TextBox3040.text = 0
      TextBox4050.text = 0
      TextBox5060.text = 0
      TextBox6070.text = 0
      TextBox7080.text = 0
      TextBox8090.text = 0
      TextBox90100.text = 0
      TextBox100110.text = 0
      TextBox110120.text = 0
      TextBox120130.text = 0
      TextBox130140.text = 0
      TextBox140150.text = 0
      TextBox150160.text = 0
      TextBox160170.text = 0
      TextBox170180.text = 0
      TextBox180190.text = 0
      TextBox190200.text = 0
      TextBox200210.text = 0
      TextBox210220.text = 0
      TextBox220230.text = 0
      TextBox230240.text = 0
      TextBox240250.text = 0
      TextBox250260.text = 0
      TextBox260270.text = 0
      TextBox270280.text = 0
      TextBox280290.text = 0
      TextBox290300.text = 0
      TextBox300310.text = 0
      TextBox310320.text = 0
      TextBox320330.text = 0
      TextBox330340.text = 0
      TextBox340350.text = 0
      TextBox350360.text = 0


   End Sub
   ''' <summary>
   ''' Resets the frequency chart. PictureBox2 gets a fresh copy of the blank template, the template
   ''' box is hidden, and all 31 niv2 entries and the 31 band text boxes are set to zero. Crosses
   ''' drawn later by dibujacruz go onto this copy.
   ''' </summary>
   Private Sub resetearrespuestadefrecuencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetearrespuestadefrecuencia.Click
      Dim a As Integer

      ' resetea los valores de la respuesta de frecuencia
      Dim miimagendibuja As System.Drawing.Bitmap = PictureBoxnadafrecuencia.Image
      PictureBoxnadafrecuencia.Visible = False
      Dim imagengrabar As New System.Drawing.Bitmap(miimagendibuja)
      PictureBox2.Image = imagengrabar
      For a = 0 To 30
         niv2(a) = 0
      Next
      t20.Text = 0
      t25.Text = 0
      t31.Text = 0
      t40.Text = 0
      t50.Text = 0
      t63.Text = 0
      t80.Text = 0
      t100.Text = 0
      t125.Text = 0
      t160.Text = 0
      t200.Text = 0
      t250.Text = 0
      t315.Text = 0
      t400.Text = 0
      t500.Text = 0
      t630.Text = 0
      t800.Text = 0
      t1000.Text = 0
      t1250.Text = 0
      t1600.Text = 0
      t2000.Text = 0
      t2500.Text = 0
      t3150.Text = 0
      t4000.Text = 0
      t5000.Text = 0
      t6300.Text = 0
      t8000.Text = 0
      t10000.Text = 0
      t12500.Text = 0
      t16000.Text = 0
      t20000.Text = 0

      End Sub
   ''' <summary>
   ''' Calls borratodoangulo and then borrafrecuencia, in that order.
   ''' </summary>
   Private Sub reseteartodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reseteartodo.Click
      ' realiza las funciones anteriores

      borratodoangulo()
      borrafrecuencia()

   End Sub
   End Class
