''' <summary>
''' Dumps data from obvobex.lineArray.model or Modelos.subModel(2) into TextBox1 as text through
''' three button handlers, one CRLF-terminated line at a time. Numbers become text through &amp;,
''' which uses the current culture's format, so the decimal separator follows system settings.
''' </summary>
Public Class utilitario

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim retorno As String
        Dim modelo As ModeloDeLineArray
        Dim enter As String
        Dim ea As Integer
        Dim ea2 As Integer
        enter = Chr(13) & Chr(10)


        modelo = obvobex.lineArray.model

        ' retorno starts as Nothing, which & treats as an empty string.
        For ea = 1 To 31
            retorno = retorno & "cla228.reductor.reduccion_frecuencia[" & ea & "] =" & modelo.respuesta(ea) & ";" & enter
        Next ea

        ' Writes 31 × 73 = 2263 lines, one for each patron(ea, ea2) with ea2 running from 0 to 72.
        For ea = 1 To 31

            For ea2 = 0 To 72

                retorno = retorno & "cla228.reductor.reduccion[" & ea & "][" & ea2 & "] =" & modelo.patron(ea, ea2) & ";" & enter
            Next
        Next ea

        TextBox1.Text = retorno

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim retorno As String
        Dim modelo As ModeloDeLineArray
        Dim enter As String
        Dim ea As Integer
        enter = Chr(13) & Chr(10)
        modelo = obvobex.lineArray.model

        ' Each vertex gives three lines: X, Y and a blank separator.
        For ea = 1 To modelo.imagen.Numero_de_puntos
            retorno = retorno & modelo.imagen.vertice(ea).X & enter
            retorno = retorno & modelo.imagen.vertice(ea).Y & enter
            retorno = retorno & enter

        Next

        TextBox1.Text = retorno

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim retorno As String
        Dim modelo As ModeloDeLineArray
        Dim enter As String
        Dim ea As Integer
        enter = Chr(13) & Chr(10)
        modelo = obvobex.lineArray.model

        ' Unlike Button1's output, these lines have a space after = and no trailing semicolon.
        For ea = 1 To 31
            retorno = retorno & "modeloSub[2].reductor.reduccion_frecuencia[" & ea & "] = " & Modelos.subModel(2).respuesta(ea) & enter

        Next


        TextBox1.Text = retorno
    End Sub

End Class
