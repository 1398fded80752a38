' Windows Forms window that holds designer-created inputs, combo boxes and master gain, delay and
' mute controls, plus public per-slot arrays of coordinate, rotation, gain, delay, mute, phase,
' set and delete controls for other code to fill and read.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class bajos
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on the explicit path (disposing True), and the Nothing
        ' check covers a form with no designer components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on every call, whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cajay4_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay5_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay6_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay8_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay7_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents ComboBox10 As ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label25 As Label
    Friend WithEvents gain_master_bajos As NumericUpDown
    Friend WithEvents Label17 As Label
    Friend WithEvents delay_master_bajos As NumericUpDown
    Friend WithEvents Label21 As Label
    Friend WithEvents mute_master_bajos As Button
    Friend WithEvents subs_destruction As Button

    ''' <summary>
    ''' A VB bound of 10 gives 11 slots per array, indices 0 through 10, each Nothing until
    ''' assigned.
    ''' </summary>
    Public coordenadax(10) As NumericUpDown
    Public coordenaday(10) As NumericUpDown
    Public rotaciones(10) As NumericUpDown
    Public mutes(10) As Button
    Public fases(10) As Button
    Public delay(10) As NumericUpDown
    Public gains(10) As NumericUpDown
    Public sets(10) As Button
    Public borra(10) As Button

    ''' <summary>
    ''' This value equals the arrays' highest index, 10.
    ''' </summary>
    Public numeromaximodesubbajos As Integer = 10

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
