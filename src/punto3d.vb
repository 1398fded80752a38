''' <summary>
''' Plain holder for three double coordinates: x, y and z.
''' </summary>
Public Class punto3d
    Public x, y, z As Double
End Class
