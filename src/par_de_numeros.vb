''' <summary>
''' Plain holder for two public integers with no behavior attached.
''' </summary>
Public Class par_de_numeros
    Public numero_1, numero_2 As Integer

End Class
