''' <summary>
''' Lays out a hanging array in 2D. actualizar_puntos first copies the model outlines into the
''' slots, then stacks up to two subs below the rig point, then chains the speakers. Each speaker
''' starts at the previous one's bottom anchor and adds its own splay angle. model and modelSub must
''' be assigned before actualizar_puntos runs, and numero_de_speakers must stay within 1 to 16.
''' </summary>
Public Class linearray

    Public estado As Boolean
    ''' <summary>
    ''' Field initializers run in declaration order, so the speaker array gets 17 slots when it is
    ''' created. Index 0 is never used, and changing this value later does not resize the array.
    ''' </summary>
    Public numero_maximo_de_speakers As Integer = 16
    Public speaker(numero_maximo_de_speakers) As altavozarray
    Public ubicacion As PointF

    Public rotacion As Double

    Public numero_de_speakers As Integer
    Public lapiz As Pen
    Public numero_maximo_de_subbajos As Integer = 2
    Public subbajo(numero_maximo_de_subbajos) As subbajo
    Public numero_de_subbajos As Integer = 0

    Public model As ModeloDeLineArray
    Public modelSub As ModeloDeSub
    Public gain_master As Double 'dB
    Public delay_master As Double 'ms

    ''' <summary>
    ''' Fills every slot, both active and inactive, so later loops can index any of them without a
    ''' null check.
    ''' </summary>
    Sub New()
        Dim i As Integer

        For i = 1 To numero_maximo_de_speakers
            speaker(i) = New altavozarray()
        Next i

        lapiz = New Pen(Color.Black)

        For i = 1 To numero_maximo_de_subbajos
            subbajo(i) = New subbajo()
            subbajo(i).setDimensiones(1, 2)
        Next i
    End Sub

    ''' <summary>
    ''' Zeroes the splay of all 16 slots, not just the active ones.
    ''' </summary>
    Sub reset()
        Dim i As Integer
        For i = 1 To Me.numero_maximo_de_speakers
            Me.speaker(i).imagen.rotacion_propia = 0
        Next
    End Sub

    ''' <summary>
    ''' The speaker chain must be placed in order from 1 upward, because each speaker reads the
    ''' corner points the previous one just computed.
    ''' </summary>
    Sub actualizar_puntos()
        autoCopiaImagenDeModelo()
        Dim i As Integer

        Dim p0 As PointF

        Dim palto0 As PointF
        Dim palto1 As PointF
        Dim p2a0 As PointF
        Dim pa2a1 As PointF
        Dim pa2a2 As PointF


        ' With no subs, the first speaker hangs directly from the rig point.
        p0.X = Me.ubicacion.X
        p0.Y = Me.ubicacion.Y


        If Me.numero_de_subbajos <> 0 Then


            ' Offsets are rotated by the array angle before they are added to the rig point. For
            ' example, with rotation 0 and sub height 1, the sub centre goes to the rig point plus
            ' (0,-0.5), and the first speaker starts at plus (0,-1).
            If Me.numero_de_subbajos = 1 Then
                palto0.X = 0
                palto0.Y = -Me.modelSub.alto / 2
                palto0 = Me.subbajo(1).imagen.rotar(palto0, Me.rotacion)

                palto1.X = 0
                palto1.Y = -Me.modelSub.alto
                palto1 = Me.subbajo(1).imagen.rotar(palto1, Me.rotacion)

                Me.subbajo(1).imagen.ubicacion.Y = Me.ubicacion.Y + palto0.Y
                Me.subbajo(1).imagen.ubicacion.X = Me.ubicacion.X + palto0.X
                Me.subbajo(1).imagen.rotacion = Me.rotacion
                Me.subbajo(1).imagen.actualizar_puntos()

                p0.X = Me.ubicacion.X + palto1.X
                p0.Y = Me.ubicacion.Y + palto1.Y

            ElseIf Me.numero_de_subbajos = 2 Then
                p2a0.X = 0
                p2a0.Y = -Me.modelSub.alto / 2
                p2a0 = Me.subbajo(1).imagen.rotar(p2a0, Me.rotacion)

                pa2a1.X = 0
                pa2a1.Y = -Me.modelSub.alto / 2 - Me.modelSub.alto
                pa2a1 = Me.subbajo(1).imagen.rotar(pa2a1, Me.rotacion)

                pa2a2.X = 0
                pa2a2.Y = -Me.modelSub.alto * 2
                pa2a2 = Me.subbajo(1).imagen.rotar(pa2a2, Me.rotacion)

                Me.subbajo(1).imagen.ubicacion.Y = Me.ubicacion.Y + p2a0.Y
                Me.subbajo(1).imagen.ubicacion.X = Me.ubicacion.X + p2a0.X
                Me.subbajo(1).imagen.rotacion = Me.rotacion
                Me.subbajo(1).imagen.actualizar_puntos()


                Me.subbajo(2).imagen.ubicacion.Y = Me.ubicacion.Y + pa2a1.Y
                Me.subbajo(2).imagen.ubicacion.X = Me.ubicacion.X + pa2a1.X
                Me.subbajo(2).imagen.rotacion = Me.rotacion
                Me.subbajo(2).imagen.actualizar_puntos()

                p0.X = Me.ubicacion.X + pa2a2.X
                p0.Y = Me.ubicacion.Y + pa2a2.Y

            End If
        End If


        ' The first speaker is marked active whenever this method runs, even if numero_de_speakers
        ' is 0.
        Me.speaker(1).estado = True

        Me.speaker(1).imagen.ubicacion.X = p0.X
        Me.speaker(1).imagen.ubicacion.Y = p0.Y
        Me.speaker(1).imagen.rotacion = Me.rotacion


        Me.speaker(1).imagen.actualizar_puntos()

        ' The angles add up along the chain. For example, with array rotation r and own splays 0,
        ' 2 and 3, the speakers end up at r, r+2 and r+5. The same sum is assigned twice.
        For i = 2 To numero_de_speakers
            Me.speaker(i).imagen.rotacion = Me.speaker(i).imagen.rotacion_propia + Me.speaker(i - 1).imagen.rotacion
            Me.speaker(i).imagen.ubicacion = Me.speaker(i - 1).imagen.p(Me.speaker(i - 1).imagen.numeroDePuntoAnclajeInferior)
            Me.speaker(i).imagen.rotacion = Me.speaker(i - 1).imagen.rotacion + Me.speaker(i).imagen.rotacion_propia
            Me.speaker(i).imagen.actualizar_puntos()

            Me.speaker(i).estado = True
        Next i

        ' Slots beyond the active count are flagged off so they are not treated as part of the
        ' array.
        If Me.numero_de_speakers < Me.numero_maximo_de_speakers Then
            For i = Me.numero_de_speakers + 1 To Me.numero_maximo_de_speakers
                Me.speaker(i).estado = False
            Next i
        End If

        ' The installation drawing starts at the rig point with no sub offset. Each later piece
        ' hangs from point 2 of the previous one and takes its final angle from the main image
        ' chain.
        Me.speaker(1).imagen_instalacion.ubicacion.X = Me.ubicacion.X
        Me.speaker(1).imagen_instalacion.ubicacion.Y = Me.ubicacion.Y
        Me.speaker(1).imagen_instalacion.rotacion = Me.rotacion
        Me.speaker(1).imagen_instalacion.actualizar_puntos()

        For i = 2 To numero_de_speakers
            Me.speaker(i).imagen_instalacion.rotacion = Me.speaker(i).imagen_instalacion.rotacion_propia + Me.speaker(i - 1).imagen_instalacion.rotacion
            Me.speaker(i).imagen_instalacion.ubicacion = Me.speaker(i - 1).imagen_instalacion.p(2)
            Me.speaker(i).imagen_instalacion.rotacion = Me.speaker(i - 1).imagen.rotacion + Me.speaker(i).imagen.rotacion_propia
            Me.speaker(i).imagen_instalacion.actualizar_puntos()

            Me.speaker(i).estado = True
        Next i

    End Sub

    ''' <summary>
    ''' Overwrites the vertex and edge data of each active speaker with the current model. The copy
    ''' runs on every layout update, so any edits made directly to a speaker's outline are lost.
    ''' </summary>
    Sub autoCopiaImagenDeModelo()
        Dim i As Integer  'contador series
        Dim j As Integer  'contador puntos
        Dim k As Integer  'contador líneas

        Dim temp As altavozarray

        For i = 1 To Me.numero_de_speakers
            temp = Me.speaker(i)

            temp.imagen.numero_de_puntos = Me.model.imagen.numero_de_puntos
            temp.imagen.numero_de_lineas = Me.model.imagen.numero_de_lineas

            temp.imagen.numeroDePuntoAnclajeInferior = Me.model.imagen.numeroDePuntoAnclajeInferior
            temp.imagen.numeroDePuntoAnclajeSuperior = Me.model.imagen.numeroDePuntoAnclajeSuperior

            For j = 1 To Me.model.imagen.numero_de_puntos
                temp.imagen.vertice(j).X = Me.model.imagen.vertice(j).X
                temp.imagen.vertice(j).Y = Me.model.imagen.vertice(j).Y
            Next j

            For k = 1 To Me.model.imagen.numero_de_lineas
                temp.imagen.par_de_puntos(k).numero_1 = Me.model.imagen.par_de_puntos(k).numero_1
                temp.imagen.par_de_puntos(k).numero_2 = Me.model.imagen.par_de_puntos(k).numero_2
            Next k
        Next i


        Dim temp_sub As subbajo
        ' All sub slots receive the sub outline, whatever numero_de_subbajos is.
        For i = 1 To Me.numero_maximo_de_subbajos
            temp_sub = Me.subbajo(i)
            temp_sub.imagen.numero_de_puntos = Me.modelSub.imagen.numero_de_puntos
            temp_sub.imagen.numero_de_lineas = Me.modelSub.imagen.numero_de_lineas

            temp_sub.imagen.numeroDePuntoAnclajeInferior = Me.modelSub.imagen.numeroDePuntoAnclajeInferior
            temp_sub.imagen.numeroDePuntoAnclajeSuperior = Me.modelSub.imagen.numeroDePuntoAnclajeSuperior

            For j = 1 To Me.modelSub.imagen.numero_de_puntos
                temp_sub.imagen.vertice(j).X = Me.modelSub.imagen.vertice(j).X
                temp_sub.imagen.vertice(j).Y = Me.modelSub.imagen.vertice(j).Y
            Next j

            For k = 1 To Me.modelSub.imagen.numero_de_lineas
                temp_sub.imagen.par_de_puntos(k).numero_1 = Me.modelSub.imagen.par_de_puntos(k).numero_1
                temp_sub.imagen.par_de_puntos(k).numero_2 = Me.modelSub.imagen.par_de_puntos(k).numero_2
            Next k
        Next i

    End Sub

End Class
