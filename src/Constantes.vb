''' <summary>
''' Holds a shared table of the 31 nominal one-third-octave band frequencies, 20 to 20000 in
''' ascending order, at indices 1 to 31. The array bound of 31 gives 32 slots, and index 0 is never
''' filled, so it stays 0. Every entry reads 0 until inicializar has been called, so callers must
''' run it before reading frecuenciaISO.
''' </summary>
Public Class Constantes

    Public Shared frecuenciaISO(31) As Double

    Public Shared Sub inicializar()
        Call inicializarListafrecuencias()

    End Sub

    Private Shared Sub inicializarListafrecuencias()
        frecuenciaISO(1) = 20
        frecuenciaISO(2) = 25
        frecuenciaISO(3) = 31

        frecuenciaISO(4) = 40
        frecuenciaISO(5) = 50

        frecuenciaISO(6) = 63
        frecuenciaISO(7) = 80

        frecuenciaISO(8) = 100
        frecuenciaISO(9) = 125

        frecuenciaISO(10) = 160
        frecuenciaISO(11) = 200

        frecuenciaISO(12) = 250
        frecuenciaISO(13) = 315

        frecuenciaISO(14) = 400
        frecuenciaISO(15) = 500

        frecuenciaISO(16) = 630
        frecuenciaISO(17) = 800

        frecuenciaISO(18) = 1000
        frecuenciaISO(19) = 1250

        frecuenciaISO(20) = 1600
        frecuenciaISO(21) = 2000

        frecuenciaISO(22) = 2500
        frecuenciaISO(23) = 3150

        frecuenciaISO(24) = 4000
        frecuenciaISO(25) = 5000

        frecuenciaISO(26) = 6300
        frecuenciaISO(27) = 8000

        frecuenciaISO(28) = 10000
        frecuenciaISO(29) = 12500

        frecuenciaISO(30) = 16000
        frecuenciaISO(31) = 20000

    End Sub

End Class
