Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class crearcaja
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is 0 until something assigns it.
    ''' </summary>
    Dim estamosen As Integer
    ''' <summary>
    ''' Visual Basic array bounds are upper indexes, not lengths, so this holds 7 × 36 = 252 values,
    ''' indexed (0..6, 0..35). Values are whole numbers, so any fractional level is lost when it is
    ''' stored here.
    ''' </summary>
    Dim niv1(6, 35) As Integer ' todos los niveles
    ''' <summary>
    ''' This has 31 elements, indexes 0 to 30, the same count as the one-third-octave boxes from t20
    ''' to t20000.
    ''' </summary>
    Dim niv2(30) As Integer ' el nivel en el que estamos
    ''' <summary>
    ''' px and py use exactly the same bounds as niv1, so one (band, sector) index pair addresses
    ''' all three together. If the shape of one changes, the other two must change with it.
    ''' </summary>
    Dim px(6, 35) As Integer
    Dim py(6, 35) As Integer

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because the fields are
    ''' Nothing until then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is only created when the designer adds something that needs a container, so
        ' it can be Nothing. The check avoids a NullReferenceException on forms without such
        ' parts.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether disposing is True or False, so the base form releases its own
        ' resources even when the managed components were skipped.
        MyBase.Dispose(disposing)
    End Sub
End Class
