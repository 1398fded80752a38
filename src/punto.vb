''' <summary>
''' Plain holder for a pair of double coordinates, x and y.
''' </summary>
Public Class punto
    Public x, y As Double
End Class
