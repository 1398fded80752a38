' Handlers on this form react to model combo boxes, the project-open and save-as dialogs, form
' closing and four buttons that show dB settings, and it holds routines that fill predefined
' speaker model records. Model selection handlers do nothing while controles_deshabilitados is
' set; otherwise they store the chosen model and call variacion_respuesta_frecuencia so the
' response is recomputed. Each zzz_configuracion routine fills one record with a name, a maximum
' SPL, a 2D outline of vertices joined by numbered line pairs, and a 31-band reduction table in
' reduccion(1, band, 0).
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the line array model whose name equals the combo text. The loop checks every entry
    ''' from 1 to numeroDeModelosLineArray, so if two models share a name the later one is kept. If
    ''' no name matches, lineArray.model keeps its previous value, but the response is still
    ''' recomputed.
    ''' </summary>
    Private Sub elije_modelo_de_array_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles elije_modelo_de_array.SelectedIndexChanged
        'No hay que entrar en el cambio de modelo si el cambio  fue ordenado por la funcion que lee
        ' el archivo del proyecto.
        If (controles_deshabilitados) Then Exit Sub
        For n = 1 To numeroDeModelosLineArray
            ' sender.text is late bound, so this relies on the sender exposing a Text property, as
            ' the combo box does.
            If (sender.text = lineArrayModel(n).name) Then lineArray.model = lineArrayModel(n)
        Next
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub OpenFileDialog2_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        Dim x As String = ""
        Dim ind As Integer = 7
        Dim dum As Integer = 0
        Dim num As Integer = 0
        Dim myStreamReader As System.IO.StreamReader
        myStreamReader = New System.IO.StreamReader(OpenFileDialog2.OpenFile)
        x = myStreamReader.ReadToEnd
        myStreamReader.Close()
        ' Loading is done by abre_archivo_proyecto from the path the dialog returned; the text
        ' read into x above is not passed to it.
        abre_archivo_proyecto(OpenFileDialog2.FileName)
    End Sub

    ''' <summary>
    ''' Both routines run on every close attempt, in this order. e.Cancel is not touched here, so
    ''' this handler itself never stops the form from closing.
    ''' </summary>
    Private Sub obvobex_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        cuidado_con_los_cambios()
        guardar_settings()
    End Sub


    Private Sub guardarcomo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles guardarcomo.Click
        ' Project state is gathered before the dialog opens, so what gets saved reflects the form
        ' at the moment Save As is clicked.
        guarda_variable_proyecto()
        SaveFileDialog1.Filter = "G.P.A. Elipsis |*.gpae"
        SaveFileDialog1.Title = "G.P.A. Elipsis"
        ' Clearing FileName keeps a previously chosen name from being offered again.
        ' RestoreDirectory makes the dialog put the current directory back when it closes.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' These four buttons each copy one stored dB setting into TextBox1 through implicit conversion
    ''' to text; nothing is recomputed.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.TextBox1.Text = nivel_db_abajo
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.TextBox1.Text = nivel_db_arriba
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.TextBox1.Text = factorzoom_db
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.TextBox1.Text = rango_dinamico_db
    End Sub
    ''' <summary>
    ''' One handler serves all sixteen sub combo boxes. Each box's Tag must hold the index of its
    ''' entry in subbajo. The conversion to Integer throws if a Tag is not numeric.
    ''' </summary>
    Private Sub elije_modelo_sub_16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles elije_modelo_sub_1.SelectedIndexChanged, elije_modelo_sub_16.SelectedIndexChanged, elije_modelo_sub_15.SelectedIndexChanged, elije_modelo_sub_14.SelectedIndexChanged, elije_modelo_sub_13.SelectedIndexChanged, elije_modelo_sub_12.SelectedIndexChanged, elije_modelo_sub_11.SelectedIndexChanged, elije_modelo_sub_10.SelectedIndexChanged, elije_modelo_sub_9.SelectedIndexChanged, elije_modelo_sub_8.SelectedIndexChanged, elije_modelo_sub_7.SelectedIndexChanged, elije_modelo_sub_6.SelectedIndexChanged, elije_modelo_sub_5.SelectedIndexChanged, elije_modelo_sub_4.SelectedIndexChanged, elije_modelo_sub_3.SelectedIndexChanged, elije_modelo_sub_2.SelectedIndexChanged
        Dim n As Integer
        Dim x As ComboBox
        Dim t As String
        If (controles_deshabilitados) Then Exit Sub
        n = sender.tag
        x = sender
        t = x.Text
        ' The model is looked up by the displayed text, so the combo items must match the names
        ' getModeloSubByName knows.
        subbajo(n).model = getModeloSubByName(t)
        variacion_respuesta_frecuencia()
    End Sub


    ''' <summary>
    ''' Builds the LAB-218 record. The outline puts vertex 1 at the origin, vertices 2 and 3 at X =
    ''' 0, Y = ±0.28 (half of 0.56), vertices 4 and 5 at X = -0.779, and vertices 6 and 7 at X =
    ''' -0.1.
    ''' </summary>
    Sub zzz_configuracion_lab218()
        Dim p As Integer
        Dim anchol12 As Single = 0.56
        Dim longiL12 As Single = 0.779
        Dim longiL56 As Single = 0.1
        lab218.nombre = "LAB-218"
        lab218.imagen.numero_de_puntos = 7
        lab218.imagen.numero_de_lineas = 5
        lab218.imagen.vertice(1).X = 0
        lab218.imagen.vertice(1).Y = 0
        lab218.imagen.vertice(2).X = 0
        lab218.imagen.vertice(2).Y = anchol12 / 2
        lab218.imagen.vertice(3).X = 0
        lab218.imagen.vertice(3).Y = -anchol12 / 2
        lab218.imagen.vertice(4).X = -longiL12
        lab218.imagen.vertice(4).Y = -anchol12 / 2
        lab218.imagen.vertice(5).X = -longiL12
        lab218.imagen.vertice(5).Y = anchol12 / 2
        lab218.imagen.vertice(6).X = -longiL56
        lab218.imagen.vertice(6).Y = -anchol12 / 2
        lab218.imagen.vertice(7).X = -longiL56
        lab218.imagen.vertice(7).Y = anchol12 / 2
        lab218.imagen.par_de_puntos(1).numero_1 = 2
        lab218.imagen.par_de_puntos(1).numero_2 = 3
        lab218.imagen.par_de_puntos(2).numero_1 = 3
        lab218.imagen.par_de_puntos(2).numero_2 = 4
        lab218.imagen.par_de_puntos(3).numero_1 = 4
        lab218.imagen.par_de_puntos(3).numero_2 = 5
        lab218.imagen.par_de_puntos(4).numero_1 = 5
        lab218.imagen.par_de_puntos(4).numero_2 = 2
        lab218.imagen.par_de_puntos(5).numero_1 = 6
        lab218.imagen.par_de_puntos(5).numero_2 = 7
        'mediciones reales respuesta de frecuencia:
        lab218.reductor.reduccion(1, 1, 0) = -22.54
        lab218.reductor.reduccion(1, 2, 0) = -17.49
        lab218.reductor.reduccion(1, 3, 0) = -11.39
        lab218.reductor.reduccion(1, 4, 0) = -5.68
        lab218.reductor.reduccion(1, 5, 0) = -2.13
        lab218.reductor.reduccion(1, 6, 0) = -0.07
        lab218.reductor.reduccion(1, 7, 0) = 0
        lab218.reductor.reduccion(1, 8, 0) = -1.83
        ' Bands 9 to 31 repeat the band 8 value of -1.83, so the table stays flat above the last
        ' measured band.
        For p = 9 To 31
            lab218.reductor.reduccion(1, p, 0) = -1.83
        Next

        lab218.max_spl = 130

    End Sub
    ''' <summary>
    ''' Builds LAB-118a with the same seven-vertex, five-line outline as LAB-218. Here the width is
    ''' 0.6, the rear edge is at -0.735 and the cross line is at -0.15.
    ''' </summary>
    Sub zzz_configuracion_lab118a()
        Dim p As Integer
        Dim anchol12 As Single = 0.6
        Dim longiL12 As Single = 0.735
        Dim longiL56 As Single = 0.15

        lab118a.nombre = "LAB-118a"
        lab118a.max_spl = 128
        lab118a.imagen.numero_de_puntos = 7
        lab118a.imagen.numero_de_lineas = 5
        lab118a.imagen.vertice(1).X = 0
        lab118a.imagen.vertice(1).Y = 0
        lab118a.imagen.vertice(2).X = 0
        lab118a.imagen.vertice(2).Y = anchol12 / 2
        lab118a.imagen.vertice(3).X = 0
        lab118a.imagen.vertice(3).Y = -anchol12 / 2
        lab118a.imagen.vertice(4).X = -longiL12
        lab118a.imagen.vertice(4).Y = -anchol12 / 2
        lab118a.imagen.vertice(5).X = -longiL12
        lab118a.imagen.vertice(5).Y = anchol12 / 2
        lab118a.imagen.vertice(6).X = -longiL56
        lab118a.imagen.vertice(6).Y = -anchol12 / 2
        lab118a.imagen.vertice(7).X = -longiL56
        lab118a.imagen.vertice(7).Y = anchol12 / 2
        lab118a.imagen.par_de_puntos(1).numero_1 = 2
        lab118a.imagen.par_de_puntos(1).numero_2 = 3
        lab118a.imagen.par_de_puntos(2).numero_1 = 3
        lab118a.imagen.par_de_puntos(2).numero_2 = 4
        lab118a.imagen.par_de_puntos(3).numero_1 = 4
        lab118a.imagen.par_de_puntos(3).numero_2 = 5
        lab118a.imagen.par_de_puntos(4).numero_1 = 5
        lab118a.imagen.par_de_puntos(4).numero_2 = 2
        lab118a.imagen.par_de_puntos(5).numero_1 = 6
        lab118a.imagen.par_de_puntos(5).numero_2 = 7
        ' actualizar_puntos runs only after every vertex and line pair is set, so it sees the
        ' complete outline.
        lab118a.imagen.actualizar_puntos()

        ' The single 0 is at band 9. The response falls on both sides, down to -43.04317 at band
        ' 18.
        lab118a.reductor.reduccion(1, 1, 0) = -28.86427
        lab118a.reductor.reduccion(1, 2, 0) = -28.02199
        lab118a.reductor.reduccion(1, 3, 0) = -22.90957
        lab118a.reductor.reduccion(1, 4, 0) = -15.9832
        lab118a.reductor.reduccion(1, 5, 0) = -8.22036
        lab118a.reductor.reduccion(1, 6, 0) = -2.12281
        lab118a.reductor.reduccion(1, 7, 0) = -0.66129
        lab118a.reductor.reduccion(1, 8, 0) = -0.90987
        lab118a.reductor.reduccion(1, 9, 0) = 0
        lab118a.reductor.reduccion(1, 10, 0) = -1.20088
        lab118a.reductor.reduccion(1, 11, 0) = -0.91577
        lab118a.reductor.reduccion(1, 12, 0) = -2.33984
        lab118a.reductor.reduccion(1, 13, 0) = -6.25238
        lab118a.reductor.reduccion(1, 14, 0) = -13.66746
        lab118a.reductor.reduccion(1, 15, 0) = -19.41869
        lab118a.reductor.reduccion(1, 16, 0) = -25.2646
        lab118a.reductor.reduccion(1, 17, 0) = -37.02115
        lab118a.reductor.reduccion(1, 18, 0) = -43.04317
        ' Bands 19 to 31 hold band 18's -43.04317, so the roll-off stays at its lowest measured
        ' level.
        For p = 19 To 31
            lab118a.reductor.reduccion(1, p, 0) = -43.04317
        Next


        ' This later assignment replaces the 128 set near the start, so the record ends with 130.
        lab118a.max_spl = 130

    End Sub
    ''' <summary>
    ''' Builds SB-118a with the same outline layout. Here the width is 0.561 (Y = ±0.2805), the rear
    ''' edge is at -0.593 and the cross line is at -0.1.
    ''' </summary>
    Sub zzz_configuracion_sb118a()
        Dim p As Integer
        Dim anchol12 As Single = 0.561
        Dim longiL12 As Single = 0.593
        Dim longiL56 As Single = 0.1

        sb118a.nombre = "SB-118a"

        sb118a.max_spl = 125

        sb118a.imagen.numero_de_puntos = 7
        sb118a.imagen.numero_de_lineas = 5
        sb118a.imagen.vertice(1).X = 0
        sb118a.imagen.vertice(1).Y = 0
        sb118a.imagen.vertice(2).X = 0
        sb118a.imagen.vertice(2).Y = anchol12 / 2
        sb118a.imagen.vertice(3).X = 0
        sb118a.imagen.vertice(3).Y = -anchol12 / 2
        sb118a.imagen.vertice(4).X = -longiL12
        sb118a.imagen.vertice(4).Y = -anchol12 / 2
        sb118a.imagen.vertice(5).X = -longiL12
        sb118a.imagen.vertice(5).Y = anchol12 / 2
        sb118a.imagen.vertice(6).X = -longiL56
        sb118a.imagen.vertice(6).Y = -anchol12 / 2
        sb118a.imagen.vertice(7).X = -longiL56
        sb118a.imagen.vertice(7).Y = anchol12 / 2
        sb118a.imagen.par_de_puntos(1).numero_1 = 2
        sb118a.imagen.par_de_puntos(1).numero_2 = 3
        sb118a.imagen.par_de_puntos(2).numero_1 = 3
        sb118a.imagen.par_de_puntos(2).numero_2 = 4
        sb118a.imagen.par_de_puntos(3).numero_1 = 4
        sb118a.imagen.par_de_puntos(3).numero_2 = 5
        sb118a.imagen.par_de_puntos(4).numero_1 = 5
        sb118a.imagen.par_de_puntos(4).numero_2 = 2
        sb118a.imagen.par_de_puntos(5).numero_1 = 6
        sb118a.imagen.par_de_puntos(5).numero_2 = 7
        sb118a.imagen.actualizar_puntos()
        ' The only 0 is at band 15. Bands 7 to 16 stay within about 2.3 dB of it, and band 17 dips
        ' to -6.96702 before band 18 at -3.04562.
        sb118a.reductor.reduccion(1, 1, 0) = -23.68183
        sb118a.reductor.reduccion(1, 2, 0) = -20.20309
        sb118a.reductor.reduccion(1, 3, 0) = -15.59839
        sb118a.reductor.reduccion(1, 4, 0) = -9.96238
        sb118a.reductor.reduccion(1, 5, 0) = -6.35962
        sb118a.reductor.reduccion(1, 6, 0) = -2.90512
        sb118a.reductor.reduccion(1, 7, 0) = -0.47479
        sb118a.reductor.reduccion(1, 8, 0) = -1.07354
        sb118a.reductor.reduccion(1, 9, 0) = -0.93657
        sb118a.reductor.reduccion(1, 10, 0) = -1.88726
        sb118a.reductor.reduccion(1, 11, 0) = -2.22435
        sb118a.reductor.reduccion(1, 12, 0) = -0.90551
        sb118a.reductor.reduccion(1, 13, 0) = -1.36559
        sb118a.reductor.reduccion(1, 14, 0) = -0.40698
        sb118a.reductor.reduccion(1, 15, 0) = 0
        sb118a.reductor.reduccion(1, 16, 0) = -1.86173
        sb118a.reductor.reduccion(1, 17, 0) = -6.96702
        sb118a.reductor.reduccion(1, 18, 0) = -3.04562
        For p = 19 To 31
            ' Copies band 18 rather than repeating the literal, so changing band 18 also changes
            ' bands 19 to 31.
            sb118a.reductor.reduccion(1, p, 0) = sb118a.reductor.reduccion(1, 18, 0)
        Next

    End Sub

    ''' <summary>
    ''' Builds LAB-218a with the LAB-218 dimensions. numero_de_lineas is 7 because two extra lines
    ''' are added after the usual five.
    ''' </summary>
    Sub zzz_configuracion_lab218a()
        Dim p As Integer
        Dim anchol12 As Single = 0.56
        Dim longiL12 As Single = 0.779
        Dim longiL56 As Single = 0.1
        lab218a.nombre = "LAB-218a"

        lab218a.imagen.numero_de_puntos = 7
        lab218a.imagen.numero_de_lineas = 7
        lab218a.imagen.vertice(1).X = 0
        lab218a.imagen.vertice(1).Y = 0
        lab218a.imagen.vertice(2).X = 0
        lab218a.imagen.vertice(2).Y = anchol12 / 2
        lab218a.imagen.vertice(3).X = 0
        lab218a.imagen.vertice(3).Y = -anchol12 / 2
        lab218a.imagen.vertice(4).X = -longiL12
        lab218a.imagen.vertice(4).Y = -anchol12 / 2
        lab218a.imagen.vertice(5).X = -longiL12
        lab218a.imagen.vertice(5).Y = anchol12 / 2
        lab218a.imagen.vertice(6).X = -longiL56
        lab218a.imagen.vertice(6).Y = -anchol12 / 2
        lab218a.imagen.vertice(7).X = -longiL56
        lab218a.imagen.vertice(7).Y = anchol12 / 2
        lab218a.imagen.par_de_puntos(1).numero_1 = 2
        lab218a.imagen.par_de_puntos(1).numero_2 = 3
        lab218a.imagen.par_de_puntos(2).numero_1 = 3
        lab218a.imagen.par_de_puntos(2).numero_2 = 4
        lab218a.imagen.par_de_puntos(3).numero_1 = 4
        lab218a.imagen.par_de_puntos(3).numero_2 = 5
        lab218a.imagen.par_de_puntos(4).numero_1 = 5
        lab218a.imagen.par_de_puntos(4).numero_2 = 2
        lab218a.imagen.par_de_puntos(5).numero_1 = 6
        'Atencion: reubicacion de delay
        lab218a.imagen.par_de_puntos(5).numero_2 = 7
        lab218a.imagen.par_de_puntos(6).numero_1 = 6
        lab218a.imagen.par_de_puntos(6).numero_2 = 1
        lab218a.imagen.par_de_puntos(7).numero_1 = 1
        lab218a.imagen.par_de_puntos(7).numero_2 = 7
        lab218a.imagen.actualizar_puntos()
        'mediciones reales respuesta de frecuencia:
        lab218a.reductor.reduccion(1, 1, 0) = -26.14206
        lab218a.reductor.reduccion(1, 2, 0) = -20.6095
        lab218a.reductor.reduccion(1, 3, 0) = -16.8313
        lab218a.reductor.reduccion(1, 4, 0) = -6.8109
        lab218a.reductor.reduccion(1, 5, 0) = -2.3493
        lab218a.reductor.reduccion(1, 6, 0) = -2.3548
        lab218a.reductor.reduccion(1, 7, 0) = -4.5439
        lab218a.reductor.reduccion(1, 8, 0) = -4.0282
        lab218a.reductor.reduccion(1, 9, 0) = -1.2176
        lab218a.reductor.reduccion(1, 10, 0) = -0.1451
        lab218a.reductor.reduccion(1, 11, 0) = 0
        lab218a.reductor.reduccion(1, 12, 0) = -1.6438
        ' Bands 13 to 31 copy band 12's -1.6438, so edits to band 12 carry through the rest of the
        ' table.
        For p = 13 To 31
            lab218a.reductor.reduccion(1, p, 0) = lab218a.reductor.reduccion(1, 12, 0)
        Next
        lab218a.max_spl = 136

    End Sub
    ''' <summary>
    ''' Copies only reductor and max_spl from modelo into subbajo(numero). That slot's other fields,
    ''' such as name and image, keep their previous values.
    ''' </summary>
    Sub asigna_sub_bajo_respald(ByVal modelo As subbajo, ByVal numero As Integer)
        subbajo(numero).reductor = modelo.reductor
        subbajo(numero).max_spl = modelo.max_spl

    End Sub
    Sub asigna_sub_bajo(ByVal parlante As subbajo, ByVal indice As Integer)

    End Sub

End Class
