''' <summary>
''' Converts angles in both directions: sexagesimal turns radians into degrees (π gives 180) and
''' radian turns degrees into radians (180 gives π).
''' </summary>
Public Class Calculador

    Public Shared Function sexagesimal(valor As Double)
        Return (valor * 180 / Math.PI)
    End Function

    Public Shared Function radian(valor As Double)
        Return (valor * Math.PI / 180)
    End Function
End Class
