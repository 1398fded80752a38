''' <summary>
''' Tool window that switches the main form's editing modes and edits the line, human and surface
''' data held in obvobex. The mode flags dibujando, borrando, dibujando_humanos and
''' dibujando_superficie are kept mutually exclusive: each mode button clears the other flags before
''' flipping its own. Each button's color mirrors its flag, red when on and dark gray when off.
''' Whenever stored data changes, handlers call borrar_campo and then DIBUJADOR so the field is
''' redrawn from the current arrays. Closing the window turns every mode off.
''' </summary>
Public Class dibuja

    ''' <summary>
    ''' Syncs the drawing button with dibujando, since that flag lives on obvobex and may already be
    ''' on when this window opens.
    ''' </summary>
    Private Sub dibuja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Para reflejar el estado de dibujo del formulario principal
        If obvobex.dibujando Then
            dibujoactivado.BackColor = Color.Red
        Else
            dibujoactivado.BackColor = Color.DarkGray
        End If
    End Sub

    Private Sub dibujoactivado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dibujoactivado.Click
        ' Human and surface modes are cleared on both branches, so pressing this button always
        ' leaves those two off, whether drawing is being turned on or off.
        obvobex.dibujando_humanos = False
        dibujahumano.BackColor = Color.DarkGray
        obvobex.dibujando_superficie = False
        dibujasuperficie.BackColor = Color.DarkGray
        If obvobex.dibujando Then
            dibujoactivado.BackColor = Color.DarkGray
            obvobex.dibujando = False
        Else
            obvobex.dibujando = True
            dibujoactivado.BackColor = Color.Red
            ' Turning drawing on also cancels erase mode, keeping at most one mode active, and
            ' then redraws the field.
            borrar.BackColor = Color.DarkGray
            obvobex.borrando = False
            obvobex.borrar_campo()
            obvobex.DIBUJADOR()
        End If
    End Sub

    Private Sub dibuja_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clearing every flag keeps the main form from staying in a drawing, erasing, human or
        ' surface mode after this window closes.
        obvobex.borrando = False
        obvobex.dibujando = False
        obvobex.dibujando_humanos = False
        obvobex.dibujando_superficie = False
    End Sub

    Private Sub borrar_ultima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar_ultima.Click
        'Como su nombre lo indica, borra la última linea
        'First make sure you haven't already undone 
        'everything. If you have, there's nothing else to undo, 
        'so just exit the subroutine.
        If obvobex.numerodelineas = 0 Then Exit Sub
        ' numerodelineas is both the count and the index of the last active entry, with slots
        ' starting at 1; with 3 lines, slot 3 is flagged off and the count drops to 2, so the next
        ' added line reuses slot 3.
        obvobex.linea(obvobex.numerodelineas).estado = False
        obvobex.numerodelineas = obvobex.numerodelineas - 1
        obvobex.borrar_campo()
        obvobex.DIBUJADOR()
    End Sub

    Private Sub ingresalinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ingresalinea.Click
        'Para ingresar manualmente la coordenadas de la linea 
        obvobex.numerodelineas = obvobex.numerodelineas + 1
        ' The count is incremented before the coordinates are written, so the new line goes into
        ' the next slot, e.g. from 0 lines it lands in slot 1.
        obvobex.linea(obvobex.numerodelineas).x1 = Convert.ToDouble(x1.Value)
        obvobex.linea(obvobex.numerodelineas).x2 = Convert.ToDouble(x2.Value)
        obvobex.linea(obvobex.numerodelineas).y1 = Convert.ToDouble(y1.Value)
        obvobex.linea(obvobex.numerodelineas).y2 = Convert.ToDouble(y2.Value)
        obvobex.linea(obvobex.numerodelineas).estado = True
        obvobex.borrar_campo()
        obvobex.DIBUJADOR()
    End Sub

    Private Sub borrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar.Click
        obvobex.dibujando = False
        dibujoactivado.BackColor = Color.DarkGray
        obvobex.dibujando_humanos = False
        dibujahumano.BackColor = Color.DarkGray
        obvobex.dibujando_superficie = False
        dibujasuperficie.BackColor = Color.DarkGray
        ' Switching erase off redraws the field, while switching it on only sets the flag and
        ' lights the button.
        If obvobex.borrando Then
            borrar.BackColor = Color.DarkGray
            obvobex.borrando = False
            obvobex.borrar_campo()
            obvobex.DIBUJADOR()
        Else
            borrar.BackColor = Color.Red
            obvobex.borrando = True
        End If
    End Sub

    Private Sub borrar_todo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar_todo.Click
        ' Every slot from 1 to 1000 is flagged off, not just those up to the count, so no entry
        ' stays active after the count is reset.
        For i = 1 To 1000
            obvobex.linea(i).estado = False
        Next
        obvobex.numerodelineas = 0
        obvobex.borrar_campo()
        obvobex.DIBUJADOR()
    End Sub

    Private Sub dibujahumano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dibujahumano.Click
        obvobex.dibujando = False
        obvobex.borrando = False
        dibujoactivado.BackColor = Color.DarkGray
        borrar.BackColor = Color.DarkGray
        obvobex.dibujando_superficie = False
        dibujasuperficie.BackColor = Color.DarkGray
        If obvobex.dibujando_humanos Then
            obvobex.dibujando_humanos = False
            dibujahumano.BackColor = Color.DarkGray
        Else
            obvobex.dibujando_humanos = True
            dibujahumano.BackColor = Color.Red
        End If


    End Sub

    Private Sub borrartodosloshumanos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same reset for humans over slots 1 to 50, after which numero_de_humanos returns to 0.
        For i = 1 To 50
            obvobex.humano(i).estado = False
        Next
        obvobex.numero_de_humanos = 0
        obvobex.borrar_campo()
        obvobex.DIBUJADOR()
    End Sub

    Private Sub dibujasuperficie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dibujasuperficie.Click
        obvobex.dibujando = False
        obvobex.borrando = False
        obvobex.dibujando_humanos = False
        dibujoactivado.BackColor = Color.DarkGray
        borrar.BackColor = Color.DarkGray
        dibujahumano.BackColor = Color.DarkGray
        If obvobex.dibujando_superficie Then
            obvobex.dibujando_superficie = False
            dibujasuperficie.BackColor = Color.DarkGray
        Else
            obvobex.dibujando_superficie = True
            dibujasuperficie.BackColor = Color.Red
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If obvobex.numerodesuperficies > 10 Then Exit Sub 'maximo 10
        obvobex.numerodesuperficies = 1
        obvobex.piso(obvobex.numerodesuperficies).p1.x = x1_superficie.Value
        obvobex.piso(obvobex.numerodesuperficies).p2.x = x2_superficie.Value
        obvobex.piso(obvobex.numerodesuperficies).p1.y = y1_superficie.Value
        obvobex.piso(obvobex.numerodesuperficies).p2.y = y2_superficie.Value
        obvobex.piso(obvobex.numerodesuperficies).estado = True
        obvobex.piso(obvobex.numerodesuperficies).actualizar_valores()
        obvobex.borrar_campo()
        obvobex.DIBUJADOR()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Only surface slot 1 is flagged off; numerodesuperficies is left unchanged.
        obvobex.piso(1).estado = False
        obvobex.borrar_campo()
        obvobex.DIBUJADOR()
    End Sub
End Class
