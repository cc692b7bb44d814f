Partial Class TrafficLightForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ValueLabel1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ValueLabel2 = New System.Windows.Forms.Label()
        Me.ValueLabel3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ValueLabel4 = New System.Windows.Forms.Label()
        Me.ValueLabel5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ValueLabel6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ValueLabel7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ValueLabel8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ValueLabel9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ValueLabel10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ValueLabel11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ValueLabel12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ValueLabel13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ValueLabel14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ValueLabel15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ValueLabel16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ValueLabel17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ValueLabel18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ValueLabel19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ValueLabel20 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ValueLabel21 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ValueLabel22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ValueLabel23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ValueLabel24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ValueLabel25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ValueLabel26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ValueLabel27 = New System.Windows.Forms.Label()
        Me.ValueLabel28 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ValueLabel29 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.CoGreenLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.CoYellowLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.CoRedLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.SdGreenLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.SdYellowLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.SdRedLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.g_STR = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.y_STR = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.r_STR = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.BurGreenLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.BurYellowLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.BurRedLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenPDO = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PdoYellowLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PdoRedLight = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenCTF = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowCTF = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedCTF = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenIL = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowIL = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedIL = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenSG = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowSG = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedSG = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenSAT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowSAT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedSAT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenCLT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowCLT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedCLT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenST = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowST = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedST = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenAE = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowAE = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedAE = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenJR = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowJR = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedJR = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenCV = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowCV = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedCV = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenCH = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowCH = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedCH = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenQL = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowQL = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedQL = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenCT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowCT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedCT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenASS = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowASS = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedASS = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenASC = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowASC = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedASC = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenCL = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowCL = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedCL = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenRC = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowRC = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedRC = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenTP = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowTP = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedTP = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedPR = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowPR = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenPR = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenPD = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowPD = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedPD = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedItBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowIT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenIT = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenEeBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowEeBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedEeBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenEcBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowEcBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedEcBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenRtBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowRtBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedRtBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.YellowEqBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GreenEqBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedEqBox = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Exigências Quantitativas"
        '
        'ValueLabel1
        '
        Me.ValueLabel1.AutoSize = True
        Me.ValueLabel1.Location = New System.Drawing.Point(198, 154)
        Me.ValueLabel1.Name = "ValueLabel1"
        Me.ValueLabel1.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel1.TabIndex = 1
        Me.ValueLabel1.Text = "."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(323, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(364, 48)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "CALCULAR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 179)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Ritmo de Trabalho"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Exigências Cognitivas"
        '
        'ValueLabel2
        '
        Me.ValueLabel2.AutoSize = True
        Me.ValueLabel2.Location = New System.Drawing.Point(198, 184)
        Me.ValueLabel2.Name = "ValueLabel2"
        Me.ValueLabel2.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel2.TabIndex = 5
        Me.ValueLabel2.Text = "."
        '
        'ValueLabel3
        '
        Me.ValueLabel3.AutoSize = True
        Me.ValueLabel3.Location = New System.Drawing.Point(197, 214)
        Me.ValueLabel3.Name = "ValueLabel3"
        Me.ValueLabel3.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel3.TabIndex = 6
        Me.ValueLabel3.Text = "."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 241)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Exigências Emocionais"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(603, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Influência no Trabalho"
        '
        'ValueLabel4
        '
        Me.ValueLabel4.AutoSize = True
        Me.ValueLabel4.Location = New System.Drawing.Point(197, 244)
        Me.ValueLabel4.Name = "ValueLabel4"
        Me.ValueLabel4.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel4.TabIndex = 9
        Me.ValueLabel4.Text = "."
        '
        'ValueLabel5
        '
        Me.ValueLabel5.AutoSize = True
        Me.ValueLabel5.Location = New System.Drawing.Point(797, 154)
        Me.ValueLabel5.Name = "ValueLabel5"
        Me.ValueLabel5.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel5.TabIndex = 10
        Me.ValueLabel5.Text = "."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(603, 180)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Possibilidade de Desenvolvimento"
        '
        'ValueLabel6
        '
        Me.ValueLabel6.AutoSize = True
        Me.ValueLabel6.Location = New System.Drawing.Point(796, 184)
        Me.ValueLabel6.Name = "ValueLabel6"
        Me.ValueLabel6.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel6.TabIndex = 12
        Me.ValueLabel6.Text = "."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(603, 210)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Previsibilidade"
        '
        'ValueLabel7
        '
        Me.ValueLabel7.AutoSize = True
        Me.ValueLabel7.Location = New System.Drawing.Point(796, 214)
        Me.ValueLabel7.Name = "ValueLabel7"
        Me.ValueLabel7.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel7.TabIndex = 14
        Me.ValueLabel7.Text = "."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(109, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(263, 29)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "FATORES DE RISCO"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label7.Location = New System.Drawing.Point(698, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(319, 29)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "FATORES PROTETORES"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(602, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(153, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Transparência do papel laboral"
        '
        'ValueLabel8
        '
        Me.ValueLabel8.AutoSize = True
        Me.ValueLabel8.Location = New System.Drawing.Point(795, 244)
        Me.ValueLabel8.Name = "ValueLabel8"
        Me.ValueLabel8.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel8.TabIndex = 18
        Me.ValueLabel8.Text = "."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(603, 270)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Recompensas"
        '
        'ValueLabel9
        '
        Me.ValueLabel9.AutoSize = True
        Me.ValueLabel9.Location = New System.Drawing.Point(796, 274)
        Me.ValueLabel9.Name = "ValueLabel9"
        Me.ValueLabel9.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel9.TabIndex = 20
        Me.ValueLabel9.Text = "."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(14, 271)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Conflitos Laborais"
        '
        'ValueLabel10
        '
        Me.ValueLabel10.AutoSize = True
        Me.ValueLabel10.Location = New System.Drawing.Point(197, 274)
        Me.ValueLabel10.Name = "ValueLabel10"
        Me.ValueLabel10.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel10.TabIndex = 22
        Me.ValueLabel10.Text = "."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(601, 301)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Apoio dos Colegas"
        '
        'ValueLabel11
        '
        Me.ValueLabel11.AutoSize = True
        Me.ValueLabel11.Location = New System.Drawing.Point(795, 304)
        Me.ValueLabel11.Name = "ValueLabel11"
        Me.ValueLabel11.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel11.TabIndex = 24
        Me.ValueLabel11.Text = "."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(603, 331)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Apoio dos Superiores"
        '
        'ValueLabel12
        '
        Me.ValueLabel12.AutoSize = True
        Me.ValueLabel12.Location = New System.Drawing.Point(796, 334)
        Me.ValueLabel12.Name = "ValueLabel12"
        Me.ValueLabel12.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel12.TabIndex = 26
        Me.ValueLabel12.Text = "."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(601, 361)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(158, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Comunidade Social no Trabalho"
        '
        'ValueLabel13
        '
        Me.ValueLabel13.AutoSize = True
        Me.ValueLabel13.Location = New System.Drawing.Point(796, 364)
        Me.ValueLabel13.Name = "ValueLabel13"
        Me.ValueLabel13.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel13.TabIndex = 28
        Me.ValueLabel13.Text = "."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(602, 391)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(103, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Qualidade da Chefia"
        '
        'ValueLabel14
        '
        Me.ValueLabel14.AccessibleDescription = "1"
        Me.ValueLabel14.AutoSize = True
        Me.ValueLabel14.Location = New System.Drawing.Point(795, 394)
        Me.ValueLabel14.Name = "ValueLabel14"
        Me.ValueLabel14.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel14.TabIndex = 30
        Me.ValueLabel14.Text = "."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(602, 630)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 13)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Confiança Horizontal"
        '
        'ValueLabel15
        '
        Me.ValueLabel15.AutoSize = True
        Me.ValueLabel15.Location = New System.Drawing.Point(797, 634)
        Me.ValueLabel15.Name = "ValueLabel15"
        Me.ValueLabel15.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel15.TabIndex = 32
        Me.ValueLabel15.Text = "."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(603, 421)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(93, 13)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Confiança Vertical"
        '
        'ValueLabel16
        '
        Me.ValueLabel16.AutoSize = True
        Me.ValueLabel16.Location = New System.Drawing.Point(796, 424)
        Me.ValueLabel16.Name = "ValueLabel16"
        Me.ValueLabel16.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel16.TabIndex = 34
        Me.ValueLabel16.Text = "."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(602, 451)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(94, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Justiça e Respeito"
        '
        'ValueLabel17
        '
        Me.ValueLabel17.AutoSize = True
        Me.ValueLabel17.Location = New System.Drawing.Point(796, 454)
        Me.ValueLabel17.Name = "ValueLabel17"
        Me.ValueLabel17.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel17.TabIndex = 36
        Me.ValueLabel17.Text = "."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(602, 481)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(69, 13)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Auto-eficácia"
        '
        'ValueLabel18
        '
        Me.ValueLabel18.AutoSize = True
        Me.ValueLabel18.Location = New System.Drawing.Point(796, 484)
        Me.ValueLabel18.Name = "ValueLabel18"
        Me.ValueLabel18.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel18.TabIndex = 38
        Me.ValueLabel18.Text = "."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(602, 511)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(119, 13)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Significado do Trabalho"
        '
        'ValueLabel19
        '
        Me.ValueLabel19.AutoSize = True
        Me.ValueLabel19.Location = New System.Drawing.Point(796, 514)
        Me.ValueLabel19.Name = "ValueLabel19"
        Me.ValueLabel19.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel19.TabIndex = 40
        Me.ValueLabel19.Text = "."
        '
        'Label22
        '
        Me.Label22.AccessibleDescription = "1"
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(602, 540)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(177, 13)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Compromisso com local de Trabalho"
        '
        'ValueLabel20
        '
        Me.ValueLabel20.AutoSize = True
        Me.ValueLabel20.Location = New System.Drawing.Point(797, 544)
        Me.ValueLabel20.Name = "ValueLabel20"
        Me.ValueLabel20.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel20.TabIndex = 42
        Me.ValueLabel20.Text = "."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(602, 570)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(117, 13)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Satisfação no Trabalho"
        '
        'ValueLabel21
        '
        Me.ValueLabel21.AutoSize = True
        Me.ValueLabel21.Location = New System.Drawing.Point(796, 574)
        Me.ValueLabel21.Name = "ValueLabel21"
        Me.ValueLabel21.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel21.TabIndex = 44
        Me.ValueLabel21.Text = "."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(14, 300)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 13)
        Me.Label24.TabIndex = 45
        Me.Label24.Text = "Insegurança laboral"
        '
        'ValueLabel22
        '
        Me.ValueLabel22.AutoSize = True
        Me.ValueLabel22.Location = New System.Drawing.Point(198, 304)
        Me.ValueLabel22.Name = "ValueLabel22"
        Me.ValueLabel22.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel22.TabIndex = 46
        Me.ValueLabel22.Text = "."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(602, 600)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 13)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "Saúde Geral"
        '
        'ValueLabel23
        '
        Me.ValueLabel23.AutoSize = True
        Me.ValueLabel23.Location = New System.Drawing.Point(797, 604)
        Me.ValueLabel23.Name = "ValueLabel23"
        Me.ValueLabel23.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel23.TabIndex = 48
        Me.ValueLabel23.Text = "."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(14, 331)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(124, 13)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "Conflito Trabalho-Família"
        '
        'ValueLabel24
        '
        Me.ValueLabel24.AutoSize = True
        Me.ValueLabel24.Location = New System.Drawing.Point(197, 334)
        Me.ValueLabel24.Name = "ValueLabel24"
        Me.ValueLabel24.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel24.TabIndex = 50
        Me.ValueLabel24.Text = "."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(13, 361)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 13)
        Me.Label27.TabIndex = 51
        Me.Label27.Text = "Problemas em dormir"
        '
        'ValueLabel25
        '
        Me.ValueLabel25.AutoSize = True
        Me.ValueLabel25.Location = New System.Drawing.Point(198, 364)
        Me.ValueLabel25.Name = "ValueLabel25"
        Me.ValueLabel25.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel25.TabIndex = 52
        Me.ValueLabel25.Text = "."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(13, 391)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(106, 13)
        Me.Label28.TabIndex = 53
        Me.Label28.Text = "Burnout/Extenuação"
        '
        'ValueLabel26
        '
        Me.ValueLabel26.AutoSize = True
        Me.ValueLabel26.Location = New System.Drawing.Point(198, 394)
        Me.ValueLabel26.Name = "ValueLabel26"
        Me.ValueLabel26.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel26.TabIndex = 54
        Me.ValueLabel26.Text = "."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(14, 420)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 13)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "Stress"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(15, 451)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(111, 13)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "Sintomas Depressivos"
        '
        'ValueLabel27
        '
        Me.ValueLabel27.AutoSize = True
        Me.ValueLabel27.Location = New System.Drawing.Point(198, 424)
        Me.ValueLabel27.Name = "ValueLabel27"
        Me.ValueLabel27.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel27.TabIndex = 57
        Me.ValueLabel27.Text = "."
        '
        'ValueLabel28
        '
        Me.ValueLabel28.AutoSize = True
        Me.ValueLabel28.Location = New System.Drawing.Point(199, 454)
        Me.ValueLabel28.Name = "ValueLabel28"
        Me.ValueLabel28.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel28.TabIndex = 58
        Me.ValueLabel28.Text = "."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(15, 481)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(136, 13)
        Me.Label31.TabIndex = 59
        Me.Label31.Text = "Comportamentos Ofensivos"
        '
        'ValueLabel29
        '
        Me.ValueLabel29.AutoSize = True
        Me.ValueLabel29.Location = New System.Drawing.Point(198, 484)
        Me.ValueLabel29.Name = "ValueLabel29"
        Me.ValueLabel29.Size = New System.Drawing.Size(10, 13)
        Me.ValueLabel29.TabIndex = 60
        Me.ValueLabel29.Text = "."
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.CoGreenLight, Me.CoYellowLight, Me.CoRedLight, Me.SdGreenLight, Me.SdYellowLight, Me.SdRedLight, Me.g_STR, Me.y_STR, Me.r_STR, Me.BurGreenLight, Me.BurYellowLight, Me.BurRedLight, Me.GreenPDO, Me.PdoYellowLight, Me.PdoRedLight, Me.GreenCTF, Me.YellowCTF, Me.RedCTF, Me.GreenIL, Me.YellowIL, Me.RedIL, Me.GreenSG, Me.YellowSG, Me.RedSG, Me.GreenSAT, Me.YellowSAT, Me.RedSAT, Me.GreenCLT, Me.YellowCLT, Me.RedCLT, Me.GreenST, Me.YellowST, Me.RedST, Me.GreenAE, Me.YellowAE, Me.RedAE, Me.GreenJR, Me.YellowJR, Me.RedJR, Me.GreenCV, Me.YellowCV, Me.RedCV, Me.GreenCH, Me.YellowCH, Me.RedCH, Me.GreenQL, Me.YellowQL, Me.RedQL, Me.GreenCT, Me.YellowCT, Me.RedCT, Me.GreenASS, Me.YellowASS, Me.RedASS, Me.GreenASC, Me.YellowASC, Me.RedASC, Me.GreenCL, Me.YellowCL, Me.RedCL, Me.GreenRC, Me.YellowRC, Me.RedRC, Me.GreenTP, Me.YellowTP, Me.RedTP, Me.RedPR, Me.YellowPR, Me.GreenPR, Me.GreenPD, Me.YellowPD, Me.RedPD, Me.RedItBox, Me.YellowIT, Me.GreenIT, Me.GreenEeBox, Me.YellowEeBox, Me.RedEeBox, Me.GreenEcBox, Me.YellowEcBox, Me.RedEcBox, Me.GreenRtBox, Me.YellowRtBox, Me.RedRtBox, Me.YellowEqBox, Me.GreenEqBox, Me.RedEqBox})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1095, 650)
        Me.ShapeContainer1.TabIndex = 61
        Me.ShapeContainer1.TabStop = False
        '
        'CoGreenLight
        '
        Me.CoGreenLight.BackColor = System.Drawing.Color.SeaGreen
        Me.CoGreenLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.CoGreenLight.BorderColor = System.Drawing.Color.Black
        Me.CoGreenLight.Location = New System.Drawing.Point(366, 479)
        Me.CoGreenLight.Name = "CoGreenLight"
        Me.CoGreenLight.Size = New System.Drawing.Size(39, 14)
        Me.CoGreenLight.Visible = False
        '
        'CoYellowLight
        '
        Me.CoYellowLight.BackColor = System.Drawing.Color.Yellow
        Me.CoYellowLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.CoYellowLight.BorderColor = System.Drawing.Color.Black
        Me.CoYellowLight.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.CoYellowLight.Location = New System.Drawing.Point(323, 479)
        Me.CoYellowLight.Name = "CoYellowLight"
        Me.CoYellowLight.Size = New System.Drawing.Size(39, 14)
        Me.CoYellowLight.Visible = False
        '
        'CoRedLight
        '
        Me.CoRedLight.BackColor = System.Drawing.Color.Red
        Me.CoRedLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.CoRedLight.BorderColor = System.Drawing.Color.Black
        Me.CoRedLight.Location = New System.Drawing.Point(280, 479)
        Me.CoRedLight.Name = "CoRedLight"
        Me.CoRedLight.Size = New System.Drawing.Size(39, 14)
        Me.CoRedLight.Visible = False
        '
        'SdGreenLight
        '
        Me.SdGreenLight.BackColor = System.Drawing.Color.SeaGreen
        Me.SdGreenLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.SdGreenLight.BorderColor = System.Drawing.Color.Black
        Me.SdGreenLight.Location = New System.Drawing.Point(367, 449)
        Me.SdGreenLight.Name = "SdGreenLight"
        Me.SdGreenLight.Size = New System.Drawing.Size(39, 14)
        Me.SdGreenLight.Visible = False
        '
        'SdYellowLight
        '
        Me.SdYellowLight.BackColor = System.Drawing.Color.Yellow
        Me.SdYellowLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.SdYellowLight.BorderColor = System.Drawing.Color.Black
        Me.SdYellowLight.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.SdYellowLight.Location = New System.Drawing.Point(324, 449)
        Me.SdYellowLight.Name = "SdYellowLight"
        Me.SdYellowLight.Size = New System.Drawing.Size(39, 14)
        Me.SdYellowLight.Visible = False
        '
        'SdRedLight
        '
        Me.SdRedLight.BackColor = System.Drawing.Color.Red
        Me.SdRedLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.SdRedLight.BorderColor = System.Drawing.Color.Black
        Me.SdRedLight.Location = New System.Drawing.Point(281, 449)
        Me.SdRedLight.Name = "SdRedLight"
        Me.SdRedLight.Size = New System.Drawing.Size(39, 14)
        Me.SdRedLight.Visible = False
        '
        'g_STR
        '
        Me.g_STR.BackColor = System.Drawing.Color.SeaGreen
        Me.g_STR.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.g_STR.BorderColor = System.Drawing.Color.Black
        Me.g_STR.Location = New System.Drawing.Point(367, 419)
        Me.g_STR.Name = "g_STR"
        Me.g_STR.Size = New System.Drawing.Size(39, 14)
        Me.g_STR.Visible = False
        '
        'y_STR
        '
        Me.y_STR.BackColor = System.Drawing.Color.Yellow
        Me.y_STR.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.y_STR.BorderColor = System.Drawing.Color.Black
        Me.y_STR.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.y_STR.Location = New System.Drawing.Point(324, 419)
        Me.y_STR.Name = "y_STR"
        Me.y_STR.Size = New System.Drawing.Size(39, 14)
        Me.y_STR.Visible = False
        '
        'r_STR
        '
        Me.r_STR.BackColor = System.Drawing.Color.Red
        Me.r_STR.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.r_STR.BorderColor = System.Drawing.Color.Black
        Me.r_STR.Location = New System.Drawing.Point(281, 419)
        Me.r_STR.Name = "r_STR"
        Me.r_STR.Size = New System.Drawing.Size(39, 14)
        Me.r_STR.Visible = False
        '
        'BurGreenLight
        '
        Me.BurGreenLight.BackColor = System.Drawing.Color.SeaGreen
        Me.BurGreenLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.BurGreenLight.BorderColor = System.Drawing.Color.Black
        Me.BurGreenLight.Location = New System.Drawing.Point(367, 389)
        Me.BurGreenLight.Name = "BurGreenLight"
        Me.BurGreenLight.Size = New System.Drawing.Size(39, 14)
        Me.BurGreenLight.Visible = False
        '
        'BurYellowLight
        '
        Me.BurYellowLight.BackColor = System.Drawing.Color.Yellow
        Me.BurYellowLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.BurYellowLight.BorderColor = System.Drawing.Color.Black
        Me.BurYellowLight.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.BurYellowLight.Location = New System.Drawing.Point(324, 389)
        Me.BurYellowLight.Name = "BurYellowLight"
        Me.BurYellowLight.Size = New System.Drawing.Size(39, 14)
        Me.BurYellowLight.Visible = False
        '
        'BurRedLight
        '
        Me.BurRedLight.BackColor = System.Drawing.Color.Red
        Me.BurRedLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.BurRedLight.BorderColor = System.Drawing.Color.Black
        Me.BurRedLight.Location = New System.Drawing.Point(281, 389)
        Me.BurRedLight.Name = "BurRedLight"
        Me.BurRedLight.Size = New System.Drawing.Size(39, 14)
        Me.BurRedLight.Visible = False
        '
        'GreenPDO
        '
        Me.GreenPDO.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenPDO.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenPDO.BorderColor = System.Drawing.Color.Black
        Me.GreenPDO.Location = New System.Drawing.Point(368, 359)
        Me.GreenPDO.Name = "GreenPDO"
        Me.GreenPDO.Size = New System.Drawing.Size(39, 14)
        Me.GreenPDO.Visible = False
        '
        'PdoYellowLight
        '
        Me.PdoYellowLight.BackColor = System.Drawing.Color.Yellow
        Me.PdoYellowLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.PdoYellowLight.BorderColor = System.Drawing.Color.Black
        Me.PdoYellowLight.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.PdoYellowLight.Location = New System.Drawing.Point(325, 359)
        Me.PdoYellowLight.Name = "PdoYellowLight"
        Me.PdoYellowLight.Size = New System.Drawing.Size(39, 14)
        Me.PdoYellowLight.Visible = False
        '
        'PdoRedLight
        '
        Me.PdoRedLight.BackColor = System.Drawing.Color.Red
        Me.PdoRedLight.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.PdoRedLight.BorderColor = System.Drawing.Color.Black
        Me.PdoRedLight.Location = New System.Drawing.Point(282, 359)
        Me.PdoRedLight.Name = "PdoRedLight"
        Me.PdoRedLight.Size = New System.Drawing.Size(39, 14)
        Me.PdoRedLight.Visible = False
        '
        'GreenCTF
        '
        Me.GreenCTF.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenCTF.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenCTF.BorderColor = System.Drawing.Color.Black
        Me.GreenCTF.Location = New System.Drawing.Point(368, 329)
        Me.GreenCTF.Name = "GreenCTF"
        Me.GreenCTF.Size = New System.Drawing.Size(39, 14)
        Me.GreenCTF.Visible = False
        '
        'YellowCTF
        '
        Me.YellowCTF.BackColor = System.Drawing.Color.Yellow
        Me.YellowCTF.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowCTF.BorderColor = System.Drawing.Color.Black
        Me.YellowCTF.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowCTF.Location = New System.Drawing.Point(325, 329)
        Me.YellowCTF.Name = "YellowCTF"
        Me.YellowCTF.Size = New System.Drawing.Size(39, 14)
        Me.YellowCTF.Visible = False
        '
        'RedCTF
        '
        Me.RedCTF.BackColor = System.Drawing.Color.Red
        Me.RedCTF.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedCTF.BorderColor = System.Drawing.Color.Black
        Me.RedCTF.Location = New System.Drawing.Point(282, 329)
        Me.RedCTF.Name = "RedCTF"
        Me.RedCTF.Size = New System.Drawing.Size(39, 14)
        Me.RedCTF.Visible = False
        '
        'GreenIL
        '
        Me.GreenIL.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenIL.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenIL.BorderColor = System.Drawing.Color.Black
        Me.GreenIL.Location = New System.Drawing.Point(367, 299)
        Me.GreenIL.Name = "GreenIL"
        Me.GreenIL.Size = New System.Drawing.Size(39, 14)
        Me.GreenIL.Visible = False
        '
        'YellowIL
        '
        Me.YellowIL.BackColor = System.Drawing.Color.Yellow
        Me.YellowIL.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowIL.BorderColor = System.Drawing.Color.Black
        Me.YellowIL.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowIL.Location = New System.Drawing.Point(324, 299)
        Me.YellowIL.Name = "YellowIL"
        Me.YellowIL.Size = New System.Drawing.Size(39, 14)
        Me.YellowIL.Visible = False
        '
        'RedIL
        '
        Me.RedIL.BackColor = System.Drawing.Color.Red
        Me.RedIL.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedIL.BorderColor = System.Drawing.Color.Black
        Me.RedIL.Location = New System.Drawing.Point(281, 299)
        Me.RedIL.Name = "RedIL"
        Me.RedIL.Size = New System.Drawing.Size(39, 14)
        Me.RedIL.Visible = False
        '
        'GreenSG
        '
        Me.GreenSG.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenSG.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenSG.BorderColor = System.Drawing.Color.Black
        Me.GreenSG.Location = New System.Drawing.Point(973, 599)
        Me.GreenSG.Name = "GreenSG"
        Me.GreenSG.Size = New System.Drawing.Size(39, 15)
        Me.GreenSG.Visible = False
        '
        'YellowSG
        '
        Me.YellowSG.BackColor = System.Drawing.Color.Yellow
        Me.YellowSG.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowSG.BorderColor = System.Drawing.Color.Black
        Me.YellowSG.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowSG.Location = New System.Drawing.Point(930, 599)
        Me.YellowSG.Name = "YellowSG"
        Me.YellowSG.Size = New System.Drawing.Size(39, 15)
        Me.YellowSG.Visible = False
        '
        'RedSG
        '
        Me.RedSG.BackColor = System.Drawing.Color.Red
        Me.RedSG.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedSG.BorderColor = System.Drawing.Color.Black
        Me.RedSG.Location = New System.Drawing.Point(887, 599)
        Me.RedSG.Name = "RedSG"
        Me.RedSG.Size = New System.Drawing.Size(39, 15)
        Me.RedSG.Visible = False
        '
        'GreenSAT
        '
        Me.GreenSAT.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenSAT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenSAT.BorderColor = System.Drawing.Color.Black
        Me.GreenSAT.Location = New System.Drawing.Point(973, 569)
        Me.GreenSAT.Name = "GreenSAT"
        Me.GreenSAT.Size = New System.Drawing.Size(39, 14)
        Me.GreenSAT.Visible = False
        '
        'YellowSAT
        '
        Me.YellowSAT.BackColor = System.Drawing.Color.Yellow
        Me.YellowSAT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowSAT.BorderColor = System.Drawing.Color.Black
        Me.YellowSAT.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowSAT.Location = New System.Drawing.Point(930, 569)
        Me.YellowSAT.Name = "YellowSAT"
        Me.YellowSAT.Size = New System.Drawing.Size(39, 14)
        Me.YellowSAT.Visible = False
        '
        'RedSAT
        '
        Me.RedSAT.BackColor = System.Drawing.Color.Red
        Me.RedSAT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedSAT.BorderColor = System.Drawing.Color.Black
        Me.RedSAT.Location = New System.Drawing.Point(887, 569)
        Me.RedSAT.Name = "RedSAT"
        Me.RedSAT.Size = New System.Drawing.Size(39, 14)
        Me.RedSAT.Visible = False
        '
        'GreenCLT
        '
        Me.GreenCLT.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenCLT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenCLT.BorderColor = System.Drawing.Color.Black
        Me.GreenCLT.Location = New System.Drawing.Point(973, 539)
        Me.GreenCLT.Name = "GreenCLT"
        Me.GreenCLT.Size = New System.Drawing.Size(39, 14)
        Me.GreenCLT.Visible = False
        '
        'YellowCLT
        '
        Me.YellowCLT.BackColor = System.Drawing.Color.Yellow
        Me.YellowCLT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowCLT.BorderColor = System.Drawing.Color.Black
        Me.YellowCLT.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowCLT.Location = New System.Drawing.Point(930, 539)
        Me.YellowCLT.Name = "YellowCLT"
        Me.YellowCLT.Size = New System.Drawing.Size(39, 14)
        Me.YellowCLT.Visible = False
        '
        'RedCLT
        '
        Me.RedCLT.BackColor = System.Drawing.Color.Red
        Me.RedCLT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedCLT.BorderColor = System.Drawing.Color.Black
        Me.RedCLT.Location = New System.Drawing.Point(887, 539)
        Me.RedCLT.Name = "RedCLT"
        Me.RedCLT.Size = New System.Drawing.Size(39, 14)
        Me.RedCLT.Visible = False
        '
        'GreenST
        '
        Me.GreenST.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenST.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenST.BorderColor = System.Drawing.Color.Black
        Me.GreenST.Location = New System.Drawing.Point(973, 509)
        Me.GreenST.Name = "GreenST"
        Me.GreenST.Size = New System.Drawing.Size(39, 14)
        Me.GreenST.Visible = False
        '
        'YellowST
        '
        Me.YellowST.BackColor = System.Drawing.Color.Yellow
        Me.YellowST.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowST.BorderColor = System.Drawing.Color.Black
        Me.YellowST.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowST.Location = New System.Drawing.Point(930, 509)
        Me.YellowST.Name = "YellowST"
        Me.YellowST.Size = New System.Drawing.Size(39, 14)
        Me.YellowST.Visible = False
        '
        'RedST
        '
        Me.RedST.BackColor = System.Drawing.Color.Red
        Me.RedST.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedST.BorderColor = System.Drawing.Color.Black
        Me.RedST.Location = New System.Drawing.Point(887, 509)
        Me.RedST.Name = "RedST"
        Me.RedST.Size = New System.Drawing.Size(39, 14)
        Me.RedST.Visible = False
        '
        'GreenAE
        '
        Me.GreenAE.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenAE.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenAE.BorderColor = System.Drawing.Color.Black
        Me.GreenAE.Location = New System.Drawing.Point(973, 479)
        Me.GreenAE.Name = "GreenAE"
        Me.GreenAE.Size = New System.Drawing.Size(39, 14)
        Me.GreenAE.Visible = False
        '
        'YellowAE
        '
        Me.YellowAE.BackColor = System.Drawing.Color.Yellow
        Me.YellowAE.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowAE.BorderColor = System.Drawing.Color.Black
        Me.YellowAE.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowAE.Location = New System.Drawing.Point(930, 479)
        Me.YellowAE.Name = "YellowAE"
        Me.YellowAE.Size = New System.Drawing.Size(39, 14)
        Me.YellowAE.Visible = False
        '
        'RedAE
        '
        Me.RedAE.BackColor = System.Drawing.Color.Red
        Me.RedAE.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedAE.BorderColor = System.Drawing.Color.Black
        Me.RedAE.Location = New System.Drawing.Point(887, 479)
        Me.RedAE.Name = "RedAE"
        Me.RedAE.Size = New System.Drawing.Size(39, 14)
        Me.RedAE.Visible = False
        '
        'GreenJR
        '
        Me.GreenJR.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenJR.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenJR.BorderColor = System.Drawing.Color.Black
        Me.GreenJR.Location = New System.Drawing.Point(973, 449)
        Me.GreenJR.Name = "GreenJR"
        Me.GreenJR.Size = New System.Drawing.Size(39, 14)
        Me.GreenJR.Visible = False
        '
        'YellowJR
        '
        Me.YellowJR.BackColor = System.Drawing.Color.Yellow
        Me.YellowJR.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowJR.BorderColor = System.Drawing.Color.Black
        Me.YellowJR.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowJR.Location = New System.Drawing.Point(930, 449)
        Me.YellowJR.Name = "YellowJR"
        Me.YellowJR.Size = New System.Drawing.Size(39, 14)
        Me.YellowJR.Visible = False
        '
        'RedJR
        '
        Me.RedJR.BackColor = System.Drawing.Color.Red
        Me.RedJR.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedJR.BorderColor = System.Drawing.Color.Black
        Me.RedJR.Location = New System.Drawing.Point(887, 449)
        Me.RedJR.Name = "RedJR"
        Me.RedJR.Size = New System.Drawing.Size(39, 14)
        Me.RedJR.Visible = False
        '
        'GreenCV
        '
        Me.GreenCV.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenCV.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenCV.BorderColor = System.Drawing.Color.Black
        Me.GreenCV.Location = New System.Drawing.Point(974, 419)
        Me.GreenCV.Name = "GreenCV"
        Me.GreenCV.Size = New System.Drawing.Size(39, 14)
        Me.GreenCV.Visible = False
        '
        'YellowCV
        '
        Me.YellowCV.BackColor = System.Drawing.Color.Yellow
        Me.YellowCV.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowCV.BorderColor = System.Drawing.Color.Black
        Me.YellowCV.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowCV.Location = New System.Drawing.Point(931, 419)
        Me.YellowCV.Name = "YellowCV"
        Me.YellowCV.Size = New System.Drawing.Size(39, 14)
        Me.YellowCV.Visible = False
        '
        'RedCV
        '
        Me.RedCV.BackColor = System.Drawing.Color.Red
        Me.RedCV.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedCV.BorderColor = System.Drawing.Color.Black
        Me.RedCV.Location = New System.Drawing.Point(888, 419)
        Me.RedCV.Name = "RedCV"
        Me.RedCV.Size = New System.Drawing.Size(39, 14)
        Me.RedCV.Visible = False
        '
        'GreenCH
        '
        Me.GreenCH.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenCH.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenCH.BorderColor = System.Drawing.Color.Black
        Me.GreenCH.Location = New System.Drawing.Point(972, 629)
        Me.GreenCH.Name = "GreenCH"
        Me.GreenCH.Size = New System.Drawing.Size(39, 14)
        Me.GreenCH.Visible = False
        '
        'YellowCH
        '
        Me.YellowCH.BackColor = System.Drawing.Color.Yellow
        Me.YellowCH.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowCH.BorderColor = System.Drawing.Color.Black
        Me.YellowCH.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowCH.Location = New System.Drawing.Point(929, 629)
        Me.YellowCH.Name = "YellowCH"
        Me.YellowCH.Size = New System.Drawing.Size(39, 14)
        Me.YellowCH.Visible = False
        '
        'RedCH
        '
        Me.RedCH.BackColor = System.Drawing.Color.Red
        Me.RedCH.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedCH.BorderColor = System.Drawing.Color.Black
        Me.RedCH.Location = New System.Drawing.Point(886, 629)
        Me.RedCH.Name = "RedCH"
        Me.RedCH.Size = New System.Drawing.Size(39, 14)
        Me.RedCH.Visible = False
        '
        'GreenQL
        '
        Me.GreenQL.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenQL.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenQL.BorderColor = System.Drawing.Color.Black
        Me.GreenQL.Location = New System.Drawing.Point(973, 389)
        Me.GreenQL.Name = "GreenQL"
        Me.GreenQL.Size = New System.Drawing.Size(39, 14)
        Me.GreenQL.Visible = False
        '
        'YellowQL
        '
        Me.YellowQL.BackColor = System.Drawing.Color.Yellow
        Me.YellowQL.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowQL.BorderColor = System.Drawing.Color.Black
        Me.YellowQL.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowQL.Location = New System.Drawing.Point(930, 389)
        Me.YellowQL.Name = "YellowQL"
        Me.YellowQL.Size = New System.Drawing.Size(39, 14)
        Me.YellowQL.Visible = False
        '
        'RedQL
        '
        Me.RedQL.BackColor = System.Drawing.Color.Red
        Me.RedQL.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedQL.BorderColor = System.Drawing.Color.Black
        Me.RedQL.Location = New System.Drawing.Point(887, 389)
        Me.RedQL.Name = "RedQL"
        Me.RedQL.Size = New System.Drawing.Size(39, 14)
        Me.RedQL.Visible = False
        '
        'GreenCT
        '
        Me.GreenCT.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenCT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenCT.BorderColor = System.Drawing.Color.Black
        Me.GreenCT.Location = New System.Drawing.Point(974, 359)
        Me.GreenCT.Name = "GreenCT"
        Me.GreenCT.Size = New System.Drawing.Size(39, 14)
        Me.GreenCT.Visible = False
        '
        'YellowCT
        '
        Me.YellowCT.BackColor = System.Drawing.Color.Yellow
        Me.YellowCT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowCT.BorderColor = System.Drawing.Color.Black
        Me.YellowCT.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowCT.Location = New System.Drawing.Point(931, 359)
        Me.YellowCT.Name = "YellowCT"
        Me.YellowCT.Size = New System.Drawing.Size(39, 14)
        Me.YellowCT.Visible = False
        '
        'RedCT
        '
        Me.RedCT.BackColor = System.Drawing.Color.Red
        Me.RedCT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedCT.BorderColor = System.Drawing.Color.Black
        Me.RedCT.Location = New System.Drawing.Point(888, 359)
        Me.RedCT.Name = "RedCT"
        Me.RedCT.Size = New System.Drawing.Size(39, 14)
        Me.RedCT.Visible = False
        '
        'GreenASS
        '
        Me.GreenASS.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenASS.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenASS.BorderColor = System.Drawing.Color.Black
        Me.GreenASS.Location = New System.Drawing.Point(974, 329)
        Me.GreenASS.Name = "GreenASS"
        Me.GreenASS.Size = New System.Drawing.Size(39, 14)
        Me.GreenASS.Visible = False
        '
        'YellowASS
        '
        Me.YellowASS.BackColor = System.Drawing.Color.Yellow
        Me.YellowASS.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowASS.BorderColor = System.Drawing.Color.Black
        Me.YellowASS.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowASS.Location = New System.Drawing.Point(931, 329)
        Me.YellowASS.Name = "YellowASS"
        Me.YellowASS.Size = New System.Drawing.Size(39, 14)
        Me.YellowASS.Visible = False
        '
        'RedASS
        '
        Me.RedASS.BackColor = System.Drawing.Color.Red
        Me.RedASS.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedASS.BorderColor = System.Drawing.Color.Black
        Me.RedASS.Location = New System.Drawing.Point(888, 329)
        Me.RedASS.Name = "RedASS"
        Me.RedASS.Size = New System.Drawing.Size(39, 14)
        Me.RedASS.Visible = False
        '
        'GreenASC
        '
        Me.GreenASC.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenASC.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenASC.BorderColor = System.Drawing.Color.Black
        Me.GreenASC.Location = New System.Drawing.Point(974, 299)
        Me.GreenASC.Name = "GreenASC"
        Me.GreenASC.Size = New System.Drawing.Size(39, 14)
        Me.GreenASC.Visible = False
        '
        'YellowASC
        '
        Me.YellowASC.BackColor = System.Drawing.Color.Yellow
        Me.YellowASC.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowASC.BorderColor = System.Drawing.Color.Black
        Me.YellowASC.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowASC.Location = New System.Drawing.Point(931, 299)
        Me.YellowASC.Name = "YellowASC"
        Me.YellowASC.Size = New System.Drawing.Size(39, 14)
        Me.YellowASC.Visible = False
        '
        'RedASC
        '
        Me.RedASC.BackColor = System.Drawing.Color.Red
        Me.RedASC.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedASC.BorderColor = System.Drawing.Color.Black
        Me.RedASC.Location = New System.Drawing.Point(888, 299)
        Me.RedASC.Name = "RedASC"
        Me.RedASC.Size = New System.Drawing.Size(39, 14)
        Me.RedASC.Visible = False
        '
        'GreenCL
        '
        Me.GreenCL.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenCL.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenCL.BorderColor = System.Drawing.Color.Black
        Me.GreenCL.Location = New System.Drawing.Point(368, 269)
        Me.GreenCL.Name = "GreenCL"
        Me.GreenCL.Size = New System.Drawing.Size(39, 14)
        Me.GreenCL.Visible = False
        '
        'YellowCL
        '
        Me.YellowCL.BackColor = System.Drawing.Color.Yellow
        Me.YellowCL.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowCL.BorderColor = System.Drawing.Color.Black
        Me.YellowCL.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowCL.Location = New System.Drawing.Point(325, 269)
        Me.YellowCL.Name = "YellowCL"
        Me.YellowCL.Size = New System.Drawing.Size(39, 14)
        Me.YellowCL.Visible = False
        '
        'RedCL
        '
        Me.RedCL.BackColor = System.Drawing.Color.Red
        Me.RedCL.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedCL.BorderColor = System.Drawing.Color.Black
        Me.RedCL.Location = New System.Drawing.Point(282, 269)
        Me.RedCL.Name = "RedCL"
        Me.RedCL.Size = New System.Drawing.Size(39, 14)
        Me.RedCL.Visible = False
        '
        'GreenRC
        '
        Me.GreenRC.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenRC.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenRC.BorderColor = System.Drawing.Color.Black
        Me.GreenRC.Location = New System.Drawing.Point(974, 270)
        Me.GreenRC.Name = "GreenRC"
        Me.GreenRC.Size = New System.Drawing.Size(39, 14)
        Me.GreenRC.Visible = False
        '
        'YellowRC
        '
        Me.YellowRC.BackColor = System.Drawing.Color.Yellow
        Me.YellowRC.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowRC.BorderColor = System.Drawing.Color.Black
        Me.YellowRC.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowRC.Location = New System.Drawing.Point(931, 270)
        Me.YellowRC.Name = "YellowRC"
        Me.YellowRC.Size = New System.Drawing.Size(39, 14)
        Me.YellowRC.Visible = False
        '
        'RedRC
        '
        Me.RedRC.BackColor = System.Drawing.Color.Red
        Me.RedRC.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedRC.BorderColor = System.Drawing.Color.Black
        Me.RedRC.Location = New System.Drawing.Point(888, 270)
        Me.RedRC.Name = "RedRC"
        Me.RedRC.Size = New System.Drawing.Size(39, 14)
        Me.RedRC.Visible = False
        '
        'GreenTP
        '
        Me.GreenTP.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenTP.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenTP.BorderColor = System.Drawing.Color.Black
        Me.GreenTP.Location = New System.Drawing.Point(974, 241)
        Me.GreenTP.Name = "GreenTP"
        Me.GreenTP.Size = New System.Drawing.Size(39, 14)
        Me.GreenTP.Visible = False
        '
        'YellowTP
        '
        Me.YellowTP.BackColor = System.Drawing.Color.Yellow
        Me.YellowTP.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowTP.BorderColor = System.Drawing.Color.Black
        Me.YellowTP.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowTP.Location = New System.Drawing.Point(931, 241)
        Me.YellowTP.Name = "YellowTP"
        Me.YellowTP.Size = New System.Drawing.Size(39, 14)
        Me.YellowTP.Visible = False
        '
        'RedTP
        '
        Me.RedTP.BackColor = System.Drawing.Color.Red
        Me.RedTP.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedTP.BorderColor = System.Drawing.Color.Black
        Me.RedTP.Location = New System.Drawing.Point(888, 241)
        Me.RedTP.Name = "RedTP"
        Me.RedTP.Size = New System.Drawing.Size(39, 14)
        Me.RedTP.Visible = False
        '
        'RedPR
        '
        Me.RedPR.BackColor = System.Drawing.Color.Red
        Me.RedPR.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedPR.BorderColor = System.Drawing.Color.Black
        Me.RedPR.Location = New System.Drawing.Point(888, 209)
        Me.RedPR.Name = "RedPR"
        Me.RedPR.Size = New System.Drawing.Size(39, 14)
        Me.RedPR.Visible = False
        '
        'YellowPR
        '
        Me.YellowPR.BackColor = System.Drawing.Color.Yellow
        Me.YellowPR.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowPR.BorderColor = System.Drawing.Color.Black
        Me.YellowPR.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowPR.Location = New System.Drawing.Point(931, 209)
        Me.YellowPR.Name = "YellowPR"
        Me.YellowPR.Size = New System.Drawing.Size(39, 14)
        Me.YellowPR.Visible = False
        '
        'GreenPR
        '
        Me.GreenPR.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenPR.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenPR.BorderColor = System.Drawing.Color.Black
        Me.GreenPR.Location = New System.Drawing.Point(974, 210)
        Me.GreenPR.Name = "GreenPR"
        Me.GreenPR.Size = New System.Drawing.Size(39, 14)
        Me.GreenPR.Visible = False
        '
        'GreenPD
        '
        Me.GreenPD.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenPD.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenPD.BorderColor = System.Drawing.Color.Black
        Me.GreenPD.Location = New System.Drawing.Point(975, 179)
        Me.GreenPD.Name = "GreenPD"
        Me.GreenPD.Size = New System.Drawing.Size(39, 14)
        Me.GreenPD.Visible = False
        '
        'YellowPD
        '
        Me.YellowPD.BackColor = System.Drawing.Color.Yellow
        Me.YellowPD.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowPD.BorderColor = System.Drawing.Color.Black
        Me.YellowPD.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowPD.Location = New System.Drawing.Point(932, 179)
        Me.YellowPD.Name = "YellowPD"
        Me.YellowPD.Size = New System.Drawing.Size(39, 14)
        Me.YellowPD.Visible = False
        '
        'RedPD
        '
        Me.RedPD.BackColor = System.Drawing.Color.Red
        Me.RedPD.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedPD.BorderColor = System.Drawing.Color.Black
        Me.RedPD.Location = New System.Drawing.Point(889, 179)
        Me.RedPD.Name = "RedPD"
        Me.RedPD.Size = New System.Drawing.Size(39, 14)
        Me.RedPD.Visible = False
        '
        'RedItBox
        '
        Me.RedItBox.BackColor = System.Drawing.Color.Red
        Me.RedItBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedItBox.BorderColor = System.Drawing.Color.Black
        Me.RedItBox.Location = New System.Drawing.Point(889, 149)
        Me.RedItBox.Name = "RedItBox"
        Me.RedItBox.Size = New System.Drawing.Size(39, 14)
        Me.RedItBox.Visible = False
        '
        'YellowIT
        '
        Me.YellowIT.BackColor = System.Drawing.Color.Yellow
        Me.YellowIT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowIT.BorderColor = System.Drawing.Color.Black
        Me.YellowIT.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowIT.Location = New System.Drawing.Point(932, 149)
        Me.YellowIT.Name = "YellowIT"
        Me.YellowIT.Size = New System.Drawing.Size(39, 14)
        Me.YellowIT.Visible = False
        '
        'GreenIT
        '
        Me.GreenIT.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenIT.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenIT.BorderColor = System.Drawing.Color.Black
        Me.GreenIT.Location = New System.Drawing.Point(975, 149)
        Me.GreenIT.Name = "GreenIT"
        Me.GreenIT.Size = New System.Drawing.Size(39, 14)
        Me.GreenIT.Visible = False
        '
        'GreenEeBox
        '
        Me.GreenEeBox.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenEeBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenEeBox.BorderColor = System.Drawing.Color.Black
        Me.GreenEeBox.Location = New System.Drawing.Point(368, 239)
        Me.GreenEeBox.Name = "GreenEeBox"
        Me.GreenEeBox.Size = New System.Drawing.Size(39, 14)
        Me.GreenEeBox.Visible = False
        '
        'YellowEeBox
        '
        Me.YellowEeBox.BackColor = System.Drawing.Color.Yellow
        Me.YellowEeBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowEeBox.BorderColor = System.Drawing.Color.Black
        Me.YellowEeBox.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowEeBox.Location = New System.Drawing.Point(325, 239)
        Me.YellowEeBox.Name = "YellowEeBox"
        Me.YellowEeBox.Size = New System.Drawing.Size(39, 14)
        Me.YellowEeBox.Visible = False
        '
        'RedEeBox
        '
        Me.RedEeBox.BackColor = System.Drawing.Color.Red
        Me.RedEeBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedEeBox.BorderColor = System.Drawing.Color.Black
        Me.RedEeBox.Location = New System.Drawing.Point(282, 239)
        Me.RedEeBox.Name = "RedEeBox"
        Me.RedEeBox.Size = New System.Drawing.Size(39, 14)
        Me.RedEeBox.Visible = False
        '
        'GreenEcBox
        '
        Me.GreenEcBox.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenEcBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenEcBox.BorderColor = System.Drawing.Color.Black
        Me.GreenEcBox.Location = New System.Drawing.Point(369, 209)
        Me.GreenEcBox.Name = "GreenEcBox"
        Me.GreenEcBox.Size = New System.Drawing.Size(39, 14)
        Me.GreenEcBox.Visible = False
        '
        'YellowEcBox
        '
        Me.YellowEcBox.BackColor = System.Drawing.Color.Yellow
        Me.YellowEcBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowEcBox.BorderColor = System.Drawing.Color.Black
        Me.YellowEcBox.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowEcBox.Location = New System.Drawing.Point(326, 209)
        Me.YellowEcBox.Name = "YellowEcBox"
        Me.YellowEcBox.Size = New System.Drawing.Size(39, 14)
        Me.YellowEcBox.Visible = False
        '
        'RedEcBox
        '
        Me.RedEcBox.BackColor = System.Drawing.Color.Red
        Me.RedEcBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedEcBox.BorderColor = System.Drawing.Color.Black
        Me.RedEcBox.Location = New System.Drawing.Point(283, 209)
        Me.RedEcBox.Name = "RedEcBox"
        Me.RedEcBox.Size = New System.Drawing.Size(39, 14)
        Me.RedEcBox.Visible = False
        '
        'GreenRtBox
        '
        Me.GreenRtBox.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenRtBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenRtBox.BorderColor = System.Drawing.Color.Black
        Me.GreenRtBox.Location = New System.Drawing.Point(369, 179)
        Me.GreenRtBox.Name = "GreenRtBox"
        Me.GreenRtBox.Size = New System.Drawing.Size(39, 14)
        Me.GreenRtBox.Visible = False
        '
        'YellowRtBox
        '
        Me.YellowRtBox.BackColor = System.Drawing.Color.Yellow
        Me.YellowRtBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowRtBox.BorderColor = System.Drawing.Color.Black
        Me.YellowRtBox.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowRtBox.Location = New System.Drawing.Point(326, 179)
        Me.YellowRtBox.Name = "YellowRtBox"
        Me.YellowRtBox.Size = New System.Drawing.Size(39, 14)
        Me.YellowRtBox.Visible = False
        '
        'RedRtBox
        '
        Me.RedRtBox.BackColor = System.Drawing.Color.Red
        Me.RedRtBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedRtBox.BorderColor = System.Drawing.Color.Black
        Me.RedRtBox.Location = New System.Drawing.Point(283, 179)
        Me.RedRtBox.Name = "RedRtBox"
        Me.RedRtBox.Size = New System.Drawing.Size(39, 14)
        Me.RedRtBox.Visible = False
        '
        'YellowEqBox
        '
        Me.YellowEqBox.BackColor = System.Drawing.Color.Yellow
        Me.YellowEqBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.YellowEqBox.BorderColor = System.Drawing.Color.Black
        Me.YellowEqBox.FillColor = System.Drawing.SystemColors.ButtonShadow
        Me.YellowEqBox.Location = New System.Drawing.Point(326, 150)
        Me.YellowEqBox.Name = "YellowEqBox"
        Me.YellowEqBox.Size = New System.Drawing.Size(39, 14)
        Me.YellowEqBox.Visible = False
        '
        'GreenEqBox
        '
        Me.GreenEqBox.BackColor = System.Drawing.Color.SeaGreen
        Me.GreenEqBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.GreenEqBox.BorderColor = System.Drawing.Color.Black
        Me.GreenEqBox.Location = New System.Drawing.Point(369, 150)
        Me.GreenEqBox.Name = "GreenEqBox"
        Me.GreenEqBox.Size = New System.Drawing.Size(39, 14)
        Me.GreenEqBox.Visible = False
        '
        'RedEqBox
        '
        Me.RedEqBox.BackColor = System.Drawing.Color.Red
        Me.RedEqBox.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RedEqBox.BorderColor = System.Drawing.Color.Black
        Me.RedEqBox.Location = New System.Drawing.Point(283, 150)
        Me.RedEqBox.Name = "RedEqBox"
        Me.RedEqBox.Size = New System.Drawing.Size(39, 14)
        Me.RedEqBox.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(887, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 48)
        Me.Button2.TabIndex = 62
        Me.Button2.Text = "SAIR"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TrafficLightForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1095, 650)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ValueLabel29)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.ValueLabel28)
        Me.Controls.Add(Me.ValueLabel27)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.ValueLabel26)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.ValueLabel25)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.ValueLabel24)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.ValueLabel23)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.ValueLabel22)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.ValueLabel21)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ValueLabel20)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.ValueLabel19)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ValueLabel18)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ValueLabel17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ValueLabel16)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ValueLabel15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.ValueLabel14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ValueLabel13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ValueLabel12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ValueLabel11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ValueLabel10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ValueLabel9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ValueLabel8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ValueLabel7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ValueLabel6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ValueLabel5)
        Me.Controls.Add(Me.ValueLabel4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ValueLabel3)
        Me.Controls.Add(Me.ValueLabel2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ValueLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "TrafficLightForm"
        Me.Text = "RESULTADOS - COPSOQ II     v.2.0"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
