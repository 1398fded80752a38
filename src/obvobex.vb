Imports System.GC
Imports System.ComponentModel
Imports System.Math

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

#Region "variables publicas"
    ''' <summary>
    ''' Like every String field in this class without an initializer, it is Nothing until something
    ''' assigns it, and being Public, any code holding a reference to the form can read or overwrite
    ''' it.
    ''' </summary>
    Public proyecto As String
    ''' <summary>
    ''' Starts False, and ruta_proyecto_guardado starts as Nothing; they are two independent fields,
    ''' so any code that changes one has to update the other itself if they are meant to agree.
    ''' </summary>
    Public proyecto_guardado_boolean As Boolean
    Public ruta_proyecto_guardado As String
    Public mensaje_acusete As String
    ''' <summary>
    ''' Declared without New, so the form creates no instance here; whatever this field holds comes
    ''' only from an assignment.
    ''' </summary>
    Public vision As parametros_de_visualizacion_2d
    ''' <summary>
    ''' Until assigned it is Nothing; Visual Basic's = operator on strings treats Nothing as equal
    ''' to an empty string, while String.Equals does not, so the choice of comparison changes the
    ''' result for an unassigned field.
    ''' </summary>
    Public proyecto_vacio_para_comparacion As String
    ''' <summary>
    ''' These four subbajo fields and the five altavozarray fields below are Public and declared
    ''' without New, so each holds only what an assignment puts there, and code outside the class
    ''' can swap one instance for another at any time.
    ''' </summary>
    Public lab218 As subbajo
    Public lab218a As subbajo
    Public lab118a As subbajo
    Public sb118a As subbajo
    Public la212n As altavozarray
    Public al4 As altavozarray
    Public la112a As altavozarray
    Public la108a As altavozarray
    Public la_twin As altavozarray

    ''' <summary>
    ''' Visual Basic names are case-insensitive, so this field's name is the same identifier as its
    ''' type name linearray; inside this class an unqualified use of that name in an expression
    ''' binds to the field.
    ''' </summary>
    Public lineArray As linearray
    'LAPICES
    'pinceles son objetos distinto que los lapices (son para pintar areas)

    'OTRAS VARIABLES
    Dim mouse_instalacion As Boolean 'CUANDO EL MOUSE ESTA CLICKEADO SOBRE ALGUNA TAJA 
    ''' <summary>
    ''' A class-level Dim is Private to obvobex, unlike the Public flags further down; like every
    ''' Boolean here it starts False.
    ''' </summary>
    Dim mouse_aereo As Boolean
    ''' <summary>
    ''' factorzoom_instalacion and zoom_actual_instalacion are Single, while factorzoom and
    ''' factorzoom_aereo are Double. Mixing them in one expression widens the result to Double.
    ''' </summary>
    Public factorzoom_instalacion As Single
    ''' <summary>
    ''' Mouse positions in this group are Integer, but xahora, yahora and the aerial-view positions
    ''' are Double. Assigning a Double to an Integer field rounds it, using banker's rounding at .5.
    ''' </summary>
    Dim guarda_x As Integer
    Dim guarda_y As Integer
    Dim superx_instalacion_ As Integer
    Dim supery_instalacion_ As Integer

    'declaracion de los parlantes
    Dim numerodealtavocetes As Integer

    ''' <summary>
    ''' mute_master_, gain_master_ and delay_master_ are plain fields, not WithEvents, so Handles
    ''' clauses cannot target them and handlers must be attached with AddHandler; they are also
    ''' separate from the WithEvents fields gain_master and delay_master, and assigning one does not
    ''' touch the other.
    ''' </summary>
    Public mute_master_ As System.Windows.Forms.Button
    Public gain_master_ As System.Windows.Forms.NumericUpDown
    Public delay_master_ As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Integer counters such as this one start at 0; with Visual Basic's default checked integer
    ''' arithmetic, stepping past 2,147,483,647 throws OverflowException instead of wrapping.
    ''' </summary>
    Public numerodesuperficies As Integer
    'Variables para la funcion dibuja superficie con click-drag
    Public memoria_frecuencia_x As Double
    ''' <summary>
    ''' The memoria and comparacion pairs are Double and start at 0.0; comparing them with = is an
    ''' exact floating-point test, so for example 0.1 + 0.2 = 0.3 is False in Double.
    ''' </summary>
    Public comparacion_frecuencia_x As Double
    Public memoria_frecuencia_y As Double
    Public comparacion_frecuencia_y As Double
    Public colores_cambiados As Boolean
    Public frecuencia_ahora As Double
    ''' <summary>
    ''' Starts at 0.0 until assigned; Double division by 0.0 does not throw but yields Infinity, or
    ''' NaN for 0.0 / 0.0, and those values then spread through any later arithmetic.
    ''' </summary>
    Public raiz_n_de_2 As Double   'raiz de dos n veces
    Public nivel_ahora_db As Double      'nivel que esta dibujando en el dibujo del campo sonoro
    Public mouse_campo As Boolean ' cuando el mouse esta sobre el dibujo del campo, se puede leer los niveles de presion sonora
    Public mouse_frecuencia As Boolean 'cuando el mouse esta sobre el dibujo dela respuesta de frecuencia
    'HUMANOS
    Public boton_izquierdo_apretado As Boolean 'se activa cuando se hace click sobre el panel de dibujo y sobre algun humano  
    ''' <summary>
    ''' xapreta, yapreta, xsuelta and ysuelta are four independent Public Doubles; nothing in their
    ''' declarations resets them, so each keeps its last written value until it is overwritten.
    ''' </summary>
    Public xapreta As Double
    Public yapreta As Double
    Public xsuelta As Double
    Public ysuelta As Double
    ''' <summary>
    ''' Starts at 0; see numerodesuperficies for how Integer overflow behaves.
    ''' </summary>
    Public numero_de_humanos As Integer
    ''' <summary>
    ''' Although this is a Double, comparing it with an Integer widens the Integer to Double, and
    ''' that conversion is exact for every Integer value.
    ''' </summary>
    Public indicedmenor As Double
    'Lineas 
    Public dibujando As Boolean 'Esta variable es cierta, solo cuando se oprime el boton 'dibujaactivado'
    ''' <summary>
    ''' dibujando, borrando, dibujando_humanos, midiendo and dibujando_superficie are five
    ''' independent Booleans; their types do not stop more than one from being True at once, so code
    ''' that treats them as exclusive modes must clear the others itself.
    ''' </summary>
    Public borrando As Boolean
    ''' <summary>
    ''' Starts at 0, like every Integer field, rather than at a sentinel such as -1.
    ''' </summary>
    Public indicador_borrar As Integer ' guarda un numero de cual linea se esta borrando 
    Public dibujando_humanos As Boolean
    Public midiendo As Boolean

    Public dibujando_superficie As Boolean
    '--Variables Globales
    '--Para el angulamiento del subarray

    'variables del area de instalacion
    'variables de los controles de ganancia de los array
    'variables para el movimiento de las cajas con el drag and drop de mouse
    Public xahora As Double
    Public yahora As Double
    'variables para el mouse drag and drop en la vista aerea
    Public xahora_aereo As Double
    Public yahora_aereo As Double
    ''' <summary>
    ''' This aerial-view group pairs x with z, not y, matching xinicio_aereo, zinicio_aereo and the
    ''' other aerial zoom fields below.
    ''' </summary>
    Public zahora_aereo As Double
    'declaracion de los arrays

    'declaracion de los subbajos
    'declaracion de los microfonos del analizador de audio

    ''' <summary>
    ''' Bitmap implements IDisposable. A bitmap replaced in this field keeps its memory and GDI+
    ''' handle until it is disposed or finalized.
    ''' </summary>
    Dim base As Bitmap
    'barra de zumo
    Dim xinicio As Single
    ''' <summary>
    ''' These zoom-bar coordinates are Single, which has a 24-bit significand: above 16,777,216 not
    ''' every whole number fits, so for example 16,777,217 is stored as 16,777,216.
    ''' </summary>
    Dim yinicio As Single
    Dim xfinal As Single
    Dim yfinal As Single
    ''' <summary>
    ''' The aerial zoom fields are Single as well; assigning a Double to any of them is a narrowing
    ''' conversion, which needs CSng under Option Strict On.
    ''' </summary>
    Dim xinicio_aereo As Single
    Dim zinicio_aereo As Single
    Dim xfinal_aereo As Single
    Dim zfinal_aereo As Single
    ''' <summary>
    ''' xizquierdo__, yabajo__ and their aerial counterparts are Double, while the zoom-bar fields
    ''' above are Single; an expression mixing the two widens to Double, and storing the result back
    ''' into a Single rounds it again.
    ''' </summary>
    Dim xizquierdo__ As Double
    Dim yabajo__ As Double
    Dim xizquierdo__aereo As Double
    Dim zabajo__aereo As Double
    ''' <summary>
    ''' Nothing until assigned; concatenating with &amp; treats Nothing as an empty string, whereas
    ''' calling an instance method on it throws NullReferenceException.
    ''' </summary>
    Dim datos As String
    ''' <summary>
    ''' Both flags start False and keep whatever was last written to them, since nothing here resets
    ''' them.
    ''' </summary>
    Dim grilladibujada As Boolean
    Dim aparecetexto As Boolean
    ''' <summary>
    ''' System.Drawing.Point is a structure, so assigning this field copies the X and Y values;
    ''' changing the copy does not affect the source, and the default value is (0,0), which equals
    ''' Point.Empty.
    ''' </summary>
    Dim PosicionMouseElemento As Point
    ''' <summary>
    ''' This field is typed Object. Under Option Strict On, calling Label or Control members on it
    ''' needs a cast first; with Option Strict Off the call is resolved at run time and fails there
    ''' if the member does not exist.
    ''' </summary>
    Dim labelseleccionado As Object
    ''' <summary>
    ''' momentox and momentoy are Strings rather than numbers; turning them back into numbers
    ''' depends on culture, as described for the cajax text boxes.
    ''' </summary>
    Dim momentox As String
    Dim momentoy As String
#End Region
#Region "componentes"
    ''' <summary>
    ''' Kept as an IContainer and not WithEvents; with no initializer it stays Nothing until
    ''' assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each Friend WithEvents field can be seen by any code in the same assembly, and Visual Basic
    ''' compiles it as a property: assigning a new control detaches the Handles-clause handlers from
    ''' the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents gain9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown exposes Value as Decimal, so storing it in a Double or Integer is a
    ''' conversion; setting Value outside Minimum through Maximum throws
    ''' ArgumentOutOfRangeException, and ValueChanged is raised even when code, not the user,
    ''' changes Value.
    ''' </summary>
    Friend WithEvents gain1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is a String and is never Nothing for a created box; an empty box gives an empty
    ''' string, which CDbl rejects with InvalidCastException.
    ''' </summary>
    Friend WithEvents cajax9 As System.Windows.Forms.TextBox
    Friend WithEvents cajay9 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents cajax10 As System.Windows.Forms.TextBox
    Friend WithEvents cajay11 As System.Windows.Forms.TextBox
    Friend WithEvents cajax11 As System.Windows.Forms.TextBox
    Friend WithEvents cajay10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The order in which fields are declared has no effect on where the controls appear or in
    ''' which order they are tabbed, so delay9 coming before delay1, or delay8 before delay7,
    ''' changes nothing on screen.
    ''' </summary>
    Friend WithEvents delay9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay11 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' If the cajax and cajay texts are turned into numbers with CDbl or Double.Parse, the current
    ''' culture's separators apply: under a culture whose decimal separator is a comma, "1,5" is
    ''' read as 1.5.
    ''' </summary>
    Friend WithEvents cajax1 As System.Windows.Forms.TextBox
    Friend WithEvents cajay1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cajay5 As System.Windows.Forms.TextBox
    Friend WithEvents cajax7 As System.Windows.Forms.TextBox
    Friend WithEvents cajax8 As System.Windows.Forms.TextBox
    Friend WithEvents cajax6 As System.Windows.Forms.TextBox
    Friend WithEvents cajax4 As System.Windows.Forms.TextBox
    Friend WithEvents cajay6 As System.Windows.Forms.TextBox
    Friend WithEvents cajay7 As System.Windows.Forms.TextBox
    Friend WithEvents cajay8 As System.Windows.Forms.TextBox
    Friend WithEvents cajax2 As System.Windows.Forms.TextBox
    Friend WithEvents cajax5 As System.Windows.Forms.TextBox
    Friend WithEvents cajay3 As System.Windows.Forms.TextBox
    Friend WithEvents cajay4 As System.Windows.Forms.TextBox
    Friend WithEvents cajax3 As System.Windows.Forms.TextBox
    Friend WithEvents cajay2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like the gain controls, each delay box raises ValueChanged on every change of Value, whether
    ''' that change comes from the user or from code.
    ''' </summary>
    Friend WithEvents delay1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay7 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' With no item selected a ComboBox reports SelectedIndex -1 and SelectedItem Nothing, so code
    ''' that indexes with SelectedIndex has to handle that case first.
    ''' </summary>
    Friend WithEvents elije_modelo_de_array As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents xsuperior As System.Windows.Forms.NumericUpDown
    Friend WithEvents ysuperior As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' Converting this Decimal Value with CInt uses banker's rounding, so a value of 2.5 becomes 2
    ''' and 3.5 becomes 4.
    ''' </summary>
    Friend WithEvents numerodeclusters As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotaciontotal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents gain_master As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents delay_master As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents autoangulamiento As System.Windows.Forms.Button
    Friend WithEvents Panelsubbajos As System.Windows.Forms.Panel
    Friend WithEvents elije_modelo_sub_1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' cajay9_bajos is a NumericUpDown, while cajay9 above is a TextBox; moving a value between the
    ''' two means converting between Decimal and String.
    ''' </summary>
    Friend WithEvents cajay9_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay10_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay1_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay2_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay16_bajos As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' set11 to set14 are declared in descending order, which, as with the other numbered controls,
    ''' has no effect at run time.
    ''' </summary>
    Friend WithEvents set14 As System.Windows.Forms.Button
    Friend WithEvents set13 As System.Windows.Forms.Button
    Friend WithEvents set12 As System.Windows.Forms.Button
    Friend WithEvents set11 As System.Windows.Forms.Button
    Friend WithEvents rotacion11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Panelcreararray As System.Windows.Forms.Panel
    ''' <summary>
    ''' Its Value is Decimal, like every NumericUpDown here, whatever number of decimal places the
    ''' control displays.
    ''' </summary>
    Friend WithEvents angulacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents numerodeclusters_creararray As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' A local variable or parameter named x or X, or y or Y, inside a method of this class hides
    ''' these fields, because Visual Basic ignores case; the fields can then still be reached as
    ''' Me.x and Me.y.
    ''' </summary>
    Friend WithEvents y As System.Windows.Forms.NumericUpDown
    Friend WithEvents x As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents aceptar_creararray As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting PictureBox.Image does not dispose the image it replaces, so a bitmap swapped out of
    ''' recipiente, barray_instalacion or barrax_instalacion stays alive until it is disposed or
    ''' finalized.
    ''' </summary>
    Friend WithEvents recipiente As System.Windows.Forms.PictureBox
    Friend WithEvents barray_instalacion As System.Windows.Forms.PictureBox
    Friend WithEvents barrax_instalacion As System.Windows.Forms.PictureBox
    Friend WithEvents panelinstalacion As System.Windows.Forms.Panel
    Friend WithEvents nombre_array_en_instalacion As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    ''' <summary>
    ''' These Labels only display text; writing a number to Label.Text needs a conversion to String,
    ''' which follows the current culture unless one is given.
    ''' </summary>
    Friend WithEvents pesodelsistema_instalacion As System.Windows.Forms.Label
    Friend WithEvents longituddelsistema_instalacion As System.Windows.Forms.Label
    Friend WithEvents numerodecajas_instalacion As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents panelcrossover As System.Windows.Forms.Panel
    Friend WithEvents Label86 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like every NumericUpDown here, assigning a Value outside its range throws
    ''' ArgumentOutOfRangeException rather than being clamped.
    ''' </summary>
    Friend WithEvents frecorte As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' RadioButtons are mutually exclusive only among siblings that share the same parent
    ''' container; which parent each of orden1 to orden4 has is set by whatever code adds it to a
    ''' Controls collection.
    ''' </summary>
    Friend WithEvents orden4 As System.Windows.Forms.RadioButton
    Friend WithEvents orden1 As System.Windows.Forms.RadioButton
    Friend WithEvents orden3 As System.Windows.Forms.RadioButton
    Friend WithEvents orden2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The same sibling rule applies to linkwitz, bessel and butterworth: they exclude each other
    ''' only if they share a parent, and not the orden buttons unless those share it too.
    ''' </summary>
    Friend WithEvents linkwitz As System.Windows.Forms.RadioButton
    Friend WithEvents bessel As System.Windows.Forms.RadioButton
    Friend WithEvents butterworth As System.Windows.Forms.RadioButton
    Friend WithEvents paneldibuja As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' dibujasuperficie and dubujasuperficie_boton are two separate fields and two separate
    ''' buttons, each with its own Click handlers.
    ''' </summary>
    Friend WithEvents dibujasuperficie As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents x1_superficie As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents y1_superficie As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents y2_superficie As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents x2_superficie As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label94 As System.Windows.Forms.Label
    ''' <summary>
    ''' dibujahumano and dibujahumano_boton are distinct buttons, and so are borrar and
    ''' borrar_boton; a handler wired to one does not fire for the other.
    ''' </summary>
    Friend WithEvents dibujahumano As System.Windows.Forms.Button
    Friend WithEvents borrar_todo As System.Windows.Forms.Button
    Friend WithEvents borrar As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ingresalinea As System.Windows.Forms.Button
    ''' <summary>
    ''' x1, y1 and y2 are subject to the same case-insensitive hiding by locals or parameters as x
    ''' and y, and are separate from x1_superficie and the other surface fields.
    ''' </summary>
    Friend WithEvents x1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents y1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents y2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents elije_modelo_sub_3 As System.Windows.Forms.ComboBox
    Friend WithEvents elije_modelo_sub_2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A TabPage is shown only after it is added to a TabControl's TabPages collection; reading
    ''' SelectedIndex on TabControl1 gives -1 when it has no pages.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' CheckedChanged is raised on every change of Checked, including changes made by code, so
    ''' setting these boxes during loading also runs their handlers.
    ''' </summary>
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button22 As System.Windows.Forms.Button
    ''' <summary>
    ''' Spelled as it stands, this is a different field from dibujasuperficie; a reference to one
    ''' never reaches the other.
    ''' </summary>
    Friend WithEvents dubujasuperficie_boton As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents medirdistancia_boton As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents borra_todos_humanos_boton As System.Windows.Forms.Button
    Friend WithEvents dibujoactivado_boton As System.Windows.Forms.Button
    Friend WithEvents borrar_todas_lineas_boton As System.Windows.Forms.Button
    Friend WithEvents borrar_boton As System.Windows.Forms.Button
    Friend WithEvents dibujahumano_boton As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' As with the other combo boxes, this one reports SelectedIndex -1 until an item is chosen or
    ''' set by code.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' NumericUpDown52 to NumericUpDown59 are declared interleaved with ComboBox18 to ComboBox25;
    ''' declaration order creates no pairing between them, so any link between a combo box and a
    ''' numeric box has to come from code.
    ''' </summary>
    Friend WithEvents NumericUpDown52 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown53 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown54 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown55 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown56 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown57 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown58 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown59 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown60 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown61 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown62 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown63 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown64 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown65 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown66 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown67 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown68 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown69 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown70 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown71 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown72 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown73 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown74 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown75 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown76 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown77 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown78 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown79 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown80 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown81 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown82 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown83 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label117 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each of these Buttons raises Click once per activation, whether by mouse, keyboard or a call
    ''' to PerformClick.
    ''' </summary>
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    ''' <summary>
    ''' TabPage6 and TabPage7 follow the same rule as the first pages: they are visible only after
    ''' being added to some TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents NumericUpDown102 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown103 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label143 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel17, Panel16 and Panel15 are each followed by the same run of declarations, one
    ''' CheckBox, four NumericUpDowns and five Labels; the declarations alone do not make those
    ''' controls children of the panel, which depends on its Controls collection.
    ''' </summary>
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown96 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown97 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown98 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown99 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown92 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown93 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown94 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown95 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown88 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown89 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown90 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown91 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label128 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown124 is a Friend WithEvents field like the rest, so any Handles clause naming it
    ''' follows whichever instance is assigned.
    ''' </summary>
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown124 As System.Windows.Forms.NumericUpDown
    Friend WithEvents panelDeAudiencias As System.Windows.Forms.Panel
    ''' <summary>
    ''' With no item selected it reports SelectedIndex -1, like the other combo boxes.
    ''' </summary>
    Friend WithEvents comboModeloSubArray As System.Windows.Forms.ComboBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Panel's Visible and Enabled settings carry over to the controls it contains, so hiding
    ''' panelDeLineArray or panelDeAudiencias also hides their children.
    ''' </summary>
    Friend WithEvents panelDeLineArray As System.Windows.Forms.Panel
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Click handlers, if wired with Handles Button6.Click, move automatically to any new
    ''' Button assigned to this field.
    ''' </summary>
    Friend WithEvents Button6 As System.Windows.Forms.Button
#End Region

End Class
