Partial Class ControlSubBajos
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panelsubbajos = New System.Windows.Forms.Panel
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.subs_destruction = New System.Windows.Forms.Button
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.gain_master_bajos = New System.Windows.Forms.NumericUpDown
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.delay_master_bajos = New System.Windows.Forms.NumericUpDown
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.mute_master_bajos = New System.Windows.Forms.Button
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label40 = New System.Windows.Forms.Label
        Me.rotacion8_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion7_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion6_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion5_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion4_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion3_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion2_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion1_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion10_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion9_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.cajax7_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax8_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax6_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax5_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax4_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax3_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax2_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax1_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax10_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax9_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay15_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay7_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay16_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay8_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay11_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay6_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay12_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay5_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay14_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay4_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay13_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay3_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax15_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay2_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax16_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay1_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax11_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay10_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax12_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay9_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax14_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion14_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax13_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion13_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion12_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion11_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion16_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion15_bajos = New System.Windows.Forms.NumericUpDown
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.elije_modelo_sub_16 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.elije_modelo_sub_15 = New System.Windows.Forms.ComboBox
        Me.delay7_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_14 = New System.Windows.Forms.ComboBox
        Me.delay8_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_13 = New System.Windows.Forms.ComboBox
        Me.delay6_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_12 = New System.Windows.Forms.ComboBox
        Me.delay5_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_11 = New System.Windows.Forms.ComboBox
        Me.delay4_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_10 = New System.Windows.Forms.ComboBox
        Me.delay3_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_9 = New System.Windows.Forms.ComboBox
        Me.delay2_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_8 = New System.Windows.Forms.ComboBox
        Me.delay1_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_7 = New System.Windows.Forms.ComboBox
        Me.elije_modelo_sub_6 = New System.Windows.Forms.ComboBox
        Me.elije_modelo_sub_5 = New System.Windows.Forms.ComboBox
        Me.elije_modelo_sub_4 = New System.Windows.Forms.ComboBox
        Me.elije_modelo_sub_3 = New System.Windows.Forms.ComboBox
        Me.elije_modelo_sub_2 = New System.Windows.Forms.ComboBox
        Me.delay10_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay9_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain16_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain15_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain14_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label36 = New System.Windows.Forms.Label
        Me.gain13_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.gain12_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain1_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain11_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain2_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain3_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain4_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain5_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain6_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain7_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain8_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain9_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain10_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_1 = New System.Windows.Forms.ComboBox
        Me.delay13_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay14_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay12_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay15_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay11_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay16_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label72 = New System.Windows.Forms.Label
        Me.mute16_bajos = New System.Windows.Forms.Button
        Me.mute15_bajos = New System.Windows.Forms.Button
        Me.mute14_bajos = New System.Windows.Forms.Button
        Me.mute13_bajos = New System.Windows.Forms.Button
        Me.mute12_bajos = New System.Windows.Forms.Button
        Me.mute11_bajos = New System.Windows.Forms.Button
        Me.fase16_bajos = New System.Windows.Forms.Button
        Me.fase15_bajos = New System.Windows.Forms.Button
        Me.fase14_bajos = New System.Windows.Forms.Button
        Me.set2 = New System.Windows.Forms.Button
        Me.fase13_bajos = New System.Windows.Forms.Button
        Me.fase12_bajos = New System.Windows.Forms.Button
        Me.fase11_bajos = New System.Windows.Forms.Button
        Me.set4 = New System.Windows.Forms.Button
        Me.mute10_bajos = New System.Windows.Forms.Button
        Me.mute9_bajos = New System.Windows.Forms.Button
        Me.mute8_bajos = New System.Windows.Forms.Button
        Me.set5 = New System.Windows.Forms.Button
        Me.mute7_bajos = New System.Windows.Forms.Button
        Me.mute6_bajos = New System.Windows.Forms.Button
        Me.mute5_bajos = New System.Windows.Forms.Button
        Me.set6 = New System.Windows.Forms.Button
        Me.mute4_bajos = New System.Windows.Forms.Button
        Me.mute3_bajos = New System.Windows.Forms.Button
        Me.mute2_bajos = New System.Windows.Forms.Button
        Me.set7 = New System.Windows.Forms.Button
        Me.mute1_bajos = New System.Windows.Forms.Button
        Me.fase10_bajos = New System.Windows.Forms.Button
        Me.fase9_bajos = New System.Windows.Forms.Button
        Me.set8 = New System.Windows.Forms.Button
        Me.fase8_bajos = New System.Windows.Forms.Button
        Me.fase7_bajos = New System.Windows.Forms.Button
        Me.fase6_bajos = New System.Windows.Forms.Button
        Me.set3 = New System.Windows.Forms.Button
        Me.fase5_bajos = New System.Windows.Forms.Button
        Me.fase4_bajos = New System.Windows.Forms.Button
        Me.fase3_bajos = New System.Windows.Forms.Button
        Me.set1 = New System.Windows.Forms.Button
        Me.fase2_bajos = New System.Windows.Forms.Button
        Me.fase1_bajos = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.set10 = New System.Windows.Forms.Button
        Me.set13 = New System.Windows.Forms.Button
        Me.set15 = New System.Windows.Forms.Button
        Me.set12 = New System.Windows.Forms.Button
        Me.set14 = New System.Windows.Forms.Button
        Me.set9 = New System.Windows.Forms.Button
        Me.set11 = New System.Windows.Forms.Button
        Me.set16 = New System.Windows.Forms.Button
        Me.Panelsubbajos.SuspendLayout()
        CType(Me.gain_master_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.rotacion8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.delay7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panelsubbajos
        '
        Me.Panelsubbajos.AutoScroll = True
        Me.Panelsubbajos.Controls.Add(Me.CheckBox18)
        Me.Panelsubbajos.Controls.Add(Me.Label109)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox17)
        Me.Panelsubbajos.Controls.Add(Me.subs_destruction)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox16)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox15)
        Me.Panelsubbajos.Controls.Add(Me.gain_master_bajos)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox14)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox13)
        Me.Panelsubbajos.Controls.Add(Me.Label107)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox12)
        Me.Panelsubbajos.Controls.Add(Me.delay_master_bajos)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox11)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox10)
        Me.Panelsubbajos.Controls.Add(Me.Label108)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox9)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox8)
        Me.Panelsubbajos.Controls.Add(Me.mute_master_bajos)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox7)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox6)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox5)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox4)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox3)
        Me.Panelsubbajos.Controls.Add(Me.TabControl1)
        Me.Panelsubbajos.Controls.Add(Me.Label72)
        Me.Panelsubbajos.Controls.Add(Me.mute16_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute15_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute14_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute13_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute12_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute11_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase16_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase15_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase14_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set2)
        Me.Panelsubbajos.Controls.Add(Me.fase13_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase12_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase11_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set4)
        Me.Panelsubbajos.Controls.Add(Me.mute10_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute9_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute8_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set5)
        Me.Panelsubbajos.Controls.Add(Me.mute7_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute6_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute5_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set6)
        Me.Panelsubbajos.Controls.Add(Me.mute4_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute3_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute2_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set7)
        Me.Panelsubbajos.Controls.Add(Me.mute1_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase10_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase9_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set8)
        Me.Panelsubbajos.Controls.Add(Me.fase8_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase7_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase6_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set3)
        Me.Panelsubbajos.Controls.Add(Me.fase5_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase4_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase3_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set1)
        Me.Panelsubbajos.Controls.Add(Me.fase2_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase1_bajos)
        Me.Panelsubbajos.Controls.Add(Me.Label41)
        Me.Panelsubbajos.Controls.Add(Me.set10)
        Me.Panelsubbajos.Controls.Add(Me.set13)
        Me.Panelsubbajos.Controls.Add(Me.set15)
        Me.Panelsubbajos.Controls.Add(Me.set12)
        Me.Panelsubbajos.Controls.Add(Me.set14)
        Me.Panelsubbajos.Controls.Add(Me.set9)
        Me.Panelsubbajos.Controls.Add(Me.set11)
        Me.Panelsubbajos.Controls.Add(Me.set16)
        Me.Panelsubbajos.Location = New System.Drawing.Point(3, 27)
        Me.Panelsubbajos.Name = "Panelsubbajos"
        Me.Panelsubbajos.Size = New System.Drawing.Size(457, 212)
        Me.Panelsubbajos.TabIndex = 576
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(41, 486)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 1074
        Me.CheckBox18.Tag = "16"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(34, 601)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(137, 16)
        Me.Label109.TabIndex = 1065
        Me.Label109.Text = "Sección Master Subs:"
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(43, 461)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 1073
        Me.CheckBox17.Tag = "15"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'subs_destruction
        '
        Me.subs_destruction.ForeColor = System.Drawing.Color.Black
        Me.subs_destruction.Location = New System.Drawing.Point(390, 598)
        Me.subs_destruction.Name = "subs_destruction"
        Me.subs_destruction.Size = New System.Drawing.Size(15, 20)
        Me.subs_destruction.TabIndex = 1064
        Me.subs_destruction.Text = "X"
        Me.subs_destruction.UseVisualStyleBackColor = True
        Me.subs_destruction.Visible = False
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(43, 430)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 1072
        Me.CheckBox16.Tag = "14"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(41, 404)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 1071
        Me.CheckBox15.Tag = "13"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'gain_master_bajos
        '
        Me.gain_master_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain_master_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain_master_bajos.Location = New System.Drawing.Point(210, 600)
        Me.gain_master_bajos.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.gain_master_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_master_bajos.Name = "gain_master_bajos"
        Me.gain_master_bajos.Size = New System.Drawing.Size(71, 26)
        Me.gain_master_bajos.TabIndex = 1060
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(43, 381)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 1070
        Me.CheckBox14.Tag = "12"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(43, 352)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 1069
        Me.CheckBox13.Tag = "11"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(219, 583)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(53, 14)
        Me.Label107.TabIndex = 1063
        Me.Label107.Text = "Gain (dB)"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(43, 323)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 1068
        Me.CheckBox12.Tag = "10"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'delay_master_bajos
        '
        Me.delay_master_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay_master_bajos.DecimalPlaces = 2
        Me.delay_master_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay_master_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master_bajos.Location = New System.Drawing.Point(287, 600)
        Me.delay_master_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master_bajos.Name = "delay_master_bajos"
        Me.delay_master_bajos.Size = New System.Drawing.Size(84, 26)
        Me.delay_master_bajos.TabIndex = 1059
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(41, 297)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 1067
        Me.CheckBox11.Tag = "9"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(43, 271)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 1066
        Me.CheckBox10.Tag = "8"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(311, 582)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(34, 14)
        Me.Label108.TabIndex = 1062
        Me.Label108.Text = "Delay"
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(44, 241)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 1065
        Me.CheckBox9.Tag = "7"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(44, 219)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 1064
        Me.CheckBox8.Tag = "6"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'mute_master_bajos
        '
        Me.mute_master_bajos.Image = My.Resources.Resources.mute2
        Me.mute_master_bajos.Location = New System.Drawing.Point(184, 600)
        Me.mute_master_bajos.Name = "mute_master_bajos"
        Me.mute_master_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute_master_bajos.TabIndex = 1061
        Me.mute_master_bajos.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(44, 191)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 1063
        Me.CheckBox7.Tag = "5"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(44, 163)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 1062
        Me.CheckBox6.Tag = "4"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(43, 136)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 1061
        Me.CheckBox5.Tag = "3"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(44, 111)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 1060
        Me.CheckBox4.Tag = "2"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(44, 86)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 1059
        Me.CheckBox3.Tag = "1"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(106, 41)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(288, 534)
        Me.TabControl1.TabIndex = 588
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.rotacion8_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion7_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion6_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion5_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion4_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion3_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion2_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion1_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion10_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion9_bajos)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.cajax7_bajos)
        Me.TabPage1.Controls.Add(Me.cajax8_bajos)
        Me.TabPage1.Controls.Add(Me.cajax6_bajos)
        Me.TabPage1.Controls.Add(Me.cajax5_bajos)
        Me.TabPage1.Controls.Add(Me.cajax4_bajos)
        Me.TabPage1.Controls.Add(Me.cajax3_bajos)
        Me.TabPage1.Controls.Add(Me.cajax2_bajos)
        Me.TabPage1.Controls.Add(Me.cajax1_bajos)
        Me.TabPage1.Controls.Add(Me.cajax10_bajos)
        Me.TabPage1.Controls.Add(Me.cajax9_bajos)
        Me.TabPage1.Controls.Add(Me.cajay15_bajos)
        Me.TabPage1.Controls.Add(Me.cajay7_bajos)
        Me.TabPage1.Controls.Add(Me.cajay16_bajos)
        Me.TabPage1.Controls.Add(Me.cajay8_bajos)
        Me.TabPage1.Controls.Add(Me.cajay11_bajos)
        Me.TabPage1.Controls.Add(Me.cajay6_bajos)
        Me.TabPage1.Controls.Add(Me.cajay12_bajos)
        Me.TabPage1.Controls.Add(Me.cajay5_bajos)
        Me.TabPage1.Controls.Add(Me.cajay14_bajos)
        Me.TabPage1.Controls.Add(Me.cajay4_bajos)
        Me.TabPage1.Controls.Add(Me.cajay13_bajos)
        Me.TabPage1.Controls.Add(Me.cajay3_bajos)
        Me.TabPage1.Controls.Add(Me.cajax15_bajos)
        Me.TabPage1.Controls.Add(Me.cajay2_bajos)
        Me.TabPage1.Controls.Add(Me.cajax16_bajos)
        Me.TabPage1.Controls.Add(Me.cajay1_bajos)
        Me.TabPage1.Controls.Add(Me.cajax11_bajos)
        Me.TabPage1.Controls.Add(Me.cajay10_bajos)
        Me.TabPage1.Controls.Add(Me.cajax12_bajos)
        Me.TabPage1.Controls.Add(Me.cajay9_bajos)
        Me.TabPage1.Controls.Add(Me.cajax14_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion14_bajos)
        Me.TabPage1.Controls.Add(Me.cajax13_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion13_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion12_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion11_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion16_bajos)
        Me.TabPage1.Controls.Add(Me.rotacion15_bajos)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(280, 508)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Ubicación"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label40.Location = New System.Drawing.Point(34, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(14, 13)
        Me.Label40.TabIndex = 926
        Me.Label40.Text = "X"
        '
        'rotacion8_bajos
        '
        Me.rotacion8_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion8_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion8_bajos.Location = New System.Drawing.Point(198, 206)
        Me.rotacion8_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion8_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion8_bajos.Name = "rotacion8_bajos"
        Me.rotacion8_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion8_bajos.TabIndex = 898
        '
        'rotacion7_bajos
        '
        Me.rotacion7_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion7_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion7_bajos.Location = New System.Drawing.Point(198, 178)
        Me.rotacion7_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion7_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion7_bajos.Name = "rotacion7_bajos"
        Me.rotacion7_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion7_bajos.TabIndex = 897
        '
        'rotacion6_bajos
        '
        Me.rotacion6_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion6_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion6_bajos.Location = New System.Drawing.Point(198, 153)
        Me.rotacion6_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion6_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion6_bajos.Name = "rotacion6_bajos"
        Me.rotacion6_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion6_bajos.TabIndex = 896
        '
        'rotacion5_bajos
        '
        Me.rotacion5_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion5_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion5_bajos.Location = New System.Drawing.Point(198, 127)
        Me.rotacion5_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion5_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion5_bajos.Name = "rotacion5_bajos"
        Me.rotacion5_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion5_bajos.TabIndex = 895
        '
        'rotacion4_bajos
        '
        Me.rotacion4_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion4_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion4_bajos.Location = New System.Drawing.Point(198, 100)
        Me.rotacion4_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion4_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion4_bajos.Name = "rotacion4_bajos"
        Me.rotacion4_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion4_bajos.TabIndex = 894
        '
        'rotacion3_bajos
        '
        Me.rotacion3_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion3_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion3_bajos.Location = New System.Drawing.Point(198, 74)
        Me.rotacion3_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion3_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion3_bajos.Name = "rotacion3_bajos"
        Me.rotacion3_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion3_bajos.TabIndex = 893
        '
        'rotacion2_bajos
        '
        Me.rotacion2_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion2_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion2_bajos.Location = New System.Drawing.Point(198, 49)
        Me.rotacion2_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion2_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion2_bajos.Name = "rotacion2_bajos"
        Me.rotacion2_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion2_bajos.TabIndex = 892
        '
        'rotacion1_bajos
        '
        Me.rotacion1_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion1_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion1_bajos.Location = New System.Drawing.Point(198, 23)
        Me.rotacion1_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion1_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion1_bajos.Name = "rotacion1_bajos"
        Me.rotacion1_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion1_bajos.TabIndex = 891
        '
        'rotacion10_bajos
        '
        Me.rotacion10_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion10_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion10_bajos.Location = New System.Drawing.Point(198, 262)
        Me.rotacion10_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion10_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion10_bajos.Name = "rotacion10_bajos"
        Me.rotacion10_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion10_bajos.TabIndex = 920
        '
        'rotacion9_bajos
        '
        Me.rotacion9_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion9_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion9_bajos.Location = New System.Drawing.Point(198, 232)
        Me.rotacion9_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion9_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion9_bajos.Name = "rotacion9_bajos"
        Me.rotacion9_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion9_bajos.TabIndex = 919
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Green
        Me.Label39.Location = New System.Drawing.Point(199, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 13)
        Me.Label39.TabIndex = 927
        Me.Label39.Text = "Angulo"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label35.Location = New System.Drawing.Point(138, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 13)
        Me.Label35.TabIndex = 929
        Me.Label35.Text = "Y"
        '
        'cajax7_bajos
        '
        Me.cajax7_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax7_bajos.DecimalPlaces = 2
        Me.cajax7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax7_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax7_bajos.Location = New System.Drawing.Point(3, 178)
        Me.cajax7_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax7_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax7_bajos.Name = "cajax7_bajos"
        Me.cajax7_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax7_bajos.TabIndex = 968
        '
        'cajax8_bajos
        '
        Me.cajax8_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax8_bajos.DecimalPlaces = 2
        Me.cajax8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax8_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax8_bajos.Location = New System.Drawing.Point(3, 206)
        Me.cajax8_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax8_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax8_bajos.Name = "cajax8_bajos"
        Me.cajax8_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax8_bajos.TabIndex = 969
        '
        'cajax6_bajos
        '
        Me.cajax6_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax6_bajos.DecimalPlaces = 2
        Me.cajax6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax6_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax6_bajos.Location = New System.Drawing.Point(3, 153)
        Me.cajax6_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax6_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax6_bajos.Name = "cajax6_bajos"
        Me.cajax6_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax6_bajos.TabIndex = 967
        '
        'cajax5_bajos
        '
        Me.cajax5_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax5_bajos.DecimalPlaces = 2
        Me.cajax5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax5_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax5_bajos.Location = New System.Drawing.Point(3, 127)
        Me.cajax5_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax5_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax5_bajos.Name = "cajax5_bajos"
        Me.cajax5_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax5_bajos.TabIndex = 966
        '
        'cajax4_bajos
        '
        Me.cajax4_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax4_bajos.DecimalPlaces = 2
        Me.cajax4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax4_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax4_bajos.Location = New System.Drawing.Point(3, 100)
        Me.cajax4_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax4_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax4_bajos.Name = "cajax4_bajos"
        Me.cajax4_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax4_bajos.TabIndex = 965
        '
        'cajax3_bajos
        '
        Me.cajax3_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax3_bajos.DecimalPlaces = 2
        Me.cajax3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax3_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax3_bajos.Location = New System.Drawing.Point(3, 74)
        Me.cajax3_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax3_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax3_bajos.Name = "cajax3_bajos"
        Me.cajax3_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax3_bajos.TabIndex = 964
        '
        'cajax2_bajos
        '
        Me.cajax2_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax2_bajos.DecimalPlaces = 2
        Me.cajax2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax2_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax2_bajos.Location = New System.Drawing.Point(3, 49)
        Me.cajax2_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax2_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax2_bajos.Name = "cajax2_bajos"
        Me.cajax2_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax2_bajos.TabIndex = 963
        '
        'cajax1_bajos
        '
        Me.cajax1_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax1_bajos.DecimalPlaces = 2
        Me.cajax1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax1_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax1_bajos.Location = New System.Drawing.Point(3, 23)
        Me.cajax1_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax1_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax1_bajos.Name = "cajax1_bajos"
        Me.cajax1_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax1_bajos.TabIndex = 962
        '
        'cajax10_bajos
        '
        Me.cajax10_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax10_bajos.DecimalPlaces = 2
        Me.cajax10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax10_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax10_bajos.Location = New System.Drawing.Point(3, 261)
        Me.cajax10_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax10_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax10_bajos.Name = "cajax10_bajos"
        Me.cajax10_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax10_bajos.TabIndex = 971
        '
        'cajax9_bajos
        '
        Me.cajax9_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax9_bajos.DecimalPlaces = 2
        Me.cajax9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax9_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax9_bajos.Location = New System.Drawing.Point(3, 232)
        Me.cajax9_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax9_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax9_bajos.Name = "cajax9_bajos"
        Me.cajax9_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax9_bajos.TabIndex = 970
        '
        'cajay15_bajos
        '
        Me.cajay15_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay15_bajos.DecimalPlaces = 2
        Me.cajay15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay15_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay15_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay15_bajos.Location = New System.Drawing.Point(102, 395)
        Me.cajay15_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay15_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay15_bajos.Name = "cajay15_bajos"
        Me.cajay15_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay15_bajos.TabIndex = 1050
        '
        'cajay7_bajos
        '
        Me.cajay7_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay7_bajos.DecimalPlaces = 2
        Me.cajay7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay7_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay7_bajos.Location = New System.Drawing.Point(102, 178)
        Me.cajay7_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay7_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay7_bajos.Name = "cajay7_bajos"
        Me.cajay7_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay7_bajos.TabIndex = 978
        '
        'cajay16_bajos
        '
        Me.cajay16_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay16_bajos.DecimalPlaces = 2
        Me.cajay16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay16_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay16_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay16_bajos.Location = New System.Drawing.Point(102, 424)
        Me.cajay16_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay16_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay16_bajos.Name = "cajay16_bajos"
        Me.cajay16_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay16_bajos.TabIndex = 1051
        '
        'cajay8_bajos
        '
        Me.cajay8_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay8_bajos.DecimalPlaces = 2
        Me.cajay8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay8_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay8_bajos.Location = New System.Drawing.Point(102, 206)
        Me.cajay8_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay8_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay8_bajos.Name = "cajay8_bajos"
        Me.cajay8_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay8_bajos.TabIndex = 979
        '
        'cajay11_bajos
        '
        Me.cajay11_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay11_bajos.DecimalPlaces = 2
        Me.cajay11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay11_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay11_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay11_bajos.Location = New System.Drawing.Point(102, 290)
        Me.cajay11_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay11_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay11_bajos.Name = "cajay11_bajos"
        Me.cajay11_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay11_bajos.TabIndex = 1046
        '
        'cajay6_bajos
        '
        Me.cajay6_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay6_bajos.DecimalPlaces = 2
        Me.cajay6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay6_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay6_bajos.Location = New System.Drawing.Point(102, 153)
        Me.cajay6_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay6_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay6_bajos.Name = "cajay6_bajos"
        Me.cajay6_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay6_bajos.TabIndex = 977
        '
        'cajay12_bajos
        '
        Me.cajay12_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay12_bajos.DecimalPlaces = 2
        Me.cajay12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay12_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay12_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay12_bajos.Location = New System.Drawing.Point(102, 316)
        Me.cajay12_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay12_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay12_bajos.Name = "cajay12_bajos"
        Me.cajay12_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay12_bajos.TabIndex = 1047
        '
        'cajay5_bajos
        '
        Me.cajay5_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay5_bajos.DecimalPlaces = 2
        Me.cajay5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay5_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay5_bajos.Location = New System.Drawing.Point(102, 127)
        Me.cajay5_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay5_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay5_bajos.Name = "cajay5_bajos"
        Me.cajay5_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay5_bajos.TabIndex = 976
        '
        'cajay14_bajos
        '
        Me.cajay14_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay14_bajos.DecimalPlaces = 2
        Me.cajay14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay14_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay14_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay14_bajos.Location = New System.Drawing.Point(102, 369)
        Me.cajay14_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay14_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay14_bajos.Name = "cajay14_bajos"
        Me.cajay14_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay14_bajos.TabIndex = 1049
        '
        'cajay4_bajos
        '
        Me.cajay4_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay4_bajos.DecimalPlaces = 2
        Me.cajay4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay4_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay4_bajos.Location = New System.Drawing.Point(102, 100)
        Me.cajay4_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay4_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay4_bajos.Name = "cajay4_bajos"
        Me.cajay4_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay4_bajos.TabIndex = 975
        '
        'cajay13_bajos
        '
        Me.cajay13_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay13_bajos.DecimalPlaces = 2
        Me.cajay13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay13_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay13_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay13_bajos.Location = New System.Drawing.Point(102, 341)
        Me.cajay13_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay13_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay13_bajos.Name = "cajay13_bajos"
        Me.cajay13_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay13_bajos.TabIndex = 1048
        '
        'cajay3_bajos
        '
        Me.cajay3_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay3_bajos.DecimalPlaces = 2
        Me.cajay3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay3_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay3_bajos.Location = New System.Drawing.Point(102, 74)
        Me.cajay3_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay3_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay3_bajos.Name = "cajay3_bajos"
        Me.cajay3_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay3_bajos.TabIndex = 974
        '
        'cajax15_bajos
        '
        Me.cajax15_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax15_bajos.DecimalPlaces = 2
        Me.cajax15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax15_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax15_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax15_bajos.Location = New System.Drawing.Point(3, 395)
        Me.cajax15_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax15_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax15_bajos.Name = "cajax15_bajos"
        Me.cajax15_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax15_bajos.TabIndex = 1044
        '
        'cajay2_bajos
        '
        Me.cajay2_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay2_bajos.DecimalPlaces = 2
        Me.cajay2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay2_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay2_bajos.Location = New System.Drawing.Point(102, 49)
        Me.cajay2_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay2_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay2_bajos.Name = "cajay2_bajos"
        Me.cajay2_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay2_bajos.TabIndex = 973
        '
        'cajax16_bajos
        '
        Me.cajax16_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax16_bajos.DecimalPlaces = 2
        Me.cajax16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax16_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax16_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax16_bajos.Location = New System.Drawing.Point(3, 424)
        Me.cajax16_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax16_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax16_bajos.Name = "cajax16_bajos"
        Me.cajax16_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax16_bajos.TabIndex = 1045
        '
        'cajay1_bajos
        '
        Me.cajay1_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay1_bajos.DecimalPlaces = 2
        Me.cajay1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay1_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay1_bajos.Location = New System.Drawing.Point(102, 23)
        Me.cajay1_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay1_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay1_bajos.Name = "cajay1_bajos"
        Me.cajay1_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay1_bajos.TabIndex = 972
        '
        'cajax11_bajos
        '
        Me.cajax11_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax11_bajos.DecimalPlaces = 2
        Me.cajax11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax11_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax11_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax11_bajos.Location = New System.Drawing.Point(3, 290)
        Me.cajax11_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax11_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax11_bajos.Name = "cajax11_bajos"
        Me.cajax11_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax11_bajos.TabIndex = 1040
        '
        'cajay10_bajos
        '
        Me.cajay10_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay10_bajos.DecimalPlaces = 2
        Me.cajay10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay10_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay10_bajos.Location = New System.Drawing.Point(102, 261)
        Me.cajay10_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay10_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay10_bajos.Name = "cajay10_bajos"
        Me.cajay10_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay10_bajos.TabIndex = 981
        '
        'cajax12_bajos
        '
        Me.cajax12_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax12_bajos.DecimalPlaces = 2
        Me.cajax12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax12_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax12_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax12_bajos.Location = New System.Drawing.Point(3, 316)
        Me.cajax12_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax12_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax12_bajos.Name = "cajax12_bajos"
        Me.cajax12_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax12_bajos.TabIndex = 1041
        '
        'cajay9_bajos
        '
        Me.cajay9_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay9_bajos.DecimalPlaces = 2
        Me.cajay9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay9_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay9_bajos.Location = New System.Drawing.Point(102, 232)
        Me.cajay9_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay9_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay9_bajos.Name = "cajay9_bajos"
        Me.cajay9_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay9_bajos.TabIndex = 980
        '
        'cajax14_bajos
        '
        Me.cajax14_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax14_bajos.DecimalPlaces = 2
        Me.cajax14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax14_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax14_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax14_bajos.Location = New System.Drawing.Point(3, 369)
        Me.cajax14_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax14_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax14_bajos.Name = "cajax14_bajos"
        Me.cajax14_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax14_bajos.TabIndex = 1043
        '
        'rotacion14_bajos
        '
        Me.rotacion14_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion14_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion14_bajos.Location = New System.Drawing.Point(198, 369)
        Me.rotacion14_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion14_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion14_bajos.Name = "rotacion14_bajos"
        Me.rotacion14_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion14_bajos.TabIndex = 1003
        '
        'cajax13_bajos
        '
        Me.cajax13_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax13_bajos.DecimalPlaces = 2
        Me.cajax13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax13_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax13_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax13_bajos.Location = New System.Drawing.Point(3, 341)
        Me.cajax13_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax13_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax13_bajos.Name = "cajax13_bajos"
        Me.cajax13_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax13_bajos.TabIndex = 1042
        '
        'rotacion13_bajos
        '
        Me.rotacion13_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion13_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion13_bajos.Location = New System.Drawing.Point(198, 341)
        Me.rotacion13_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion13_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion13_bajos.Name = "rotacion13_bajos"
        Me.rotacion13_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion13_bajos.TabIndex = 1002
        '
        'rotacion12_bajos
        '
        Me.rotacion12_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion12_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion12_bajos.Location = New System.Drawing.Point(198, 316)
        Me.rotacion12_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion12_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion12_bajos.Name = "rotacion12_bajos"
        Me.rotacion12_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion12_bajos.TabIndex = 1001
        '
        'rotacion11_bajos
        '
        Me.rotacion11_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion11_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion11_bajos.Location = New System.Drawing.Point(198, 290)
        Me.rotacion11_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion11_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion11_bajos.Name = "rotacion11_bajos"
        Me.rotacion11_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion11_bajos.TabIndex = 1000
        '
        'rotacion16_bajos
        '
        Me.rotacion16_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion16_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion16_bajos.Location = New System.Drawing.Point(198, 425)
        Me.rotacion16_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion16_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion16_bajos.Name = "rotacion16_bajos"
        Me.rotacion16_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion16_bajos.TabIndex = 1017
        '
        'rotacion15_bajos
        '
        Me.rotacion15_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion15_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion15_bajos.Location = New System.Drawing.Point(198, 395)
        Me.rotacion15_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion15_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion15_bajos.Name = "rotacion15_bajos"
        Me.rotacion15_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion15_bajos.TabIndex = 1016
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_16)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_15)
        Me.TabPage2.Controls.Add(Me.delay7_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_14)
        Me.TabPage2.Controls.Add(Me.delay8_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_13)
        Me.TabPage2.Controls.Add(Me.delay6_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_12)
        Me.TabPage2.Controls.Add(Me.delay5_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_11)
        Me.TabPage2.Controls.Add(Me.delay4_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_10)
        Me.TabPage2.Controls.Add(Me.delay3_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_9)
        Me.TabPage2.Controls.Add(Me.delay2_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_8)
        Me.TabPage2.Controls.Add(Me.delay1_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_7)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_6)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_5)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_4)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_3)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_2)
        Me.TabPage2.Controls.Add(Me.delay10_bajos)
        Me.TabPage2.Controls.Add(Me.delay9_bajos)
        Me.TabPage2.Controls.Add(Me.gain16_bajos)
        Me.TabPage2.Controls.Add(Me.gain15_bajos)
        Me.TabPage2.Controls.Add(Me.gain14_bajos)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.gain13_bajos)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.gain12_bajos)
        Me.TabPage2.Controls.Add(Me.gain1_bajos)
        Me.TabPage2.Controls.Add(Me.gain11_bajos)
        Me.TabPage2.Controls.Add(Me.gain2_bajos)
        Me.TabPage2.Controls.Add(Me.gain3_bajos)
        Me.TabPage2.Controls.Add(Me.gain4_bajos)
        Me.TabPage2.Controls.Add(Me.gain5_bajos)
        Me.TabPage2.Controls.Add(Me.gain6_bajos)
        Me.TabPage2.Controls.Add(Me.gain7_bajos)
        Me.TabPage2.Controls.Add(Me.gain8_bajos)
        Me.TabPage2.Controls.Add(Me.gain9_bajos)
        Me.TabPage2.Controls.Add(Me.gain10_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_1)
        Me.TabPage2.Controls.Add(Me.delay13_bajos)
        Me.TabPage2.Controls.Add(Me.delay14_bajos)
        Me.TabPage2.Controls.Add(Me.delay12_bajos)
        Me.TabPage2.Controls.Add(Me.delay15_bajos)
        Me.TabPage2.Controls.Add(Me.delay11_bajos)
        Me.TabPage2.Controls.Add(Me.delay16_bajos)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(280, 508)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Procesamiento"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'elije_modelo_sub_16
        '
        Me.elije_modelo_sub_16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_16.FormattingEnabled = True
        Me.elije_modelo_sub_16.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_16.Location = New System.Drawing.Point(179, 422)
        Me.elije_modelo_sub_16.Name = "elije_modelo_sub_16"
        Me.elije_modelo_sub_16.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_16.TabIndex = 1080
        Me.elije_modelo_sub_16.Tag = "16"
        Me.elije_modelo_sub_16.Text = "LAB-218a"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Green
        Me.Label24.Location = New System.Drawing.Point(18, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 13)
        Me.Label24.TabIndex = 942
        Me.Label24.Text = "Gain (dB)"
        '
        'elije_modelo_sub_15
        '
        Me.elije_modelo_sub_15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_15.FormattingEnabled = True
        Me.elije_modelo_sub_15.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_15.Location = New System.Drawing.Point(179, 395)
        Me.elije_modelo_sub_15.Name = "elije_modelo_sub_15"
        Me.elije_modelo_sub_15.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_15.TabIndex = 1079
        Me.elije_modelo_sub_15.Tag = "15"
        Me.elije_modelo_sub_15.Text = "LAB-218a"
        '
        'delay7_bajos
        '
        Me.delay7_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay7_bajos.DecimalPlaces = 2
        Me.delay7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay7_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay7_bajos.Location = New System.Drawing.Point(93, 177)
        Me.delay7_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay7_bajos.Name = "delay7_bajos"
        Me.delay7_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay7_bajos.TabIndex = 905
        '
        'elije_modelo_sub_14
        '
        Me.elije_modelo_sub_14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_14.FormattingEnabled = True
        Me.elije_modelo_sub_14.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_14.Location = New System.Drawing.Point(179, 366)
        Me.elije_modelo_sub_14.Name = "elije_modelo_sub_14"
        Me.elije_modelo_sub_14.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_14.TabIndex = 1078
        Me.elije_modelo_sub_14.Tag = "14"
        Me.elije_modelo_sub_14.Text = "LAB-218a"
        '
        'delay8_bajos
        '
        Me.delay8_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay8_bajos.DecimalPlaces = 2
        Me.delay8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay8_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay8_bajos.Location = New System.Drawing.Point(93, 205)
        Me.delay8_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay8_bajos.Name = "delay8_bajos"
        Me.delay8_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay8_bajos.TabIndex = 906
        '
        'elije_modelo_sub_13
        '
        Me.elije_modelo_sub_13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_13.FormattingEnabled = True
        Me.elije_modelo_sub_13.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_13.Location = New System.Drawing.Point(179, 340)
        Me.elije_modelo_sub_13.Name = "elije_modelo_sub_13"
        Me.elije_modelo_sub_13.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_13.TabIndex = 1077
        Me.elije_modelo_sub_13.Tag = "13"
        Me.elije_modelo_sub_13.Text = "LAB-218a"
        '
        'delay6_bajos
        '
        Me.delay6_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay6_bajos.DecimalPlaces = 2
        Me.delay6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay6_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay6_bajos.Location = New System.Drawing.Point(93, 152)
        Me.delay6_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay6_bajos.Name = "delay6_bajos"
        Me.delay6_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay6_bajos.TabIndex = 904
        '
        'elije_modelo_sub_12
        '
        Me.elije_modelo_sub_12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_12.FormattingEnabled = True
        Me.elije_modelo_sub_12.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_12.Location = New System.Drawing.Point(179, 313)
        Me.elije_modelo_sub_12.Name = "elije_modelo_sub_12"
        Me.elije_modelo_sub_12.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_12.TabIndex = 1076
        Me.elije_modelo_sub_12.Tag = "12"
        Me.elije_modelo_sub_12.Text = "LAB-218a"
        '
        'delay5_bajos
        '
        Me.delay5_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay5_bajos.DecimalPlaces = 2
        Me.delay5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay5_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay5_bajos.Location = New System.Drawing.Point(93, 126)
        Me.delay5_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay5_bajos.Name = "delay5_bajos"
        Me.delay5_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay5_bajos.TabIndex = 903
        '
        'elije_modelo_sub_11
        '
        Me.elije_modelo_sub_11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_11.FormattingEnabled = True
        Me.elije_modelo_sub_11.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_11.Location = New System.Drawing.Point(179, 287)
        Me.elije_modelo_sub_11.Name = "elije_modelo_sub_11"
        Me.elije_modelo_sub_11.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_11.TabIndex = 1075
        Me.elije_modelo_sub_11.Tag = "11"
        Me.elije_modelo_sub_11.Text = "LAB-218a"
        '
        'delay4_bajos
        '
        Me.delay4_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay4_bajos.DecimalPlaces = 2
        Me.delay4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay4_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay4_bajos.Location = New System.Drawing.Point(93, 99)
        Me.delay4_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay4_bajos.Name = "delay4_bajos"
        Me.delay4_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay4_bajos.TabIndex = 902
        '
        'elije_modelo_sub_10
        '
        Me.elije_modelo_sub_10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_10.FormattingEnabled = True
        Me.elije_modelo_sub_10.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_10.Location = New System.Drawing.Point(179, 259)
        Me.elije_modelo_sub_10.Name = "elije_modelo_sub_10"
        Me.elije_modelo_sub_10.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_10.TabIndex = 1074
        Me.elije_modelo_sub_10.Tag = "10"
        Me.elije_modelo_sub_10.Text = "LAB-218a"
        '
        'delay3_bajos
        '
        Me.delay3_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay3_bajos.DecimalPlaces = 2
        Me.delay3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay3_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay3_bajos.Location = New System.Drawing.Point(93, 73)
        Me.delay3_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay3_bajos.Name = "delay3_bajos"
        Me.delay3_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay3_bajos.TabIndex = 901
        '
        'elije_modelo_sub_9
        '
        Me.elije_modelo_sub_9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_9.FormattingEnabled = True
        Me.elije_modelo_sub_9.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_9.Location = New System.Drawing.Point(179, 231)
        Me.elije_modelo_sub_9.Name = "elije_modelo_sub_9"
        Me.elije_modelo_sub_9.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_9.TabIndex = 1073
        Me.elije_modelo_sub_9.Tag = "9"
        Me.elije_modelo_sub_9.Text = "LAB-218a"
        '
        'delay2_bajos
        '
        Me.delay2_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay2_bajos.DecimalPlaces = 2
        Me.delay2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay2_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay2_bajos.Location = New System.Drawing.Point(93, 48)
        Me.delay2_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay2_bajos.Name = "delay2_bajos"
        Me.delay2_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay2_bajos.TabIndex = 900
        '
        'elije_modelo_sub_8
        '
        Me.elije_modelo_sub_8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_8.FormattingEnabled = True
        Me.elije_modelo_sub_8.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_8.Location = New System.Drawing.Point(179, 202)
        Me.elije_modelo_sub_8.Name = "elije_modelo_sub_8"
        Me.elije_modelo_sub_8.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_8.TabIndex = 1072
        Me.elije_modelo_sub_8.Tag = "8"
        Me.elije_modelo_sub_8.Text = "LAB-218a"
        '
        'delay1_bajos
        '
        Me.delay1_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay1_bajos.DecimalPlaces = 2
        Me.delay1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay1_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay1_bajos.Location = New System.Drawing.Point(93, 22)
        Me.delay1_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay1_bajos.Name = "delay1_bajos"
        Me.delay1_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay1_bajos.TabIndex = 899
        '
        'elije_modelo_sub_7
        '
        Me.elije_modelo_sub_7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_7.FormattingEnabled = True
        Me.elije_modelo_sub_7.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_7.Location = New System.Drawing.Point(179, 176)
        Me.elije_modelo_sub_7.Name = "elije_modelo_sub_7"
        Me.elije_modelo_sub_7.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_7.TabIndex = 1071
        Me.elije_modelo_sub_7.Tag = "7"
        Me.elije_modelo_sub_7.Text = "LAB-218a"
        '
        'elije_modelo_sub_6
        '
        Me.elije_modelo_sub_6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_6.FormattingEnabled = True
        Me.elije_modelo_sub_6.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_6.Location = New System.Drawing.Point(179, 150)
        Me.elije_modelo_sub_6.Name = "elije_modelo_sub_6"
        Me.elije_modelo_sub_6.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_6.TabIndex = 1070
        Me.elije_modelo_sub_6.Tag = "6"
        Me.elije_modelo_sub_6.Text = "LAB-218a"
        '
        'elije_modelo_sub_5
        '
        Me.elije_modelo_sub_5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_5.FormattingEnabled = True
        Me.elije_modelo_sub_5.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_5.Location = New System.Drawing.Point(179, 124)
        Me.elije_modelo_sub_5.Name = "elije_modelo_sub_5"
        Me.elije_modelo_sub_5.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_5.TabIndex = 1069
        Me.elije_modelo_sub_5.Tag = "5"
        Me.elije_modelo_sub_5.Text = "LAB-218a"
        '
        'elije_modelo_sub_4
        '
        Me.elije_modelo_sub_4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_4.FormattingEnabled = True
        Me.elije_modelo_sub_4.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_4.Location = New System.Drawing.Point(179, 100)
        Me.elije_modelo_sub_4.Name = "elije_modelo_sub_4"
        Me.elije_modelo_sub_4.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_4.TabIndex = 1068
        Me.elije_modelo_sub_4.Tag = "4"
        Me.elije_modelo_sub_4.Text = "LAB-218a"
        '
        'elije_modelo_sub_3
        '
        Me.elije_modelo_sub_3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_3.FormattingEnabled = True
        Me.elije_modelo_sub_3.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_3.Location = New System.Drawing.Point(179, 74)
        Me.elije_modelo_sub_3.Name = "elije_modelo_sub_3"
        Me.elije_modelo_sub_3.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_3.TabIndex = 1067
        Me.elije_modelo_sub_3.Tag = "3"
        Me.elije_modelo_sub_3.Text = "LAB-218a"
        '
        'elije_modelo_sub_2
        '
        Me.elije_modelo_sub_2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_2.FormattingEnabled = True
        Me.elije_modelo_sub_2.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_2.Location = New System.Drawing.Point(179, 48)
        Me.elije_modelo_sub_2.Name = "elije_modelo_sub_2"
        Me.elije_modelo_sub_2.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_2.TabIndex = 1066
        Me.elije_modelo_sub_2.Tag = "2"
        Me.elije_modelo_sub_2.Text = "LAB-218a"
        '
        'delay10_bajos
        '
        Me.delay10_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay10_bajos.DecimalPlaces = 2
        Me.delay10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay10_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay10_bajos.Location = New System.Drawing.Point(93, 260)
        Me.delay10_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay10_bajos.Name = "delay10_bajos"
        Me.delay10_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay10_bajos.TabIndex = 922
        '
        'delay9_bajos
        '
        Me.delay9_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay9_bajos.DecimalPlaces = 2
        Me.delay9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay9_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay9_bajos.Location = New System.Drawing.Point(93, 231)
        Me.delay9_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay9_bajos.Name = "delay9_bajos"
        Me.delay9_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay9_bajos.TabIndex = 921
        '
        'gain16_bajos
        '
        Me.gain16_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain16_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain16_bajos.Location = New System.Drawing.Point(6, 423)
        Me.gain16_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain16_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain16_bajos.Name = "gain16_bajos"
        Me.gain16_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain16_bajos.TabIndex = 1033
        '
        'gain15_bajos
        '
        Me.gain15_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain15_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain15_bajos.Location = New System.Drawing.Point(6, 394)
        Me.gain15_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain15_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain15_bajos.Name = "gain15_bajos"
        Me.gain15_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain15_bajos.TabIndex = 1032
        '
        'gain14_bajos
        '
        Me.gain14_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain14_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain14_bajos.Location = New System.Drawing.Point(6, 366)
        Me.gain14_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain14_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain14_bajos.Name = "gain14_bajos"
        Me.gain14_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain14_bajos.TabIndex = 1031
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Green
        Me.Label36.Location = New System.Drawing.Point(100, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 13)
        Me.Label36.TabIndex = 928
        Me.Label36.Text = "Delay(ms)"
        '
        'gain13_bajos
        '
        Me.gain13_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain13_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain13_bajos.Location = New System.Drawing.Point(6, 340)
        Me.gain13_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain13_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain13_bajos.Name = "gain13_bajos"
        Me.gain13_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain13_bajos.TabIndex = 1030
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(199, 9)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 13)
        Me.Label34.TabIndex = 930
        Me.Label34.Text = "Modelo"
        '
        'gain12_bajos
        '
        Me.gain12_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain12_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain12_bajos.Location = New System.Drawing.Point(6, 315)
        Me.gain12_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain12_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain12_bajos.Name = "gain12_bajos"
        Me.gain12_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain12_bajos.TabIndex = 1029
        '
        'gain1_bajos
        '
        Me.gain1_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain1_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain1_bajos.Location = New System.Drawing.Point(6, 23)
        Me.gain1_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain1_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain1_bajos.Name = "gain1_bajos"
        Me.gain1_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain1_bajos.TabIndex = 941
        '
        'gain11_bajos
        '
        Me.gain11_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain11_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain11_bajos.Location = New System.Drawing.Point(6, 289)
        Me.gain11_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain11_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain11_bajos.Name = "gain11_bajos"
        Me.gain11_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain11_bajos.TabIndex = 1028
        '
        'gain2_bajos
        '
        Me.gain2_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain2_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain2_bajos.Location = New System.Drawing.Point(6, 49)
        Me.gain2_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain2_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain2_bajos.Name = "gain2_bajos"
        Me.gain2_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain2_bajos.TabIndex = 943
        '
        'gain3_bajos
        '
        Me.gain3_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain3_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain3_bajos.Location = New System.Drawing.Point(6, 74)
        Me.gain3_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain3_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain3_bajos.Name = "gain3_bajos"
        Me.gain3_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain3_bajos.TabIndex = 944
        '
        'gain4_bajos
        '
        Me.gain4_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain4_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain4_bajos.Location = New System.Drawing.Point(6, 100)
        Me.gain4_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain4_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain4_bajos.Name = "gain4_bajos"
        Me.gain4_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain4_bajos.TabIndex = 945
        '
        'gain5_bajos
        '
        Me.gain5_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain5_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain5_bajos.Location = New System.Drawing.Point(6, 126)
        Me.gain5_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain5_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain5_bajos.Name = "gain5_bajos"
        Me.gain5_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain5_bajos.TabIndex = 946
        '
        'gain6_bajos
        '
        Me.gain6_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain6_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain6_bajos.Location = New System.Drawing.Point(6, 152)
        Me.gain6_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain6_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain6_bajos.Name = "gain6_bajos"
        Me.gain6_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain6_bajos.TabIndex = 947
        '
        'gain7_bajos
        '
        Me.gain7_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain7_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain7_bajos.Location = New System.Drawing.Point(6, 177)
        Me.gain7_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain7_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain7_bajos.Name = "gain7_bajos"
        Me.gain7_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain7_bajos.TabIndex = 948
        '
        'gain8_bajos
        '
        Me.gain8_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain8_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain8_bajos.Location = New System.Drawing.Point(6, 203)
        Me.gain8_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain8_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain8_bajos.Name = "gain8_bajos"
        Me.gain8_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain8_bajos.TabIndex = 949
        '
        'gain9_bajos
        '
        Me.gain9_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain9_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain9_bajos.Location = New System.Drawing.Point(6, 231)
        Me.gain9_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain9_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain9_bajos.Name = "gain9_bajos"
        Me.gain9_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain9_bajos.TabIndex = 950
        '
        'gain10_bajos
        '
        Me.gain10_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain10_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain10_bajos.Location = New System.Drawing.Point(6, 260)
        Me.gain10_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain10_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain10_bajos.Name = "gain10_bajos"
        Me.gain10_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain10_bajos.TabIndex = 951
        '
        'elije_modelo_sub_1
        '
        Me.elije_modelo_sub_1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_1.FormattingEnabled = True
        Me.elije_modelo_sub_1.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_1.Location = New System.Drawing.Point(179, 22)
        Me.elije_modelo_sub_1.Name = "elije_modelo_sub_1"
        Me.elije_modelo_sub_1.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_1.TabIndex = 982
        Me.elije_modelo_sub_1.Tag = "1"
        Me.elije_modelo_sub_1.Text = "LAB-218a"
        '
        'delay13_bajos
        '
        Me.delay13_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay13_bajos.DecimalPlaces = 2
        Me.delay13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay13_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay13_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay13_bajos.Location = New System.Drawing.Point(93, 340)
        Me.delay13_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay13_bajos.Name = "delay13_bajos"
        Me.delay13_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay13_bajos.TabIndex = 1006
        '
        'delay14_bajos
        '
        Me.delay14_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay14_bajos.DecimalPlaces = 2
        Me.delay14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay14_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay14_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay14_bajos.Location = New System.Drawing.Point(93, 368)
        Me.delay14_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay14_bajos.Name = "delay14_bajos"
        Me.delay14_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay14_bajos.TabIndex = 1007
        '
        'delay12_bajos
        '
        Me.delay12_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay12_bajos.DecimalPlaces = 2
        Me.delay12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay12_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay12_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay12_bajos.Location = New System.Drawing.Point(93, 315)
        Me.delay12_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay12_bajos.Name = "delay12_bajos"
        Me.delay12_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay12_bajos.TabIndex = 1005
        '
        'delay15_bajos
        '
        Me.delay15_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay15_bajos.DecimalPlaces = 2
        Me.delay15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay15_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay15_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay15_bajos.Location = New System.Drawing.Point(93, 394)
        Me.delay15_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay15_bajos.Name = "delay15_bajos"
        Me.delay15_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay15_bajos.TabIndex = 1018
        '
        'delay11_bajos
        '
        Me.delay11_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay11_bajos.DecimalPlaces = 2
        Me.delay11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay11_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay11_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay11_bajos.Location = New System.Drawing.Point(93, 289)
        Me.delay11_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay11_bajos.Name = "delay11_bajos"
        Me.delay11_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay11_bajos.TabIndex = 1004
        '
        'delay16_bajos
        '
        Me.delay16_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay16_bajos.DecimalPlaces = 2
        Me.delay16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay16_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay16_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay16_bajos.Location = New System.Drawing.Point(93, 423)
        Me.delay16_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay16_bajos.Name = "delay16_bajos"
        Me.delay16_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay16_bajos.TabIndex = 1019
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(3, 9)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(54, 22)
        Me.Label72.TabIndex = 1058
        Me.Label72.Text = "Subs"
        '
        'mute16_bajos
        '
        Me.mute16_bajos.Image = My.Resources.Resources.mute2
        Me.mute16_bajos.Location = New System.Drawing.Point(64, 487)
        Me.mute16_bajos.Name = "mute16_bajos"
        Me.mute16_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute16_bajos.TabIndex = 1039
        Me.mute16_bajos.UseVisualStyleBackColor = True
        '
        'mute15_bajos
        '
        Me.mute15_bajos.Image = My.Resources.Resources.mute2
        Me.mute15_bajos.Location = New System.Drawing.Point(64, 460)
        Me.mute15_bajos.Name = "mute15_bajos"
        Me.mute15_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute15_bajos.TabIndex = 1038
        Me.mute15_bajos.UseVisualStyleBackColor = True
        '
        'mute14_bajos
        '
        Me.mute14_bajos.Image = My.Resources.Resources.mute2
        Me.mute14_bajos.Location = New System.Drawing.Point(64, 431)
        Me.mute14_bajos.Name = "mute14_bajos"
        Me.mute14_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute14_bajos.TabIndex = 1037
        Me.mute14_bajos.UseVisualStyleBackColor = True
        '
        'mute13_bajos
        '
        Me.mute13_bajos.Image = My.Resources.Resources.mute2
        Me.mute13_bajos.Location = New System.Drawing.Point(64, 404)
        Me.mute13_bajos.Name = "mute13_bajos"
        Me.mute13_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute13_bajos.TabIndex = 1036
        Me.mute13_bajos.UseVisualStyleBackColor = True
        '
        'mute12_bajos
        '
        Me.mute12_bajos.Image = My.Resources.Resources.mute2
        Me.mute12_bajos.Location = New System.Drawing.Point(64, 379)
        Me.mute12_bajos.Name = "mute12_bajos"
        Me.mute12_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute12_bajos.TabIndex = 1035
        Me.mute12_bajos.UseVisualStyleBackColor = True
        '
        'mute11_bajos
        '
        Me.mute11_bajos.Image = My.Resources.Resources.mute2
        Me.mute11_bajos.Location = New System.Drawing.Point(64, 353)
        Me.mute11_bajos.Name = "mute11_bajos"
        Me.mute11_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute11_bajos.TabIndex = 1034
        Me.mute11_bajos.UseVisualStyleBackColor = True
        '
        'fase16_bajos
        '
        Me.fase16_bajos.Image = My.Resources.Resources.desactivada
        Me.fase16_bajos.Location = New System.Drawing.Point(87, 487)
        Me.fase16_bajos.Name = "fase16_bajos"
        Me.fase16_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase16_bajos.TabIndex = 1027
        Me.fase16_bajos.UseVisualStyleBackColor = True
        '
        'fase15_bajos
        '
        Me.fase15_bajos.Image = My.Resources.Resources.desactivada
        Me.fase15_bajos.Location = New System.Drawing.Point(87, 459)
        Me.fase15_bajos.Name = "fase15_bajos"
        Me.fase15_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase15_bajos.TabIndex = 1026
        Me.fase15_bajos.UseVisualStyleBackColor = True
        '
        'fase14_bajos
        '
        Me.fase14_bajos.Image = My.Resources.Resources.desactivada
        Me.fase14_bajos.Location = New System.Drawing.Point(87, 431)
        Me.fase14_bajos.Name = "fase14_bajos"
        Me.fase14_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase14_bajos.TabIndex = 1025
        Me.fase14_bajos.UseVisualStyleBackColor = True
        '
        'set2
        '
        Me.set2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set2.Location = New System.Drawing.Point(4, 112)
        Me.set2.Name = "set2"
        Me.set2.Size = New System.Drawing.Size(34, 22)
        Me.set2.TabIndex = 890
        Me.set2.Text = "2"
        Me.set2.UseVisualStyleBackColor = True
        '
        'fase13_bajos
        '
        Me.fase13_bajos.Image = My.Resources.Resources.desactivada
        Me.fase13_bajos.Location = New System.Drawing.Point(87, 404)
        Me.fase13_bajos.Name = "fase13_bajos"
        Me.fase13_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase13_bajos.TabIndex = 1024
        Me.fase13_bajos.UseVisualStyleBackColor = True
        '
        'fase12_bajos
        '
        Me.fase12_bajos.Image = My.Resources.Resources.desactivada
        Me.fase12_bajos.Location = New System.Drawing.Point(87, 379)
        Me.fase12_bajos.Name = "fase12_bajos"
        Me.fase12_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase12_bajos.TabIndex = 1023
        Me.fase12_bajos.UseVisualStyleBackColor = True
        '
        'fase11_bajos
        '
        Me.fase11_bajos.Image = My.Resources.Resources.desactivada
        Me.fase11_bajos.Location = New System.Drawing.Point(87, 353)
        Me.fase11_bajos.Name = "fase11_bajos"
        Me.fase11_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase11_bajos.TabIndex = 1022
        Me.fase11_bajos.UseVisualStyleBackColor = True
        '
        'set4
        '
        Me.set4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set4.Location = New System.Drawing.Point(4, 162)
        Me.set4.Name = "set4"
        Me.set4.Size = New System.Drawing.Size(34, 22)
        Me.set4.TabIndex = 889
        Me.set4.Text = "4"
        Me.set4.UseVisualStyleBackColor = True
        '
        'mute10_bajos
        '
        Me.mute10_bajos.Image = My.Resources.Resources.mute2
        Me.mute10_bajos.Location = New System.Drawing.Point(64, 324)
        Me.mute10_bajos.Name = "mute10_bajos"
        Me.mute10_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute10_bajos.TabIndex = 961
        Me.mute10_bajos.UseVisualStyleBackColor = True
        '
        'mute9_bajos
        '
        Me.mute9_bajos.Image = My.Resources.Resources.mute2
        Me.mute9_bajos.Location = New System.Drawing.Point(64, 297)
        Me.mute9_bajos.Name = "mute9_bajos"
        Me.mute9_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute9_bajos.TabIndex = 960
        Me.mute9_bajos.UseVisualStyleBackColor = True
        '
        'mute8_bajos
        '
        Me.mute8_bajos.Image = My.Resources.Resources.mute2
        Me.mute8_bajos.Location = New System.Drawing.Point(64, 268)
        Me.mute8_bajos.Name = "mute8_bajos"
        Me.mute8_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute8_bajos.TabIndex = 959
        Me.mute8_bajos.UseVisualStyleBackColor = True
        '
        'set5
        '
        Me.set5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set5.Location = New System.Drawing.Point(4, 188)
        Me.set5.Name = "set5"
        Me.set5.Size = New System.Drawing.Size(34, 22)
        Me.set5.TabIndex = 888
        Me.set5.Text = "5"
        Me.set5.UseVisualStyleBackColor = True
        '
        'mute7_bajos
        '
        Me.mute7_bajos.Image = My.Resources.Resources.mute2
        Me.mute7_bajos.Location = New System.Drawing.Point(64, 241)
        Me.mute7_bajos.Name = "mute7_bajos"
        Me.mute7_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute7_bajos.TabIndex = 958
        Me.mute7_bajos.UseVisualStyleBackColor = True
        '
        'mute6_bajos
        '
        Me.mute6_bajos.Image = My.Resources.Resources.mute2
        Me.mute6_bajos.Location = New System.Drawing.Point(64, 216)
        Me.mute6_bajos.Name = "mute6_bajos"
        Me.mute6_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute6_bajos.TabIndex = 957
        Me.mute6_bajos.UseVisualStyleBackColor = True
        '
        'mute5_bajos
        '
        Me.mute5_bajos.Image = My.Resources.Resources.mute2
        Me.mute5_bajos.Location = New System.Drawing.Point(64, 190)
        Me.mute5_bajos.Name = "mute5_bajos"
        Me.mute5_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute5_bajos.TabIndex = 956
        Me.mute5_bajos.UseVisualStyleBackColor = True
        '
        'set6
        '
        Me.set6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set6.Location = New System.Drawing.Point(4, 214)
        Me.set6.Name = "set6"
        Me.set6.Size = New System.Drawing.Size(34, 22)
        Me.set6.TabIndex = 887
        Me.set6.Text = "6"
        Me.set6.UseVisualStyleBackColor = True
        '
        'mute4_bajos
        '
        Me.mute4_bajos.Image = My.Resources.Resources.mute2
        Me.mute4_bajos.Location = New System.Drawing.Point(64, 164)
        Me.mute4_bajos.Name = "mute4_bajos"
        Me.mute4_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute4_bajos.TabIndex = 955
        Me.mute4_bajos.UseVisualStyleBackColor = True
        '
        'mute3_bajos
        '
        Me.mute3_bajos.Image = My.Resources.Resources.mute2
        Me.mute3_bajos.Location = New System.Drawing.Point(64, 137)
        Me.mute3_bajos.Name = "mute3_bajos"
        Me.mute3_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute3_bajos.TabIndex = 954
        Me.mute3_bajos.UseVisualStyleBackColor = True
        '
        'mute2_bajos
        '
        Me.mute2_bajos.Image = My.Resources.Resources.mute2
        Me.mute2_bajos.Location = New System.Drawing.Point(64, 112)
        Me.mute2_bajos.Name = "mute2_bajos"
        Me.mute2_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute2_bajos.TabIndex = 953
        Me.mute2_bajos.UseVisualStyleBackColor = True
        '
        'set7
        '
        Me.set7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set7.Location = New System.Drawing.Point(4, 241)
        Me.set7.Name = "set7"
        Me.set7.Size = New System.Drawing.Size(34, 22)
        Me.set7.TabIndex = 886
        Me.set7.Text = "7"
        Me.set7.UseVisualStyleBackColor = True
        '
        'mute1_bajos
        '
        Me.mute1_bajos.Image = My.Resources.Resources.mute2
        Me.mute1_bajos.Location = New System.Drawing.Point(64, 86)
        Me.mute1_bajos.Name = "mute1_bajos"
        Me.mute1_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute1_bajos.TabIndex = 952
        Me.mute1_bajos.UseVisualStyleBackColor = True
        '
        'fase10_bajos
        '
        Me.fase10_bajos.Image = My.Resources.Resources.desactivada
        Me.fase10_bajos.Location = New System.Drawing.Point(87, 324)
        Me.fase10_bajos.Name = "fase10_bajos"
        Me.fase10_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase10_bajos.TabIndex = 940
        Me.fase10_bajos.UseVisualStyleBackColor = True
        '
        'fase9_bajos
        '
        Me.fase9_bajos.Image = My.Resources.Resources.desactivada
        Me.fase9_bajos.Location = New System.Drawing.Point(87, 296)
        Me.fase9_bajos.Name = "fase9_bajos"
        Me.fase9_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase9_bajos.TabIndex = 939
        Me.fase9_bajos.UseVisualStyleBackColor = True
        '
        'set8
        '
        Me.set8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set8.Location = New System.Drawing.Point(4, 268)
        Me.set8.Name = "set8"
        Me.set8.Size = New System.Drawing.Size(34, 22)
        Me.set8.TabIndex = 885
        Me.set8.Text = "8"
        Me.set8.UseVisualStyleBackColor = True
        '
        'fase8_bajos
        '
        Me.fase8_bajos.Image = My.Resources.Resources.desactivada
        Me.fase8_bajos.Location = New System.Drawing.Point(87, 268)
        Me.fase8_bajos.Name = "fase8_bajos"
        Me.fase8_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase8_bajos.TabIndex = 938
        Me.fase8_bajos.UseVisualStyleBackColor = True
        '
        'fase7_bajos
        '
        Me.fase7_bajos.Image = My.Resources.Resources.desactivada
        Me.fase7_bajos.Location = New System.Drawing.Point(87, 241)
        Me.fase7_bajos.Name = "fase7_bajos"
        Me.fase7_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase7_bajos.TabIndex = 937
        Me.fase7_bajos.UseVisualStyleBackColor = True
        '
        'fase6_bajos
        '
        Me.fase6_bajos.Image = My.Resources.Resources.desactivada
        Me.fase6_bajos.Location = New System.Drawing.Point(87, 216)
        Me.fase6_bajos.Name = "fase6_bajos"
        Me.fase6_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase6_bajos.TabIndex = 936
        Me.fase6_bajos.UseVisualStyleBackColor = True
        '
        'set3
        '
        Me.set3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set3.Location = New System.Drawing.Point(4, 137)
        Me.set3.Name = "set3"
        Me.set3.Size = New System.Drawing.Size(34, 22)
        Me.set3.TabIndex = 884
        Me.set3.Text = "3"
        Me.set3.UseVisualStyleBackColor = True
        '
        'fase5_bajos
        '
        Me.fase5_bajos.Image = My.Resources.Resources.desactivada
        Me.fase5_bajos.Location = New System.Drawing.Point(87, 190)
        Me.fase5_bajos.Name = "fase5_bajos"
        Me.fase5_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase5_bajos.TabIndex = 935
        Me.fase5_bajos.UseVisualStyleBackColor = True
        '
        'fase4_bajos
        '
        Me.fase4_bajos.Image = My.Resources.Resources.desactivada
        Me.fase4_bajos.Location = New System.Drawing.Point(87, 164)
        Me.fase4_bajos.Name = "fase4_bajos"
        Me.fase4_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase4_bajos.TabIndex = 934
        Me.fase4_bajos.UseVisualStyleBackColor = True
        '
        'fase3_bajos
        '
        Me.fase3_bajos.Image = My.Resources.Resources.desactivada
        Me.fase3_bajos.Location = New System.Drawing.Point(87, 137)
        Me.fase3_bajos.Name = "fase3_bajos"
        Me.fase3_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase3_bajos.TabIndex = 933
        Me.fase3_bajos.UseVisualStyleBackColor = True
        '
        'set1
        '
        Me.set1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set1.Location = New System.Drawing.Point(4, 86)
        Me.set1.Name = "set1"
        Me.set1.Size = New System.Drawing.Size(34, 22)
        Me.set1.TabIndex = 876
        Me.set1.Text = "1"
        Me.set1.UseVisualStyleBackColor = True
        '
        'fase2_bajos
        '
        Me.fase2_bajos.Image = My.Resources.Resources.desactivada
        Me.fase2_bajos.Location = New System.Drawing.Point(87, 112)
        Me.fase2_bajos.Name = "fase2_bajos"
        Me.fase2_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase2_bajos.TabIndex = 932
        Me.fase2_bajos.UseVisualStyleBackColor = True
        '
        'fase1_bajos
        '
        Me.fase1_bajos.Image = My.Resources.Resources.desactivada
        Me.fase1_bajos.Location = New System.Drawing.Point(87, 86)
        Me.fase1_bajos.Name = "fase1_bajos"
        Me.fase1_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase1_bajos.TabIndex = 931
        Me.fase1_bajos.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(6, 71)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(19, 13)
        Me.Label41.TabIndex = 925
        Me.Label41.Text = "Nº"
        '
        'set10
        '
        Me.set10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set10.Location = New System.Drawing.Point(4, 324)
        Me.set10.Name = "set10"
        Me.set10.Size = New System.Drawing.Size(34, 22)
        Me.set10.TabIndex = 918
        Me.set10.Text = "10"
        Me.set10.UseVisualStyleBackColor = True
        '
        'set13
        '
        Me.set13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set13.Location = New System.Drawing.Point(4, 404)
        Me.set13.Name = "set13"
        Me.set13.Size = New System.Drawing.Size(34, 22)
        Me.set13.TabIndex = 997
        Me.set13.Text = "13"
        Me.set13.UseVisualStyleBackColor = True
        '
        'set15
        '
        Me.set15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set15.Location = New System.Drawing.Point(4, 458)
        Me.set15.Name = "set15"
        Me.set15.Size = New System.Drawing.Size(34, 22)
        Me.set15.TabIndex = 1013
        Me.set15.Text = "15"
        Me.set15.UseVisualStyleBackColor = True
        '
        'set12
        '
        Me.set12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set12.Location = New System.Drawing.Point(4, 377)
        Me.set12.Name = "set12"
        Me.set12.Size = New System.Drawing.Size(34, 22)
        Me.set12.TabIndex = 998
        Me.set12.Text = "12"
        Me.set12.UseVisualStyleBackColor = True
        '
        'set14
        '
        Me.set14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set14.Location = New System.Drawing.Point(4, 431)
        Me.set14.Name = "set14"
        Me.set14.Size = New System.Drawing.Size(34, 22)
        Me.set14.TabIndex = 996
        Me.set14.Text = "14"
        Me.set14.UseVisualStyleBackColor = True
        '
        'set9
        '
        Me.set9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set9.Location = New System.Drawing.Point(4, 295)
        Me.set9.Name = "set9"
        Me.set9.Size = New System.Drawing.Size(34, 22)
        Me.set9.TabIndex = 916
        Me.set9.Text = "9"
        Me.set9.UseVisualStyleBackColor = True
        '
        'set11
        '
        Me.set11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set11.Location = New System.Drawing.Point(4, 351)
        Me.set11.Name = "set11"
        Me.set11.Size = New System.Drawing.Size(34, 22)
        Me.set11.TabIndex = 999
        Me.set11.Text = "11"
        Me.set11.UseVisualStyleBackColor = True
        '
        'set16
        '
        Me.set16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set16.Location = New System.Drawing.Point(4, 487)
        Me.set16.Name = "set16"
        Me.set16.Size = New System.Drawing.Size(34, 22)
        Me.set16.TabIndex = 1015
        Me.set16.Text = "16"
        Me.set16.UseVisualStyleBackColor = True
        '
        'ControlSubBajos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panelsubbajos)
        Me.Name = "ControlSubBajos"
        Me.Size = New System.Drawing.Size(661, 434)
        Me.Panelsubbajos.ResumeLayout(False)
        Me.Panelsubbajos.PerformLayout()
        CType(Me.gain_master_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_master_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.rotacion8_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion7_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion6_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion5_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion4_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion3_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion2_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion1_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion10_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion9_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax7_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax8_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax6_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax5_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax4_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax3_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax2_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax1_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax10_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax9_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay15_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay7_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay16_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay8_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay11_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay6_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay12_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay5_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay14_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay4_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay13_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay3_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax15_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay2_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax16_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay1_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax11_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay10_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax12_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay9_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax14_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion14_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax13_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion13_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion12_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion11_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion16_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion15_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.delay7_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay8_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay6_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay5_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay4_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay3_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay2_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay1_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay10_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay9_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain16_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain15_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain14_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain13_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain12_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain1_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain11_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain2_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain3_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain4_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain5_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain6_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain7_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain8_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain9_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain10_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay13_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay14_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay12_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay15_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay11_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay16_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
