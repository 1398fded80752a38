''' <summary>
''' Holds two shared, 1-based catalogues of models: line-array models in lineArrayModel and sub
''' models in subModel, each with a counter of filled slots. inicializar fills both by calling one
''' builder per model. Each builder bumps its counter, creates the object in that slot, and sets its
''' name, sizes, maxSpl, image and respuesta table; the line-array builders also load a patron grid
''' from a text resource. The two lookups then search the filled slots by name. Slot 0 stays empty
''' and neither counter is ever reset, so the catalogue only grows.
''' </summary>
Public Class Modelos

    ''' <summary>
    ''' Eleven slots, 0 to 10. The builders start at 1, so at most ten line-array models fit; the
    ''' next builder would throw IndexOutOfRangeException.
    ''' </summary>
    Public Shared lineArrayModel(10) As ModeloDeLineArray
    ''' <summary>
    ''' Both the number of filled slots and the index of the last one; getModeloLineArrayByName
    ''' loops up to it.
    ''' </summary>
    Public Shared numeroDeModelosLineArray As Integer = 0
    ''' <summary>
    ''' Same layout as lineArrayModel: slots 1..10 usable, slot 0 left empty.
    ''' </summary>
    Public Shared subModel(10) As ModeloDeSub
    Public Shared numeroDeModelosSub As Integer = 0

    ''' <summary>
    ''' The call order fixes each model's index. Line arrays: 1 = CLA 228, 2 = CLA228 MKII. Subs: 1
    ''' = CLA115, 2 = CLA212, 3 = CLA118, 4 = CLA218. A second call appends copies after these
    ''' because the counters keep their values, and the lookups would still return the first copy.
    ''' </summary>
    Public Shared Sub inicializar()
        cla228()
        CLA228MK2()
        cla115()
        cla212()
        cla118()
        cla218()
    End Sub

    ''' <summary>
    ''' Linear, case-sensitive exact match over slots 1..numeroDeModelosLineArray, where the first
    ''' match wins. A Nothing nombre throws on Equals. With no As clause the result is typed Object.
    ''' </summary>
    Public Shared Function getModeloLineArrayByName(ByVal nombre As String)
        Dim d As Integer
        For d = 1 To numeroDeModelosLineArray
            If nombre.Equals(lineArrayModel(d).name) Then
                Return lineArrayModel(d)
            End If
        Next
        ' Fallback: any unknown name gets slot 1 (CLA 228 after inicializar) instead of Nothing,
        ' so inicializar must have run first.
        Return lineArrayModel(1)
    End Function

    ''' <summary>
    ''' Same search as getModeloLineArrayByName over subModel; unmatched names fall back to slot 1,
    ''' which is CLA115 after inicializar.
    ''' </summary>
    Public Shared Function getModeloSubByName(ByVal nombre As String)
        Dim d As Integer
        For d = 1 To numeroDeModelosSub
            If nombre.Equals(subModel(d).name) Then
                Return subModel(d)
            End If
        Next
        Return subModel(1)
    End Function
    '***************************** no toca esto por favor!
    Public Shared Sub cla228()
        ' Increment first, then use the new count as the slot, so the first model lands in 1 and
        ' slot 0 stays empty.
        numeroDeModelosLineArray = numeroDeModelosLineArray + 1
        Dim d As Integer
        d = numeroDeModelosLineArray

        lineArrayModel(d) = New ModeloDeLineArray
        lineArrayModel(d).name = "CLA 228"
        lineArrayModel(d).maxSpl = 128

        ' The resource holds one number per line, read x outer and y inner: 31 × 37 = 1147 lines,
        ' with y running 0..36 for each x. Val turns a line that does not start with a number into
        ' 0.
        Dim reader As New System.IO.StringReader(My.Resources.modeloAntiguoTelmeraLine)

        Dim x, y As Integer
        For x = 1 To 31
            For y = 0 To 36

                lineArrayModel(d).patron(x, y) = Val(reader.ReadLine())

            Next
        Next
        reader.Close()
        ' Mirrors columns 0..36 onto 36..72 around column 36. For example, y2 = 1 copies column 35
        ' to 37, y2 = 36 copies column 0 to 72, and y2 = 0 rewrites column 36 onto itself. patron
        ' must therefore accept a second index up to 72.
        Dim x2, y2 As Integer
        For x2 = 1 To 31
            For y2 = 0 To 36
                lineArrayModel(d).patron(x2, y2 + 36) = lineArrayModel(d).patron(x2, 36 - y2)

            Next
        Next

        lineArrayModel(d).alto = 0.26
        lineArrayModel(d).profundidad = 0.25
        lineArrayModel(d).trasero = 0.2

        lineArrayModel(d).imagen = New figura2d
        lineArrayModel(d).generaImagenSimple()

        lineArrayModel(d).numero_de_angulamientos = 7

        ' Entries 1..7 step by 2 from 0 to 12, matching the count of 7 set just above.
        lineArrayModel(d).angulamiento(1) = 0
        lineArrayModel(d).angulamiento(2) = 2
        lineArrayModel(d).angulamiento(3) = 4
        lineArrayModel(d).angulamiento(4) = 6
        lineArrayModel(d).angulamiento(5) = 8
        lineArrayModel(d).angulamiento(6) = 10
        lineArrayModel(d).angulamiento(7) = 12

        ' Entries 8..31 start at 3.5 and rise in 0.5 steps: index 8 + k holds 3.5 + 0.5k, so index
        ' 31 holds 15.
        lineArrayModel(d).angulamiento(8) = 3.5
        lineArrayModel(d).angulamiento(9) = 4
        lineArrayModel(d).angulamiento(10) = 4.5
        lineArrayModel(d).angulamiento(11) = 5
        lineArrayModel(d).angulamiento(12) = 5.5
        lineArrayModel(d).angulamiento(13) = 6
        lineArrayModel(d).angulamiento(14) = 6.5
        lineArrayModel(d).angulamiento(15) = 7
        lineArrayModel(d).angulamiento(16) = 7.5
        lineArrayModel(d).angulamiento(17) = 8
        lineArrayModel(d).angulamiento(18) = 8.5
        lineArrayModel(d).angulamiento(19) = 9
        lineArrayModel(d).angulamiento(20) = 9.5
        lineArrayModel(d).angulamiento(21) = 10
        lineArrayModel(d).angulamiento(22) = 10.5
        lineArrayModel(d).angulamiento(23) = 11
        lineArrayModel(d).angulamiento(24) = 11.5
        lineArrayModel(d).angulamiento(25) = 12
        lineArrayModel(d).angulamiento(26) = 12.5
        lineArrayModel(d).angulamiento(27) = 13
        lineArrayModel(d).angulamiento(28) = 13.5
        lineArrayModel(d).angulamiento(29) = 14
        lineArrayModel(d).angulamiento(30) = 14.5
        lineArrayModel(d).angulamiento(31) = 15
        Dim x3 As Integer
        ' CLA 228 gets an all-zero respuesta for indices 1..31.
        For x3 = 1 To 31
            lineArrayModel(d).respuesta(x3) = 0
        Next


    End Sub
    Public Shared Sub CLA228MK2()
        numeroDeModelosLineArray = numeroDeModelosLineArray + 1
        Dim d As Integer
        d = numeroDeModelosLineArray

        lineArrayModel(d) = New ModeloDeLineArray
        lineArrayModel(d).name = "CLA228 MKII"
        lineArrayModel(d).maxSpl = 128

        ' Reads the same 1147 values as cla228 but with y outer and x inner, so this resource
        ' lists the 31 x values for each y in turn. Swapping the loops would scramble the grid.
        Dim reader As New System.IO.StringReader(My.Resources._208mk)

        Dim x, y As Integer
        For y = 0 To 36
            For x = 1 To 31

                lineArrayModel(d).patron(x, y) = Val(reader.ReadLine())

            Next
        Next
        reader.Close()


        ' Local working copy indexed 1..31; ReDim gives 0..31 and slot 0 is unused.
        Dim respuesta As Double()
        ReDim respuesta(31)

        Dim x4 As Integer
        ' respuesta comes from column 0 of each row, before the mirroring and per-row shift below,
        ' so it uses the raw resource values.
        For x4 = 1 To 31
            respuesta(x4) = lineArrayModel(d).patron(x4, 0)
        Next
        ' Shifts the values so the largest becomes 0 and the rest are offsets below it: for
        ' example, 95 and 90 become 0 and -5. Starting at -1000 assumes at least one value is
        ' above -1000.
        Dim max As Double = -1000
        Dim x5 As Integer
        For x5 = 1 To 31
            If max < respuesta(x5) Then
                max = respuesta(x5)
            End If
        Next
        For x5 = 1 To 31
            respuesta(x5) = respuesta(x5) - max
        Next
        For x5 = 1 To 31
            lineArrayModel(d).respuesta(x5) = respuesta(x5)
        Next

        ' Same mirroring around column 36 as in cla228.
        Dim x2, y2 As Integer
        For x2 = 1 To 31
            For y2 = 0 To 36
                lineArrayModel(d).patron(x2, y2 + 36) = lineArrayModel(d).patron(x2, 36 - y2)

            Next
        Next

        'Hasta este punto patron tiene la información de 2D

        Dim numeroDePuntos = 72
        Dim max2 As Double


        ' Per-row shift over all 73 columns, so each row x peaks at exactly 0. Columns 37..72 are
        ' copies of 0..35, so the peak equals the peak of the loaded half.
        For x = 1 To 31

            max2 = -1000
            For y = 0 To numeroDePuntos

                If lineArrayModel(d).patron(x, y) > max2 Then
                    max2 = lineArrayModel(d).patron(x, y)
                End If
            Next
            For y = 0 To numeroDePuntos

                lineArrayModel(d).patron(x, y) = lineArrayModel(d).patron(x, y) - max2
            Next

        Next


        ' Dimensions are set here, after the patron processing, unlike cla228 where they follow
        ' the mirroring directly; the order does not affect patron.
        lineArrayModel(d).alto = 0.312
        lineArrayModel(d).profundidad = 0.3
        lineArrayModel(d).trasero = 0.24

        lineArrayModel(d).imagen = New figura2d
        lineArrayModel(d).generaImagenSimple()
        lineArrayModel(d).numero_de_angulamientos = 7

        lineArrayModel(d).angulamiento(1) = 0
        lineArrayModel(d).angulamiento(2) = 2
        lineArrayModel(d).angulamiento(3) = 4
        lineArrayModel(d).angulamiento(4) = 6
        lineArrayModel(d).angulamiento(5) = 8
        lineArrayModel(d).angulamiento(6) = 10
        lineArrayModel(d).angulamiento(7) = 12

        lineArrayModel(d).angulamiento(8) = 3.5
        lineArrayModel(d).angulamiento(9) = 4
        lineArrayModel(d).angulamiento(10) = 4.5
        lineArrayModel(d).angulamiento(11) = 5
        lineArrayModel(d).angulamiento(12) = 5.5
        lineArrayModel(d).angulamiento(13) = 6
        lineArrayModel(d).angulamiento(14) = 6.5
        lineArrayModel(d).angulamiento(15) = 7
        lineArrayModel(d).angulamiento(16) = 7.5
        lineArrayModel(d).angulamiento(17) = 8
        lineArrayModel(d).angulamiento(18) = 8.5
        lineArrayModel(d).angulamiento(19) = 9
        lineArrayModel(d).angulamiento(20) = 9.5
        lineArrayModel(d).angulamiento(21) = 10
        lineArrayModel(d).angulamiento(22) = 10.5
        lineArrayModel(d).angulamiento(23) = 11
        lineArrayModel(d).angulamiento(24) = 11.5
        lineArrayModel(d).angulamiento(25) = 12
        lineArrayModel(d).angulamiento(26) = 12.5
        lineArrayModel(d).angulamiento(27) = 13
        lineArrayModel(d).angulamiento(28) = 13.5
        lineArrayModel(d).angulamiento(29) = 14
        lineArrayModel(d).angulamiento(30) = 14.5
        lineArrayModel(d).angulamiento(31) = 15


    End Sub
    '************************
    Public Shared Sub cla115()

        ' Sub builders follow the same increment-then-fill pattern as the line-array ones, on
        ' subModel and numeroDeModelosSub.
        numeroDeModelosSub = numeroDeModelosSub + 1
        Dim d As Integer
        d = numeroDeModelosSub
        subModel(d) = New ModeloDeSub

        subModel(d).name = "CLA115"
        subModel(d).alto = 0.38
        subModel(d).profundidad = 0.5
        subModel(d).maxSpl = 130

        subModel(d).imagen = New figura2d
        subModel(d).generaImagenSimple()

        ' Stored exactly as given and never shifted. These values are already all below 0, peaking
        ' at -0.89 at index 6.
        subModel(d).respuesta(1) = -21.54
        subModel(d).respuesta(2) = -22.13
        subModel(d).respuesta(3) = -27.61
        subModel(d).respuesta(4) = -17.43
        subModel(d).respuesta(5) = -3.95
        subModel(d).respuesta(6) = -0.89
        subModel(d).respuesta(7) = -3.44
        subModel(d).respuesta(8) = -1.52
        subModel(d).respuesta(9) = -4.4
        subModel(d).respuesta(10) = -2.21
        subModel(d).respuesta(11) = -9.11
        subModel(d).respuesta(12) = -13.5
        subModel(d).respuesta(13) = -16.38
        subModel(d).respuesta(14) = -22.21
        subModel(d).respuesta(15) = -24.79
        subModel(d).respuesta(16) = -31.83
        subModel(d).respuesta(17) = -41.36
        subModel(d).respuesta(18) = -44.01
        subModel(d).respuesta(19) = -47.69
        subModel(d).respuesta(20) = -50.71
        subModel(d).respuesta(21) = -52.52
        subModel(d).respuesta(22) = -53.31
        subModel(d).respuesta(23) = -54.58
        subModel(d).respuesta(24) = -57.16
        subModel(d).respuesta(25) = -60.3
        subModel(d).respuesta(26) = -57.98
        subModel(d).respuesta(27) = -56.36
        subModel(d).respuesta(28) = -63.74
        subModel(d).respuesta(29) = -64.03
        subModel(d).respuesta(30) = -64.14
        subModel(d).respuesta(31) = -65.27



    End Sub
    Public Shared Sub cla212()

        numeroDeModelosSub = numeroDeModelosSub + 1
        Dim d As Integer
        d = numeroDeModelosSub
        subModel(d) = New ModeloDeSub

        subModel(d).name = "CLA212"
        subModel(d).alto = 0.3
        subModel(d).profundidad = 0.5
        subModel(d).maxSpl = 130

        subModel(d).imagen = New figura2d
        subModel(d).generaImagenSimple()

        ' Given as absolute levels; the loops at the end shift them so the peak becomes 0.
        subModel(d).respuesta(1) = 78.235
        subModel(d).respuesta(2) = 76.52631
        subModel(d).respuesta(3) = 82.22749
        subModel(d).respuesta(4) = 93.94032
        subModel(d).respuesta(5) = 98.95658
        subModel(d).respuesta(6) = 99.84787
        subModel(d).respuesta(7) = 99.2382
        subModel(d).respuesta(8) = 95.9612
        subModel(d).respuesta(9) = 91.62821
        subModel(d).respuesta(10) = 85.28833
        subModel(d).respuesta(11) = 79.096
        subModel(d).respuesta(12) = 71.81107
        subModel(d).respuesta(13) = 65.48835
        subModel(d).respuesta(14) = 64.03379
        subModel(d).respuesta(15) = 60.55387
        subModel(d).respuesta(16) = 60.8025
        subModel(d).respuesta(17) = 61.82903
        subModel(d).respuesta(18) = 61.94765
        subModel(d).respuesta(19) = 62.62292
        subModel(d).respuesta(20) = 58.8563
        subModel(d).respuesta(21) = 56.95556
        subModel(d).respuesta(22) = 54.87437
        subModel(d).respuesta(23) = 50.39861
        subModel(d).respuesta(24) = 46.65605
        subModel(d).respuesta(25) = 43.83783
        subModel(d).respuesta(26) = 42.5792
        subModel(d).respuesta(27) = 41.81436
        subModel(d).respuesta(28) = 41.97728
        subModel(d).respuesta(29) = 42.5629
        subModel(d).respuesta(30) = 43.62951
        subModel(d).respuesta(31) = 46.85514

        ' The peak is 99.84787 at index 6, which becomes 0. Index 1 becomes 78.235 - 99.84787 =
        ' -21.61287.
        Dim max As Double = -1000
        Dim x3 As Integer
        For x3 = 1 To 31
            If max < subModel(d).respuesta(x3) Then
                max = subModel(d).respuesta(x3)
            End If
        Next
        Dim x5 As Integer
        For x5 = 1 To 31
            subModel(d).respuesta(x5) = subModel(d).respuesta(x5) - max
        Next
    End Sub
    Public Shared Sub cla218()

        numeroDeModelosSub = numeroDeModelosSub + 1
        Dim d As Integer
        d = numeroDeModelosSub
        subModel(d) = New ModeloDeSub

        subModel(d).name = "CLA218"
        subModel(d).alto = 0.45
        subModel(d).profundidad = 0.7
        subModel(d).maxSpl = 130

        subModel(d).imagen = New figura2d
        subModel(d).generaImagenSimple()
        subModel(d).respuesta(1) = 69.965
        subModel(d).respuesta(2) = 68.92158
        subModel(d).respuesta(3) = 72.515
        subModel(d).respuesta(4) = 82.90097
        subModel(d).respuesta(5) = 79.88474
        subModel(d).respuesta(6) = 85.54787
        subModel(d).respuesta(7) = 87.32623
        subModel(d).respuesta(8) = 92.4168
        subModel(d).respuesta(9) = 96.23895
        subModel(d).respuesta(10) = 98.195
        subModel(d).respuesta(11) = 97.53
        subModel(d).respuesta(12) = 95.52261
        subModel(d).respuesta(13) = 90.17764
        subModel(d).respuesta(14) = 90.3103
        subModel(d).respuesta(15) = 79.50782
        subModel(d).respuesta(16) = 73.24545
        subModel(d).respuesta(17) = 67.62563
        subModel(d).respuesta(18) = 62.14263
        subModel(d).respuesta(19) = 63.36561
        subModel(d).respuesta(20) = 58.21593
        subModel(d).respuesta(21) = 56.15105
        subModel(d).respuesta(22) = 52.98373
        subModel(d).respuesta(23) = 49.53583
        subModel(d).respuesta(24) = 46.01408
        subModel(d).respuesta(25) = 43.82
        subModel(d).respuesta(26) = 42.78161
        subModel(d).respuesta(27) = 42.49077
        subModel(d).respuesta(28) = 42.13456
        subModel(d).respuesta(29) = 42.7971
        subModel(d).respuesta(30) = 43.65366
        subModel(d).respuesta(31) = 47.36828

        ' Same shift as cla212. The peak is 98.195 at index 10, and index 1 becomes 69.965 -
        ' 98.195 = -28.23.
        Dim max As Double = -1000
        Dim x3 As Integer
        For x3 = 1 To 31
            If max < subModel(d).respuesta(x3) Then
                max = subModel(d).respuesta(x3)
            End If
        Next
        Dim x5 As Integer
        For x5 = 1 To 31
            subModel(d).respuesta(x5) = subModel(d).respuesta(x5) - max
        Next

    End Sub
    Public Shared Sub cla118()

        numeroDeModelosSub = numeroDeModelosSub + 1
        Dim d As Integer
        d = numeroDeModelosSub
        subModel(d) = New ModeloDeSub

        subModel(d).name = "CLA118"
        subModel(d).alto = 0.45
        subModel(d).profundidad = 0.6
        ' This sub is the only one with maxSpl 132; the other three use 130.
        subModel(d).maxSpl = 132

        subModel(d).imagen = New figura2d
        subModel(d).generaImagenSimple()

        ' Only indices 1..15 are given, and they are not shifted; the top value is -0.3 at index
        ' 6.
        subModel(d).respuesta(1) = -28.22
        subModel(d).respuesta(2) = -24.46
        subModel(d).respuesta(3) = -16
        subModel(d).respuesta(4) = -8.12
        subModel(d).respuesta(5) = -2.07
        subModel(d).respuesta(6) = -0.3
        subModel(d).respuesta(7) = -5.51
        subModel(d).respuesta(8) = -8.77
        subModel(d).respuesta(9) = -16.01
        subModel(d).respuesta(10) = -18.87
        subModel(d).respuesta(11) = -13.84
        subModel(d).respuesta(12) = -16.63
        subModel(d).respuesta(13) = -12.36
        subModel(d).respuesta(14) = -18.46
        subModel(d).respuesta(15) = -26.25

        Dim x As Integer
        ' Fills 16..31 by extending index 15 downward 5 per step: index 16 = -26.25 - 5 = -31.25,
        ' and index 31 = -26.25 - 80 = -106.25.
        For x = 1 To 16

            subModel(d).respuesta(x + 15) = subModel(d).respuesta(15) - (x * 5)

        Next


    End Sub
End Class
