' Runs once when the form loads and builds the program's whole starting state. It fills the model
' catalog, creates a default line array of eight speakers with one active audience surface, and
' binds both to their panel controls. It then gathers the form's numbered designer controls (16
' per speaker or sub channel, 10 per microphone) into 1-based arrays, so each channel can be
' reached by index. It also pre-creates the line, person and floor objects and fills the combo
' boxes from the catalog. Order matters: the catalog is initialized before any model is read, and
' Controles.inicializar runs before controlAudiencia or controlLineArray is touched. Finally it
' snapshots the empty project, checks settings, and opens a project file passed on the command
' line.
Imports System.IO
Imports System.Runtime.InteropServices.Marshal


Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Private Sub obvobex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Este evento es llamado al prender la entrada a obvobex.

        System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture("en-US")

        Me.Text = version

        ' This must come first, because the line array defaults below read lineArrayModel(1) and
        ' subModel(1) from the catalog it fills. The catalog is indexed from 1.
        Modelos.inicializar()

        'DEFINICIÓN DE VARIABLES DEL LINE ARRAY
        lineArray = New linearray
        ' The default array is active, at (4, 5), with eight boxes, no rotation, zero master gain
        ' and delay, and no subs. It uses catalog entry 1 for both the array model and the sub
        ' model.
        lineArray.estado = True
        lineArray.model = Modelos.lineArrayModel(1)
        lineArray.ubicacion.X = 4
        lineArray.ubicacion.Y = 5
        lineArray.numero_de_speakers = 8
        lineArray.rotacion = 0
        lineArray.gain_master = 0
        lineArray.delay_master = 0
        lineArray.modelSub = Modelos.subModel(1)
        lineArray.numero_de_subbajos = 0
        ' This is called only after every field above is set, so it works from these final values.
        lineArray.actualizar_puntos()

        ' Names are added in catalog order, so combo index k holds model k + 1. For example,
        ' SelectedIndex 0 is lineArrayModel(1).
        For i = 1 To Modelos.numeroDeModelosLineArray
            elije_modelo_de_array.Items.Add(Modelos.lineArrayModel(i).name)
        Next

        ' Index 0 is the same model already assigned to lineArray.model, so the combo and the data
        ' agree at startup.
        elije_modelo_de_array.SelectedIndex = 0

        elije_modelo_de_array.Text = Modelos.lineArrayModel(1).name

        ' Only the first two sub models are offered here. The per-sub combos further down list all
        ' numeroDeModelosSub entries.
        comboModeloSubArray.Items.Add(Modelos.subModel(1).name)
        comboModeloSubArray.Items.Add(Modelos.subModel(2).name)

        comboModeloSubArray.Text = Modelos.subModel(1).name

        'DEFINICIÓN DE VARIABLES DE LAS SUPERFICIES
        For i = 1 To numero_maximo_de_superficies
            ' Every surface slot from 1 to numero_maximo_de_superficies gets an object, so the
            ' binding loop below finds no empty slot. Only slot 1 is then given geometry and
            ' switched on.
            audiencia(i) = New Superficie2
        Next

        ' Surface 1 runs from (10, 0) to (50, 3), with estado True. The other slots keep their
        ' defaults.
        audiencia(1).p1.X = 10
        audiencia(1).p1.Y = 0
        audiencia(1).p2.X = 50
        audiencia(1).p2.Y = 3
        audiencia(1).estado = True

        ' This runs before the loops below, which read controlAudiencia(i) and controlLineArray.
        Controles.inicializar()

        For i = 1 To numero_maximo_de_superficies
            ' Each surface control is bound to the surface with the same index, then refreshed
            ' from it.
            controlAudiencia(i).audiencia = audiencia(i)
            controlAudiencia(i).actualizar()
        Next

        For i = 1 To numero_maximo_de_superficies
            controlAudiencia(i).panel.Left = 0
            ' This stacks the panels with a 10-pixel gap. With a panel height of 100, panels 1, 2
            ' and 3 start at 0, 110 and 220. The spacing is even only when all panels share one
            ' height, because each panel uses its own Height.
            controlAudiencia(i).panel.Top = (10 + controlAudiencia(i).panel.Height) * (i - 1)
            ' Setting Parent places the panel inside panelDeAudiencias, so it scrolls and moves
            ' with that container.
            controlAudiencia(i).panel.Parent = Me.panelDeAudiencias
        Next

        ' The line array control is bound to the object built above, then initialized and
        ' refreshed in that order.
        controlLineArray.lineArray = lineArray
        controlLineArray.inicializar()
        controlLineArray.actualizar()

        controlLineArray.jPanel.Left = 0
        controlLineArray.jPanel.Top = 0
        controlLineArray.jPanel.Parent = panelDeLineArray

        ' From here on, the form's numbered controls are copied into 1-based arrays. Slot i holds
        ' the control whose name ends in i, so code can loop over channels. Index 0 is not filled
        ' here.
        borramic(1) = borramic1
        borramic(2) = borramic2
        borramic(3) = borramic3
        borramic(4) = borramic4
        borramic(5) = borramic5
        borramic(6) = borramic6
        borramic(7) = borramic7
        borramic(8) = borramic8
        borramic(9) = borramic9
        borramic(10) = borramic10

        ' This creates the 2D view parameters before any drawing call below runs.
        vision = New parametros_de_visualizacion_2d()

        ' Maximum is raised before Value is set, so 110 falls inside the 70 to 220 range. The
        ' up/down steps are 10, so the values run 70, 80, and so on up to 220.
        frecorte.Minimum = 70
        frecorte.Maximum = 220
        frecorte.Increment = 10
        frecorte.Value = 110

        ' Sixteen slots are filled in each speaker and sub group below, matching the 1 To 16 loops
        ' further down that read them.
        parlant(1) = altavocete1
        parlant(2) = altavocete2
        parlant(3) = altavocete3
        parlant(4) = altavocete4
        parlant(5) = altavocete5
        parlant(6) = altavocete6
        parlant(7) = altavocete7
        parlant(8) = altavocete8
        parlant(9) = altavocete9
        parlant(10) = altavocete10
        parlant(11) = altavocete11
        parlant(12) = altavocete12
        parlant(13) = altavocete13
        parlant(14) = altavocete14
        parlant(15) = altavocete15
        parlant(16) = altavocete16

        sets_bajos(1) = set1
        sets_bajos(2) = set2
        sets_bajos(3) = set3
        sets_bajos(4) = set4
        sets_bajos(5) = set5
        sets_bajos(6) = set6
        sets_bajos(7) = set7
        sets_bajos(8) = set8
        sets_bajos(9) = set9
        sets_bajos(10) = set10
        sets_bajos(11) = set11
        sets_bajos(12) = set12
        sets_bajos(13) = set13
        sets_bajos(14) = set14
        sets_bajos(15) = set15
        sets_bajos(16) = set16

        controlBajosDelay(1) = delay1_bajos
        controlBajosDelay(2) = delay2_bajos
        controlBajosDelay(3) = delay3_bajos
        controlBajosDelay(4) = delay4_bajos
        controlBajosDelay(5) = delay5_bajos
        controlBajosDelay(6) = delay6_bajos
        controlBajosDelay(7) = delay7_bajos
        controlBajosDelay(8) = delay8_bajos
        controlBajosDelay(9) = delay9_bajos
        controlBajosDelay(10) = delay10_bajos
        controlBajosDelay(11) = delay11_bajos
        controlBajosDelay(12) = delay12_bajos
        controlBajosDelay(13) = delay13_bajos
        controlBajosDelay(14) = delay14_bajos
        controlBajosDelay(15) = delay15_bajos
        controlBajosDelay(16) = delay16_bajos

        controlBajosGain(1) = gain1_bajos
        controlBajosGain(2) = gain2_bajos
        controlBajosGain(3) = gain3_bajos
        controlBajosGain(4) = gain4_bajos
        controlBajosGain(5) = gain5_bajos
        controlBajosGain(6) = gain6_bajos
        controlBajosGain(7) = gain7_bajos
        controlBajosGain(8) = gain8_bajos
        controlBajosGain(9) = gain9_bajos
        controlBajosGain(10) = gain10_bajos
        controlBajosGain(11) = gain11_bajos
        controlBajosGain(12) = gain12_bajos
        controlBajosGain(13) = gain13_bajos
        controlBajosGain(14) = gain14_bajos
        controlBajosGain(15) = gain15_bajos
        controlBajosGain(16) = gain16_bajos

        controlBajosPolaridad(1) = fase1_bajos
        controlBajosPolaridad(2) = fase2_bajos
        controlBajosPolaridad(3) = fase3_bajos
        controlBajosPolaridad(4) = fase4_bajos
        controlBajosPolaridad(5) = fase5_bajos
        controlBajosPolaridad(6) = fase6_bajos
        controlBajosPolaridad(7) = fase7_bajos
        controlBajosPolaridad(8) = fase8_bajos
        controlBajosPolaridad(9) = fase9_bajos
        controlBajosPolaridad(10) = fase10_bajos
        controlBajosPolaridad(11) = fase11_bajos
        controlBajosPolaridad(12) = fase12_bajos
        controlBajosPolaridad(13) = fase13_bajos
        controlBajosPolaridad(14) = fase14_bajos
        controlBajosPolaridad(15) = fase15_bajos
        controlBajosPolaridad(16) = fase16_bajos

        controlBajosMute(1) = mute1_bajos
        controlBajosMute(2) = mute2_bajos
        controlBajosMute(3) = mute3_bajos
        controlBajosMute(4) = mute4_bajos
        controlBajosMute(5) = mute5_bajos
        controlBajosMute(6) = mute6_bajos
        controlBajosMute(7) = mute7_bajos
        controlBajosMute(8) = mute8_bajos
        controlBajosMute(9) = mute9_bajos
        controlBajosMute(10) = mute10_bajos
        controlBajosMute(11) = mute11_bajos
        controlBajosMute(12) = mute12_bajos
        controlBajosMute(13) = mute13_bajos
        controlBajosMute(14) = mute14_bajos
        controlBajosMute(15) = mute15_bajos
        controlBajosMute(16) = mute16_bajos

        ' In this group the designer names do not match the index: CheckBox3 is slot 1, through
        ' CheckBox18 as slot 16.
        controlBajosEstado(1) = CheckBox3
        controlBajosEstado(2) = CheckBox4
        controlBajosEstado(3) = CheckBox5
        controlBajosEstado(4) = CheckBox6
        controlBajosEstado(5) = CheckBox7
        controlBajosEstado(6) = CheckBox8
        controlBajosEstado(7) = CheckBox9
        controlBajosEstado(8) = CheckBox10
        controlBajosEstado(9) = CheckBox11
        controlBajosEstado(10) = CheckBox12
        controlBajosEstado(11) = CheckBox13
        controlBajosEstado(12) = CheckBox14
        controlBajosEstado(13) = CheckBox15
        controlBajosEstado(14) = CheckBox16
        controlBajosEstado(15) = CheckBox17
        controlBajosEstado(16) = CheckBox18

        controlBajosRotacion(1) = rotacion1_bajos
        controlBajosRotacion(2) = rotacion2_bajos
        controlBajosRotacion(3) = rotacion3_bajos
        controlBajosRotacion(4) = rotacion4_bajos
        controlBajosRotacion(5) = rotacion5_bajos
        controlBajosRotacion(6) = rotacion6_bajos
        controlBajosRotacion(7) = rotacion7_bajos
        controlBajosRotacion(8) = rotacion8_bajos
        controlBajosRotacion(9) = rotacion9_bajos
        controlBajosRotacion(10) = rotacion10_bajos
        controlBajosRotacion(11) = rotacion11_bajos
        controlBajosRotacion(12) = rotacion12_bajos
        controlBajosRotacion(13) = rotacion13_bajos
        controlBajosRotacion(14) = rotacion14_bajos
        controlBajosRotacion(15) = rotacion15_bajos
        controlBajosRotacion(16) = rotacion16_bajos

        controlBajosX(1) = cajax1_bajos
        controlBajosX(2) = cajax2_bajos
        controlBajosX(3) = cajax3_bajos
        controlBajosX(4) = cajax4_bajos
        controlBajosX(5) = cajax5_bajos
        controlBajosX(6) = cajax6_bajos
        controlBajosX(7) = cajax7_bajos
        controlBajosX(8) = cajax8_bajos
        controlBajosX(9) = cajax9_bajos
        controlBajosX(10) = cajax10_bajos
        controlBajosX(11) = cajax11_bajos
        controlBajosX(12) = cajax12_bajos
        controlBajosX(13) = cajax13_bajos
        controlBajosX(14) = cajax14_bajos
        controlBajosX(15) = cajax15_bajos
        controlBajosX(16) = cajax16_bajos

        controlBajosY(1) = cajay1_bajos
        controlBajosY(2) = cajay2_bajos
        controlBajosY(3) = cajay3_bajos
        controlBajosY(4) = cajay4_bajos
        controlBajosY(5) = cajay5_bajos
        controlBajosY(6) = cajay6_bajos
        controlBajosY(7) = cajay7_bajos
        controlBajosY(8) = cajay8_bajos
        controlBajosY(9) = cajay9_bajos
        controlBajosY(10) = cajay10_bajos
        controlBajosY(11) = cajay11_bajos
        controlBajosY(12) = cajay12_bajos
        controlBajosY(13) = cajay13_bajos
        controlBajosY(14) = cajay14_bajos
        controlBajosY(15) = cajay15_bajos
        controlBajosY(16) = cajay16_bajos

        controlBajosModelo(1) = elije_modelo_sub_1
        controlBajosModelo(2) = elije_modelo_sub_2
        controlBajosModelo(3) = elije_modelo_sub_3
        controlBajosModelo(4) = elije_modelo_sub_4
        controlBajosModelo(5) = elije_modelo_sub_5
        controlBajosModelo(6) = elije_modelo_sub_6
        controlBajosModelo(7) = elije_modelo_sub_7
        controlBajosModelo(8) = elije_modelo_sub_8
        controlBajosModelo(9) = elije_modelo_sub_9
        controlBajosModelo(10) = elije_modelo_sub_10
        controlBajosModelo(11) = elije_modelo_sub_11
        controlBajosModelo(12) = elije_modelo_sub_12
        controlBajosModelo(13) = elije_modelo_sub_13
        controlBajosModelo(14) = elije_modelo_sub_14
        controlBajosModelo(15) = elije_modelo_sub_15
        controlBajosModelo(16) = elije_modelo_sub_16

        mutes(1) = mute1
        mutes(2) = mute2
        mutes(3) = mute3
        mutes(4) = mute4
        mutes(5) = mute5
        mutes(6) = mute6
        mutes(7) = mute7
        mutes(8) = mute8
        mutes(9) = mute9
        mutes(10) = mute10
        mutes(11) = mute11
        mutes(12) = mute12
        mutes(13) = mute13
        mutes(14) = mute14
        mutes(15) = mute15
        mutes(16) = mute16

        delay(1) = delay1
        delay(2) = delay2
        delay(3) = delay3
        delay(4) = delay4
        delay(5) = delay5
        delay(6) = delay6
        delay(7) = delay7
        delay(8) = delay8
        delay(9) = delay9
        delay(10) = delay10
        delay(11) = delay11
        delay(12) = delay12
        delay(13) = delay13
        delay(14) = delay14
        delay(15) = delay15
        delay(16) = delay16

        ganancia(1) = gain1
        ganancia(2) = gain2
        ganancia(3) = gain3
        ganancia(4) = gain4
        ganancia(5) = gain5
        ganancia(6) = gain6
        ganancia(7) = gain7
        ganancia(8) = gain8
        ganancia(9) = gain9
        ganancia(10) = gain10
        ganancia(11) = gain11
        ganancia(12) = gain12
        ganancia(13) = gain13
        ganancia(14) = gain14
        ganancia(15) = gain15
        ganancia(16) = gain16

        rotaciones(1) = ComboBox1
        rotaciones(2) = ComboBox2
        rotaciones(3) = ComboBox3
        rotaciones(4) = ComboBox4
        rotaciones(5) = ComboBox5
        rotaciones(6) = ComboBox6
        rotaciones(7) = ComboBox7
        rotaciones(8) = ComboBox8
        rotaciones(9) = ComboBox9
        rotaciones(10) = ComboBox10
        rotaciones(11) = ComboBox11
        rotaciones(12) = ComboBox12
        rotaciones(13) = ComboBox13
        rotaciones(14) = ComboBox14
        rotaciones(15) = ComboBox15
        rotaciones(16) = ComboBox16

        coordenadax(1) = cajax1
        coordenadax(2) = cajax2
        coordenadax(3) = cajax3
        coordenadax(4) = cajax4
        coordenadax(5) = cajax5
        coordenadax(6) = cajax6
        coordenadax(7) = cajax7
        coordenadax(8) = cajax8
        coordenadax(9) = cajax9
        coordenadax(10) = cajax10
        coordenadax(11) = cajax11
        coordenadax(12) = cajax12
        coordenadax(13) = cajax13
        coordenadax(14) = cajax14
        coordenadax(15) = cajax15
        coordenadax(16) = cajax16

        coordenaday(1) = cajay1
        coordenaday(2) = cajay2
        coordenaday(3) = cajay3
        coordenaday(4) = cajay4
        coordenaday(5) = cajay5
        coordenaday(6) = cajay6
        coordenaday(7) = cajay7
        coordenaday(8) = cajay8
        coordenaday(9) = cajay9
        coordenaday(10) = cajay10
        coordenaday(11) = cajay11
        coordenaday(12) = cajay12
        coordenaday(13) = cajay13
        coordenaday(14) = cajay14
        coordenaday(15) = cajay15
        coordenaday(16) = cajay16

        ' The label numbers are not in order. The array index, not the label's name, decides which
        ' label belongs to which box.
        numerito_cajas_array(1) = Label7
        numerito_cajas_array(2) = Label8
        numerito_cajas_array(3) = Label9
        numerito_cajas_array(4) = Label10
        numerito_cajas_array(5) = Label18
        numerito_cajas_array(6) = Label19
        numerito_cajas_array(7) = Label12
        numerito_cajas_array(8) = Label11
        numerito_cajas_array(9) = Label48
        numerito_cajas_array(10) = Label49
        numerito_cajas_array(11) = Label50
        numerito_cajas_array(12) = Label15
        numerito_cajas_array(13) = Label28
        numerito_cajas_array(14) = Label3
        numerito_cajas_array(15) = Label4
        numerito_cajas_array(16) = Label26

        ' This is the factor that doubles a value after Width / 10 multiplications. With a width
        ' of 500, it is 2 ^ (1 / 50), about 1.0140, and fifty steps double the value. Because the
        ' / operator divides as Double, a width of 505 gives 50.5 steps. The value reflects
        ' respfrecuencia's width at load time only.
        raiz_n_de_2 = 2 ^ (1 / (respfrecuencia.Width / 10))


        For i = 1 To 10
            controlMicsEstado(i) = New CheckBox
        Next
        ' Slots 1 to 10 end up holding the designer check boxes check_mic1 to check_mic10.
        controlMicsEstado(1) = check_mic1
        controlMicsEstado(2) = check_mic2
        controlMicsEstado(3) = check_mic3
        controlMicsEstado(4) = check_mic4
        controlMicsEstado(5) = check_mic5
        controlMicsEstado(6) = check_mic6
        controlMicsEstado(7) = check_mic7
        controlMicsEstado(8) = check_mic8
        controlMicsEstado(9) = check_mic9
        controlMicsEstado(10) = check_mic10

        ' This holds the ten immediate-level controls, one per microphone, in the same order as
        ' the mic arrays.
        nps_inmediato(1) = npsfinmediato
        nps_inmediato(2) = npsfinmediato2
        nps_inmediato(3) = npsfinmediato3
        nps_inmediato(4) = npsfinmediato4
        nps_inmediato(5) = npsfinmediato5
        nps_inmediato(6) = npsfinmediato6
        nps_inmediato(7) = npsfinmediato7
        nps_inmediato(8) = npsfinmediato8
        nps_inmediato(9) = npsfinmediato9
        nps_inmediato(10) = npsfinmediato10

        ' VARIABLES SALA
        Me.linea(0) = New linea
        ' Slots 0 to 1000 each get an object in advance. The count reset below, not the
        ' allocation, tells how many lines are in use.
        For parlantecillo_nro = 1 To 1000
            Me.linea(parlantecillo_nro) = New linea
        Next

        numerodelineas = 0

        ' Slot 0 and slots 1 to numero_maximo_de_humanos are all created. numero_de_humanos starts
        ' at 0, so none count as present yet.
        Me.humano(0) = New humano
        For persona_nro = 1 To numero_maximo_de_humanos
            Me.humano(persona_nro) = New humano
        Next

        numero_de_humanos = 0

        ' Surfaces drawn by hand use slots 0 to 30.
        For superficie_nro = 0 To 30
            Me.piso(superficie_nro) = New superficie
        Next

        ' The microphone arrays below have ten slots each, matching the ten check boxes and level
        ' controls above.
        controlMicsX(1) = mx1
        controlMicsX(2) = mx2
        controlMicsX(3) = mx3
        controlMicsX(4) = mx4
        controlMicsX(5) = mx5
        controlMicsX(6) = mx6
        controlMicsX(7) = mx7
        controlMicsX(8) = mx8
        controlMicsX(9) = mx9
        controlMicsX(10) = mx10

        controlMicsY(1) = my1
        controlMicsY(2) = my2
        controlMicsY(3) = my3
        controlMicsY(4) = my4
        controlMicsY(5) = my5
        controlMicsY(6) = my6
        controlMicsY(7) = my7
        controlMicsY(8) = my8
        controlMicsY(9) = my9
        controlMicsY(10) = my10

        micro(1) = mico1
        micro(2) = mico2
        micro(3) = mico3
        micro(4) = mico4
        micro(5) = mico5
        micro(6) = mico6
        micro(7) = mico7
        micro(8) = mico8
        micro(9) = mico9
        micro(10) = mico10

        mic(1) = mic1
        mic(2) = mic2
        mic(3) = mic3
        mic(4) = mic4
        mic(5) = mic5
        mic(6) = mic6
        mic(7) = mic7
        mic(8) = mic8
        mic(9) = mic9
        mic(10) = mic10

        mic(10).lugarnumeroy = 1 'Porque es el último.
        mic(10).lugarnumerox = 0

        ' Each microphone gets a different colour, so its traces and markers can be told apart.
        mic(1).color = Color.Red
        mic(2).color = Color.Green
        mic(3).color = Color.CornflowerBlue
        mic(4).color = Color.MediumOrchid
        mic(5).color = Color.Goldenrod
        mic(6).color = Color.Pink
        mic(7).color = Color.Fuchsia
        mic(8).color = Color.CadetBlue
        mic(9).color = Color.White
        mic(10).color = Color.Lime

        speaker(1) = altavozarray1
        speaker(2) = altavozarray2
        speaker(3) = altavozarray3
        speaker(4) = altavozarray4
        speaker(5) = altavozarray5
        speaker(6) = altavozarray6
        speaker(7) = altavozarray7
        speaker(8) = altavozarray8
        speaker(9) = altavozarray9
        speaker(10) = altavozarray10
        speaker(11) = altavozarray11
        speaker(12) = altavozarray12
        speaker(13) = altavozarray13
        speaker(14) = altavozarray14
        speaker(15) = altavozarray15
        speaker(16) = altavozarray16

        ' This keeps the picture box's current image in base, as it stands at load time.
        base = PictureBox1.Image

        subbajo(1) = subbajo1
        subbajo(2) = subbajo2
        subbajo(3) = subbajo3
        subbajo(4) = subbajo4
        subbajo(5) = subbajo5
        subbajo(6) = subbajo6
        subbajo(7) = subbajo7
        subbajo(8) = subbajo8
        subbajo(9) = subbajo9
        subbajo(10) = subbajo10
        subbajo(11) = subbajo11
        subbajo(12) = subbajo12
        subbajo(13) = subbajo13
        subbajo(14) = subbajo14
        subbajo(15) = subbajo15
        subbajo(16) = subbajo16

        For i = 1 To 16
            ' Every sub starts with catalog model 1, which agrees with the text set on each sub
            ' combo below.
            subbajo(i).model = Modelos.subModel(1)
        Next

        For i = 1 To 16
            ' The combos are cleared first, so items set in the designer do not appear twice when
            ' the catalog names are added.
            controlBajosModelo(i).Items.Clear()
        Next

        For i = 1 To 16
            ' Each of the 16 combos lists every sub model in catalog order, so combo index k again
            ' maps to subModel(k + 1).
            For j = 1 To Modelos.numeroDeModelosSub
                controlBajosModelo(i).Items.Add(Modelos.subModel(j).name)
            Next
            controlBajosModelo(i).Text = Modelos.subModel(1).name
        Next

        ' This is a nine-step colour scale ordered from DarkBlue at index 1, through Cyan, Lime
        ' and Yellow, to DarkRed at index 9. It is filled before configura_colores runs.
        colorescambiados(1) = Color.DarkBlue
        colorescambiados(2) = Color.Blue
        colorescambiados(3) = Color.RoyalBlue
        colorescambiados(4) = Color.Cyan
        colorescambiados(5) = Color.Lime
        colorescambiados(6) = Color.Yellow
        colorescambiados(7) = Color.Orange
        colorescambiados(8) = Color.Red
        colorescambiados(9) = Color.DarkRed

        Call configura_colores()

        ordenamiento_inicial_controles_esteticamente()

        dibujar_rayos_array = True

        ' Each rotation combo is rebuilt from the angles of the array model assigned above. The
        ' list therefore holds lineArray.model.numero_de_angulamientos entries, indexed from 1 in
        ' the model.
        For i = 1 To 16
            rotaciones(i).Items.Clear()
            For j = 1 To lineArray.model.numero_de_angulamientos
                rotaciones(i).Items.Add(lineArray.model.angulamiento(j))
            Next
        Next

        For i = 1 To 16
            ' Every one of the 16 subs is passed through asigna_sub_bajo with the same label.
            asigna_sub_bajo(lab218a, i)
        Next

        ' The table is coloured first, then its values are matched to those colours.
        pinta_colores_tabla_nps()

        maneja_valores_versus_colores_tabla_nps()

        ' This flag is raised only after all the arrays, controls and defaults above are in place.
        OBVOBEX_ESTA_ENCENDIDO = True

        controles_deshabilitados = False

        'Las dos líneas de abajo son porque en el click que sigue a la primera línea se basa el programa para dibujar sin borrar.
        Me.xizquierdo = -5
        Me.yabajo = -5
        ' guarda_variable_proyecto leaves its result in proyecto. That text is copied as the
        ' empty-project baseline, and proyecto is then cleared. Because this happens after all
        ' defaults are set, the baseline is the untouched startup state.
        Call variacion_respuesta_frecuencia()
        Call guarda_variable_proyecto()
        proyecto_vacio_para_comparacion = proyecto
        proyecto = ""

        Me.Text = version

        ' This runs after the baseline is taken, so any change it makes is not part of
        ' proyecto_vacio_para_comparacion.
        revision_de_settings()

        ' Length 2 means exactly one argument after the program path at index 0. That argument is
        ' treated as a project file. If the file is missing, the StreamReader constructor throws
        ' before abre_archivo_proyecto is reached.
        If (System.Environment.GetCommandLineArgs.Length = 2) Then
            Dim lectorcillo As New System.IO.StreamReader(System.Environment.GetCommandLineArgs(1))
            Dim stringcillo As String = lectorcillo.ReadToEnd
            Call Me.abre_archivo_proyecto(System.Environment.GetCommandLineArgs(1))
            lectorcillo.Close()
            lectorcillo.Dispose()
        End If

    End Sub

End Class
