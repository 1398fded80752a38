''' <summary>
''' Holds two PointF endpoints and an on/off flag for one surface.
''' </summary>
Public Class Superficie2
    Public p1, p2 As PointF
    Public estado As Boolean
End Class
