''' <summary>
''' Plain record for a segment from (x1,y1) to (x2,y2), with a flag and a distance.
''' </summary>
Public Class linea
    Public x1 As Double
    Public x2 As Double
    Public y1 As Double
    Public y2 As Double
    Public estado As Boolean
    Public distancia As Double

End Class
