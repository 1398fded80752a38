''' <summary>
''' Holds a count, a flag and a 3×32×74 Single array.
''' </summary>
Public Class reductor_polar
    Public numero_de_frecuencias As Integer
    Public reduccion(2, 31, 73) As Single
    Public correccion_guia_de_onda As Boolean
End Class
