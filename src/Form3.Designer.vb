<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtParties = New System.Windows.Forms.TextBox
        Me.txtParties2 = New System.Windows.Forms.TextBox
        Me.txtPartiesC = New System.Windows.Forms.TextBox
        Me.txtPartiesP = New System.Windows.Forms.TextBox
        Me.txtButs = New System.Windows.Forms.TextBox
        Me.txtButs2 = New System.Windows.Forms.TextBox
        Me.txtPasses = New System.Windows.Forms.TextBox
        Me.txtPasses2 = New System.Windows.Forms.TextBox
        Me.txtPIM = New System.Windows.Forms.TextBox
        Me.txtPIM2 = New System.Windows.Forms.TextBox
        Me.txtHits = New System.Windows.Forms.TextBox
        Me.txtHits2 = New System.Windows.Forms.TextBox
        Me.txtFO = New System.Windows.Forms.TextBox
        Me.txtNbFO = New System.Windows.Forms.TextBox
        Me.txtFights = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtTaille = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtPoids = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.LabelCK = New System.Windows.Forms.Label
        Me.LabelDI = New System.Windows.Forms.Label
        Me.LabelST = New System.Windows.Forms.Label
        Me.LabelDU = New System.Windows.Forms.Label
        Me.LabelPH = New System.Windows.Forms.Label
        Me.LabelFO = New System.Windows.Forms.Label
        Me.LabelPA = New System.Windows.Forms.Label
        Me.LabelSC = New System.Windows.Forms.Label
        Me.LabelEX = New System.Windows.Forms.Label
        Me.labelfg = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.LabelDF = New System.Windows.Forms.Label
        Me.txtCote = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtMin = New System.Windows.Forms.TextBox
        Me.txtMin2 = New System.Windows.Forms.TextBox
        Me.LabelMin = New System.Windows.Forms.Label
        Me.LabelEN = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RdAHL = New System.Windows.Forms.RadioButton
        Me.RdNR = New System.Windows.Forms.RadioButton
        Me.RdReg = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rdbAucun = New System.Windows.Forms.RadioButton
        Me.lnkCapitainAssistant = New System.Windows.Forms.LinkLabel
        Me.rdbAssistant = New System.Windows.Forms.RadioButton
        Me.rdbCapitaine = New System.Windows.Forms.RadioButton
        Me.LabelPS = New System.Windows.Forms.Label
        Me.LabelLD = New System.Windows.Forms.Label
        Me.lblSO = New System.Windows.Forms.Label
        Me.txtSOA = New System.Windows.Forms.TextBox
        Me.txtSOG = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtSOG2 = New System.Windows.Forms.TextBox
        Me.txtSOA2 = New System.Windows.Forms.TextBox
        Me.cbTeamAHL = New System.Windows.Forms.ComboBox
        Me.cbTeam = New System.Windows.Forms.ComboBox
        Me.M = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtBS = New System.Windows.Forms.TextBox
        Me.txtBS2 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtDiff = New System.Windows.Forms.TextBox
        Me.txtDiff2 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtSHP = New System.Windows.Forms.TextBox
        Me.txtSHP2 = New System.Windows.Forms.TextBox
        Me.txtMinSH = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.nudSecPK = New System.Windows.Forms.NumericUpDown
        Me.cbTeam2 = New System.Windows.Forms.ComboBox
        Me.nudMinPK = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.rdSCOn = New System.Windows.Forms.RadioButton
        Me.rdSCOff = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.nudMin = New System.Windows.Forms.NumericUpDown
        Me.nudSec = New System.Windows.Forms.NumericUpDown
        Me.nudSec2 = New System.Windows.Forms.NumericUpDown
        Me.nudMin2 = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtFights2 = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.nudSecPK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinPK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.nudMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMin2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(93, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Cette année"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(166, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 15)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Saison Passée"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(53, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Games"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(66, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Buts"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(52, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Passes"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(66, 204)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "PIM"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(63, 230)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Hits"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(28, 291)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "FaceOff %"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 304)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 13)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "(ne pas écrire %)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 328)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 13)
        Me.Label22.TabIndex = 67
        Me.Label22.Text = "Nbr de faceoffs"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(53, 354)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 13)
        Me.Label26.TabIndex = 72
        Me.Label26.Text = "Fights"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(250, 103)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 15)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "En carrière saison"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(350, 103)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 15)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "En carrière séries"
        '
        'txtParties
        '
        Me.txtParties.Location = New System.Drawing.Point(105, 123)
        Me.txtParties.Name = "txtParties"
        Me.txtParties.Size = New System.Drawing.Size(40, 20)
        Me.txtParties.TabIndex = 85
        Me.txtParties.Text = "0"
        '
        'txtParties2
        '
        Me.txtParties2.Location = New System.Drawing.Point(183, 123)
        Me.txtParties2.Name = "txtParties2"
        Me.txtParties2.Size = New System.Drawing.Size(40, 20)
        Me.txtParties2.TabIndex = 86
        Me.txtParties2.Text = "0"
        '
        'txtPartiesC
        '
        Me.txtPartiesC.Location = New System.Drawing.Point(271, 124)
        Me.txtPartiesC.Name = "txtPartiesC"
        Me.txtPartiesC.Size = New System.Drawing.Size(40, 20)
        Me.txtPartiesC.TabIndex = 87
        Me.txtPartiesC.Text = "0"
        '
        'txtPartiesP
        '
        Me.txtPartiesP.Location = New System.Drawing.Point(351, 124)
        Me.txtPartiesP.Name = "txtPartiesP"
        Me.txtPartiesP.Size = New System.Drawing.Size(40, 20)
        Me.txtPartiesP.TabIndex = 88
        Me.txtPartiesP.Text = "0"
        '
        'txtButs
        '
        Me.txtButs.Location = New System.Drawing.Point(105, 149)
        Me.txtButs.Name = "txtButs"
        Me.txtButs.Size = New System.Drawing.Size(40, 20)
        Me.txtButs.TabIndex = 89
        Me.txtButs.Text = "0"
        '
        'txtButs2
        '
        Me.txtButs2.Location = New System.Drawing.Point(183, 149)
        Me.txtButs2.Name = "txtButs2"
        Me.txtButs2.Size = New System.Drawing.Size(40, 20)
        Me.txtButs2.TabIndex = 90
        Me.txtButs2.Text = "0"
        '
        'txtPasses
        '
        Me.txtPasses.Location = New System.Drawing.Point(105, 175)
        Me.txtPasses.Name = "txtPasses"
        Me.txtPasses.Size = New System.Drawing.Size(40, 20)
        Me.txtPasses.TabIndex = 91
        Me.txtPasses.Text = "0"
        '
        'txtPasses2
        '
        Me.txtPasses2.Location = New System.Drawing.Point(183, 176)
        Me.txtPasses2.Name = "txtPasses2"
        Me.txtPasses2.Size = New System.Drawing.Size(40, 20)
        Me.txtPasses2.TabIndex = 92
        Me.txtPasses2.Text = "0"
        '
        'txtPIM
        '
        Me.txtPIM.Location = New System.Drawing.Point(105, 201)
        Me.txtPIM.Name = "txtPIM"
        Me.txtPIM.Size = New System.Drawing.Size(40, 20)
        Me.txtPIM.TabIndex = 93
        Me.txtPIM.Text = "0"
        '
        'txtPIM2
        '
        Me.txtPIM2.Location = New System.Drawing.Point(183, 201)
        Me.txtPIM2.Name = "txtPIM2"
        Me.txtPIM2.Size = New System.Drawing.Size(40, 20)
        Me.txtPIM2.TabIndex = 94
        Me.txtPIM2.Text = "0"
        '
        'txtHits
        '
        Me.txtHits.Location = New System.Drawing.Point(105, 228)
        Me.txtHits.Name = "txtHits"
        Me.txtHits.Size = New System.Drawing.Size(40, 20)
        Me.txtHits.TabIndex = 95
        Me.txtHits.Text = "0"
        '
        'txtHits2
        '
        Me.txtHits2.Location = New System.Drawing.Point(183, 230)
        Me.txtHits2.Name = "txtHits2"
        Me.txtHits2.Size = New System.Drawing.Size(40, 20)
        Me.txtHits2.TabIndex = 96
        Me.txtHits2.Text = "0"
        '
        'txtFO
        '
        Me.txtFO.Location = New System.Drawing.Point(105, 291)
        Me.txtFO.Name = "txtFO"
        Me.txtFO.Size = New System.Drawing.Size(40, 20)
        Me.txtFO.TabIndex = 97
        Me.txtFO.Text = "0"
        '
        'txtNbFO
        '
        Me.txtNbFO.Location = New System.Drawing.Point(105, 321)
        Me.txtNbFO.Name = "txtNbFO"
        Me.txtNbFO.Size = New System.Drawing.Size(40, 20)
        Me.txtNbFO.TabIndex = 98
        Me.txtNbFO.Text = "0"
        '
        'txtFights
        '
        Me.txtFights.Location = New System.Drawing.Point(105, 347)
        Me.txtFights.Name = "txtFights"
        Me.txtFights.Size = New System.Drawing.Size(40, 20)
        Me.txtFights.TabIndex = 99
        Me.txtFights.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.txtTaille)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txtPoids)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Location = New System.Drawing.Point(431, 301)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(118, 79)
        Me.GroupBox1.TabIndex = 100
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cote Strenght"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 13)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "Taille"
        '
        'txtTaille
        '
        Me.txtTaille.FormattingEnabled = True
        Me.txtTaille.Items.AddRange(New Object() {"5.5", "5.6", "5.7", "5.8", "5.9", "5.10", "5.11", "6.0", "6.1", "6.2", "6.3", "6.4", "6.5", "6.6", "6.7", "6.8", "6.9"})
        Me.txtTaille.Location = New System.Drawing.Point(45, 46)
        Me.txtTaille.Name = "txtTaille"
        Me.txtTaille.Size = New System.Drawing.Size(46, 21)
        Me.txtTaille.TabIndex = 3
        Me.txtTaille.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(92, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "lbs"
        '
        'txtPoids
        '
        Me.txtPoids.Location = New System.Drawing.Point(45, 19)
        Me.txtPoids.Name = "txtPoids"
        Me.txtPoids.Size = New System.Drawing.Size(46, 20)
        Me.txtPoids.TabIndex = 1
        Me.txtPoids.Text = "200"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(5, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Poids"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(431, 209)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(158, 76)
        Me.GroupBox2.TabIndex = 101
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Position"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(17, 46)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton3.TabIndex = 67
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Aillier"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(82, 33)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(74, 17)
        Me.RadioButton2.TabIndex = 65
        Me.RadioButton2.Text = "Défenseur"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(17, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton1.TabIndex = 64
        Me.RadioButton1.Text = "Centre"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(450, 515)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 28)
        Me.Button2.TabIndex = 103
        Me.Button2.Text = "Calculer"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(332, 515)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(78, 28)
        Me.Button3.TabIndex = 104
        Me.Button3.Text = "Effacer"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'LabelCK
        '
        Me.LabelCK.AutoSize = True
        Me.LabelCK.Location = New System.Drawing.Point(298, 414)
        Me.LabelCK.Name = "LabelCK"
        Me.LabelCK.Size = New System.Drawing.Size(19, 13)
        Me.LabelCK.TabIndex = 105
        Me.LabelCK.Text = "00"
        '
        'LabelDI
        '
        Me.LabelDI.AutoSize = True
        Me.LabelDI.Location = New System.Drawing.Point(335, 414)
        Me.LabelDI.Name = "LabelDI"
        Me.LabelDI.Size = New System.Drawing.Size(19, 13)
        Me.LabelDI.TabIndex = 106
        Me.LabelDI.Text = "00"
        '
        'LabelST
        '
        Me.LabelST.AutoSize = True
        Me.LabelST.Location = New System.Drawing.Point(352, 414)
        Me.LabelST.Name = "LabelST"
        Me.LabelST.Size = New System.Drawing.Size(19, 13)
        Me.LabelST.TabIndex = 107
        Me.LabelST.Text = "00"
        '
        'LabelDU
        '
        Me.LabelDU.AutoSize = True
        Me.LabelDU.Location = New System.Drawing.Point(390, 414)
        Me.LabelDU.Name = "LabelDU"
        Me.LabelDU.Size = New System.Drawing.Size(19, 13)
        Me.LabelDU.TabIndex = 108
        Me.LabelDU.Text = "00"
        '
        'LabelPH
        '
        Me.LabelPH.AutoSize = True
        Me.LabelPH.Location = New System.Drawing.Point(410, 414)
        Me.LabelPH.Name = "LabelPH"
        Me.LabelPH.Size = New System.Drawing.Size(19, 13)
        Me.LabelPH.TabIndex = 109
        Me.LabelPH.Text = "00"
        '
        'LabelFO
        '
        Me.LabelFO.AutoSize = True
        Me.LabelFO.Location = New System.Drawing.Point(429, 414)
        Me.LabelFO.Name = "LabelFO"
        Me.LabelFO.Size = New System.Drawing.Size(19, 13)
        Me.LabelFO.TabIndex = 110
        Me.LabelFO.Text = "00"
        '
        'LabelPA
        '
        Me.LabelPA.AutoSize = True
        Me.LabelPA.Location = New System.Drawing.Point(448, 414)
        Me.LabelPA.Name = "LabelPA"
        Me.LabelPA.Size = New System.Drawing.Size(19, 13)
        Me.LabelPA.TabIndex = 111
        Me.LabelPA.Text = "00"
        '
        'LabelSC
        '
        Me.LabelSC.AutoSize = True
        Me.LabelSC.Location = New System.Drawing.Point(466, 414)
        Me.LabelSC.Name = "LabelSC"
        Me.LabelSC.Size = New System.Drawing.Size(19, 13)
        Me.LabelSC.TabIndex = 112
        Me.LabelSC.Text = "00"
        '
        'LabelEX
        '
        Me.LabelEX.AutoSize = True
        Me.LabelEX.Location = New System.Drawing.Point(520, 414)
        Me.LabelEX.Name = "LabelEX"
        Me.LabelEX.Size = New System.Drawing.Size(19, 13)
        Me.LabelEX.TabIndex = 113
        Me.LabelEX.Text = "00"
        '
        'labelfg
        '
        Me.labelfg.AutoSize = True
        Me.labelfg.Location = New System.Drawing.Point(317, 414)
        Me.labelfg.Name = "labelfg"
        Me.labelfg.Size = New System.Drawing.Size(19, 13)
        Me.labelfg.TabIndex = 114
        Me.labelfg.Text = "00"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(276, 515)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(43, 28)
        Me.Button5.TabIndex = 123
        Me.Button5.Text = "Aide"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'LabelDF
        '
        Me.LabelDF.AutoSize = True
        Me.LabelDF.Location = New System.Drawing.Point(484, 414)
        Me.LabelDF.Name = "LabelDF"
        Me.LabelDF.Size = New System.Drawing.Size(19, 13)
        Me.LabelDF.TabIndex = 125
        Me.LabelDF.Text = "00"
        '
        'txtCote
        '
        Me.txtCote.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCote.Location = New System.Drawing.Point(13, 37)
        Me.txtCote.Name = "txtCote"
        Me.txtCote.Size = New System.Drawing.Size(253, 21)
        Me.txtCote.TabIndex = 133
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(13, 22)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(252, 13)
        Me.Label36.TabIndex = 134
        Me.Label36.Text = "CK FG DI ST EN DU PH FO PA SC DF PS EX LD"
        '
        'txtMin
        '
        Me.txtMin.Location = New System.Drawing.Point(134, 280)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(40, 20)
        Me.txtMin.TabIndex = 135
        Me.txtMin.Text = "0"
        Me.txtMin.Visible = False
        '
        'txtMin2
        '
        Me.txtMin2.Location = New System.Drawing.Point(189, 280)
        Me.txtMin2.Name = "txtMin2"
        Me.txtMin2.Size = New System.Drawing.Size(40, 20)
        Me.txtMin2.TabIndex = 136
        Me.txtMin2.Text = "0"
        Me.txtMin2.Visible = False
        '
        'LabelMin
        '
        Me.LabelMin.AutoSize = True
        Me.LabelMin.Location = New System.Drawing.Point(3, 256)
        Me.LabelMin.Name = "LabelMin"
        Me.LabelMin.Size = New System.Drawing.Size(88, 13)
        Me.LabelMin.TabIndex = 137
        Me.LabelMin.Text = "Icetime par partie"
        '
        'LabelEN
        '
        Me.LabelEN.AutoSize = True
        Me.LabelEN.Location = New System.Drawing.Point(370, 414)
        Me.LabelEN.Name = "LabelEN"
        Me.LabelEN.Size = New System.Drawing.Size(19, 13)
        Me.LabelEN.TabIndex = 140
        Me.LabelEN.Text = "00"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.RdAHL)
        Me.GroupBox3.Controls.Add(Me.RdNR)
        Me.GroupBox3.Controls.Add(Me.RdReg)
        Me.GroupBox3.Location = New System.Drawing.Point(450, 103)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(138, 99)
        Me.GroupBox3.TabIndex = 141
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Joueur"
        '
        'RdAHL
        '
        Me.RdAHL.AutoSize = True
        Me.RdAHL.Location = New System.Drawing.Point(8, 68)
        Me.RdAHL.Name = "RdAHL"
        Me.RdAHL.Size = New System.Drawing.Size(46, 17)
        Me.RdAHL.TabIndex = 2
        Me.RdAHL.Text = "AHL"
        Me.RdAHL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RdAHL.UseVisualStyleBackColor = False
        '
        'RdNR
        '
        Me.RdNR.AutoSize = True
        Me.RdNR.Location = New System.Drawing.Point(8, 45)
        Me.RdNR.Name = "RdNR"
        Me.RdNR.Size = New System.Drawing.Size(127, 17)
        Me.RdNR.TabIndex = 1
        Me.RdNR.Text = "Recrue/Non-Regulier"
        Me.RdNR.UseVisualStyleBackColor = True
        '
        'RdReg
        '
        Me.RdReg.AutoSize = True
        Me.RdReg.Checked = True
        Me.RdReg.Location = New System.Drawing.Point(8, 21)
        Me.RdReg.Name = "RdReg"
        Me.RdReg.Size = New System.Drawing.Size(64, 17)
        Me.RdReg.TabIndex = 0
        Me.RdReg.TabStop = True
        Me.RdReg.Text = "Regulier"
        Me.RdReg.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.txtCote)
        Me.GroupBox5.Location = New System.Drawing.Point(287, 435)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(284, 72)
        Me.GroupBox5.TabIndex = 142
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Cotes"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(297, 397)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(263, 15)
        Me.Label37.TabIndex = 143
        Me.Label37.Text = "CK FG DI ST EN DU PH FO PA SC DF PS EX LD"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rdbAucun)
        Me.GroupBox6.Controls.Add(Me.lnkCapitainAssistant)
        Me.GroupBox6.Controls.Add(Me.rdbAssistant)
        Me.GroupBox6.Controls.Add(Me.rdbCapitaine)
        Me.GroupBox6.Location = New System.Drawing.Point(250, 162)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(141, 110)
        Me.GroupBox6.TabIndex = 144
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Capitaine/Assistant NHL"
        '
        'rdbAucun
        '
        Me.rdbAucun.AutoSize = True
        Me.rdbAucun.Checked = True
        Me.rdbAucun.Location = New System.Drawing.Point(13, 60)
        Me.rdbAucun.Name = "rdbAucun"
        Me.rdbAucun.Size = New System.Drawing.Size(56, 17)
        Me.rdbAucun.TabIndex = 3
        Me.rdbAucun.TabStop = True
        Me.rdbAucun.Text = "Aucun"
        Me.rdbAucun.UseVisualStyleBackColor = True
        '
        'lnkCapitainAssistant
        '
        Me.lnkCapitainAssistant.AutoSize = True
        Me.lnkCapitainAssistant.Location = New System.Drawing.Point(28, 83)
        Me.lnkCapitainAssistant.Name = "lnkCapitainAssistant"
        Me.lnkCapitainAssistant.Size = New System.Drawing.Size(83, 13)
        Me.lnkCapitainAssistant.TabIndex = 2
        Me.lnkCapitainAssistant.TabStop = True
        Me.lnkCapitainAssistant.Text = "Lien pour la liste"
        '
        'rdbAssistant
        '
        Me.rdbAssistant.AutoSize = True
        Me.rdbAssistant.Location = New System.Drawing.Point(13, 39)
        Me.rdbAssistant.Name = "rdbAssistant"
        Me.rdbAssistant.Size = New System.Drawing.Size(67, 17)
        Me.rdbAssistant.TabIndex = 1
        Me.rdbAssistant.Text = "Assistant"
        Me.rdbAssistant.UseVisualStyleBackColor = True
        '
        'rdbCapitaine
        '
        Me.rdbCapitaine.AutoSize = True
        Me.rdbCapitaine.Location = New System.Drawing.Point(13, 18)
        Me.rdbCapitaine.Name = "rdbCapitaine"
        Me.rdbCapitaine.Size = New System.Drawing.Size(69, 17)
        Me.rdbCapitaine.TabIndex = 0
        Me.rdbCapitaine.Text = "Capitaine"
        Me.rdbCapitaine.UseVisualStyleBackColor = True
        '
        'LabelPS
        '
        Me.LabelPS.AutoSize = True
        Me.LabelPS.Location = New System.Drawing.Point(502, 414)
        Me.LabelPS.Name = "LabelPS"
        Me.LabelPS.Size = New System.Drawing.Size(19, 13)
        Me.LabelPS.TabIndex = 145
        Me.LabelPS.Text = "00"
        '
        'LabelLD
        '
        Me.LabelLD.AutoSize = True
        Me.LabelLD.Location = New System.Drawing.Point(538, 414)
        Me.LabelLD.Name = "LabelLD"
        Me.LabelLD.Size = New System.Drawing.Size(19, 13)
        Me.LabelLD.TabIndex = 146
        Me.LabelLD.Text = "00"
        '
        'lblSO
        '
        Me.lblSO.AutoSize = True
        Me.lblSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSO.Location = New System.Drawing.Point(291, 285)
        Me.lblSO.Name = "lblSO"
        Me.lblSO.Size = New System.Drawing.Size(81, 15)
        Me.lblSO.TabIndex = 147
        Me.lblSO.Text = "Tirs de pénalité"
        '
        'txtSOA
        '
        Me.txtSOA.Location = New System.Drawing.Point(286, 308)
        Me.txtSOA.Name = "txtSOA"
        Me.txtSOA.Size = New System.Drawing.Size(40, 20)
        Me.txtSOA.TabIndex = 148
        Me.txtSOA.Text = "0"
        '
        'txtSOG
        '
        Me.txtSOG.Location = New System.Drawing.Point(286, 335)
        Me.txtSOG.Name = "txtSOG"
        Me.txtSOG.Size = New System.Drawing.Size(40, 20)
        Me.txtSOG.TabIndex = 149
        Me.txtSOG.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(217, 311)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 151
        Me.Label12.Text = "Tentatives"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(247, 338)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 13)
        Me.Label13.TabIndex = 152
        Me.Label13.Text = "Buts"
        '
        'txtSOG2
        '
        Me.txtSOG2.Location = New System.Drawing.Point(341, 335)
        Me.txtSOG2.Name = "txtSOG2"
        Me.txtSOG2.Size = New System.Drawing.Size(40, 20)
        Me.txtSOG2.TabIndex = 155
        Me.txtSOG2.Text = "0"
        '
        'txtSOA2
        '
        Me.txtSOA2.Location = New System.Drawing.Point(341, 308)
        Me.txtSOA2.Name = "txtSOA2"
        Me.txtSOA2.Size = New System.Drawing.Size(40, 20)
        Me.txtSOA2.TabIndex = 154
        Me.txtSOA2.Text = "0"
        '
        'cbTeamAHL
        '
        Me.cbTeamAHL.FormattingEnabled = True
        Me.cbTeamAHL.Items.AddRange(New Object() {"Abbotsford", "Adirondack", "Albany", "Binghamton", "Bridgeport", "Charlotte", "Chicago", "Connecticut", "Grand Rapids", "Hamilton", "Hershey", "Houston", "St. John's", "Lake Erie", "Manchester", "Milwaukee", "Norfolk", "Oklahoma", "Peoria", "Portland", "Providence", "Rochester", "Rockford", "San Antonio", "Springfield", "Syracuse", "Texas", "Toronto", "Wilke Barre S.", "Worcester"})
        Me.cbTeamAHL.Location = New System.Drawing.Point(162, 127)
        Me.cbTeamAHL.Name = "cbTeamAHL"
        Me.cbTeamAHL.Size = New System.Drawing.Size(92, 21)
        Me.cbTeamAHL.TabIndex = 156
        Me.cbTeamAHL.Text = "Team AHL"
        Me.cbTeamAHL.Visible = False
        '
        'cbTeam
        '
        Me.cbTeam.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTeam.FormattingEnabled = True
        Me.cbTeam.Items.AddRange(New Object() {"ANA", "BOS", "BUF", "CAR", "CBJ", "CGY", "CHI", "COL", "DAL", "DET", "EDM", "FLA", "LAK", "MIN", "MTL", "NJD", "NSH", "NYI", "NYR", "OTT", "PHI", "PHX", "PIT", "SJS", "STL", "TBL", "TOR", "VAN", "WPG", "WSH"})
        Me.cbTeam.Location = New System.Drawing.Point(166, 42)
        Me.cbTeam.Name = "cbTeam"
        Me.cbTeam.Size = New System.Drawing.Size(53, 22)
        Me.cbTeam.TabIndex = 157
        '
        'M
        '
        Me.M.AutoSize = True
        Me.M.Location = New System.Drawing.Point(5, 168)
        Me.M.Name = "M"
        Me.M.Size = New System.Drawing.Size(58, 13)
        Me.M.TabIndex = 1
        Me.M.Text = "Icetime PK"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(5, 110)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(76, 13)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Blocked Shots"
        '
        'txtBS
        '
        Me.txtBS.Location = New System.Drawing.Point(100, 107)
        Me.txtBS.Name = "txtBS"
        Me.txtBS.Size = New System.Drawing.Size(40, 20)
        Me.txtBS.TabIndex = 4
        Me.txtBS.Text = "0"
        '
        'txtBS2
        '
        Me.txtBS2.Location = New System.Drawing.Point(174, 107)
        Me.txtBS2.Name = "txtBS2"
        Me.txtBS2.Size = New System.Drawing.Size(40, 20)
        Me.txtBS2.TabIndex = 5
        Me.txtBS2.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(85, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(67, 15)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Cette année"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(158, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 15)
        Me.Label31.TabIndex = 128
        Me.Label31.Text = "Saison Passée"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 79)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(21, 13)
        Me.Label32.TabIndex = 129
        Me.Label32.Text = "+/-"
        '
        'txtDiff
        '
        Me.txtDiff.Location = New System.Drawing.Point(101, 76)
        Me.txtDiff.Name = "txtDiff"
        Me.txtDiff.Size = New System.Drawing.Size(40, 20)
        Me.txtDiff.TabIndex = 130
        Me.txtDiff.Text = "0"
        '
        'txtDiff2
        '
        Me.txtDiff2.Location = New System.Drawing.Point(174, 76)
        Me.txtDiff2.Name = "txtDiff2"
        Me.txtDiff2.Size = New System.Drawing.Size(40, 20)
        Me.txtDiff2.TabIndex = 128
        Me.txtDiff2.Text = "0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(52, 13)
        Me.Label33.TabIndex = 131
        Me.Label33.Text = "SH Goals"
        '
        'txtSHP
        '
        Me.txtSHP.Location = New System.Drawing.Point(100, 137)
        Me.txtSHP.Name = "txtSHP"
        Me.txtSHP.Size = New System.Drawing.Size(40, 20)
        Me.txtSHP.TabIndex = 132
        Me.txtSHP.Text = "0"
        '
        'txtSHP2
        '
        Me.txtSHP2.Location = New System.Drawing.Point(174, 138)
        Me.txtSHP2.Name = "txtSHP2"
        Me.txtSHP2.Size = New System.Drawing.Size(40, 20)
        Me.txtSHP2.TabIndex = 133
        Me.txtSHP2.Text = "0"
        '
        'txtMinSH
        '
        Me.txtMinSH.Location = New System.Drawing.Point(126, 195)
        Me.txtMinSH.Name = "txtMinSH"
        Me.txtMinSH.Size = New System.Drawing.Size(40, 20)
        Me.txtMinSH.TabIndex = 134
        Me.txtMinSH.Text = "0"
        Me.txtMinSH.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.nudSecPK)
        Me.GroupBox4.Controls.Add(Me.cbTeam2)
        Me.GroupBox4.Controls.Add(Me.nudMinPK)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.cbTeam)
        Me.GroupBox4.Controls.Add(Me.txtMinSH)
        Me.GroupBox4.Controls.Add(Me.txtSHP2)
        Me.GroupBox4.Controls.Add(Me.txtSHP)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.txtDiff2)
        Me.GroupBox4.Controls.Add(Me.txtDiff)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.txtBS2)
        Me.GroupBox4.Controls.Add(Me.txtBS)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.M)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 374)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 224)
        Me.GroupBox4.TabIndex = 128
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Cote Def"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 181)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 13)
        Me.Label15.TabIndex = 173
        Me.Label15.Text = "par partie"
        '
        'nudSecPK
        '
        Me.nudSecPK.Location = New System.Drawing.Point(122, 171)
        Me.nudSecPK.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSecPK.Name = "nudSecPK"
        Me.nudSecPK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nudSecPK.Size = New System.Drawing.Size(34, 20)
        Me.nudSecPK.TabIndex = 172
        '
        'cbTeam2
        '
        Me.cbTeam2.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTeam2.FormattingEnabled = True
        Me.cbTeam2.Items.AddRange(New Object() {"ANA", "BOS", "BUF", "CAR", "CBJ", "CGY", "CHI", "COL", "DAL", "DET", "EDM", "FLA", "LAK", "MIN", "MTL", "NJD", "NSH", "NYI", "NYR", "OTT", "PHI", "PHX", "PIT", "SJS", "STL", "TBL", "TOR", "VAN", "WPG", "WSH"})
        Me.cbTeam2.Location = New System.Drawing.Point(93, 42)
        Me.cbTeam2.Name = "cbTeam2"
        Me.cbTeam2.Size = New System.Drawing.Size(53, 22)
        Me.cbTeam2.TabIndex = 159
        '
        'nudMinPK
        '
        Me.nudMinPK.Location = New System.Drawing.Point(86, 171)
        Me.nudMinPK.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudMinPK.Name = "nudMinPK"
        Me.nudMinPK.Size = New System.Drawing.Size(34, 20)
        Me.nudMinPK.TabIndex = 171
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 158
        Me.Label14.Text = "Team"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(449, 556)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 26)
        Me.Button1.TabIndex = 157
        Me.Button1.Text = "Screenshot"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(566, 355)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(18, 10)
        Me.PictureBox1.TabIndex = 159
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'rdSCOn
        '
        Me.rdSCOn.AutoSize = True
        Me.rdSCOn.Location = New System.Drawing.Point(11, 23)
        Me.rdSCOn.Name = "rdSCOn"
        Me.rdSCOn.Size = New System.Drawing.Size(39, 17)
        Me.rdSCOn.TabIndex = 160
        Me.rdSCOn.TabStop = True
        Me.rdSCOn.Text = "On"
        Me.rdSCOn.UseVisualStyleBackColor = True
        '
        'rdSCOff
        '
        Me.rdSCOff.AutoSize = True
        Me.rdSCOff.Location = New System.Drawing.Point(63, 23)
        Me.rdSCOff.Name = "rdSCOff"
        Me.rdSCOff.Size = New System.Drawing.Size(39, 17)
        Me.rdSCOff.TabIndex = 161
        Me.rdSCOff.TabStop = True
        Me.rdSCOff.Text = "Off"
        Me.rdSCOff.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rdSCOn)
        Me.GroupBox7.Controls.Add(Me.rdSCOff)
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.Location = New System.Drawing.Point(287, 555)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(117, 49)
        Me.GroupBox7.TabIndex = 162
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Auto Screenshot"
        Me.GroupBox7.Visible = False
        '
        'nudMin
        '
        Me.nudMin.Location = New System.Drawing.Point(94, 260)
        Me.nudMin.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nudMin.Name = "nudMin"
        Me.nudMin.Size = New System.Drawing.Size(34, 20)
        Me.nudMin.TabIndex = 167
        '
        'nudSec
        '
        Me.nudSec.Location = New System.Drawing.Point(130, 260)
        Me.nudSec.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSec.Name = "nudSec"
        Me.nudSec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nudSec.Size = New System.Drawing.Size(34, 20)
        Me.nudSec.TabIndex = 168
        '
        'nudSec2
        '
        Me.nudSec2.Location = New System.Drawing.Point(209, 260)
        Me.nudSec2.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSec2.Name = "nudSec2"
        Me.nudSec2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nudSec2.Size = New System.Drawing.Size(34, 20)
        Me.nudSec2.TabIndex = 170
        '
        'nudMin2
        '
        Me.nudMin2.Location = New System.Drawing.Point(173, 260)
        Me.nudMin2.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nudMin2.Name = "nudMin2"
        Me.nudMin2.Size = New System.Drawing.Size(34, 20)
        Me.nudMin2.TabIndex = 169
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 269)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 171
        Me.Label16.Text = "Min / Sec"
        '
        'txtFights2
        '
        Me.txtFights2.Location = New System.Drawing.Point(181, 347)
        Me.txtFights2.Name = "txtFights2"
        Me.txtFights2.Size = New System.Drawing.Size(40, 20)
        Me.txtFights2.TabIndex = 172
        Me.txtFights2.Text = "0"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.BackgroundImage = Global.TorveNex.My.Resources.Resources.ml2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(603, 609)
        Me.Controls.Add(Me.txtFights2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelPA)
        Me.Controls.Add(Me.LabelFO)
        Me.Controls.Add(Me.nudSec2)
        Me.Controls.Add(Me.nudMin2)
        Me.Controls.Add(Me.nudSec)
        Me.Controls.Add(Me.nudMin)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cbTeamAHL)
        Me.Controls.Add(Me.txtSOG2)
        Me.Controls.Add(Me.txtSOA2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtSOG)
        Me.Controls.Add(Me.txtSOA)
        Me.Controls.Add(Me.lblSO)
        Me.Controls.Add(Me.LabelLD)
        Me.Controls.Add(Me.LabelPS)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.LabelEN)
        Me.Controls.Add(Me.LabelMin)
        Me.Controls.Add(Me.txtMin2)
        Me.Controls.Add(Me.txtMin)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.LabelDF)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.labelfg)
        Me.Controls.Add(Me.LabelEX)
        Me.Controls.Add(Me.LabelSC)
        Me.Controls.Add(Me.LabelPH)
        Me.Controls.Add(Me.LabelDU)
        Me.Controls.Add(Me.LabelST)
        Me.Controls.Add(Me.LabelDI)
        Me.Controls.Add(Me.LabelCK)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtFights)
        Me.Controls.Add(Me.txtNbFO)
        Me.Controls.Add(Me.txtFO)
        Me.Controls.Add(Me.txtHits2)
        Me.Controls.Add(Me.txtHits)
        Me.Controls.Add(Me.txtPIM2)
        Me.Controls.Add(Me.txtPIM)
        Me.Controls.Add(Me.txtPasses2)
        Me.Controls.Add(Me.txtPasses)
        Me.Controls.Add(Me.txtButs2)
        Me.Controls.Add(Me.txtButs)
        Me.Controls.Add(Me.txtPartiesP)
        Me.Controls.Add(Me.txtPartiesC)
        Me.Controls.Add(Me.txtParties2)
        Me.Controls.Add(Me.txtParties)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "Régulier"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.nudSecPK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinPK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.nudMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMin2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtParties As System.Windows.Forms.TextBox
    Friend WithEvents txtParties2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPartiesC As System.Windows.Forms.TextBox
    Friend WithEvents txtPartiesP As System.Windows.Forms.TextBox
    Friend WithEvents txtButs As System.Windows.Forms.TextBox
    Friend WithEvents txtButs2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPasses As System.Windows.Forms.TextBox
    Friend WithEvents txtPasses2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPIM As System.Windows.Forms.TextBox
    Friend WithEvents txtPIM2 As System.Windows.Forms.TextBox
    Friend WithEvents txtHits As System.Windows.Forms.TextBox
    Friend WithEvents txtHits2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFO As System.Windows.Forms.TextBox
    Friend WithEvents txtNbFO As System.Windows.Forms.TextBox
    Friend WithEvents txtFights As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtTaille As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtPoids As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents LabelCK As System.Windows.Forms.Label
    Friend WithEvents LabelDI As System.Windows.Forms.Label
    Friend WithEvents LabelST As System.Windows.Forms.Label
    Friend WithEvents LabelDU As System.Windows.Forms.Label
    Friend WithEvents LabelPH As System.Windows.Forms.Label
    Friend WithEvents LabelFO As System.Windows.Forms.Label
    Friend WithEvents LabelPA As System.Windows.Forms.Label
    Friend WithEvents LabelSC As System.Windows.Forms.Label
    Friend WithEvents LabelEX As System.Windows.Forms.Label
    Friend WithEvents labelfg As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents LabelDF As System.Windows.Forms.Label
    Friend WithEvents txtCote As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents txtMin2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelMin As System.Windows.Forms.Label
    Friend WithEvents LabelEN As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents RdNR As System.Windows.Forms.RadioButton
    Friend WithEvents RdReg As System.Windows.Forms.RadioButton
    Friend WithEvents RdAHL As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCapitaine As System.Windows.Forms.RadioButton
    Friend WithEvents lnkCapitainAssistant As System.Windows.Forms.LinkLabel
    Friend WithEvents rdbAssistant As System.Windows.Forms.RadioButton
    Friend WithEvents LabelPS As System.Windows.Forms.Label
    Friend WithEvents LabelLD As System.Windows.Forms.Label
    Friend WithEvents rdbAucun As System.Windows.Forms.RadioButton
    Friend WithEvents lblSO As System.Windows.Forms.Label
    Friend WithEvents txtSOA As System.Windows.Forms.TextBox
    Friend WithEvents txtSOG As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtSOG2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSOA2 As System.Windows.Forms.TextBox
    Friend WithEvents cbTeamAHL As System.Windows.Forms.ComboBox
    Friend WithEvents cbTeam As System.Windows.Forms.ComboBox
    Friend WithEvents M As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtBS As System.Windows.Forms.TextBox
    Friend WithEvents txtBS2 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtDiff As System.Windows.Forms.TextBox
    Friend WithEvents txtDiff2 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtSHP As System.Windows.Forms.TextBox
    Friend WithEvents txtSHP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMinSH As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cbTeam2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents rdSCOn As System.Windows.Forms.RadioButton
    Friend WithEvents rdSCOff As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents nudMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudSec As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudSec2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMin2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudSecPK As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMinPK As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtFights2 As System.Windows.Forms.TextBox
End Class
