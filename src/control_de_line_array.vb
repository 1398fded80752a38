' Declares the designer half of a partial user control that holds numbered sets of widgets:
' NumericUpDown gain inputs 1 to 13, mute Buttons 1 to 12, and cajax/cajay TextBoxes with an l
' Label for each index 1 to 15, plus a few other Labels and a Panel. The fields are Friend
' WithEvents, so event handlers in the other part of the class can attach to them with Handles
' clauses. A public lineArray field of type linearray sits beside the controls. Dispose releases
' the components container only when disposing is True, then always passes the call to the base
' control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class control_de_line_array
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure MyBase.Dispose still runs if disposing the container throws, so
        ' the control's handle and child controls are released either way.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be finalized, so the container is left alone; components stays
            ' Nothing when no designer component needed it, hence the null check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls are tied together only by their number suffix: gainN, cajaxN, cajayN and lN share
    ''' index N, but the ranges differ (gain up to 13, mute up to 12, text boxes and l labels up to
    ''' 15), so code that loops over indices must check each kind separately.
    ''' </summary>
    Friend WithEvents gain13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax13 As System.Windows.Forms.TextBox
    Friend WithEvents cajay13 As System.Windows.Forms.TextBox
    Friend WithEvents l13 As System.Windows.Forms.Label
    Friend WithEvents l14 As System.Windows.Forms.Label
    Friend WithEvents l15 As System.Windows.Forms.Label
    Friend WithEvents cajax14 As System.Windows.Forms.TextBox
    Friend WithEvents cajay15 As System.Windows.Forms.TextBox
    Friend WithEvents cajax15 As System.Windows.Forms.TextBox
    Friend WithEvents cajay14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Mute buttons stop at 12, so index 13 has a gain input but no mute button.
    ''' </summary>
    Friend WithEvents mute12 As System.Windows.Forms.Button
    Friend WithEvents gain12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents l12 As System.Windows.Forms.Label
    Friend WithEvents cajay12 As System.Windows.Forms.TextBox
    Friend WithEvents cajax12 As System.Windows.Forms.TextBox
    Friend WithEvents mute11 As System.Windows.Forms.Button
    Friend WithEvents mute10 As System.Windows.Forms.Button
    Friend WithEvents mute9 As System.Windows.Forms.Button
    Friend WithEvents mute8 As System.Windows.Forms.Button
    Friend WithEvents mute7 As System.Windows.Forms.Button
    Friend WithEvents mute6 As System.Windows.Forms.Button
    Friend WithEvents mute5 As System.Windows.Forms.Button
    Friend WithEvents mute4 As System.Windows.Forms.Button
    Friend WithEvents mute3 As System.Windows.Forms.Button
    Friend WithEvents mute2 As System.Windows.Forms.Button
    Friend WithEvents mute1 As System.Windows.Forms.Button
    Friend WithEvents gain11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents gain1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents cajax9 As System.Windows.Forms.TextBox
    Friend WithEvents cajay9 As System.Windows.Forms.TextBox
    Friend WithEvents l9 As System.Windows.Forms.Label
    Friend WithEvents l10 As System.Windows.Forms.Label
    Friend WithEvents l11 As System.Windows.Forms.Label
    Friend WithEvents cajax10 As System.Windows.Forms.TextBox
    Friend WithEvents cajay11 As System.Windows.Forms.TextBox
    Friend WithEvents cajax11 As System.Windows.Forms.TextBox
    Friend WithEvents cajay10 As System.Windows.Forms.TextBox
    Friend WithEvents cajax1 As System.Windows.Forms.TextBox
    Friend WithEvents cajay1 As System.Windows.Forms.TextBox
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents l4 As System.Windows.Forms.Label
    Friend WithEvents l8 As System.Windows.Forms.Label
    Friend WithEvents l7 As System.Windows.Forms.Label
    Friend WithEvents l5 As System.Windows.Forms.Label
    Friend WithEvents l6 As System.Windows.Forms.Label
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
    Friend WithEvents jPanel As System.Windows.Forms.Panel

    ''' <summary>
    ''' Unlike the controls above, lineArray is a plain Public field without WithEvents, so no
    ''' Handles clause can bind to its events, and Dispose here does not release it directly.
    ''' </summary>
    Public lineArray As linearray
End Class
