''' <summary>
''' Holds the array's origin and master settings, lays the speakers out as a chain and shows them on
''' the main form. calculaarray places speaker 1 at the origin and anchors each later active speaker
''' at the previous one's p4 corner, with actualizarp refreshing that speaker's points. dibujaarray
''' reads those points, so layout must run before drawing. moverelarray chains layout with the
''' response update, and actualizarcoordenadas copies positions into the array form's text boxes
''' while that form is visible.
''' </summary>
Public Class arreglo


    Public x, y As Double
    Public estado As Boolean
    Public numerodealtavoces, rotaciontotal As Integer
    ''' <summary>
    ''' Upper bound for every per-speaker loop here and in the array form's handlers; 16 matches the
    ''' sixteen control families wired there.
    ''' </summary>
    Public numeromaximodealtavoces As Integer = 16
    Public mute_master As Boolean
    Public gain_master, delay_master As Double


    Public Sub calculaarray(ByVal xx As Double, ByVal yy As Double)

        ' Writes the origin to the shared obvobex.arrayelipsis instance, not to Me, so calling
        ' this on any arreglo moves the shared one.
        obvobex.arrayelipsis.x = xx
        obvobex.arrayelipsis.y = yy

        ' Speaker 1 is placed whether or not its estado is set.
        obvobex.speaker(1).x = xx
        obvobex.speaker(1).y = yy
        obvobex.speaker(1).actualizarp()
        For k = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            If obvobex.speaker(k).estado Then
                ' Each active speaker starts at speaker k-1's p4, read whether or not k-1 was
                ' active in this pass; an inactive speaker keeps its previous points. With
                ' speakers 1 to 3 active, speaker 2 starts at 1's p4, and speaker 3 starts at 2's
                ' freshly computed p4.
                obvobex.speaker(k).x = obvobex.speaker(k - 1).p4.x
                obvobex.speaker(k).y = obvobex.speaker(k - 1).p4.y
                obvobex.speaker(k).actualizarp()

            End If
        Next
       
    End Sub
    Public Sub actualizarcoordenadas()
        If array.Visible = True Then
            MsgBox("shitty")
            For k = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
                If obvobex.speaker(k).estado Then
                    ' The Double is assigned to Text through implicit conversion. Inactive slots
                    ' are blanked, so coordinates from before are not left showing.
                    array.coordenadax(k).Text = obvobex.speaker(k).x
                    array.coordenaday(k).Text = obvobex.speaker(k).y
                Else
                    array.coordenadax(k).Text = ""
                    array.coordenaday(k).Text = ""

                End If
            Next

        End If
    End Sub
    Public Sub moverelarray(ByVal x As Double, ByVal y As Double)
        calculaarray(x, y)
        obvobex.variacion_respuesta_frecuencia()

    End Sub

    Public Sub dibujaarray()
        Dim lapiz As Graphics
        Dim color As Color
        Dim imagen As Bitmap
        ' Bounds are inclusive, giving rows 0 to 16 and columns 0 to 8. Row 0 and column 0 stay
        ' unused, so row i matches speaker(i), and columns 1 to 8 hold p1 to p6, pr and p_lejos.
        Dim puntosformula1(obvobex.arrayelipsis.numeromaximodealtavoces, 8) As Point

        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' x goes through obvobex.ordenada and y through obvobex.absisa. Math.Round rounds ties to even
            ' (2.5 gives 2) before the value is narrowed to the Point's Integer.
            puntosformula1(i, 1).X = Math.Round(obvobex.ordenada(obvobex.speaker(i).p1.x))
            puntosformula1(i, 1).Y = Math.Round(obvobex.absisa(obvobex.speaker(i).p1.y))

            puntosformula1(i, 2).X = Math.Round(obvobex.ordenada(obvobex.speaker(i).p2.x))
            puntosformula1(i, 2).Y = Math.Round(obvobex.absisa(obvobex.speaker(i).p2.y))

            puntosformula1(i, 3).X = Math.Round(obvobex.ordenada(obvobex.speaker(i).p3.x))
            puntosformula1(i, 3).Y = Math.Round(obvobex.absisa(obvobex.speaker(i).p3.y))

            puntosformula1(i, 4).X = Math.Round(obvobex.ordenada(obvobex.speaker(i).p4.x))
            puntosformula1(i, 4).Y = Math.Round(obvobex.absisa(obvobex.speaker(i).p4.y))

            puntosformula1(i, 5).X = Math.Round(obvobex.ordenada(obvobex.speaker(i).p5.x))
            puntosformula1(i, 5).Y = Math.Round(obvobex.absisa(obvobex.speaker(i).p5.y))

            puntosformula1(i, 6).X = Math.Round(obvobex.ordenada(obvobex.speaker(i).p6.x))
            puntosformula1(i, 6).Y = Math.Round(obvobex.absisa(obvobex.speaker(i).p6.y))

            puntosformula1(i, 7).X = Math.Round(obvobex.ordenada(obvobex.speaker(i).pr.x))
            puntosformula1(i, 7).Y = Math.Round(obvobex.absisa(obvobex.speaker(i).pr.y))
            puntosformula1(i, 8).X = Math.Round(obvobex.ordenada(obvobex.speaker(i).p_lejos.x))
            puntosformula1(i, 8).Y = Math.Round(obvobex.absisa(obvobex.speaker(i).p_lejos.y))

        Next

        ' Draws directly on the bitmap already in PictureBox1, so earlier drawing stays
        ' underneath. Graphics.FromImage throws if Image is Nothing.
        imagen = obvobex.PictureBox1.Image
        lapiz = Graphics.FromImage(imagen)
        color = Color.White
        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            If obvobex.speaker(i).estado Then
                ' Six segments join p1 through p6 and back to p1, outlining each active speaker as
                ' a closed hexagon.
                lapiz.DrawLine(obvobex.lapiz_array, puntosformula1(i, 1).X, puntosformula1(i, 1).Y, puntosformula1(i, 2).X, puntosformula1(i, 2).Y)
                lapiz.DrawLine(obvobex.lapiz_array, puntosformula1(i, 2).X, puntosformula1(i, 2).Y, puntosformula1(i, 3).X, puntosformula1(i, 3).Y)
                lapiz.DrawLine(obvobex.lapiz_array, puntosformula1(i, 3).X, puntosformula1(i, 3).Y, puntosformula1(i, 4).X, puntosformula1(i, 4).Y)
                lapiz.DrawLine(obvobex.lapiz_array, puntosformula1(i, 4).X, puntosformula1(i, 4).Y, puntosformula1(i, 5).X, puntosformula1(i, 5).Y)
                lapiz.DrawLine(obvobex.lapiz_array, puntosformula1(i, 5).X, puntosformula1(i, 5).Y, puntosformula1(i, 6).X, puntosformula1(i, 6).Y)
                lapiz.DrawLine(obvobex.lapiz_array, puntosformula1(i, 6).X, puntosformula1(i, 6).Y, puntosformula1(i, 1).X, puntosformula1(i, 1).Y)
            End If
        Next

        If obvobex.dibujar_rayos_array Then
            ' Rays go from pr to p_lejos for speakers 1 to numerodealtavoces. Unlike the outlines
            ' above, this loop does not check estado.
            For i = 1 To obvobex.arrayelipsis.numerodealtavoces
                lapiz.DrawLine(obvobex.lapiz_array, puntosformula1(i, 7).X, puntosformula1(i, 7).Y, puntosformula1(i, 8).X, puntosformula1(i, 8).Y)
            Next


        End If
      

        lapiz.DrawImage(imagen, 0, 0)
        ' Releases the Graphics once drawing ends; the bitmap itself stays in use by PictureBox1.
        lapiz.Dispose()
        obvobex.PictureBox1.Image = imagen



    End Sub

End Class
