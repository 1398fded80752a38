<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ControlSubBajos
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panelsubbajos As System.Windows.Forms.Panel
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents subs_destruction As System.Windows.Forms.Button
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents gain_master_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents delay_master_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents mute_master_bajos As System.Windows.Forms.Button
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents rotacion8_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion7_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion6_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion5_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion4_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion3_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion2_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion1_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion10_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion9_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cajax7_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax8_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax6_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax5_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax4_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax3_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax2_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax1_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax10_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax9_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay7_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay8_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay6_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay5_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay4_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay3_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay2_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay1_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay10_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay9_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents elije_modelo_sub_16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents elije_modelo_sub_15 As System.Windows.Forms.ComboBox
    Friend WithEvents delay7_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents elije_modelo_sub_14 As System.Windows.Forms.ComboBox
    Friend WithEvents delay8_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents elije_modelo_sub_13 As System.Windows.Forms.ComboBox
    Friend WithEvents delay6_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents elije_modelo_sub_12 As System.Windows.Forms.ComboBox
    Friend WithEvents delay5_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents elije_modelo_sub_11 As System.Windows.Forms.ComboBox
    Friend WithEvents delay4_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents elije_modelo_sub_10 As System.Windows.Forms.ComboBox
    Friend WithEvents delay3_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents elije_modelo_sub_9 As System.Windows.Forms.ComboBox
    Friend WithEvents delay2_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents elije_modelo_sub_8 As System.Windows.Forms.ComboBox
    Friend WithEvents delay1_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents elije_modelo_sub_7 As System.Windows.Forms.ComboBox
    Friend WithEvents elije_modelo_sub_6 As System.Windows.Forms.ComboBox
    Friend WithEvents elije_modelo_sub_5 As System.Windows.Forms.ComboBox
    Friend WithEvents elije_modelo_sub_4 As System.Windows.Forms.ComboBox
    Friend WithEvents elije_modelo_sub_3 As System.Windows.Forms.ComboBox
    Friend WithEvents elije_modelo_sub_2 As System.Windows.Forms.ComboBox
    Friend WithEvents delay10_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay9_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents gain13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents gain12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain1_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain2_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain3_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain4_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain5_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain6_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain7_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain8_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain9_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain10_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents elije_modelo_sub_1 As System.Windows.Forms.ComboBox
    Friend WithEvents delay13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents mute16_bajos As System.Windows.Forms.Button
    Friend WithEvents mute15_bajos As System.Windows.Forms.Button
    Friend WithEvents mute14_bajos As System.Windows.Forms.Button
    Friend WithEvents mute13_bajos As System.Windows.Forms.Button
    Friend WithEvents mute12_bajos As System.Windows.Forms.Button
    Friend WithEvents mute11_bajos As System.Windows.Forms.Button
    Friend WithEvents fase16_bajos As System.Windows.Forms.Button
    Friend WithEvents fase15_bajos As System.Windows.Forms.Button
    Friend WithEvents fase14_bajos As System.Windows.Forms.Button
    Friend WithEvents set2 As System.Windows.Forms.Button
    Friend WithEvents fase13_bajos As System.Windows.Forms.Button
    Friend WithEvents fase12_bajos As System.Windows.Forms.Button
    Friend WithEvents fase11_bajos As System.Windows.Forms.Button
    Friend WithEvents set4 As System.Windows.Forms.Button
    Friend WithEvents mute10_bajos As System.Windows.Forms.Button
    Friend WithEvents mute9_bajos As System.Windows.Forms.Button
    Friend WithEvents mute8_bajos As System.Windows.Forms.Button
    Friend WithEvents set5 As System.Windows.Forms.Button
    Friend WithEvents mute7_bajos As System.Windows.Forms.Button
    Friend WithEvents mute6_bajos As System.Windows.Forms.Button
    Friend WithEvents mute5_bajos As System.Windows.Forms.Button
    Friend WithEvents set6 As System.Windows.Forms.Button
    Friend WithEvents mute4_bajos As System.Windows.Forms.Button
    Friend WithEvents mute3_bajos As System.Windows.Forms.Button
    Friend WithEvents mute2_bajos As System.Windows.Forms.Button
    Friend WithEvents set7 As System.Windows.Forms.Button
    Friend WithEvents mute1_bajos As System.Windows.Forms.Button
    Friend WithEvents fase10_bajos As System.Windows.Forms.Button
    Friend WithEvents fase9_bajos As System.Windows.Forms.Button
    Friend WithEvents set8 As System.Windows.Forms.Button
    Friend WithEvents fase8_bajos As System.Windows.Forms.Button
    Friend WithEvents fase7_bajos As System.Windows.Forms.Button
    Friend WithEvents fase6_bajos As System.Windows.Forms.Button
    Friend WithEvents set3 As System.Windows.Forms.Button
    Friend WithEvents fase5_bajos As System.Windows.Forms.Button
    Friend WithEvents fase4_bajos As System.Windows.Forms.Button
    Friend WithEvents fase3_bajos As System.Windows.Forms.Button
    Friend WithEvents set1 As System.Windows.Forms.Button
    Friend WithEvents fase2_bajos As System.Windows.Forms.Button
    Friend WithEvents fase1_bajos As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents set10 As System.Windows.Forms.Button
    Friend WithEvents set13 As System.Windows.Forms.Button
    Friend WithEvents set15 As System.Windows.Forms.Button
    Friend WithEvents set12 As System.Windows.Forms.Button
    Friend WithEvents set14 As System.Windows.Forms.Button
    Friend WithEvents set9 As System.Windows.Forms.Button
    Friend WithEvents set11 As System.Windows.Forms.Button
    Friend WithEvents set16 As System.Windows.Forms.Button

End Class
