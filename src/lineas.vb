''' <summary>
''' Holds two small Point arrays, and its constructor only sets p(2).X to 7.
''' </summary>
Public Class lineas
    Public p(2) As Point
    Public punto(2) As Point
    Public hola As Integer = 6
    Sub New()
        Dim i As Integer
        For i = 1 To 2
        Next i
        p(2).X = 7
    End Sub
End Class
