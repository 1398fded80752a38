' Windows Forms designer partial class for a form whose fields hold per-channel controls: gain,
' delay and rotation spinners, phase and mute buttons, and x/y coordinate text boxes, numbered by
' channel. Public arrays and master fields group these controls so other code can reach a channel
' by index. The constructor builds the controls, and Dispose releases the designer's component
' container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class array
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The numeric suffix ties each control to one channel; channels 13 to 16 are declared here.
    ''' </summary>
    Friend WithEvents gain16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents fase16 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cajay16 As System.Windows.Forms.TextBox
    Friend WithEvents cajax16 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents rotacion16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents mute15 As System.Windows.Forms.Button
    Friend WithEvents mute14 As System.Windows.Forms.Button
    Friend WithEvents mute13 As System.Windows.Forms.Button
    Friend WithEvents gain15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents fase15 As System.Windows.Forms.Button
    Friend WithEvents fase14 As System.Windows.Forms.Button
    Friend WithEvents fase13 As System.Windows.Forms.Button
    Friend WithEvents cajax13 As System.Windows.Forms.TextBox
    Friend WithEvents cajay13 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cajax14 As System.Windows.Forms.TextBox
    Friend WithEvents cajay15 As System.Windows.Forms.TextBox
    Friend WithEvents cajax15 As System.Windows.Forms.TextBox
    Friend WithEvents cajay14 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents rotacion13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button

#Region "declaración de una matriz con los diferentes elementos que van a ser controlados"

    ''' <summary>
    ''' A VB array declared with (16) has 17 slots, indexes 0 through 16. Every slot stays Nothing
    ''' until code assigns a control to it.
    ''' </summary>
    Public coordenadax(16) As TextBox, coordenaday(16) As TextBox
    Public rotaciones(16) As NumericUpDown, ganancia(16) As NumericUpDown, delay(16) As NumericUpDown
    Public mutes(16) As Button, fases(16) As Button
    ''' <summary>
    ''' Master mute, gain and delay fields start as Nothing and must be assigned before use.
    ''' </summary>
    Public mute_master_ As Button, gain_master_ As NumericUpDown, delay_master_ As NumericUpDown

#End Region

    ''' <summary>
    ''' Control fields are Nothing until InitializeComponent runs, so it must come before any use of
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call is coming from finalization, so managed components are
        ' left alone. The components container can be Nothing when the designer added no
        ' components to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases so the form releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
