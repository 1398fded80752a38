' Loads and saves a speaker file holding a name, seven rows of 36 level values, 31 frequency
' values and two more 7 by 36 arrays, px and py, and resets the form before a load. Button6 checks
' the name and opens the save dialog, whose FileOk handler writes each value as a dot, the number
' and five spaces. Button7 clears the form through borratodoangulo and borrafrecuencia and parses
' that layout in the same order. It then rebuilds the seven point images, shows one in PictureBox1
' according to estamosen, and refills the frequency text boxes. Reader and writer must keep
' identical array order and value delimiters.
Partial Public Class crearcaja
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the angle data. Each of the eight picture boxes gets its own new copy of the blank
    ''' template, so later pixel drawing on one image does not change the others.
    ''' </summary>
    Private Sub borratodoangulo()
        Dim ima As Image = Me.PictureBoxnadaangulo.Image
        Dim nothing1 As New Bitmap(ima)
        Dim nothing2 As New Bitmap(ima)
        Dim nothing3 As New Bitmap(ima)
        Dim nothing4 As New Bitmap(ima)
        Dim nothing5 As New Bitmap(ima)
        Dim nothing6 As New Bitmap(ima)
        Dim nothing7 As New Bitmap(ima)
        Me.PictureBox1.Image = nothing1
        Me.imagen250.Image = nothing2
        Me.imagen500.Image = nothing3
        Me.imagen1k.Image = nothing4
        Me.imagen2k.Image = nothing5
        Me.imagen4k.Image = nothing6
        Me.imagen8k.Image = nothing7
        Me.imagen16k.Image = New Bitmap(ima)
        ' The loop order is the reverse of the file routines, with j as the first index, but it
        ' still covers the whole 7 by 36 array.
        For i = 0 To 35
            For j = 0 To 6
                niv1(j, i) = 0
            Next
        Next
        ' These 36 text boxes match the 36 columns of each row. Assigning the Integer 0 to Text
        ' shows it as "0".
        Me.TextBox010.Text = 0
        Me.TextBox1020.Text = 0
        Me.TextBox2030.Text = 0
        Me.TextBox3040.Text = 0
        Me.TextBox4050.Text = 0
        Me.TextBox5060.Text = 0
        Me.TextBox6070.Text = 0
        Me.TextBox7080.Text = 0
        Me.TextBox8090.Text = 0
        Me.TextBox90100.Text = 0
        Me.TextBox100110.Text = 0
        Me.TextBox110120.Text = 0
        Me.TextBox120130.Text = 0
        Me.TextBox130140.Text = 0
        Me.TextBox140150.Text = 0
        Me.TextBox150160.Text = 0
        Me.TextBox160170.Text = 0
        Me.TextBox170180.Text = 0
        Me.TextBox180190.Text = 0
        Me.TextBox190200.Text = 0
        Me.TextBox200210.Text = 0
        Me.TextBox210220.Text = 0
        Me.TextBox220230.Text = 0
        Me.TextBox230240.Text = 0
        Me.TextBox240250.Text = 0
        Me.TextBox250260.Text = 0
        Me.TextBox260270.Text = 0
        Me.TextBox270280.Text = 0
        Me.TextBox280290.Text = 0
        Me.TextBox290300.Text = 0
        Me.TextBox300310.Text = 0
        Me.TextBox310320.Text = 0
        Me.TextBox320330.Text = 0
        Me.TextBox330340.Text = 0
        Me.TextBox340350.Text = 0
        Me.TextBox350360.Text = 0
    End Sub
    ''' <summary>
    ''' Resets the frequency data. It hides the blank template box, gives PictureBox2 a fresh copy
    ''' of it, and zeroes all 31 entries of niv2.
    ''' </summary>
    Private Sub borrafrecuencia()
        Dim ima As Image = Me.PictureBoxnadafrecuencia.Image
        Me.PictureBoxnadafrecuencia.Visible = False
        Dim [nothing] As New Bitmap(ima)
        Me.PictureBox2.Image = [nothing]
        For i = 0 To 30
            niv2(i) = 0
        Next
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Saving needs a name, because the file starts with it and the loader reads it back as
        ' everything before the "&" line.
        If Me.cajanombre.Text = "" Then
            MsgBox("Inserte un Nombre para la Caja Acústica, Ejemplo: Yamaha s112v", MsgBoxStyle.OkOnly)

        Else
            Me.SaveFileDialog1.Filter = "G.P.A. Speaker File |*.sspeaker"
            Me.SaveFileDialog1.Title = "Save an G.P.A. SPEAKER File"
            ' The dialog result is not checked here. Writing happens in SaveFileDialog1_FileOk,
            ' which runs only when the user confirms a file name.
            Me.SaveFileDialog1.ShowDialog()
        End If
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Dim mssap As String = ""
        Dim mssab As String = ""
        Dim mssahg As String = ""
        Dim mssapx As String = ""
        Dim mssapy As String = ""
        Dim sw As New IO.StreamWriter(Me.SaveFileDialog1.OpenFile())
        ' Each value is written as "." followed by the number and five spaces, so 12 becomes ".12
        ' ". The loader finds values by searching for the next dot and reading the four characters
        ' after it.
        For i = 0 To 6
            For j = 0 To 35
                mssap = mssap & "." & niv1(i, j) & "     "
            Next
        Next
        For i = 0 To 30
            mssab = mssab & "." & niv2(i) & "     "
        Next
        For i = 0 To 6
            For j = 0 To 35
                mssapx = mssapx & "." & px(i, j) & "     "
            Next
        Next
        For i = 0 To 6
            For j = 0 To 35
                mssapy = mssapy & "." & py(i, j) & "     "
            Next
        Next

        ' The file holds a name line, an "&" line, two filler lines, one line each for niv1, niv2,
        ' px and py, and then trailing text. The filler must stay free of dots, since the loader
        ' treats every dot after "&" as the start of a value.
        sw.WriteLine(cajanombre.Text)
        sw.WriteLine("&")
        sw.Write("                                     ")
        sw.Write(sw.NewLine)
        sw.Write(" ")
        sw.Write(sw.NewLine)
        sw.WriteLine(mssap)
        sw.WriteLine(mssab)
        sw.WriteLine(mssapx)
        sw.WriteLine(mssapy)
        sw.Write(sw.NewLine)
        sw.Write(sw.NewLine)
        ' The trailing lines come after all 787 values, so the loader stops before reaching them.
        sw.Write("Archivo de Espcificaciones Direccionales y de Respuesta de Frecuencia")
        sw.Write(sw.NewLine)
        sw.Write("GENERADOR DE PREDICCIONES ACUSTICAS")
        sw.Write(sw.NewLine)
        sw.Write("Pedro López 2008 autor@correo.example")

        sw.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click


        Dim k As Integer
        ' Holds one first argument for dibujacruz for each frequency index from 0 to 30, in the
        ' same order as niv2.
        Dim xy(30) As Integer
        xy(0) = 23
        xy(1) = 49
        xy(2) = 73
        xy(3) = 97
        xy(4) = 120
        xy(5) = 144
        xy(6) = 167
        xy(7) = 195
        xy(8) = 228
        xy(9) = 261
        xy(10) = 293
        xy(11) = 324
        xy(12) = 355
        xy(13) = 388
        xy(14) = 419
        xy(15) = 450
        xy(16) = 481
        xy(17) = 510
        xy(18) = 543
        xy(19) = 582
        xy(20) = 615
        xy(21) = 645
        xy(22) = 680
        xy(23) = 715
        xy(24) = 744
        xy(25) = 772
        xy(26) = 799
        xy(27) = 824
        xy(28) = 856
        xy(29) = 889
        xy(30) = 919
        Dim prelabo As String = ""
        Dim leo As Integer = 1
        Me.OpenFileDialog1.InitialDirectory = "c:\"
        Me.OpenFileDialog1.Filter = "G.P.A. Speaker File (*.sspeaker)|*.sspeaker"
        Me.OpenFileDialog1.FilterIndex = 2
        Me.OpenFileDialog1.Title = "Open a G.P.A. Speaker File"
        Me.OpenFileDialog1.RestoreDirectory = True
        ' Nothing is cleared or read if the dialog is cancelled.
        If Me.OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Clearing first means arrays and images left from an earlier load do not mix with the
            ' new file.
            borratodoangulo()
            borrafrecuencia()
            Dim sr As New IO.StreamReader(Me.OpenFileDialog1.OpenFile())
            prelabo = sr.ReadToEnd
            sr.Close()
            ' The forty spaces of padding keep Substring(ac + 1, 4) inside the string even when
            ' the last dot sits near the end of the text.
            prelabo = prelabo & "                                        "
            ' The name ends two characters before the first "&", searched from index 1, which
            ' drops the CR LF written after the name. For "Box" + CR LF + "&", the "&" is at index
            ' 5 and the name is Substring(0, 3) = "Box". A file without "&" gives a negative
            ' length and Substring throws.
            Me.cajanombre.Text = prelabo.Substring(0, prelabo.IndexOf("&", 1) - 2)
            ' leo becomes the search start just after "&", so dots in the name are never read as
            ' values.
            leo = prelabo.IndexOf("&", 1) + 1
            Dim ac As Integer
            For fila = 0 To 6
                For columna = 0 To 35

                    ' For each value, the code finds the next dot from leo, takes the next four
                    ' characters, drops the spaces and converts with Val, so ".12     " yields "12
                    ' " and then 12. Moving leo past this dot makes the next search find the
                    ' following value.
                    ac = prelabo.IndexOf(".", leo)
                    Me.niv1(fila, columna) = Val(prelabo.Substring(ac + 1, 4).Replace(" ", ""))
                    leo = ac + 1
                Next
            Next
            For columna = 0 To 30

                ' The 31 frequency values follow the 252 level values, in the same order they were
                ' written.
                ac = prelabo.IndexOf(".", leo)
                Me.niv2(columna) = Val(prelabo.Substring(ac + 1, 4).Replace(" ", ""))
                leo = ac + 1
            Next
            ''PUNTOS X&Y
            For fila = 0 To 6
                For columna = 0 To 35

                    ac = prelabo.IndexOf(".", leo)
                    Me.px(fila, columna) = Val(prelabo.Substring(ac + 1, 4).Replace(" ", ""))
                    leo = ac + 1
                Next
            Next
            For fila = 0 To 6
                For columna = 0 To 35

                    ac = prelabo.IndexOf(".", leo)
                    Me.py(fila, columna) = Val(prelabo.Substring(ac + 1, 4).Replace(" ", ""))
                    leo = ac + 1
                Next
            Next

            ' Each of the seven rows gets its own copy of the blank template. A point is plotted
            ' in white only when its px value is nonzero, and coordinates outside the template
            ' size make SetPixel throw.
            Dim ima As Image = Me.PictureBoxnadaangulo.Image

            Dim pintando1 As New Bitmap(ima)
            Dim pintando2 As New Bitmap(ima)
            Dim pintando3 As New Bitmap(ima)
            Dim pintando4 As New Bitmap(ima)
            Dim pintando5 As New Bitmap(ima)
            Dim pintando6 As New Bitmap(ima)
            Dim pintando7 As New Bitmap(ima)
            For columna = 0 To 35
                If px(0, columna) <> 0 Then pintando1.SetPixel(px(0, columna), py(0, columna), Color.White)
            Next
            Me.imagen250.Image = pintando1
            For columna = 0 To 35
                If px(1, columna) <> 0 Then pintando2.SetPixel(px(1, columna), py(1, columna), Color.White)
            Next
            Me.imagen500.Image = pintando2
            For columna = 0 To 35
                If px(2, columna) <> 0 Then pintando3.SetPixel(px(2, columna), py(2, columna), Color.White)
            Next
            Me.imagen1k.Image = pintando3
            For columna = 0 To 35
                If px(3, columna) <> 0 Then pintando4.SetPixel(px(3, columna), py(3, columna), Color.White)
            Next
            Me.imagen2k.Image = pintando4
            For columna = 0 To 35
                If px(4, columna) <> 0 Then pintando5.SetPixel(px(4, columna), py(4, columna), Color.White)
            Next
            Me.imagen4k.Image = pintando5
            For columna = 0 To 35
                If px(5, columna) <> 0 Then pintando6.SetPixel(px(5, columna), py(5, columna), Color.White)
            Next
            Me.imagen8k.Image = pintando6
            For columna = 0 To 35
                If px(6, columna) <> 0 Then pintando7.SetPixel(px(6, columna), py(6, columna), Color.White)
            Next
            Me.imagen16k.Image = pintando7
            ' estamosen picks which of the seven images PictureBox1 shows. Any value other than 0
            ' to 6 leaves the blank copy set by borratodoangulo.
            If estamosen = 0 Then Me.PictureBox1.Image = Me.imagen250.Image
            If estamosen = 1 Then Me.PictureBox1.Image = Me.imagen500.Image
            If estamosen = 2 Then Me.PictureBox1.Image = Me.imagen1k.Image
            If estamosen = 3 Then Me.PictureBox1.Image = Me.imagen2k.Image
            If estamosen = 4 Then Me.PictureBox1.Image = Me.imagen4k.Image
            If estamosen = 5 Then Me.PictureBox1.Image = Me.imagen8k.Image
            If estamosen = 6 Then Me.PictureBox1.Image = Me.imagen16k.Image
            Call seteainfo()
            ' There is one call for each frequency index, passing the fixed entry of xy and the
            ' loaded value.
            For k = 0 To 30
                Call dibujacruz(xy(k), niv2(k))
            Next


            ' Text boxes t20 to t20000 take niv2 indices 0 to 30 in ascending order.
            Me.t20.Text = niv2(0)
            Me.t25.Text = niv2(1)
            Me.t31.Text = niv2(2)
            Me.t40.Text = niv2(3)
            Me.t50.Text = niv2(4)
            Me.t63.Text = niv2(5)
            Me.t80.Text = niv2(6)
            Me.t100.Text = niv2(7)
            Me.t125.Text = niv2(8)
            Me.t160.Text = niv2(9)
            Me.t200.Text = niv2(10)
            Me.t250.Text = niv2(11)
            Me.t315.Text = niv2(12)
            Me.t400.Text = niv2(13)
            Me.t500.Text = niv2(14)
            Me.t630.Text = niv2(15)
            Me.t800.Text = niv2(16)
            Me.t1000.Text = niv2(17)
            Me.t1250.Text = niv2(18)
            Me.t1600.Text = niv2(19)
            Me.t2000.Text = niv2(20)
            Me.t2500.Text = niv2(21)
            Me.t3150.Text = niv2(22)
            Me.t4000.Text = niv2(23)
            Me.t5000.Text = niv2(24)

            Me.t6300.Text = niv2(25)
            Me.t8000.Text = niv2(26)
            Me.t10000.Text = niv2(27)
            Me.t12500.Text = niv2(28)
            Me.t16000.Text = niv2(29)
            Me.t20000.Text = niv2(30)
        End If

    End Sub
End Class
