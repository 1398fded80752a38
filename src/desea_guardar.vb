' Asks whether to save changes: OK closes with an OK result and then saves through obvobex, while
' Cancel only closes with a Cancel result.
Imports System.Windows.Forms

Public Class desea_guardar

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

        ' This runs after Close; a project never saved goes through the save dialog, otherwise it
        ' is rewritten at its stored path.
        If obvobex.proyecto_guardado_boolean = False Then
            obvobex.muestraDialogoParaGuardarProyecto()
        Else
            obvobex.escribeProyectoADisco(obvobex.ruta_proyecto_guardado)
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub desea_guardar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Any other language value keeps the designer's caption and button text.
        If obvobex.idioma = "español" Then
            Me.Text = "¿Desea guardar los cambios?"
            Cancel_Button.Text = "No"
        ElseIf obvobex.idioma = "ingles" Then
            Me.Text = "Save the changes?"
            Cancel_Button.Text = "Exit"
        End If
    End Sub
End Class
