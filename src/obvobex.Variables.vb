' Holds the shared state of a form that simulates a line array sound system: caption and
' file-dialog text, unit settings, drawing pens and colours, fixed-size arrays for speaker boxes,
' subwoofers, microphones, listeners, surfaces and lines, and the view bounds of the main and
' overhead plots. Arrays are declared by upper bound, so a declaration such as (16) gives 17 slots
' indexed 0 to 16. Numbered objects such as altavocete1 to altavocete16 or mic1 to mic10 are
' separate from the arrays of the same kind, which start with every slot Nothing until other code
' assigns them. The constructor only builds the designer controls, and Dispose releases the
' designer component container before the base form.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public version As String = "TELMERA Line array simulator 1.0.6"
    Public codigo_save As String = "TELMERA 1.0"

    ''' <summary>
    ''' Both strings follow the "description|pattern" form that FileDialog.Filter expects, and both
    ''' restrict the dialog to the .telmera extension.
    ''' </summary>
    Public filtroTxtGuardar As String = "SaveProject |*.telmera"
    Public filtroTxtAbrir As String = "Open a Line array Project (*.telmera)|*.telmera"
    Public idioma As String = "español"


    '----- para controlar las unidades de medida----------
    Public pies_corrector As Single = 0.3048
    ''' <summary>
    ''' With unidad_de_medida at 1 and imperial False the defaults are metric; pies_corrector is
    ''' 0.3048, the metres in one foot, so 10 ft corresponds to 3.048 m.
    ''' </summary>
    Public unidad_de_medida As Single = 1 '1 es metro
    Public imperial As Boolean = False

    ''' <summary>
    ''' Starts equal to letra_de_metros, matching imperial being False; letra_de_pies holds the
    ''' other choice.
    ''' </summary>
    Public letra_de_unidad_de_medida As String = "m"
    Public letra_de_pies As String = "ft"
    Public letra_de_metros As String = "m"

    Public modelo_de_line_array As String = "G.P.A. Array 1"
    '-------controles de array ----------------------------

    Public controles_deshabilitados As Boolean = True

    Public tipo_de_auto_angulamiento As Integer = 2

    '------ cosas de status text--------------------
    Public lapiz_array As New Pen(Color.Black, 0)
    ''' <summary>
    ''' Width 0 makes GDI+ draw these lines one device pixel wide whatever the scale transform,
    ''' unlike the width 2 surface pen below, whose width scales with a transform.
    ''' </summary>
    Public lapiz_sub As New Pen(Color.Black, 0)


    Public lapiz_superficies As New Pen(Color.Black, 2)


    Public lapiz_lineas As New Pen(Color.Black, 0)
    Public lapiz_humanos As New Pen(Color.Black, 0)
    Public lapiz_microfonos As New Pen(Color.Black, 0)
    Public lapiz_cuadradito_seleccion As New Pen(Color.Black, 0)

    Public color_dibujos As Color = Color.Black
    Public color_de_fondo_campo_sonoro As Color = Color.White

    ''' <summary>
    ''' Brushes.Black is a shared framework brush, so this field refers to it without owning it.
    ''' </summary>
    Public pinta_color_texto As Brush = Brushes.Black

    Public tipo_de_color_obvobex As Integer = 1

    Dim dibujar_rejillas_respuesta_de_frecuencia As Boolean = True
    Dim dibujar_rejillas_campo_sonoro As Boolean = True
    Public dibujar_rayos_array As Boolean = False

    ''' <summary>
    ''' Eleven slots, 0 to 10, matching the size of the other microphone arrays.
    ''' </summary>
    Dim borramic(10) As Button

    Dim peso As Single = 46
    Dim supery_instalacion As Integer = 5
    Public superx_instalacion As Integer = 300

    Dim altavocete1 As New altavocete
    Dim altavocete2 As New altavocete
    Dim altavocete3 As New altavocete
    Dim altavocete4 As New altavocete
    Dim altavocete5 As New altavocete
    Dim altavocete6 As New altavocete
    Dim altavocete7 As New altavocete
    Dim altavocete8 As New altavocete
    Dim altavocete9 As New altavocete
    Dim altavocete10 As New altavocete
    Dim altavocete11 As New altavocete
    Dim altavocete12 As New altavocete
    Dim altavocete13 As New altavocete
    Dim altavocete14 As New altavocete
    Dim altavocete15 As New altavocete
    Dim altavocete16 As New altavocete
    ''' <summary>
    ''' Seventeen slots, 0 to 16, each Nothing at start; the sixteen altavocete fields above only
    ''' appear here if other code stores them.
    ''' </summary>
    Public parlant(16) As altavocete
    Dim alto_instalacion As Single = 113
    Dim ancho_instalacion As Single = 162
    '------------------------------------------------
    Dim alto_original_instalacion As Single = 113
    ''' <summary>
    ''' Start with the same 113 by 162 values as alto_instalacion and ancho_instalacion, so changing
    ''' the current pair leaves these starting values intact.
    ''' </summary>
    Dim ancho_original_instalacion As Single = 162



    '---------------------controles de subbajos------------



    Public controlBajosX(16) As NumericUpDown
    Public controlBajosY(16) As NumericUpDown
    Public controlBajosRotacion(16) As NumericUpDown
    Public controlBajosMute(16) As Button
    Public controlBajosPolaridad(16) As Button
    Public controlBajosDelay(16) As NumericUpDown
    Public controlBajosGain(16) As NumericUpDown
    Public sets_bajos(16) As Button
    Public borra_bajos(16) As Button
    Public controlBajosEstado(16) As CheckBox
    Public controlBajosModelo(16) As ComboBox
    ''' <summary>
    ''' Set to 16 while the subwoofer control arrays hold 17 slots, so indexes 1 to 16 all fit and
    ''' index 0 is spare.
    ''' </summary>
    Public numeromaximodesubbajos As Integer = 16

    Public coordenadax(16) As TextBox
    Public coordenaday(16) As TextBox
    Public ganancia(16) As NumericUpDown
    Public delay(16) As NumericUpDown
    Public mutes(16) As Button
    Public fases(16) As Button
    Public numerito_cajas_array(16) As Label
    Public rotaciones(16) As ComboBox



    ''' <summary>
    ''' Thirty-one slots, sized independently of numero_maximo_de_superficies.
    ''' </summary>
    Public piso(30) As superficie
    Public numero_maximo_de_superficies As Integer = 10
    ''' <summary>
    ''' The bound is read once when the field initialiser runs, giving 11 slots; it only works
    ''' because numero_maximo_de_superficies is declared, and so initialised, first, and changing
    ''' that field later does not resize this array.
    ''' </summary>
    Public audiencia(numero_maximo_de_superficies) As Superficie2
    Public automaticamente As Boolean = True

    Public OBVOBEX_ESTA_ENCENDIDO As Boolean = False


    Public controlMicsEstado(10) As CheckBox

    Public frecuencia_izquierda As Double = 20
    Public frecuencia_derecha As Double = 20198

    Public factor_zoom_frecuencia As Single = 1
    ''' <summary>
    ''' From 20 Hz to 20198 Hz is log2(20198 / 20), about 9.98 octaves, close to this 10.
    ''' </summary>
    Public octavas As Double = 10
    '-------------------------------------------------------------
    Public nivel_db_abajo As Double = 56.6217616580311
    ''' <summary>
    ''' The upper and lower levels differ by 179.62 − 56.62 = 123 dB, which is the value held in
    ''' rango_dinamico_db.
    ''' </summary>
    Public nivel_db_arriba As Double = 179.621761658031
    Public factorzoom_db As Double = 0.637305699481865
    Public rango_dinamico_db As Double = 123
    Public mouse_rejilla_db As Boolean = False
    Public nps_inmediato(10) As Label



    Public numero_maximo_de_humanos As Integer = 50
    ''' <summary>
    ''' Fifty-one slots, 0 to 50, while only ten humano objects are declared below.
    ''' </summary>
    Public humano(numero_maximo_de_humanos) As humano
    Dim humano1 As New humano
    Dim humano2 As New humano
    Dim humano3 As New humano
    Dim humano4 As New humano
    Dim humano5 As New humano
    Dim humano6 As New humano
    Dim humano7 As New humano
    Dim humano8 As New humano
    Dim humano9 As New humano
    Dim humano10 As New humano

    Public linea(1000) As linea
    Public linea_utilitaria As New linea
    Public numerodelineas As Integer = 0
    Public vel As Integer = 2
    Public fdecorte As Double = 110 'hz
    ''' <summary>
    ''' The two edges sit a quarter octave either side of fdecorte: 110 × 2^0.25 ≈ 130.81 Hz and 110
    ''' / 2^0.25 ≈ 92.50 Hz.
    ''' </summary>
    Public fdecorterealsuperior As Double = 130.8127827
    Public fdecorterealinferior As Double = 92.49860568
    Public pendiente As Double = 24       'db/octava
    Public atenuacionpuntodecorte As Double = 6 'db/octava

    Public zoom_actual_instalacion As Single = 1

    Dim reduccion_frecuencia_bajos(31) As Double
    ''' <summary>
    ''' A 32 by 73 table, one row per index 0 to 31, matching the 32 slots of the two
    ''' one-dimensional tables beside it.
    ''' </summary>
    Dim Reduccion_polar(31, 72) As Double
    Dim reduccion_polar_bajos(31) As Double
    Dim maximonps As Double = 118
    Dim minimonps As Double = 84
    Dim puntodecorte As Double = 100
    ''' <summary>
    ''' Four hundred and two entries, indexed 0 to 401.
    ''' </summary>
    Dim colornps(401) As Color
    Dim colorescambiados(10) As Color
    ''' <summary>
    ''' The first FromArgb argument is alpha, so both colours are fully opaque.
    ''' </summary>
    Dim colornpscero As Color = Color.FromArgb(255, 0, 0, 45)
    Dim colorpotente As Color = Color.FromArgb(255, 80, 0, 0)
    ' Set by calculaSplEn when the point lies within 0.5 of an active box; GENERADOR paints it black.
    Dim distancias As Boolean


    Public cajaxx(10) As NumericUpDown
    Public cajayy(10) As NumericUpDown


    '-----------------speaers---------------------------------
    Public altavozarray1 As New altavozarray
    Public altavozarray2 As New altavozarray
    Public altavozarray3 As New altavozarray
    Public altavozarray4 As New altavozarray
    Public altavozarray5 As New altavozarray
    Public altavozarray6 As New altavozarray
    Public altavozarray7 As New altavozarray
    Public altavozarray8 As New altavozarray
    Public altavozarray9 As New altavozarray
    Public altavozarray10 As New altavozarray
    Public altavozarray11 As New altavozarray
    Public altavozarray12 As New altavozarray
    Public altavozarray13 As New altavozarray
    Public altavozarray14 As New altavozarray
    Public altavozarray15 As New altavozarray
    Public altavozarray16 As New altavozarray

    Public arrayelipsis As New arreglo


    Public subbajo1 As New subbajo
    Public subbajo2 As New subbajo
    Public subbajo3 As New subbajo
    Public subbajo4 As New subbajo
    Public subbajo5 As New subbajo
    Public subbajo6 As New subbajo
    Public subbajo7 As New subbajo
    Public subbajo8 As New subbajo
    Public subbajo9 As New subbajo
    Public subbajo10 As New subbajo
    Public subbajo11 As New subbajo
    Public subbajo12 As New subbajo
    Public subbajo13 As New subbajo
    Public subbajo14 As New subbajo
    Public subbajo15 As New subbajo
    Public subbajo16 As New subbajo

    '--------microfonos-----------------
    Public mic1 As New microfono
    Public mic2 As New microfono
    Public mic3 As New microfono
    Public mic4 As New microfono
    Public mic5 As New microfono
    Public mic6 As New microfono
    Public mic7 As New microfono
    Public mic8 As New microfono
    Public mic9 As New microfono
    Public mic10 As New microfono
    ''' <summary>
    ''' Declared after mic1 to mic10 and empty at start, so the named objects reach this array only
    ''' by assignment elsewhere.
    ''' </summary>
    Public mic(10) As microfono

    Public micro1 As New Button
    Public micro2 As New Button
    Public micro3 As New Button
    Public micro4 As New Button
    Public micro5 As New Button
    Public micro6 As New Button
    Public micro7 As New Button
    Public micro8 As New Button
    Public micro9 As New Button
    Public micro10 As New Button

    ''' <summary>
    ''' Same pattern as mic: eleven empty slots beside ten named buttons.
    ''' </summary>
    Public micro(10) As Button

    Public mx_1 As New NumericUpDown
    Public mx_2 As New NumericUpDown
    Public mx_3 As New NumericUpDown
    Public mx_4 As New NumericUpDown
    Public mx_5 As New NumericUpDown
    Public mx_6 As New NumericUpDown
    Public mx_7 As New NumericUpDown
    Public mx_8 As New NumericUpDown
    Public mx_9 As New NumericUpDown
    Public mx_10 As New NumericUpDown

    ''' <summary>
    ''' Eleven empty slots beside the ten mx_ controls.
    ''' </summary>
    Public controlMicsX(10) As NumericUpDown


    Public my_1 As New NumericUpDown
    Public my_2 As New NumericUpDown
    Public my_3 As New NumericUpDown
    Public my_4 As New NumericUpDown
    Public my_5 As New NumericUpDown
    Public my_6 As New NumericUpDown
    Public my_7 As New NumericUpDown
    Public my_8 As New NumericUpDown
    Public my_9 As New NumericUpDown
    Public my_10 As New NumericUpDown

    ''' <summary>
    ''' Eleven empty slots beside the ten my_ controls.
    ''' </summary>
    Public controlMicsY(10) As NumericUpDown


    Public speaker(16) As altavozarray
    ''' <summary>
    ''' Both arrays have 17 slots, matching numeromaximodesubbajos plus the spare index 0.
    ''' </summary>
    Public subbajo(16) As subbajo

    Public esmiprimeravez As Boolean = True
    Public esmiprimeravezsubbajo As Boolean = True


    ''' <summary>
    ''' The limits bound the main view: width between 5 and 500, height between 15 and 300, and
    ''' edges between −50 and 500 horizontally and −50 and 300 vertically.
    ''' </summary>
    Public anchomaximo As Double = 500
    Public anchominimo As Double = 5
    Public altomaximo As Double = 300
    Public altominimo As Double = 15
    Public xmaximo As Double = 500
    Public xminimo As Double = -50
    Public ymaximo As Double = 300
    Public yminimo As Double = -50
    Public xizquierdo As Double = 0
    ''' <summary>
    ''' The right edge is 0.1 short of ancho: 0 to 49.9 against a width of 50, and likewise 0 to
    ''' 29.9 against a height of 30.
    ''' </summary>
    Public xderecho As Double = 49.9
    Public yabajo As Double = 0
    Public yarriba As Double = 29.9

    Public ancho As Double = 50
    Public alto As Double = 30


    Public factorzoom As Double = 1

    Public factorzoom_aereo As Double = 1

    Public xizquierdo_aereo As Double = 0
    ''' <summary>
    ''' The overhead view keeps the same 0.1 gap vertically, −15 to 14.9 against alto_aereo 30, but
    ''' its right edge equals ancho_aereo at 30.
    ''' </summary>
    Public zabajo_aereo As Double = -15
    Public zarriba_aereo As Double = 14.9
    Public xderecho_aereo As Double = 30
    Public ancho_aereo As Double = 30
    Public alto_aereo As Double = 30


    ''' <summary>
    ''' Overhead limits: width 5 to 150, height 15 to 90, edges from −50 to 150 across and −50 to 90
    ''' in depth.
    ''' </summary>
    Public xmaximo_aereo As Double = 150
    Public xminimo_aereo As Double = -50
    Public zmaximo_aereo As Double = 90
    Public zminimo_aereo As Double = -50
    Public ancho_maximo_aereo As Double = 150
    Public ancho_minimo_aereo As Double = 5
    Public altomaximo_aereo As Double = 90
    Public altominimo_aereo As Double = 15

    ''' <summary>
    ''' These per-item arrays hold 21 slots, 0 to 20, more than the 17 of the speaker arrays or the
    ''' 11 of the microphone arrays.
    ''' </summary>
    Dim polarfrecuencia(20) As String

    Dim fasesreal(20) As Boolean

    Dim numerosaparecen As Boolean = True

    Dim realx(20) As Single
    Dim realy(20) As Single

    Dim parametrox(20) As Integer
    Dim parametroy(20) As Integer

    Dim realmicx(20) As Single
    Dim realmicy(20) As Single

    ''' <summary>
    ''' Field initialisers run after the implicit base constructor and before this body, so every
    ''' pen and New object above already exists when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the designer's components container is released here, and only on an explicit
        ' dispose; MyBase.Dispose then tears down the form itself.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
