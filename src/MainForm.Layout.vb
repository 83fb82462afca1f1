Option Strict On
Option Explicit On

Imports System
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Button18 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.CMRunButton = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.RAMPreservedLabel = New System.Windows.Forms.Label
        Me.RAMPreserveButton = New System.Windows.Forms.Button
        Me.RAMPictureBox = New System.Windows.Forms.PictureBox
        Me.RAMClearButton = New System.Windows.Forms.Button
        Me.RAMMainHelpButton = New System.Windows.Forms.Button
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.RAMErrorLabel = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.RAMPreInterventionButton = New System.Windows.Forms.Button
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RAMInitialConditionsButton = New System.Windows.Forms.Button
        Me.RAMUnemploymentTextBox = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.RAMGrowthMoneySupplyTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.RAMInterventionButton = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.RAMGrowthMoneySupplyNewTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RAMHelpParametersButton = New System.Windows.Forms.Button
        Me.RAMCTextBox = New System.Windows.Forms.TextBox
        Me.RAMATextBox = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.RAMHelpOptionButton = New System.Windows.Forms.Button
        Me.RAMAdaptiveRadioButton = New System.Windows.Forms.RadioButton
        Me.RAMRationalRadioButton = New System.Windows.Forms.RadioButton
        Me.RAMRunButton = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.RAMPrecisionTerminateTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.RAMFinalInflationTextBox = New System.Windows.Forms.TextBox
        Me.RAMFinalIncomeGrowthTextBox = New System.Windows.Forms.TextBox
        Me.RAMFinalUnemploymentTextBox = New System.Windows.Forms.TextBox
        Me.RAMFinalButton = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.RAMIMInflationTextBox = New System.Windows.Forms.TextBox
        Me.RAMIMIncomeGrowthResultTextBox = New System.Windows.Forms.TextBox
        Me.RAMIMUnemploymentResultTextBox = New System.Windows.Forms.TextBox
        Me.RAMImmediateButton = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.RAMGroupBox = New System.Windows.Forms.GroupBox
        Me.RAMInfoRichTextBox = New System.Windows.Forms.RichTextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.KMPictureBox = New System.Windows.Forms.PictureBox
        Me.KMHelpPriceButton = New System.Windows.Forms.Button
        Me.KMClearButton = New System.Windows.Forms.Button
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.KMLRPriceTextBox = New System.Windows.Forms.TextBox
        Me.KMLRIncomeTextBox = New System.Windows.Forms.TextBox
        Me.KMLRInflationTextBox = New System.Windows.Forms.TextBox
        Me.KMLRInterestTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.KMVolatilityFinalTextBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.KMScaledIncomeFinalTextBox = New System.Windows.Forms.TextBox
        Me.KMIncomeFinalTextBox = New System.Windows.Forms.TextBox
        Me.KMInflationFinalTextBox = New System.Windows.Forms.TextBox
        Me.KMInterestFinalTextBox = New System.Windows.Forms.TextBox
        Me.KMHelpFinalButton = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.KMPeriodsTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.KMVolatilityIMTextBox = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.KMScaledIncomeIMTextBox = New System.Windows.Forms.TextBox
        Me.KMIncomeIMTextBox = New System.Windows.Forms.TextBox
        Me.KMInflationIMTextBox = New System.Windows.Forms.TextBox
        Me.KMInterestIMTextBox = New System.Windows.Forms.TextBox
        Me.KMHelpImmediateButton = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.KMMoneySupplyTextBox = New System.Windows.Forms.TextBox
        Me.KMHelpChangesButton = New System.Windows.Forms.Button
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.KMKUpDown = New System.Windows.Forms.NumericUpDown
        Me.KMCoefficientsHelpButton = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.KMTerminateUpDown = New System.Windows.Forms.NumericUpDown
        Me.KMSpeedTextBox = New System.Windows.Forms.TextBox
        Me.KMATextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.KMHelpScaleButton = New System.Windows.Forms.Button
        Me.KMScale1000RadioButton = New System.Windows.Forms.RadioButton
        Me.KMScale100RadioButton = New System.Windows.Forms.RadioButton
        Me.KMRunButton = New System.Windows.Forms.Button
        Me.KMErrorLabel = New System.Windows.Forms.Label
        Me.KMInfoGroupBox = New System.Windows.Forms.GroupBox
        Me.RAMSystemFailureButton = New System.Windows.Forms.Button
        Me.KMInfoRichTextBox = New System.Windows.Forms.RichTextBox
        Me.KMSuppressTextCheckBox = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.PreservedTabPage = New System.Windows.Forms.TabPage
        Me.ExpectionsGroupBox = New System.Windows.Forms.GroupBox
        Me.RestoreRAMButton = New System.Windows.Forms.Button
        Me.RAMPreservedRichTextBox = New System.Windows.Forms.RichTextBox
        Me.RAMPreservedPictureBox = New System.Windows.Forms.PictureBox
        Me.ExitButton = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.RAMGroupBox.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.KMKUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KMTerminateUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.KMInfoGroupBox.SuspendLayout()
        Me.PreservedTabPage.SuspendLayout()
        Me.ExpectionsGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.PreservedTabPage)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(856, 470)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox17)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.CMRunButton)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(848, 441)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Classical Model"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(632, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(8, 280)
        Me.Label27.TabIndex = 15
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(432, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(8, 280)
        Me.Label25.TabIndex = 14
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button19)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.RadioButton19)
        Me.GroupBox9.Controls.Add(Me.RadioButton18)
        Me.GroupBox9.Controls.Add(Me.TextBox21)
        Me.GroupBox9.Location = New System.Drawing.Point(448, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(152, 104)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Change in Money Supply"
        '
        'Button19
        '
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Location = New System.Drawing.Point(120, 72)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(24, 23)
        Me.Button19.TabIndex = 4
        Me.Button19.Text = "?"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(16, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 24)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Amount?"
        '
        'RadioButton19
        '
        Me.RadioButton19.Location = New System.Drawing.Point(16, 80)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(72, 16)
        Me.RadioButton19.TabIndex = 2
        Me.RadioButton19.Text = "Decrease"
        '
        'RadioButton18
        '
        Me.RadioButton18.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(72, 16)
        Me.RadioButton18.TabIndex = 1
        Me.RadioButton18.Text = "Increase"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(80, 24)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(40, 20)
        Me.TextBox21.TabIndex = 0
        Me.TextBox21.Text = ""
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextBox20)
        Me.GroupBox17.Controls.Add(Me.TextBox19)
        Me.GroupBox17.Controls.Add(Me.Label24)
        Me.GroupBox17.Controls.Add(Me.Label23)
        Me.GroupBox17.Location = New System.Drawing.Point(248, 8)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(176, 80)
        Me.GroupBox17.TabIndex = 12
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Variables"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(104, 48)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(64, 20)
        Me.TextBox20.TabIndex = 3
        Me.TextBox20.Text = ""
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(104, 16)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(64, 20)
        Me.TextBox19.TabIndex = 2
        Me.TextBox19.Text = ""
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(16, 56)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 16)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Price Level"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(16, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 16)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Money Supply"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox27)
        Me.GroupBox10.Controls.Add(Me.TextBox26)
        Me.GroupBox10.Controls.Add(Me.TextBox25)
        Me.GroupBox10.Controls.Add(Me.TextBox24)
        Me.GroupBox10.Controls.Add(Me.TextBox23)
        Me.GroupBox10.Controls.Add(Me.TextBox22)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.GroupBox10.Controls.Add(Me.Label29)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.Label22)
        Me.GroupBox10.Controls.Add(Me.Label21)
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.Controls.Add(Me.Button18)
        Me.GroupBox10.Location = New System.Drawing.Point(672, 8)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(168, 272)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Results"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(96, 184)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(64, 20)
        Me.TextBox27.TabIndex = 20
        Me.TextBox27.Text = ""
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(96, 152)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(64, 20)
        Me.TextBox26.TabIndex = 19
        Me.TextBox26.Text = ""
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(96, 120)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(64, 20)
        Me.TextBox25.TabIndex = 18
        Me.TextBox25.Text = ""
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(96, 88)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(64, 20)
        Me.TextBox24.TabIndex = 17
        Me.TextBox24.Text = ""
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(96, 56)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(64, 20)
        Me.TextBox23.TabIndex = 16
        Me.TextBox23.Text = ""
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(96, 24)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(64, 20)
        Me.TextBox22.TabIndex = 15
        Me.TextBox22.Text = ""
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(16, 184)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 23)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "Price Level"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(16, 152)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 23)
        Me.Label29.TabIndex = 13
        Me.Label29.Text = "Inflation"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(16, 120)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 23)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "Interest"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(16, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 23)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "Income"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(16, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 23)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Employment"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 23)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Wages"
        '
        'Button18
        '
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Location = New System.Drawing.Point(136, 240)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(24, 23)
        Me.Button18.TabIndex = 8
        Me.Button18.Text = "?"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button7)
        Me.GroupBox6.Controls.Add(Me.RadioButton15)
        Me.GroupBox6.Controls.Add(Me.RadioButton14)
        Me.GroupBox6.Location = New System.Drawing.Point(128, 104)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(112, 88)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Money Demand"
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(80, 56)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 23)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "?"
        '
        'RadioButton15
        '
        Me.RadioButton15.Checked = True
        Me.RadioButton15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton15.Location = New System.Drawing.Point(16, 64)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(64, 16)
        Me.RadioButton15.TabIndex = 1
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "Velocity"
        '
        'RadioButton14
        '
        Me.RadioButton14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton14.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(80, 32)
        Me.RadioButton14.TabIndex = 0
        Me.RadioButton14.Text = "Liquidity Preference"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button6)
        Me.GroupBox5.Controls.Add(Me.RadioButton13)
        Me.GroupBox5.Controls.Add(Me.RadioButton12)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(112, 88)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Employment"
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(80, 56)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 23)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "?"
        '
        'RadioButton13
        '
        Me.RadioButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton13.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton13.TabIndex = 1
        Me.RadioButton13.Text = "Wages"
        '
        'RadioButton12
        '
        Me.RadioButton12.Checked = True
        Me.RadioButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton12.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(72, 24)
        Me.RadioButton12.TabIndex = 0
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "D && S"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton11)
        Me.GroupBox4.Controls.Add(Me.RadioButton10)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Location = New System.Drawing.Point(128, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(112, 88)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Money Supply"
        '
        'RadioButton11
        '
        Me.RadioButton11.Checked = True
        Me.RadioButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton11.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(72, 24)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Currency"
        '
        'RadioButton10
        '
        Me.RadioButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton10.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(56, 24)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.Text = "OMO"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(80, 56)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(24, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "?"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.RadioButton9)
        Me.GroupBox3.Controls.Add(Me.RadioButton8)
        Me.GroupBox3.Controls.Add(Me.RadioButton7)
        Me.GroupBox3.Location = New System.Drawing.Point(248, 104)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(112, 120)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Wealth Effect"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(80, 88)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "?"
        '
        'RadioButton9
        '
        Me.RadioButton9.Checked = True
        Me.RadioButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton9.Location = New System.Drawing.Point(16, 88)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(56, 24)
        Me.RadioButton9.TabIndex = 2
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "None"
        '
        'RadioButton8
        '
        Me.RadioButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton8.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(56, 24)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.Text = "Bonds"
        '
        'RadioButton7
        '
        Me.RadioButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton7.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(72, 24)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.Text = "Standard"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(112, 168)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Financing"
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(80, 128)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(24, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "?"
        '
        'RadioButton6
        '
        Me.RadioButton6.Checked = True
        Me.RadioButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton6.Location = New System.Drawing.Point(16, 128)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(56, 24)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "None"
        '
        'RadioButton5
        '
        Me.RadioButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton5.Location = New System.Drawing.Point(16, 88)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(72, 24)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "Currency"
        '
        'RadioButton4
        '
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(56, 24)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "Taxes"
        '
        'RadioButton3
        '
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(56, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Bonds"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(128, 200)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(112, 72)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Anticipation"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(80, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 24)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "?"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Full"
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(16, 48)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "None"
        '
        'CMRunButton
        '
        Me.CMRunButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CMRunButton.Location = New System.Drawing.Point(448, 120)
        Me.CMRunButton.Name = "CMRunButton"
        Me.CMRunButton.Size = New System.Drawing.Size(152, 152)
        Me.CMRunButton.TabIndex = 4
        Me.CMRunButton.Text = "GO!"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.GroupBox25)
        Me.TabPage2.Controls.Add(Me.GroupBox24)
        Me.TabPage2.Controls.Add(Me.GroupBox22)
        Me.TabPage2.Controls.Add(Me.GroupBox20)
        Me.TabPage2.Controls.Add(Me.RAMGroupBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(848, 441)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Expectations Model"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.RAMPreservedLabel)
        Me.GroupBox25.Controls.Add(Me.RAMPreserveButton)
        Me.GroupBox25.Controls.Add(Me.RAMPictureBox)
        Me.GroupBox25.Controls.Add(Me.RAMClearButton)
        Me.GroupBox25.Controls.Add(Me.RAMMainHelpButton)
        Me.GroupBox25.Location = New System.Drawing.Point(254, 2)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(358, 262)
        Me.GroupBox25.TabIndex = 25
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Graph of National Income Growth Rate vs Time "
        '
        'RAMPreservedLabel
        '
        Me.RAMPreservedLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.RAMPreservedLabel.Location = New System.Drawing.Point(96, 234)
        Me.RAMPreservedLabel.Name = "RAMPreservedLabel"
        Me.RAMPreservedLabel.Size = New System.Drawing.Size(122, 18)
        Me.RAMPreservedLabel.TabIndex = 18
        Me.RAMPreservedLabel.Text = "Preserved!"
        Me.RAMPreservedLabel.Visible = False
        '
        'RAMPreserveButton
        '
        Me.RAMPreserveButton.BackColor = System.Drawing.Color.Lavender
        Me.RAMPreserveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMPreserveButton.Location = New System.Drawing.Point(226, 230)
        Me.RAMPreserveButton.Name = "RAMPreserveButton"
        Me.RAMPreserveButton.Size = New System.Drawing.Size(60, 24)
        Me.RAMPreserveButton.TabIndex = 17
        Me.RAMPreserveButton.Text = "Preserve"
        '
        'RAMPictureBox
        '
        Me.RAMPictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.RAMPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMPictureBox.Location = New System.Drawing.Point(8, 20)
        Me.RAMPictureBox.Name = "RAMPictureBox"
        Me.RAMPictureBox.Size = New System.Drawing.Size(344, 204)
        Me.RAMPictureBox.TabIndex = 16
        Me.RAMPictureBox.TabStop = False
        '
        'RAMClearButton
        '
        Me.RAMClearButton.BackColor = System.Drawing.Color.Lavender
        Me.RAMClearButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMClearButton.Location = New System.Drawing.Point(292, 230)
        Me.RAMClearButton.Name = "RAMClearButton"
        Me.RAMClearButton.Size = New System.Drawing.Size(60, 24)
        Me.RAMClearButton.TabIndex = 4
        Me.RAMClearButton.Text = "Clear"
        '
        'RAMMainHelpButton
        '
        Me.RAMMainHelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMMainHelpButton.Location = New System.Drawing.Point(10, 230)
        Me.RAMMainHelpButton.Name = "RAMMainHelpButton"
        Me.RAMMainHelpButton.Size = New System.Drawing.Size(48, 24)
        Me.RAMMainHelpButton.TabIndex = 14
        Me.RAMMainHelpButton.Text = "?"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.RAMErrorLabel)
        Me.GroupBox24.Controls.Add(Me.GroupBox21)
        Me.GroupBox24.Controls.Add(Me.GroupBox8)
        Me.GroupBox24.Controls.Add(Me.GroupBox18)
        Me.GroupBox24.Controls.Add(Me.GroupBox7)
        Me.GroupBox24.Controls.Add(Me.GroupBox19)
        Me.GroupBox24.Controls.Add(Me.RAMRunButton)
        Me.GroupBox24.Controls.Add(Me.Label7)
        Me.GroupBox24.Controls.Add(Me.RAMPrecisionTerminateTextBox)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(240, 428)
        Me.GroupBox24.TabIndex = 24
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Model Inputs"
        '
        'RAMErrorLabel
        '
        Me.RAMErrorLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.RAMErrorLabel.Location = New System.Drawing.Point(12, 384)
        Me.RAMErrorLabel.Name = "RAMErrorLabel"
        Me.RAMErrorLabel.Size = New System.Drawing.Size(126, 38)
        Me.RAMErrorLabel.TabIndex = 21
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox21.Controls.Add(Me.TextBox34)
        Me.GroupBox21.Controls.Add(Me.RAMPreInterventionButton)
        Me.GroupBox21.Controls.Add(Me.TextBox30)
        Me.GroupBox21.Controls.Add(Me.Label43)
        Me.GroupBox21.Controls.Add(Me.Label42)
        Me.GroupBox21.Location = New System.Drawing.Point(10, 274)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(224, 88)
        Me.GroupBox21.TabIndex = 20
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Pre Intervention State of Economy"
        '
        'TextBox34
        '
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox34.Location = New System.Drawing.Point(120, 56)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(56, 20)
        Me.TextBox34.TabIndex = 25
        Me.TextBox34.Text = "0"
        '
        'RAMPreInterventionButton
        '
        Me.RAMPreInterventionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMPreInterventionButton.Location = New System.Drawing.Point(194, 58)
        Me.RAMPreInterventionButton.Name = "RAMPreInterventionButton"
        Me.RAMPreInterventionButton.Size = New System.Drawing.Size(24, 23)
        Me.RAMPreInterventionButton.TabIndex = 24
        Me.RAMPreInterventionButton.Text = "?"
        '
        'TextBox30
        '
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox30.Location = New System.Drawing.Point(120, 24)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(56, 20)
        Me.TextBox30.TabIndex = 2
        Me.TextBox30.Text = "0"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(16, 56)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(48, 23)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Inflation"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(16, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 23)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Growth of Income"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox8.Controls.Add(Me.RAMInitialConditionsButton)
        Me.GroupBox8.Controls.Add(Me.RAMUnemploymentTextBox)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.RAMGrowthMoneySupplyTextBox)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 114)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(222, 90)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Initial Conditions"
        '
        'RAMInitialConditionsButton
        '
        Me.RAMInitialConditionsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMInitialConditionsButton.Location = New System.Drawing.Point(192, 58)
        Me.RAMInitialConditionsButton.Name = "RAMInitialConditionsButton"
        Me.RAMInitialConditionsButton.Size = New System.Drawing.Size(24, 23)
        Me.RAMInitialConditionsButton.TabIndex = 23
        Me.RAMInitialConditionsButton.Text = "?"
        '
        'RAMUnemploymentTextBox
        '
        Me.RAMUnemploymentTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMUnemploymentTextBox.Location = New System.Drawing.Point(104, 60)
        Me.RAMUnemploymentTextBox.Name = "RAMUnemploymentTextBox"
        Me.RAMUnemploymentTextBox.Size = New System.Drawing.Size(64, 20)
        Me.RAMUnemploymentTextBox.TabIndex = 19
        Me.RAMUnemploymentTextBox.Text = "4"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(16, 56)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(80, 28)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Long Run Unemployment"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(16, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 28)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "Growth of Money Supply"
        '
        'RAMGrowthMoneySupplyTextBox
        '
        Me.RAMGrowthMoneySupplyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMGrowthMoneySupplyTextBox.Location = New System.Drawing.Point(104, 24)
        Me.RAMGrowthMoneySupplyTextBox.Name = "RAMGrowthMoneySupplyTextBox"
        Me.RAMGrowthMoneySupplyTextBox.Size = New System.Drawing.Size(64, 20)
        Me.RAMGrowthMoneySupplyTextBox.TabIndex = 16
        Me.RAMGrowthMoneySupplyTextBox.Text = "3"
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox18.Controls.Add(Me.RAMInterventionButton)
        Me.GroupBox18.Controls.Add(Me.Label36)
        Me.GroupBox18.Controls.Add(Me.RAMGrowthMoneySupplyNewTextBox)
        Me.GroupBox18.Location = New System.Drawing.Point(10, 208)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(222, 64)
        Me.GroupBox18.TabIndex = 2
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Government Intervention"
        '
        'RAMInterventionButton
        '
        Me.RAMInterventionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMInterventionButton.Location = New System.Drawing.Point(192, 32)
        Me.RAMInterventionButton.Name = "RAMInterventionButton"
        Me.RAMInterventionButton.Size = New System.Drawing.Size(24, 23)
        Me.RAMInterventionButton.TabIndex = 24
        Me.RAMInterventionButton.Text = "?"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(14, 23)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(94, 33)
        Me.Label36.TabIndex = 21
        Me.Label36.Text = "New Growth of Money Supply"
        '
        'RAMGrowthMoneySupplyNewTextBox
        '
        Me.RAMGrowthMoneySupplyNewTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMGrowthMoneySupplyNewTextBox.Location = New System.Drawing.Point(110, 26)
        Me.RAMGrowthMoneySupplyNewTextBox.Name = "RAMGrowthMoneySupplyNewTextBox"
        Me.RAMGrowthMoneySupplyNewTextBox.Size = New System.Drawing.Size(64, 20)
        Me.RAMGrowthMoneySupplyNewTextBox.TabIndex = 20
        Me.RAMGrowthMoneySupplyNewTextBox.Text = "1"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox7.Controls.Add(Me.RAMHelpParametersButton)
        Me.GroupBox7.Controls.Add(Me.RAMCTextBox)
        Me.GroupBox7.Controls.Add(Me.RAMATextBox)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(112, 88)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Parameters"
        '
        'RAMHelpParametersButton
        '
        Me.RAMHelpParametersButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMHelpParametersButton.Location = New System.Drawing.Point(84, 56)
        Me.RAMHelpParametersButton.Name = "RAMHelpParametersButton"
        Me.RAMHelpParametersButton.Size = New System.Drawing.Size(24, 23)
        Me.RAMHelpParametersButton.TabIndex = 22
        Me.RAMHelpParametersButton.Text = "?"
        '
        'RAMCTextBox
        '
        Me.RAMCTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMCTextBox.Location = New System.Drawing.Point(34, 56)
        Me.RAMCTextBox.Name = "RAMCTextBox"
        Me.RAMCTextBox.Size = New System.Drawing.Size(48, 20)
        Me.RAMCTextBox.TabIndex = 21
        Me.RAMCTextBox.Text = "0.4"
        '
        'RAMATextBox
        '
        Me.RAMATextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMATextBox.Location = New System.Drawing.Point(34, 24)
        Me.RAMATextBox.Name = "RAMATextBox"
        Me.RAMATextBox.Size = New System.Drawing.Size(48, 20)
        Me.RAMATextBox.TabIndex = 20
        Me.RAMATextBox.Text = "0.5"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(10, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 23)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "c"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(10, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 23)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "a"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox19.Controls.Add(Me.RAMHelpOptionButton)
        Me.GroupBox19.Controls.Add(Me.RAMAdaptiveRadioButton)
        Me.GroupBox19.Controls.Add(Me.RAMRationalRadioButton)
        Me.GroupBox19.Location = New System.Drawing.Point(124, 20)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(106, 88)
        Me.GroupBox19.TabIndex = 18
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Expectations"
        '
        'RAMHelpOptionButton
        '
        Me.RAMHelpOptionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMHelpOptionButton.Location = New System.Drawing.Point(76, 56)
        Me.RAMHelpOptionButton.Name = "RAMHelpOptionButton"
        Me.RAMHelpOptionButton.Size = New System.Drawing.Size(24, 23)
        Me.RAMHelpOptionButton.TabIndex = 23
        Me.RAMHelpOptionButton.Text = "?"
        '
        'RAMAdaptiveRadioButton
        '
        Me.RAMAdaptiveRadioButton.Checked = True
        Me.RAMAdaptiveRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMAdaptiveRadioButton.Location = New System.Drawing.Point(6, 24)
        Me.RAMAdaptiveRadioButton.Name = "RAMAdaptiveRadioButton"
        Me.RAMAdaptiveRadioButton.Size = New System.Drawing.Size(72, 24)
        Me.RAMAdaptiveRadioButton.TabIndex = 1
        Me.RAMAdaptiveRadioButton.TabStop = True
        Me.RAMAdaptiveRadioButton.Text = "Adaptive"
        '
        'RAMRationalRadioButton
        '
        Me.RAMRationalRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMRationalRadioButton.Location = New System.Drawing.Point(6, 56)
        Me.RAMRationalRadioButton.Name = "RAMRationalRadioButton"
        Me.RAMRationalRadioButton.Size = New System.Drawing.Size(64, 24)
        Me.RAMRationalRadioButton.TabIndex = 0
        Me.RAMRationalRadioButton.Text = "Rational"
        '
        'RAMRunButton
        '
        Me.RAMRunButton.BackColor = System.Drawing.Color.Lavender
        Me.RAMRunButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMRunButton.Location = New System.Drawing.Point(144, 394)
        Me.RAMRunButton.Name = "RAMRunButton"
        Me.RAMRunButton.Size = New System.Drawing.Size(90, 26)
        Me.RAMRunButton.TabIndex = 16
        Me.RAMRunButton.Text = "Run Model"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(26, 366)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 16)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Terminate Condition"
        '
        'RAMPrecisionTerminateTextBox
        '
        Me.RAMPrecisionTerminateTextBox.Location = New System.Drawing.Point(156, 364)
        Me.RAMPrecisionTerminateTextBox.MaxLength = 7
        Me.RAMPrecisionTerminateTextBox.Name = "RAMPrecisionTerminateTextBox"
        Me.RAMPrecisionTerminateTextBox.Size = New System.Drawing.Size(78, 20)
        Me.RAMPrecisionTerminateTextBox.TabIndex = 22
        Me.RAMPrecisionTerminateTextBox.Text = "0.001"
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox22.Controls.Add(Me.RAMFinalInflationTextBox)
        Me.GroupBox22.Controls.Add(Me.RAMFinalIncomeGrowthTextBox)
        Me.GroupBox22.Controls.Add(Me.RAMFinalUnemploymentTextBox)
        Me.GroupBox22.Controls.Add(Me.RAMFinalButton)
        Me.GroupBox22.Controls.Add(Me.Label44)
        Me.GroupBox22.Controls.Add(Me.Label45)
        Me.GroupBox22.Controls.Add(Me.Label46)
        Me.GroupBox22.Controls.Add(Me.Label47)
        Me.GroupBox22.Location = New System.Drawing.Point(492, 276)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(222, 120)
        Me.GroupBox22.TabIndex = 21
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Final Results"
        '
        'RAMFinalInflationTextBox
        '
        Me.RAMFinalInflationTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.RAMFinalInflationTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMFinalInflationTextBox.ForeColor = System.Drawing.Color.Blue
        Me.RAMFinalInflationTextBox.Location = New System.Drawing.Point(116, 88)
        Me.RAMFinalInflationTextBox.Name = "RAMFinalInflationTextBox"
        Me.RAMFinalInflationTextBox.ReadOnly = True
        Me.RAMFinalInflationTextBox.Size = New System.Drawing.Size(64, 20)
        Me.RAMFinalInflationTextBox.TabIndex = 28
        Me.RAMFinalInflationTextBox.Text = ""
        '
        'RAMFinalIncomeGrowthTextBox
        '
        Me.RAMFinalIncomeGrowthTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.RAMFinalIncomeGrowthTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMFinalIncomeGrowthTextBox.ForeColor = System.Drawing.Color.Blue
        Me.RAMFinalIncomeGrowthTextBox.Location = New System.Drawing.Point(116, 56)
        Me.RAMFinalIncomeGrowthTextBox.Name = "RAMFinalIncomeGrowthTextBox"
        Me.RAMFinalIncomeGrowthTextBox.ReadOnly = True
        Me.RAMFinalIncomeGrowthTextBox.Size = New System.Drawing.Size(64, 20)
        Me.RAMFinalIncomeGrowthTextBox.TabIndex = 27
        Me.RAMFinalIncomeGrowthTextBox.Text = ""
        '
        'RAMFinalUnemploymentTextBox
        '
        Me.RAMFinalUnemploymentTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.RAMFinalUnemploymentTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMFinalUnemploymentTextBox.ForeColor = System.Drawing.Color.Blue
        Me.RAMFinalUnemploymentTextBox.Location = New System.Drawing.Point(116, 24)
        Me.RAMFinalUnemploymentTextBox.Name = "RAMFinalUnemploymentTextBox"
        Me.RAMFinalUnemploymentTextBox.ReadOnly = True
        Me.RAMFinalUnemploymentTextBox.Size = New System.Drawing.Size(64, 20)
        Me.RAMFinalUnemploymentTextBox.TabIndex = 26
        Me.RAMFinalUnemploymentTextBox.Text = ""
        '
        'RAMFinalButton
        '
        Me.RAMFinalButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMFinalButton.Location = New System.Drawing.Point(186, 86)
        Me.RAMFinalButton.Name = "RAMFinalButton"
        Me.RAMFinalButton.Size = New System.Drawing.Size(24, 23)
        Me.RAMFinalButton.TabIndex = 25
        Me.RAMFinalButton.Text = "?"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(16, 208)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(144, 48)
        Me.Label44.TabIndex = 3
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(16, 88)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 23)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "Inflation"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(16, 56)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 23)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "Growth of Income"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(16, 24)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(80, 23)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Unemployment"
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox20.Controls.Add(Me.RAMIMInflationTextBox)
        Me.GroupBox20.Controls.Add(Me.RAMIMIncomeGrowthResultTextBox)
        Me.GroupBox20.Controls.Add(Me.RAMIMUnemploymentResultTextBox)
        Me.GroupBox20.Controls.Add(Me.RAMImmediateButton)
        Me.GroupBox20.Controls.Add(Me.Label41)
        Me.GroupBox20.Controls.Add(Me.Label40)
        Me.GroupBox20.Controls.Add(Me.Label39)
        Me.GroupBox20.Controls.Add(Me.Label38)
        Me.GroupBox20.Location = New System.Drawing.Point(256, 276)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(226, 120)
        Me.GroupBox20.TabIndex = 19
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Immediate Results"
        '
        'RAMIMInflationTextBox
        '
        Me.RAMIMInflationTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.RAMIMInflationTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMIMInflationTextBox.ForeColor = System.Drawing.Color.Blue
        Me.RAMIMInflationTextBox.Location = New System.Drawing.Point(120, 88)
        Me.RAMIMInflationTextBox.Name = "RAMIMInflationTextBox"
        Me.RAMIMInflationTextBox.ReadOnly = True
        Me.RAMIMInflationTextBox.Size = New System.Drawing.Size(64, 20)
        Me.RAMIMInflationTextBox.TabIndex = 28
        Me.RAMIMInflationTextBox.Text = ""
        '
        'RAMIMIncomeGrowthResultTextBox
        '
        Me.RAMIMIncomeGrowthResultTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.RAMIMIncomeGrowthResultTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMIMIncomeGrowthResultTextBox.ForeColor = System.Drawing.Color.Blue
        Me.RAMIMIncomeGrowthResultTextBox.Location = New System.Drawing.Point(120, 56)
        Me.RAMIMIncomeGrowthResultTextBox.Name = "RAMIMIncomeGrowthResultTextBox"
        Me.RAMIMIncomeGrowthResultTextBox.ReadOnly = True
        Me.RAMIMIncomeGrowthResultTextBox.Size = New System.Drawing.Size(64, 20)
        Me.RAMIMIncomeGrowthResultTextBox.TabIndex = 27
        Me.RAMIMIncomeGrowthResultTextBox.Text = ""
        '
        'RAMIMUnemploymentResultTextBox
        '
        Me.RAMIMUnemploymentResultTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.RAMIMUnemploymentResultTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMIMUnemploymentResultTextBox.ForeColor = System.Drawing.Color.Blue
        Me.RAMIMUnemploymentResultTextBox.Location = New System.Drawing.Point(120, 24)
        Me.RAMIMUnemploymentResultTextBox.Name = "RAMIMUnemploymentResultTextBox"
        Me.RAMIMUnemploymentResultTextBox.ReadOnly = True
        Me.RAMIMUnemploymentResultTextBox.Size = New System.Drawing.Size(64, 20)
        Me.RAMIMUnemploymentResultTextBox.TabIndex = 26
        Me.RAMIMUnemploymentResultTextBox.Text = ""
        '
        'RAMImmediateButton
        '
        Me.RAMImmediateButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMImmediateButton.Location = New System.Drawing.Point(190, 86)
        Me.RAMImmediateButton.Name = "RAMImmediateButton"
        Me.RAMImmediateButton.Size = New System.Drawing.Size(24, 23)
        Me.RAMImmediateButton.TabIndex = 25
        Me.RAMImmediateButton.Text = "?"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(16, 208)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(144, 48)
        Me.Label41.TabIndex = 3
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(16, 88)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 23)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "Inflation"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(16, 56)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 23)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "Growth of Income"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(16, 24)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 23)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Unemployment"
        '
        'RAMGroupBox
        '
        Me.RAMGroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RAMGroupBox.Controls.Add(Me.RAMInfoRichTextBox)
        Me.RAMGroupBox.Location = New System.Drawing.Point(620, 2)
        Me.RAMGroupBox.Name = "RAMGroupBox"
        Me.RAMGroupBox.Size = New System.Drawing.Size(216, 262)
        Me.RAMGroupBox.TabIndex = 17
        Me.RAMGroupBox.TabStop = False
        Me.RAMGroupBox.Text = "Period Summary"
        '
        'RAMInfoRichTextBox
        '
        Me.RAMInfoRichTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RAMInfoRichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RAMInfoRichTextBox.Location = New System.Drawing.Point(6, 18)
        Me.RAMInfoRichTextBox.Name = "RAMInfoRichTextBox"
        Me.RAMInfoRichTextBox.ReadOnly = True
        Me.RAMInfoRichTextBox.Size = New System.Drawing.Size(206, 234)
        Me.RAMInfoRichTextBox.TabIndex = 0
        Me.RAMInfoRichTextBox.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.GroupBox26)
        Me.TabPage3.Controls.Add(Me.GroupBox23)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.Controls.Add(Me.KMInfoGroupBox)
        Me.TabPage3.Controls.Add(Me.KMSuppressTextCheckBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(848, 441)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Price Adjustment Model"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.KMPictureBox)
        Me.GroupBox26.Controls.Add(Me.KMHelpPriceButton)
        Me.GroupBox26.Controls.Add(Me.KMClearButton)
        Me.GroupBox26.Location = New System.Drawing.Point(208, 4)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(416, 200)
        Me.GroupBox26.TabIndex = 23
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "GroupBox26"
        '
        'KMPictureBox
        '
        Me.KMPictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.KMPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMPictureBox.Location = New System.Drawing.Point(12, 20)
        Me.KMPictureBox.Name = "KMPictureBox"
        Me.KMPictureBox.Size = New System.Drawing.Size(340, 172)
        Me.KMPictureBox.TabIndex = 19
        Me.KMPictureBox.TabStop = False
        '
        'KMHelpPriceButton
        '
        Me.KMHelpPriceButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMHelpPriceButton.Location = New System.Drawing.Point(358, 144)
        Me.KMHelpPriceButton.Name = "KMHelpPriceButton"
        Me.KMHelpPriceButton.Size = New System.Drawing.Size(54, 24)
        Me.KMHelpPriceButton.TabIndex = 22
        Me.KMHelpPriceButton.Text = "?"
        '
        'KMClearButton
        '
        Me.KMClearButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMClearButton.Location = New System.Drawing.Point(358, 172)
        Me.KMClearButton.Name = "KMClearButton"
        Me.KMClearButton.Size = New System.Drawing.Size(54, 24)
        Me.KMClearButton.TabIndex = 21
        Me.KMClearButton.Text = "Clear"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.KMLRPriceTextBox)
        Me.GroupBox23.Controls.Add(Me.KMLRIncomeTextBox)
        Me.GroupBox23.Controls.Add(Me.KMLRInflationTextBox)
        Me.GroupBox23.Controls.Add(Me.KMLRInterestTextBox)
        Me.GroupBox23.Controls.Add(Me.Button1)
        Me.GroupBox23.Controls.Add(Me.Label5)
        Me.GroupBox23.Controls.Add(Me.Label8)
        Me.GroupBox23.Controls.Add(Me.Label9)
        Me.GroupBox23.Controls.Add(Me.Label35)
        Me.GroupBox23.Location = New System.Drawing.Point(634, 252)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(206, 130)
        Me.GroupBox23.TabIndex = 20
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Long Run Results"
        '
        'KMLRPriceTextBox
        '
        Me.KMLRPriceTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMLRPriceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMLRPriceTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMLRPriceTextBox.Location = New System.Drawing.Point(88, 100)
        Me.KMLRPriceTextBox.Name = "KMLRPriceTextBox"
        Me.KMLRPriceTextBox.ReadOnly = True
        Me.KMLRPriceTextBox.Size = New System.Drawing.Size(62, 20)
        Me.KMLRPriceTextBox.TabIndex = 18
        Me.KMLRPriceTextBox.Text = ""
        '
        'KMLRIncomeTextBox
        '
        Me.KMLRIncomeTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMLRIncomeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMLRIncomeTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMLRIncomeTextBox.Location = New System.Drawing.Point(88, 74)
        Me.KMLRIncomeTextBox.Name = "KMLRIncomeTextBox"
        Me.KMLRIncomeTextBox.ReadOnly = True
        Me.KMLRIncomeTextBox.Size = New System.Drawing.Size(62, 20)
        Me.KMLRIncomeTextBox.TabIndex = 17
        Me.KMLRIncomeTextBox.Text = ""
        '
        'KMLRInflationTextBox
        '
        Me.KMLRInflationTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMLRInflationTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMLRInflationTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMLRInflationTextBox.Location = New System.Drawing.Point(88, 48)
        Me.KMLRInflationTextBox.Name = "KMLRInflationTextBox"
        Me.KMLRInflationTextBox.ReadOnly = True
        Me.KMLRInflationTextBox.Size = New System.Drawing.Size(62, 20)
        Me.KMLRInflationTextBox.TabIndex = 16
        Me.KMLRInflationTextBox.Text = ""
        '
        'KMLRInterestTextBox
        '
        Me.KMLRInterestTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMLRInterestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMLRInterestTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMLRInterestTextBox.Location = New System.Drawing.Point(88, 22)
        Me.KMLRInterestTextBox.Name = "KMLRInterestTextBox"
        Me.KMLRInterestTextBox.ReadOnly = True
        Me.KMLRInterestTextBox.Size = New System.Drawing.Size(62, 20)
        Me.KMLRInterestTextBox.TabIndex = 15
        Me.KMLRInterestTextBox.Text = ""
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(156, 98)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 24)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "?"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 18)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Price"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 18)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Income"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 18)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Inflation"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(6, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 18)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Interest"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PictureBox1)
        Me.GroupBox16.Location = New System.Drawing.Point(226, 388)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(450, 54)
        Me.GroupBox16.TabIndex = 18
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "5 Year Neutrality of Money"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(6, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(440, 32)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label4)
        Me.GroupBox15.Controls.Add(Me.KMVolatilityFinalTextBox)
        Me.GroupBox15.Controls.Add(Me.Label14)
        Me.GroupBox15.Controls.Add(Me.KMScaledIncomeFinalTextBox)
        Me.GroupBox15.Controls.Add(Me.KMIncomeFinalTextBox)
        Me.GroupBox15.Controls.Add(Me.KMInflationFinalTextBox)
        Me.GroupBox15.Controls.Add(Me.KMInterestFinalTextBox)
        Me.GroupBox15.Controls.Add(Me.KMHelpFinalButton)
        Me.GroupBox15.Controls.Add(Me.Label15)
        Me.GroupBox15.Controls.Add(Me.Label16)
        Me.GroupBox15.Controls.Add(Me.Label17)
        Me.GroupBox15.Controls.Add(Me.Label19)
        Me.GroupBox15.Controls.Add(Me.KMPeriodsTextBox)
        Me.GroupBox15.Location = New System.Drawing.Point(416, 210)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(184, 178)
        Me.GroupBox15.TabIndex = 17
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Final Results"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 18)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Total Periods"
        '
        'KMVolatilityFinalTextBox
        '
        Me.KMVolatilityFinalTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMVolatilityFinalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMVolatilityFinalTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMVolatilityFinalTextBox.Location = New System.Drawing.Point(88, 126)
        Me.KMVolatilityFinalTextBox.Name = "KMVolatilityFinalTextBox"
        Me.KMVolatilityFinalTextBox.ReadOnly = True
        Me.KMVolatilityFinalTextBox.Size = New System.Drawing.Size(62, 20)
        Me.KMVolatilityFinalTextBox.TabIndex = 20
        Me.KMVolatilityFinalTextBox.Text = ""
        Me.KMVolatilityFinalTextBox.Visible = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 18)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Volatility"
        Me.Label14.Visible = False
        '
        'KMScaledIncomeFinalTextBox
        '
        Me.KMScaledIncomeFinalTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMScaledIncomeFinalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMScaledIncomeFinalTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMScaledIncomeFinalTextBox.Location = New System.Drawing.Point(88, 100)
        Me.KMScaledIncomeFinalTextBox.Name = "KMScaledIncomeFinalTextBox"
        Me.KMScaledIncomeFinalTextBox.ReadOnly = True
        Me.KMScaledIncomeFinalTextBox.Size = New System.Drawing.Size(62, 20)
        Me.KMScaledIncomeFinalTextBox.TabIndex = 18
        Me.KMScaledIncomeFinalTextBox.Text = ""
        '
        'KMIncomeFinalTextBox
        '
        Me.KMIncomeFinalTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMIncomeFinalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMIncomeFinalTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMIncomeFinalTextBox.Location = New System.Drawing.Point(88, 74)
        Me.KMIncomeFinalTextBox.Name = "KMIncomeFinalTextBox"
        Me.KMIncomeFinalTextBox.ReadOnly = True
        Me.KMIncomeFinalTextBox.Size = New System.Drawing.Size(62, 20)
        Me.KMIncomeFinalTextBox.TabIndex = 17
        Me.KMIncomeFinalTextBox.Text = ""
        '
        'KMInflationFinalTextBox
        '
        Me.KMInflationFinalTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMInflationFinalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMInflationFinalTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMInflationFinalTextBox.Location = New System.Drawing.Point(88, 48)
        Me.KMInflationFinalTextBox.Name = "KMInflationFinalTextBox"
        Me.KMInflationFinalTextBox.ReadOnly = True
        Me.KMInflationFinalTextBox.Size = New System.Drawing.Size(62, 20)
        Me.KMInflationFinalTextBox.TabIndex = 16
        Me.KMInflationFinalTextBox.Text = ""
        '
        'KMInterestFinalTextBox
        '
        Me.KMInterestFinalTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMInterestFinalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMInterestFinalTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMInterestFinalTextBox.Location = New System.Drawing.Point(88, 22)
        Me.KMInterestFinalTextBox.Name = "KMInterestFinalTextBox"
        Me.KMInterestFinalTextBox.ReadOnly = True
        Me.KMInterestFinalTextBox.Size = New System.Drawing.Size(62, 20)
        Me.KMInterestFinalTextBox.TabIndex = 15
        Me.KMInterestFinalTextBox.Text = ""
        '
        'KMHelpFinalButton
        '
        Me.KMHelpFinalButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMHelpFinalButton.Location = New System.Drawing.Point(156, 122)
        Me.KMHelpFinalButton.Name = "KMHelpFinalButton"
        Me.KMHelpFinalButton.Size = New System.Drawing.Size(24, 24)
        Me.KMHelpFinalButton.TabIndex = 14
        Me.KMHelpFinalButton.Text = "?"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(6, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 18)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Scaled Income"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(6, 76)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 18)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Income"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(6, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 18)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Inflation"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(6, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 18)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Interest"
        '
        'KMPeriodsTextBox
        '
        Me.KMPeriodsTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMPeriodsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMPeriodsTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMPeriodsTextBox.Location = New System.Drawing.Point(88, 126)
        Me.KMPeriodsTextBox.Name = "KMPeriodsTextBox"
        Me.KMPeriodsTextBox.ReadOnly = True
        Me.KMPeriodsTextBox.Size = New System.Drawing.Size(62, 20)
        Me.KMPeriodsTextBox.TabIndex = 22
        Me.KMPeriodsTextBox.Text = ""
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.KMVolatilityIMTextBox)
        Me.GroupBox14.Controls.Add(Me.Label18)
        Me.GroupBox14.Controls.Add(Me.KMScaledIncomeIMTextBox)
        Me.GroupBox14.Controls.Add(Me.KMIncomeIMTextBox)
        Me.GroupBox14.Controls.Add(Me.KMInflationIMTextBox)
        Me.GroupBox14.Controls.Add(Me.KMInterestIMTextBox)
        Me.GroupBox14.Controls.Add(Me.KMHelpImmediateButton)
        Me.GroupBox14.Controls.Add(Me.Label13)
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.Label11)
        Me.GroupBox14.Controls.Add(Me.Label10)
        Me.GroupBox14.Location = New System.Drawing.Point(226, 210)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(186, 178)
        Me.GroupBox14.TabIndex = 16
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Immediate Results"
        '
        'KMVolatilityIMTextBox
        '
        Me.KMVolatilityIMTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMVolatilityIMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMVolatilityIMTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMVolatilityIMTextBox.Location = New System.Drawing.Point(88, 126)
        Me.KMVolatilityIMTextBox.Name = "KMVolatilityIMTextBox"
        Me.KMVolatilityIMTextBox.ReadOnly = True
        Me.KMVolatilityIMTextBox.Size = New System.Drawing.Size(64, 20)
        Me.KMVolatilityIMTextBox.TabIndex = 20
        Me.KMVolatilityIMTextBox.Text = ""
        Me.KMVolatilityIMTextBox.Visible = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(6, 128)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 18)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Volatility"
        Me.Label18.Visible = False
        '
        'KMScaledIncomeIMTextBox
        '
        Me.KMScaledIncomeIMTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMScaledIncomeIMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMScaledIncomeIMTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMScaledIncomeIMTextBox.Location = New System.Drawing.Point(88, 100)
        Me.KMScaledIncomeIMTextBox.Name = "KMScaledIncomeIMTextBox"
        Me.KMScaledIncomeIMTextBox.ReadOnly = True
        Me.KMScaledIncomeIMTextBox.Size = New System.Drawing.Size(64, 20)
        Me.KMScaledIncomeIMTextBox.TabIndex = 18
        Me.KMScaledIncomeIMTextBox.Text = ""
        '
        'KMIncomeIMTextBox
        '
        Me.KMIncomeIMTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMIncomeIMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMIncomeIMTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMIncomeIMTextBox.Location = New System.Drawing.Point(88, 74)
        Me.KMIncomeIMTextBox.Name = "KMIncomeIMTextBox"
        Me.KMIncomeIMTextBox.ReadOnly = True
        Me.KMIncomeIMTextBox.Size = New System.Drawing.Size(64, 20)
        Me.KMIncomeIMTextBox.TabIndex = 17
        Me.KMIncomeIMTextBox.Text = ""
        '
        'KMInflationIMTextBox
        '
        Me.KMInflationIMTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMInflationIMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMInflationIMTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMInflationIMTextBox.Location = New System.Drawing.Point(88, 48)
        Me.KMInflationIMTextBox.Name = "KMInflationIMTextBox"
        Me.KMInflationIMTextBox.ReadOnly = True
        Me.KMInflationIMTextBox.Size = New System.Drawing.Size(64, 20)
        Me.KMInflationIMTextBox.TabIndex = 16
        Me.KMInflationIMTextBox.Text = ""
        '
        'KMInterestIMTextBox
        '
        Me.KMInterestIMTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KMInterestIMTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMInterestIMTextBox.ForeColor = System.Drawing.Color.Blue
        Me.KMInterestIMTextBox.Location = New System.Drawing.Point(88, 22)
        Me.KMInterestIMTextBox.Name = "KMInterestIMTextBox"
        Me.KMInterestIMTextBox.ReadOnly = True
        Me.KMInterestIMTextBox.Size = New System.Drawing.Size(64, 20)
        Me.KMInterestIMTextBox.TabIndex = 15
        Me.KMInterestIMTextBox.Text = ""
        '
        'KMHelpImmediateButton
        '
        Me.KMHelpImmediateButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMHelpImmediateButton.Location = New System.Drawing.Point(156, 122)
        Me.KMHelpImmediateButton.Name = "KMHelpImmediateButton"
        Me.KMHelpImmediateButton.Size = New System.Drawing.Size(24, 24)
        Me.KMHelpImmediateButton.TabIndex = 14
        Me.KMHelpImmediateButton.Text = "?"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 102)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 18)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Scaled Income"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 18)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Income"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 18)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Inflation"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 18)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Interest"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label37)
        Me.GroupBox12.Controls.Add(Me.KMMoneySupplyTextBox)
        Me.GroupBox12.Controls.Add(Me.KMHelpChangesButton)
        Me.GroupBox12.Controls.Add(Me.GroupBox11)
        Me.GroupBox12.Controls.Add(Me.GroupBox13)
        Me.GroupBox12.Controls.Add(Me.KMRunButton)
        Me.GroupBox12.Controls.Add(Me.KMErrorLabel)
        Me.GroupBox12.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(174, 420)
        Me.GroupBox12.TabIndex = 15
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Model Inputs"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(12, 22)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(134, 16)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "Money Supply Change"
        '
        'KMMoneySupplyTextBox
        '
        Me.KMMoneySupplyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMMoneySupplyTextBox.Location = New System.Drawing.Point(14, 40)
        Me.KMMoneySupplyTextBox.MaxLength = 3
        Me.KMMoneySupplyTextBox.Name = "KMMoneySupplyTextBox"
        Me.KMMoneySupplyTextBox.Size = New System.Drawing.Size(64, 20)
        Me.KMMoneySupplyTextBox.TabIndex = 13
        Me.KMMoneySupplyTextBox.Text = "10"
        '
        'KMHelpChangesButton
        '
        Me.KMHelpChangesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMHelpChangesButton.Location = New System.Drawing.Point(88, 40)
        Me.KMHelpChangesButton.Name = "KMHelpChangesButton"
        Me.KMHelpChangesButton.Size = New System.Drawing.Size(24, 23)
        Me.KMHelpChangesButton.TabIndex = 10
        Me.KMHelpChangesButton.Text = "?"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.KMKUpDown)
        Me.GroupBox11.Controls.Add(Me.KMCoefficientsHelpButton)
        Me.GroupBox11.Controls.Add(Me.Label6)
        Me.GroupBox11.Controls.Add(Me.KMTerminateUpDown)
        Me.GroupBox11.Controls.Add(Me.KMSpeedTextBox)
        Me.GroupBox11.Controls.Add(Me.KMATextBox)
        Me.GroupBox11.Controls.Add(Me.Label3)
        Me.GroupBox11.Controls.Add(Me.Label2)
        Me.GroupBox11.Controls.Add(Me.Label1)
        Me.GroupBox11.Location = New System.Drawing.Point(10, 74)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(152, 152)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Coefficients"
        '
        'KMKUpDown
        '
        Me.KMKUpDown.BackColor = System.Drawing.Color.White
        Me.KMKUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMKUpDown.Location = New System.Drawing.Point(68, 26)
        Me.KMKUpDown.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.KMKUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.KMKUpDown.Name = "KMKUpDown"
        Me.KMKUpDown.ReadOnly = True
        Me.KMKUpDown.Size = New System.Drawing.Size(52, 20)
        Me.KMKUpDown.TabIndex = 16
        Me.KMKUpDown.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'KMCoefficientsHelpButton
        '
        Me.KMCoefficientsHelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMCoefficientsHelpButton.Location = New System.Drawing.Point(122, 120)
        Me.KMCoefficientsHelpButton.Name = "KMCoefficientsHelpButton"
        Me.KMCoefficientsHelpButton.Size = New System.Drawing.Size(24, 23)
        Me.KMCoefficientsHelpButton.TabIndex = 15
        Me.KMCoefficientsHelpButton.Text = "?"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 24)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Terminate"
        '
        'KMTerminateUpDown
        '
        Me.KMTerminateUpDown.BackColor = System.Drawing.Color.White
        Me.KMTerminateUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMTerminateUpDown.Location = New System.Drawing.Point(66, 120)
        Me.KMTerminateUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.KMTerminateUpDown.Name = "KMTerminateUpDown"
        Me.KMTerminateUpDown.ReadOnly = True
        Me.KMTerminateUpDown.Size = New System.Drawing.Size(52, 20)
        Me.KMTerminateUpDown.TabIndex = 10
        Me.KMTerminateUpDown.Value = New Decimal(New Integer() {85, 0, 0, 0})
        '
        'KMSpeedTextBox
        '
        Me.KMSpeedTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMSpeedTextBox.Location = New System.Drawing.Point(66, 88)
        Me.KMSpeedTextBox.MaxLength = 5
        Me.KMSpeedTextBox.Name = "KMSpeedTextBox"
        Me.KMSpeedTextBox.Size = New System.Drawing.Size(48, 20)
        Me.KMSpeedTextBox.TabIndex = 5
        Me.KMSpeedTextBox.Text = "0.5"
        '
        'KMATextBox
        '
        Me.KMATextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMATextBox.Location = New System.Drawing.Point(66, 56)
        Me.KMATextBox.MaxLength = 5
        Me.KMATextBox.Name = "KMATextBox"
        Me.KMATextBox.Size = New System.Drawing.Size(48, 20)
        Me.KMATextBox.TabIndex = 4
        Me.KMATextBox.Text = "0.5"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Speed"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "a"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "k"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.KMHelpScaleButton)
        Me.GroupBox13.Controls.Add(Me.KMScale1000RadioButton)
        Me.GroupBox13.Controls.Add(Me.KMScale100RadioButton)
        Me.GroupBox13.Location = New System.Drawing.Point(12, 234)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(152, 74)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Scale"
        '
        'KMHelpScaleButton
        '
        Me.KMHelpScaleButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMHelpScaleButton.Location = New System.Drawing.Point(120, 42)
        Me.KMHelpScaleButton.Name = "KMHelpScaleButton"
        Me.KMHelpScaleButton.Size = New System.Drawing.Size(24, 24)
        Me.KMHelpScaleButton.TabIndex = 13
        Me.KMHelpScaleButton.Text = "?"
        '
        'KMScale1000RadioButton
        '
        Me.KMScale1000RadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMScale1000RadioButton.Location = New System.Drawing.Point(16, 48)
        Me.KMScale1000RadioButton.Name = "KMScale1000RadioButton"
        Me.KMScale1000RadioButton.Size = New System.Drawing.Size(48, 18)
        Me.KMScale1000RadioButton.TabIndex = 12
        Me.KMScale1000RadioButton.Text = "1000"
        '
        'KMScale100RadioButton
        '
        Me.KMScale100RadioButton.Checked = True
        Me.KMScale100RadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMScale100RadioButton.Location = New System.Drawing.Point(16, 24)
        Me.KMScale100RadioButton.Name = "KMScale100RadioButton"
        Me.KMScale100RadioButton.Size = New System.Drawing.Size(48, 18)
        Me.KMScale100RadioButton.TabIndex = 11
        Me.KMScale100RadioButton.TabStop = True
        Me.KMScale100RadioButton.Text = "100"
        '
        'KMRunButton
        '
        Me.KMRunButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMRunButton.Location = New System.Drawing.Point(68, 310)
        Me.KMRunButton.Name = "KMRunButton"
        Me.KMRunButton.Size = New System.Drawing.Size(94, 26)
        Me.KMRunButton.TabIndex = 14
        Me.KMRunButton.Text = "Run Model"
        '
        'KMErrorLabel
        '
        Me.KMErrorLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.KMErrorLabel.Location = New System.Drawing.Point(10, 358)
        Me.KMErrorLabel.Name = "KMErrorLabel"
        Me.KMErrorLabel.Size = New System.Drawing.Size(154, 54)
        Me.KMErrorLabel.TabIndex = 21
        '
        'KMInfoGroupBox
        '
        Me.KMInfoGroupBox.Controls.Add(Me.RAMSystemFailureButton)
        Me.KMInfoGroupBox.Controls.Add(Me.KMInfoRichTextBox)
        Me.KMInfoGroupBox.Location = New System.Drawing.Point(626, 8)
        Me.KMInfoGroupBox.Name = "KMInfoGroupBox"
        Me.KMInfoGroupBox.Size = New System.Drawing.Size(214, 198)
        Me.KMInfoGroupBox.TabIndex = 15
        Me.KMInfoGroupBox.TabStop = False
        Me.KMInfoGroupBox.Text = "Period Summary"
        '
        'RAMSystemFailureButton
        '
        Me.RAMSystemFailureButton.BackColor = System.Drawing.Color.Firebrick
        Me.RAMSystemFailureButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RAMSystemFailureButton.ForeColor = System.Drawing.Color.Transparent
        Me.RAMSystemFailureButton.Location = New System.Drawing.Point(126, 164)
        Me.RAMSystemFailureButton.Name = "RAMSystemFailureButton"
        Me.RAMSystemFailureButton.Size = New System.Drawing.Size(82, 28)
        Me.RAMSystemFailureButton.TabIndex = 21
        Me.RAMSystemFailureButton.Text = "?"
        Me.RAMSystemFailureButton.Visible = False
        '
        'KMInfoRichTextBox
        '
        Me.KMInfoRichTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KMInfoRichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KMInfoRichTextBox.Location = New System.Drawing.Point(6, 18)
        Me.KMInfoRichTextBox.Name = "KMInfoRichTextBox"
        Me.KMInfoRichTextBox.ReadOnly = True
        Me.KMInfoRichTextBox.Size = New System.Drawing.Size(204, 176)
        Me.KMInfoRichTextBox.TabIndex = 0
        Me.KMInfoRichTextBox.Text = ""
        '
        'KMSuppressTextCheckBox
        '
        Me.KMSuppressTextCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KMSuppressTextCheckBox.Location = New System.Drawing.Point(632, 212)
        Me.KMSuppressTextCheckBox.Name = "KMSuppressTextCheckBox"
        Me.KMSuppressTextCheckBox.Size = New System.Drawing.Size(208, 34)
        Me.KMSuppressTextCheckBox.TabIndex = 20
        Me.KMSuppressTextCheckBox.Text = "Suppress Text Output (Speeds up Graphing)"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(848, 441)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Tutorial"
        '
        'PreservedTabPage
        '
        Me.PreservedTabPage.BackColor = System.Drawing.Color.AntiqueWhite
        Me.PreservedTabPage.Controls.Add(Me.ExpectionsGroupBox)
        Me.PreservedTabPage.Location = New System.Drawing.Point(4, 25)
        Me.PreservedTabPage.Name = "PreservedTabPage"
        Me.PreservedTabPage.Size = New System.Drawing.Size(848, 441)
        Me.PreservedTabPage.TabIndex = 4
        Me.PreservedTabPage.Text = "Preserved Graphs"
        '
        'ExpectionsGroupBox
        '
        Me.ExpectionsGroupBox.Controls.Add(Me.RestoreRAMButton)
        Me.ExpectionsGroupBox.Controls.Add(Me.RAMPreservedRichTextBox)
        Me.ExpectionsGroupBox.Controls.Add(Me.RAMPreservedPictureBox)
        Me.ExpectionsGroupBox.Location = New System.Drawing.Point(8, 8)
        Me.ExpectionsGroupBox.Name = "ExpectionsGroupBox"
        Me.ExpectionsGroupBox.Size = New System.Drawing.Size(398, 392)
        Me.ExpectionsGroupBox.TabIndex = 0
        Me.ExpectionsGroupBox.TabStop = False
        Me.ExpectionsGroupBox.Text = "Expectations"
        '
        'RestoreRAMButton
        '
        Me.RestoreRAMButton.BackColor = System.Drawing.Color.BurlyWood
        Me.RestoreRAMButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RestoreRAMButton.Location = New System.Drawing.Point(296, 362)
        Me.RestoreRAMButton.Name = "RestoreRAMButton"
        Me.RestoreRAMButton.Size = New System.Drawing.Size(94, 22)
        Me.RestoreRAMButton.TabIndex = 22
        Me.RestoreRAMButton.Text = "Restore"
        '
        'RAMPreservedRichTextBox
        '
        Me.RAMPreservedRichTextBox.BackColor = System.Drawing.Color.AntiqueWhite
        Me.RAMPreservedRichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RAMPreservedRichTextBox.ForeColor = System.Drawing.Color.Purple
        Me.RAMPreservedRichTextBox.Location = New System.Drawing.Point(12, 222)
        Me.RAMPreservedRichTextBox.Name = "RAMPreservedRichTextBox"
        Me.RAMPreservedRichTextBox.Size = New System.Drawing.Size(378, 134)
        Me.RAMPreservedRichTextBox.TabIndex = 21
        Me.RAMPreservedRichTextBox.Text = ""
        '
        'RAMPreservedPictureBox
        '
        Me.RAMPreservedPictureBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.RAMPreservedPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAMPreservedPictureBox.Location = New System.Drawing.Point(10, 22)
        Me.RAMPreservedPictureBox.Name = "RAMPreservedPictureBox"
        Me.RAMPreservedPictureBox.Size = New System.Drawing.Size(380, 196)
        Me.RAMPreservedPictureBox.TabIndex = 20
        Me.RAMPreservedPictureBox.TabStop = False
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Lavender
        Me.ExitButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitButton.Location = New System.Drawing.Point(764, 440)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(84, 24)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "Exit"
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(856, 470)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bank of Canada - Economic Intervention Simulator"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.RAMGroupBox.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.KMKUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KMTerminateUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.KMInfoGroupBox.ResumeLayout(False)
        Me.PreservedTabPage.ResumeLayout(False)
        Me.ExpectionsGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
