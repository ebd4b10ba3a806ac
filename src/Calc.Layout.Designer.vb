Imports System.ComponentModel

Partial Public Class Calc
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calc))
        Me.bt_C_51 = New System.Windows.Forms.Button
        Me.bt_SU_14 = New System.Windows.Forms.Button
        Me.bt_SU_5 = New System.Windows.Forms.Button
        Me.bt_SU_8 = New System.Windows.Forms.Button
        Me.bt_SU_26 = New System.Windows.Forms.Button
        Me.bt_SU_18 = New System.Windows.Forms.Button
        Me.bt_ISU_152 = New System.Windows.Forms.Button
        Me.bt_SU_152 = New System.Windows.Forms.Button
        Me.bt_SU_100 = New System.Windows.Forms.Button
        Me.bt_SU_85 = New System.Windows.Forms.Button
        Me.bt_SU_85B = New System.Windows.Forms.Button
        Me.bt_SU_76 = New System.Windows.Forms.Button
        Me.bt_AT_1 = New System.Windows.Forms.Button
        Me.bt_IS_7 = New System.Windows.Forms.Button
        Me.bt_IS_4 = New System.Windows.Forms.Button
        Me.bt_IS_3 = New System.Windows.Forms.Button
        Me.bt_IS = New System.Windows.Forms.Button
        Me.bt_KV_3 = New System.Windows.Forms.Button
        Me.bt_KV_1S = New System.Windows.Forms.Button
        Me.bt_KV = New System.Windows.Forms.Button
        Me.bt_T_44 = New System.Windows.Forms.Button
        Me.bt_T_43 = New System.Windows.Forms.Button
        Me.bt_T_34_85 = New System.Windows.Forms.Button
        Me.bt_T_28 = New System.Windows.Forms.Button
        Me.bt_T_34 = New System.Windows.Forms.Button
        Me.bt_A_20 = New System.Windows.Forms.Button
        Me.bt_BT_7 = New System.Windows.Forms.Button
        Me.bt_T_46 = New System.Windows.Forms.Button
        Me.bt_BT_2 = New System.Windows.Forms.Button
        Me.bt_T_26 = New System.Windows.Forms.Button
        Me.bt_MC_1 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lsTanks1 = New System.Windows.Forms.ListBox
        Me.btListDel1 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbSumm1 = New System.Windows.Forms.Label
        Me.bt_PzIILuchs = New System.Windows.Forms.Button
        Me.bt_PzIIAusfA = New System.Windows.Forms.Button
        Me.bt_LTraktor = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.bt_PzIIIAusf = New System.Windows.Forms.Button
        Me.bt_Pz35t = New System.Windows.Forms.Button
        Me.bt_Pz38t = New System.Windows.Forms.Button
        Me.bt_Bison = New System.Windows.Forms.Button
        Me.bt_SturmpanzerII = New System.Windows.Forms.Button
        Me.bt_Grille = New System.Windows.Forms.Button
        Me.bt_Hummel = New System.Windows.Forms.Button
        Me.bt_Marder = New System.Windows.Forms.Button
        Me.bt_PanzerJagerI = New System.Windows.Forms.Button
        Me.bt_Hetzer = New System.Windows.Forms.Button
        Me.bt_StuGIII = New System.Windows.Forms.Button
        Me.bt_JgPzIV = New System.Windows.Forms.Button
        Me.bt_JgPanter = New System.Windows.Forms.Button
        Me.bt_Ferdinand = New System.Windows.Forms.Button
        Me.bt_JgTiger = New System.Windows.Forms.Button
        Me.bt_VK1602Leopard = New System.Windows.Forms.Button
        Me.bt_PzIII = New System.Windows.Forms.Button
        Me.bt_PzIII_IV = New System.Windows.Forms.Button
        Me.bt_PzIV = New System.Windows.Forms.Button
        Me.bt_VK3601H = New System.Windows.Forms.Button
        Me.bt_PzVPanther = New System.Windows.Forms.Button
        Me.bt_PzVITiger = New System.Windows.Forms.Button
        Me.bt_PzVIBTigerII = New System.Windows.Forms.Button
        Me.bt_VK4502P_Ausf = New System.Windows.Forms.Button
        Me.bt_Maus = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.lbCount1 = New System.Windows.Forms.Label
        Me.bt_VK3001H = New System.Windows.Forms.Button
        Me.bt_VK3002DB = New System.Windows.Forms.Button
        Me.tbCountry = New System.Windows.Forms.TabControl
        Me.tbUSSR = New System.Windows.Forms.TabPage
        Me.bt_Ob_212 = New System.Windows.Forms.Button
        Me.bt_Ob_704 = New System.Windows.Forms.Button
        Me.bt_T_54 = New System.Windows.Forms.Button
        Me.tbGermany = New System.Windows.Forms.TabPage
        Me.bt_Panter_II = New System.Windows.Forms.Button
        Me.bt_Wespe = New System.Windows.Forms.Button
        Me.bt_VK3601P = New System.Windows.Forms.Button
        Me.tbUSA = New System.Windows.Forms.TabPage
        Me.bt_T30 = New System.Windows.Forms.Button
        Me.bt_T34 = New System.Windows.Forms.Button
        Me.bt_T32 = New System.Windows.Forms.Button
        Me.bt_T29 = New System.Windows.Forms.Button
        Me.bt_M6 = New System.Windows.Forms.Button
        Me.bt_T1hvy = New System.Windows.Forms.Button
        Me.bt_M5Stuart = New System.Windows.Forms.Button
        Me.bt_M3Stuart = New System.Windows.Forms.Button
        Me.bt_M2lt = New System.Windows.Forms.Button
        Me.bt_T2med = New System.Windows.Forms.Button
        Me.bt_T23 = New System.Windows.Forms.Button
        Me.bt_T20 = New System.Windows.Forms.Button
        Me.bt_M4A3E8Sherman = New System.Windows.Forms.Button
        Me.bt_M7 = New System.Windows.Forms.Button
        Me.bt_M4Sherman = New System.Windows.Forms.Button
        Me.bt_M3Lee = New System.Windows.Forms.Button
        Me.bt_M2med = New System.Windows.Forms.Button
        Me.bt_M41 = New System.Windows.Forms.Button
        Me.bt_M7Priest = New System.Windows.Forms.Button
        Me.bt_M37 = New System.Windows.Forms.Button
        Me.bt_T57 = New System.Windows.Forms.Button
        Me.bt_T1Cunningham = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.tbFrance = New System.Windows.Forms.TabPage
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lbIS_URL = New System.Windows.Forms.LinkLabel
        Me.btClear = New System.Windows.Forms.Button
        Me.MainMenu = New System.Windows.Forms.MenuStrip
        Me.menuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.menuImport = New System.Windows.Forms.ToolStripMenuItem
        Me.menuImportXML = New System.Windows.Forms.ToolStripMenuItem
        Me.menuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.menuText = New System.Windows.Forms.ToolStripMenuItem
        Me.menuCSV = New System.Windows.Forms.ToolStripMenuItem
        Me.menuExportXML = New System.Windows.Forms.ToolStripMenuItem
        Me.menuExportBBcode = New System.Windows.Forms.ToolStripMenuItem
        Me.menuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.menuEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.menuClear = New System.Windows.Forms.ToolStripMenuItem
        Me.menuView = New System.Windows.Forms.ToolStripMenuItem
        Me.menuOnTop = New System.Windows.Forms.ToolStripMenuItem
        Me.menuOpacity = New System.Windows.Forms.ToolStripMenuItem
        Me.menuOpacity25 = New System.Windows.Forms.ToolStripMenuItem
        Me.menuOpacity50 = New System.Windows.Forms.ToolStripMenuItem
        Me.menuOpacity75 = New System.Windows.Forms.ToolStripMenuItem
        Me.menuOpacity100 = New System.Windows.Forms.ToolStripMenuItem
        Me.menuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.lsTanks2 = New System.Windows.Forms.ListBox
        Me.rbTeam1 = New System.Windows.Forms.RadioButton
        Me.rbTeam2 = New System.Windows.Forms.RadioButton
        Me.lbCount2 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lbSumm2 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lbSolvevo = New System.Windows.Forms.LinkLabel
        Me.dgSaveFile = New System.Windows.Forms.SaveFileDialog
        Me.dgOpenFile = New System.Windows.Forms.OpenFileDialog
        Me.ttHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.bt_Gw_Panter = New System.Windows.Forms.Button
        Me.bt_Gw_Tiger = New System.Windows.Forms.Button
        Me.bt_M12 = New System.Windows.Forms.Button
        Me.bt_M40_M43 = New System.Windows.Forms.Button
        Me.bt_M26_Pershing = New System.Windows.Forms.Button
        Me.tbPremium = New System.Windows.Forms.TabPage
        Me.bt_Valentine = New System.Windows.Forms.Button
        Me.bt_Matilda = New System.Windows.Forms.Button
        Me.bt_Churchill = New System.Windows.Forms.Button
        Me.bt_PzKpfw_38H735_f = New System.Windows.Forms.Button
        Me.bt_PzKpfw_S35_739_f = New System.Windows.Forms.Button
        Me.bt_PzKpfw_B2_740_f = New System.Windows.Forms.Button
        Me.bt_T2_lt = New System.Windows.Forms.Button
        Me.bt_Ram_II = New System.Windows.Forms.Button
        Me.bt_T14 = New System.Windows.Forms.Button
        Me.tbCountry.SuspendLayout()
        Me.tbUSSR.SuspendLayout()
        Me.tbGermany.SuspendLayout()
        Me.tbUSA.SuspendLayout()
        Me.tbFrance.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu.SuspendLayout()
        Me.tbPremium.SuspendLayout()
        Me.SuspendLayout()
        '
        'bt_C_51
        '
        Me.bt_C_51.Location = New System.Drawing.Point(478, 79)
        Me.bt_C_51.Name = "bt_C_51"
        Me.bt_C_51.Size = New System.Drawing.Size(53, 23)
        Me.bt_C_51.TabIndex = 40
        Me.bt_C_51.Text = "С-51"
        Me.bt_C_51.UseVisualStyleBackColor = True
        '
        'bt_SU_14
        '
        Me.bt_SU_14.Location = New System.Drawing.Point(419, 78)
        Me.bt_SU_14.Name = "bt_SU_14"
        Me.bt_SU_14.Size = New System.Drawing.Size(53, 23)
        Me.bt_SU_14.TabIndex = 39
        Me.bt_SU_14.Text = "СУ-14"
        Me.bt_SU_14.UseVisualStyleBackColor = True
        '
        'bt_SU_5
        '
        Me.bt_SU_5.Location = New System.Drawing.Point(419, 50)
        Me.bt_SU_5.Name = "bt_SU_5"
        Me.bt_SU_5.Size = New System.Drawing.Size(53, 23)
        Me.bt_SU_5.TabIndex = 38
        Me.bt_SU_5.Text = "СУ-5"
        Me.bt_SU_5.UseVisualStyleBackColor = True
        '
        'bt_SU_8
        '
        Me.bt_SU_8.Location = New System.Drawing.Point(478, 50)
        Me.bt_SU_8.Name = "bt_SU_8"
        Me.bt_SU_8.Size = New System.Drawing.Size(53, 23)
        Me.bt_SU_8.TabIndex = 37
        Me.bt_SU_8.Text = "СУ-8"
        Me.bt_SU_8.UseVisualStyleBackColor = True
        '
        'bt_SU_26
        '
        Me.bt_SU_26.Location = New System.Drawing.Point(478, 21)
        Me.bt_SU_26.Name = "bt_SU_26"
        Me.bt_SU_26.Size = New System.Drawing.Size(53, 23)
        Me.bt_SU_26.TabIndex = 36
        Me.bt_SU_26.Text = "СУ-26"
        Me.bt_SU_26.UseVisualStyleBackColor = True
        '
        'bt_SU_18
        '
        Me.bt_SU_18.Location = New System.Drawing.Point(419, 21)
        Me.bt_SU_18.Name = "bt_SU_18"
        Me.bt_SU_18.Size = New System.Drawing.Size(53, 23)
        Me.bt_SU_18.TabIndex = 30
        Me.bt_SU_18.Text = "СУ-18"
        Me.bt_SU_18.UseVisualStyleBackColor = True
        '
        'bt_ISU_152
        '
        Me.bt_ISU_152.Location = New System.Drawing.Point(304, 107)
        Me.bt_ISU_152.Name = "bt_ISU_152"
        Me.bt_ISU_152.Size = New System.Drawing.Size(109, 23)
        Me.bt_ISU_152.TabIndex = 29
        Me.bt_ISU_152.Text = "ИСУ-152"
        Me.bt_ISU_152.UseVisualStyleBackColor = True
        '
        'bt_SU_152
        '
        Me.bt_SU_152.Location = New System.Drawing.Point(362, 79)
        Me.bt_SU_152.Name = "bt_SU_152"
        Me.bt_SU_152.Size = New System.Drawing.Size(51, 23)
        Me.bt_SU_152.TabIndex = 28
        Me.bt_SU_152.Text = "СУ-152"
        Me.bt_SU_152.UseVisualStyleBackColor = True
        '
        'bt_SU_100
        '
        Me.bt_SU_100.Location = New System.Drawing.Point(304, 79)
        Me.bt_SU_100.Name = "bt_SU_100"
        Me.bt_SU_100.Size = New System.Drawing.Size(52, 23)
        Me.bt_SU_100.TabIndex = 27
        Me.bt_SU_100.Text = "СУ-100"
        Me.bt_SU_100.UseVisualStyleBackColor = True
        '
        'bt_SU_85
        '
        Me.bt_SU_85.Location = New System.Drawing.Point(362, 50)
        Me.bt_SU_85.Name = "bt_SU_85"
        Me.bt_SU_85.Size = New System.Drawing.Size(51, 23)
        Me.bt_SU_85.TabIndex = 26
        Me.bt_SU_85.Text = "СУ-85"
        Me.bt_SU_85.UseVisualStyleBackColor = True
        '
        'bt_SU_85B
        '
        Me.bt_SU_85B.Location = New System.Drawing.Point(304, 50)
        Me.bt_SU_85B.Name = "bt_SU_85B"
        Me.bt_SU_85B.Size = New System.Drawing.Size(52, 23)
        Me.bt_SU_85B.TabIndex = 25
        Me.bt_SU_85B.Text = "СУ-85Б"
        Me.bt_SU_85B.UseVisualStyleBackColor = True
        '
        'bt_SU_76
        '
        Me.bt_SU_76.Location = New System.Drawing.Point(362, 21)
        Me.bt_SU_76.Name = "bt_SU_76"
        Me.bt_SU_76.Size = New System.Drawing.Size(51, 23)
        Me.bt_SU_76.TabIndex = 24
        Me.bt_SU_76.Text = "СУ-76"
        Me.bt_SU_76.UseVisualStyleBackColor = True
        '
        'bt_AT_1
        '
        Me.bt_AT_1.Location = New System.Drawing.Point(304, 21)
        Me.bt_AT_1.Name = "bt_AT_1"
        Me.bt_AT_1.Size = New System.Drawing.Size(52, 23)
        Me.bt_AT_1.TabIndex = 23
        Me.bt_AT_1.Text = "АТ-1"
        Me.bt_AT_1.UseVisualStyleBackColor = True
        '
        'bt_IS_7
        '
        Me.bt_IS_7.Location = New System.Drawing.Point(251, 107)
        Me.bt_IS_7.Name = "bt_IS_7"
        Me.bt_IS_7.Size = New System.Drawing.Size(47, 23)
        Me.bt_IS_7.TabIndex = 22
        Me.bt_IS_7.Text = "ИС-7"
        Me.bt_IS_7.UseVisualStyleBackColor = True
        '
        'bt_IS_4
        '
        Me.bt_IS_4.Location = New System.Drawing.Point(204, 108)
        Me.bt_IS_4.Name = "bt_IS_4"
        Me.bt_IS_4.Size = New System.Drawing.Size(41, 23)
        Me.bt_IS_4.TabIndex = 21
        Me.bt_IS_4.Text = "ИС-4"
        Me.bt_IS_4.UseVisualStyleBackColor = True
        '
        'bt_IS_3
        '
        Me.bt_IS_3.Location = New System.Drawing.Point(251, 78)
        Me.bt_IS_3.Name = "bt_IS_3"
        Me.bt_IS_3.Size = New System.Drawing.Size(47, 23)
        Me.bt_IS_3.TabIndex = 20
        Me.bt_IS_3.Text = "ИС-3"
        Me.bt_IS_3.UseVisualStyleBackColor = True
        '
        'bt_IS
        '
        Me.bt_IS.Location = New System.Drawing.Point(204, 79)
        Me.bt_IS.Name = "bt_IS"
        Me.bt_IS.Size = New System.Drawing.Size(41, 23)
        Me.bt_IS.TabIndex = 19
        Me.bt_IS.Text = "ИС"
        Me.bt_IS.UseVisualStyleBackColor = True
        '
        'bt_KV_3
        '
        Me.bt_KV_3.Location = New System.Drawing.Point(204, 50)
        Me.bt_KV_3.Name = "bt_KV_3"
        Me.bt_KV_3.Size = New System.Drawing.Size(41, 23)
        Me.bt_KV_3.TabIndex = 18
        Me.bt_KV_3.Text = "КВ-3"
        Me.bt_KV_3.UseVisualStyleBackColor = True
        '
        'bt_KV_1S
        '
        Me.bt_KV_1S.Location = New System.Drawing.Point(251, 50)
        Me.bt_KV_1S.Name = "bt_KV_1S"
        Me.bt_KV_1S.Size = New System.Drawing.Size(47, 23)
        Me.bt_KV_1S.TabIndex = 17
        Me.bt_KV_1S.Text = "КВ-1С"
        Me.bt_KV_1S.UseVisualStyleBackColor = True
        '
        'bt_KV
        '
        Me.bt_KV.Location = New System.Drawing.Point(227, 21)
        Me.bt_KV.Name = "bt_KV"
        Me.bt_KV.Size = New System.Drawing.Size(41, 23)
        Me.bt_KV.TabIndex = 16
        Me.bt_KV.Text = "КВ"
        Me.bt_KV.UseVisualStyleBackColor = True
        '
        'bt_T_44
        '
        Me.bt_T_44.Location = New System.Drawing.Point(110, 107)
        Me.bt_T_44.Name = "bt_T_44"
        Me.bt_T_44.Size = New System.Drawing.Size(88, 23)
        Me.bt_T_44.TabIndex = 15
        Me.bt_T_44.Text = "Т-44"
        Me.bt_T_44.UseVisualStyleBackColor = True
        '
        'bt_T_43
        '
        Me.bt_T_43.Location = New System.Drawing.Point(110, 79)
        Me.bt_T_43.Name = "bt_T_43"
        Me.bt_T_43.Size = New System.Drawing.Size(88, 23)
        Me.bt_T_43.TabIndex = 14
        Me.bt_T_43.Text = "Т-43"
        Me.bt_T_43.UseVisualStyleBackColor = True
        '
        'bt_T_34_85
        '
        Me.bt_T_34_85.Location = New System.Drawing.Point(110, 50)
        Me.bt_T_34_85.Name = "bt_T_34_85"
        Me.bt_T_34_85.Size = New System.Drawing.Size(88, 23)
        Me.bt_T_34_85.TabIndex = 13
        Me.bt_T_34_85.Text = "Т-34-85"
        Me.bt_T_34_85.UseVisualStyleBackColor = True
        '
        'bt_T_28
        '
        Me.bt_T_28.Location = New System.Drawing.Point(110, 21)
        Me.bt_T_28.Name = "bt_T_28"
        Me.bt_T_28.Size = New System.Drawing.Size(41, 23)
        Me.bt_T_28.TabIndex = 12
        Me.bt_T_28.Text = "Т-28"
        Me.bt_T_28.UseVisualStyleBackColor = True
        '
        'bt_T_34
        '
        Me.bt_T_34.Location = New System.Drawing.Point(157, 21)
        Me.bt_T_34.Name = "bt_T_34"
        Me.bt_T_34.Size = New System.Drawing.Size(41, 23)
        Me.bt_T_34.TabIndex = 11
        Me.bt_T_34.Text = "Т-34"
        Me.bt_T_34.UseVisualStyleBackColor = True
        '
        'bt_A_20
        '
        Me.bt_A_20.Location = New System.Drawing.Point(63, 107)
        Me.bt_A_20.Name = "bt_A_20"
        Me.bt_A_20.Size = New System.Drawing.Size(41, 23)
        Me.bt_A_20.TabIndex = 10
        Me.bt_A_20.Text = "А-20"
        Me.bt_A_20.UseVisualStyleBackColor = True
        '
        'bt_BT_7
        '
        Me.bt_BT_7.Location = New System.Drawing.Point(63, 79)
        Me.bt_BT_7.Name = "bt_BT_7"
        Me.bt_BT_7.Size = New System.Drawing.Size(41, 23)
        Me.bt_BT_7.TabIndex = 9
        Me.bt_BT_7.Text = "БТ-7"
        Me.bt_BT_7.UseVisualStyleBackColor = True
        '
        'bt_T_46
        '
        Me.bt_T_46.Location = New System.Drawing.Point(6, 79)
        Me.bt_T_46.Name = "bt_T_46"
        Me.bt_T_46.Size = New System.Drawing.Size(41, 23)
        Me.bt_T_46.TabIndex = 8
        Me.bt_T_46.Text = "Т-46"
        Me.bt_T_46.UseVisualStyleBackColor = True
        '
        'bt_BT_2
        '
        Me.bt_BT_2.Location = New System.Drawing.Point(63, 50)
        Me.bt_BT_2.Name = "bt_BT_2"
        Me.bt_BT_2.Size = New System.Drawing.Size(41, 23)
        Me.bt_BT_2.TabIndex = 7
        Me.bt_BT_2.Text = "БТ-2"
        Me.bt_BT_2.UseVisualStyleBackColor = True
        '
        'bt_T_26
        '
        Me.bt_T_26.Location = New System.Drawing.Point(6, 50)
        Me.bt_T_26.Name = "bt_T_26"
        Me.bt_T_26.Size = New System.Drawing.Size(41, 23)
        Me.bt_T_26.TabIndex = 6
        Me.bt_T_26.Text = "Т-26"
        Me.bt_T_26.UseVisualStyleBackColor = True
        '
        'bt_MC_1
        '
        Me.bt_MC_1.Location = New System.Drawing.Point(6, 21)
        Me.bt_MC_1.Name = "bt_MC_1"
        Me.bt_MC_1.Size = New System.Drawing.Size(98, 23)
        Me.bt_MC_1.TabIndex = 5
        Me.bt_MC_1.Text = "МС-1"
        Me.bt_MC_1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(445, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "АРТ-САУ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.Location = New System.Drawing.Point(335, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "ПТ-САУ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(235, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ТТ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(144, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "СТ"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(46, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ЛТ"
        '
        'lsTanks1
        '
        Me.lsTanks1.FormattingEnabled = True
        Me.lsTanks1.Location = New System.Drawing.Point(652, 49)
        Me.lsTanks1.Name = "lsTanks1"
        Me.lsTanks1.Size = New System.Drawing.Size(142, 342)
        Me.lsTanks1.TabIndex = 4
        '
        'btListDel1
        '
        Me.btListDel1.Location = New System.Drawing.Point(879, 25)
        Me.btListDel1.Name = "btListDel1"
        Me.btListDel1.Size = New System.Drawing.Size(29, 23)
        Me.btListDel1.TabIndex = 5
        Me.btListDel1.Text = "-"
        Me.ttHelp.SetToolTip(Me.btListDel1, "Удалить выбранный танк из выбранного списка.")
        Me.btListDel1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(655, 394)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Сумма очков:"
        '
        'lbSumm1
        '
        Me.lbSumm1.AutoSize = True
        Me.lbSumm1.Location = New System.Drawing.Point(737, 394)
        Me.lbSumm1.Name = "lbSumm1"
        Me.lbSumm1.Size = New System.Drawing.Size(13, 13)
        Me.lbSumm1.TabIndex = 7
        Me.lbSumm1.Text = "0"
        '
        'bt_PzIILuchs
        '
        Me.bt_PzIILuchs.Location = New System.Drawing.Point(6, 108)
        Me.bt_PzIILuchs.Name = "bt_PzIILuchs"
        Me.bt_PzIILuchs.Size = New System.Drawing.Size(77, 23)
        Me.bt_PzIILuchs.TabIndex = 12
        Me.bt_PzIILuchs.Text = "Luchs"
        Me.bt_PzIILuchs.UseVisualStyleBackColor = True
        '
        'bt_PzIIAusfA
        '
        Me.bt_PzIIAusfA.Location = New System.Drawing.Point(6, 50)
        Me.bt_PzIIAusfA.Name = "bt_PzIIAusfA"
        Me.bt_PzIIAusfA.Size = New System.Drawing.Size(80, 23)
        Me.bt_PzIIAusfA.TabIndex = 11
        Me.bt_PzIIAusfA.Text = "Pz II"
        Me.bt_PzIIAusfA.UseVisualStyleBackColor = True
        '
        'bt_LTraktor
        '
        Me.bt_LTraktor.Location = New System.Drawing.Point(6, 21)
        Me.bt_LTraktor.Name = "bt_LTraktor"
        Me.bt_LTraktor.Size = New System.Drawing.Size(145, 23)
        Me.bt_LTraktor.TabIndex = 10
        Me.bt_LTraktor.Text = "LTraktor"
        Me.bt_LTraktor.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(558, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "АРТ-САУ"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(443, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "ПТ-САУ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(339, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "ТТ"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(213, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "СТ"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(68, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "ЛТ"
        '
        'bt_PzIIIAusf
        '
        Me.bt_PzIIIAusf.Location = New System.Drawing.Point(6, 79)
        Me.bt_PzIIIAusf.Name = "bt_PzIIIAusf"
        Me.bt_PzIIIAusf.Size = New System.Drawing.Size(77, 23)
        Me.bt_PzIIIAusf.TabIndex = 13
        Me.bt_PzIIIAusf.Text = "Pz III Ausf A"
        Me.bt_PzIIIAusf.UseVisualStyleBackColor = True
        '
        'bt_Pz35t
        '
        Me.bt_Pz35t.Location = New System.Drawing.Point(89, 50)
        Me.bt_Pz35t.Name = "bt_Pz35t"
        Me.bt_Pz35t.Size = New System.Drawing.Size(62, 23)
        Me.bt_Pz35t.TabIndex = 15
        Me.bt_Pz35t.Text = "Pz 35(t)"
        Me.bt_Pz35t.UseVisualStyleBackColor = True
        '
        'bt_Pz38t
        '
        Me.bt_Pz38t.Location = New System.Drawing.Point(89, 79)
        Me.bt_Pz38t.Name = "bt_Pz38t"
        Me.bt_Pz38t.Size = New System.Drawing.Size(62, 23)
        Me.bt_Pz38t.TabIndex = 16
        Me.bt_Pz38t.Text = "Pz 38(t)"
        Me.bt_Pz38t.UseVisualStyleBackColor = True
        '
        'bt_Bison
        '
        Me.bt_Bison.Location = New System.Drawing.Point(544, 21)
        Me.bt_Bison.Name = "bt_Bison"
        Me.bt_Bison.Size = New System.Drawing.Size(85, 23)
        Me.bt_Bison.TabIndex = 17
        Me.bt_Bison.Text = "Bison"
        Me.bt_Bison.UseVisualStyleBackColor = True
        '
        'bt_SturmpanzerII
        '
        Me.bt_SturmpanzerII.Location = New System.Drawing.Point(544, 50)
        Me.bt_SturmpanzerII.Name = "bt_SturmpanzerII"
        Me.bt_SturmpanzerII.Size = New System.Drawing.Size(85, 23)
        Me.bt_SturmpanzerII.TabIndex = 18
        Me.bt_SturmpanzerII.Text = "Sturmpanzer II"
        Me.bt_SturmpanzerII.UseVisualStyleBackColor = True
        '
        'bt_Grille
        '
        Me.bt_Grille.Location = New System.Drawing.Point(544, 104)
        Me.bt_Grille.Name = "bt_Grille"
        Me.bt_Grille.Size = New System.Drawing.Size(85, 23)
        Me.bt_Grille.TabIndex = 19
        Me.bt_Grille.Text = "Grille"
        Me.bt_Grille.UseVisualStyleBackColor = True
        '
        'bt_Hummel
        '
        Me.bt_Hummel.Location = New System.Drawing.Point(544, 133)
        Me.bt_Hummel.Name = "bt_Hummel"
        Me.bt_Hummel.Size = New System.Drawing.Size(85, 23)
        Me.bt_Hummel.TabIndex = 20
        Me.bt_Hummel.Text = "Hummel"
        Me.bt_Hummel.UseVisualStyleBackColor = True
        '
        'bt_Marder
        '
        Me.bt_Marder.Location = New System.Drawing.Point(471, 21)
        Me.bt_Marder.Name = "bt_Marder"
        Me.bt_Marder.Size = New System.Drawing.Size(67, 23)
        Me.bt_Marder.TabIndex = 21
        Me.bt_Marder.Text = "Marder"
        Me.bt_Marder.UseVisualStyleBackColor = True
        '
        'bt_PanzerJagerI
        '
        Me.bt_PanzerJagerI.Location = New System.Drawing.Point(405, 21)
        Me.bt_PanzerJagerI.Name = "bt_PanzerJagerI"
        Me.bt_PanzerJagerI.Size = New System.Drawing.Size(60, 23)
        Me.bt_PanzerJagerI.TabIndex = 22
        Me.bt_PanzerJagerI.Text = "PJager"
        Me.bt_PanzerJagerI.UseVisualStyleBackColor = True
        '
        'bt_Hetzer
        '
        Me.bt_Hetzer.Location = New System.Drawing.Point(405, 50)
        Me.bt_Hetzer.Name = "bt_Hetzer"
        Me.bt_Hetzer.Size = New System.Drawing.Size(60, 23)
        Me.bt_Hetzer.TabIndex = 23
        Me.bt_Hetzer.Text = "Hetzer"
        Me.bt_Hetzer.UseVisualStyleBackColor = True
        '
        'bt_StuGIII
        '
        Me.bt_StuGIII.Location = New System.Drawing.Point(471, 50)
        Me.bt_StuGIII.Name = "bt_StuGIII"
        Me.bt_StuGIII.Size = New System.Drawing.Size(67, 23)
        Me.bt_StuGIII.TabIndex = 24
        Me.bt_StuGIII.Text = "StuG III"
        Me.bt_StuGIII.UseVisualStyleBackColor = True
        '
        'bt_JgPzIV
        '
        Me.bt_JgPzIV.Location = New System.Drawing.Point(405, 79)
        Me.bt_JgPzIV.Name = "bt_JgPzIV"
        Me.bt_JgPzIV.Size = New System.Drawing.Size(60, 23)
        Me.bt_JgPzIV.TabIndex = 25
        Me.bt_JgPzIV.Text = "JgPz IV"
        Me.bt_JgPzIV.UseVisualStyleBackColor = True
        '
        'bt_JgPanter
        '
        Me.bt_JgPanter.Location = New System.Drawing.Point(471, 79)
        Me.bt_JgPanter.Name = "bt_JgPanter"
        Me.bt_JgPanter.Size = New System.Drawing.Size(67, 23)
        Me.bt_JgPanter.TabIndex = 27
        Me.bt_JgPanter.Text = "JgPanter"
        Me.bt_JgPanter.UseVisualStyleBackColor = True
        '
        'bt_Ferdinand
        '
        Me.bt_Ferdinand.Location = New System.Drawing.Point(405, 108)
        Me.bt_Ferdinand.Name = "bt_Ferdinand"
        Me.bt_Ferdinand.Size = New System.Drawing.Size(133, 23)
        Me.bt_Ferdinand.TabIndex = 28
        Me.bt_Ferdinand.Text = "Ferdinand"
        Me.bt_Ferdinand.UseVisualStyleBackColor = True
        '
        'bt_JgTiger
        '
        Me.bt_JgTiger.Location = New System.Drawing.Point(405, 134)
        Me.bt_JgTiger.Name = "bt_JgTiger"
        Me.bt_JgTiger.Size = New System.Drawing.Size(133, 23)
        Me.bt_JgTiger.TabIndex = 29
        Me.bt_JgTiger.Text = "JagdTiger"
        Me.bt_JgTiger.UseVisualStyleBackColor = True
        '
        'bt_VK1602Leopard
        '
        Me.bt_VK1602Leopard.Location = New System.Drawing.Point(89, 108)
        Me.bt_VK1602Leopard.Name = "bt_VK1602Leopard"
        Me.bt_VK1602Leopard.Size = New System.Drawing.Size(62, 23)
        Me.bt_VK1602Leopard.TabIndex = 30
        Me.bt_VK1602Leopard.Text = "Leopard"
        Me.bt_VK1602Leopard.UseVisualStyleBackColor = True
        '
        'bt_PzIII
        '
        Me.bt_PzIII.Location = New System.Drawing.Point(157, 21)
        Me.bt_PzIII.Name = "bt_PzIII"
        Me.bt_PzIII.Size = New System.Drawing.Size(64, 23)
        Me.bt_PzIII.TabIndex = 31
        Me.bt_PzIII.Text = "Pz III"
        Me.bt_PzIII.UseVisualStyleBackColor = True
        '
        'bt_PzIII_IV
        '
        Me.bt_PzIII_IV.Location = New System.Drawing.Point(227, 21)
        Me.bt_PzIII_IV.Name = "bt_PzIII_IV"
        Me.bt_PzIII_IV.Size = New System.Drawing.Size(71, 23)
        Me.bt_PzIII_IV.TabIndex = 32
        Me.bt_PzIII_IV.Text = "Pz III/IV"
        Me.bt_PzIII_IV.UseVisualStyleBackColor = True
        '
        'bt_PzIV
        '
        Me.bt_PzIV.Location = New System.Drawing.Point(157, 50)
        Me.bt_PzIV.Name = "bt_PzIV"
        Me.bt_PzIV.Size = New System.Drawing.Size(64, 23)
        Me.bt_PzIV.TabIndex = 33
        Me.bt_PzIV.Text = "Pz IV"
        Me.bt_PzIV.UseVisualStyleBackColor = True
        '
        'bt_VK3601H
        '
        Me.bt_VK3601H.Location = New System.Drawing.Point(227, 79)
        Me.bt_VK3601H.Name = "bt_VK3601H"
        Me.bt_VK3601H.Size = New System.Drawing.Size(71, 23)
        Me.bt_VK3601H.TabIndex = 34
        Me.bt_VK3601H.Text = "VK3601H"
        Me.bt_VK3601H.UseVisualStyleBackColor = True
        '
        'bt_PzVPanther
        '
        Me.bt_PzVPanther.Location = New System.Drawing.Point(157, 133)
        Me.bt_PzVPanther.Name = "bt_PzVPanther"
        Me.bt_PzVPanther.Size = New System.Drawing.Size(141, 23)
        Me.bt_PzVPanther.TabIndex = 35
        Me.bt_PzVPanther.Text = "Pz V Panther"
        Me.bt_PzVPanther.UseVisualStyleBackColor = True
        '
        'bt_PzVITiger
        '
        Me.bt_PzVITiger.Location = New System.Drawing.Point(304, 21)
        Me.bt_PzVITiger.Name = "bt_PzVITiger"
        Me.bt_PzVITiger.Size = New System.Drawing.Size(95, 23)
        Me.bt_PzVITiger.TabIndex = 36
        Me.bt_PzVITiger.Text = "Pz VI Tiger"
        Me.bt_PzVITiger.UseVisualStyleBackColor = True
        '
        'bt_PzVIBTigerII
        '
        Me.bt_PzVIBTigerII.Location = New System.Drawing.Point(304, 50)
        Me.bt_PzVIBTigerII.Name = "bt_PzVIBTigerII"
        Me.bt_PzVIBTigerII.Size = New System.Drawing.Size(94, 23)
        Me.bt_PzVIBTigerII.TabIndex = 37
        Me.bt_PzVIBTigerII.Text = "Pz VIB Tiger II"
        Me.bt_PzVIBTigerII.UseVisualStyleBackColor = True
        '
        'bt_VK4502P_Ausf
        '
        Me.bt_VK4502P_Ausf.Location = New System.Drawing.Point(305, 79)
        Me.bt_VK4502P_Ausf.Name = "bt_VK4502P_Ausf"
        Me.bt_VK4502P_Ausf.Size = New System.Drawing.Size(94, 23)
        Me.bt_VK4502P_Ausf.TabIndex = 38
        Me.bt_VK4502P_Ausf.Text = "VK4502(P) Ausf"
        Me.bt_VK4502P_Ausf.UseVisualStyleBackColor = True
        '
        'bt_Maus
        '
        Me.bt_Maus.Location = New System.Drawing.Point(305, 108)
        Me.bt_Maus.Name = "bt_Maus"
        Me.bt_Maus.Size = New System.Drawing.Size(94, 23)
        Me.bt_Maus.TabIndex = 39
        Me.bt_Maus.Text = "Maus"
        Me.bt_Maus.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(655, 412)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Танков:"
        '
        'lbCount1
        '
        Me.lbCount1.AutoSize = True
        Me.lbCount1.Location = New System.Drawing.Point(737, 412)
        Me.lbCount1.Name = "lbCount1"
        Me.lbCount1.Size = New System.Drawing.Size(13, 13)
        Me.lbCount1.TabIndex = 10
        Me.lbCount1.Text = "0"
        '
        'bt_VK3001H
        '
        Me.bt_VK3001H.Location = New System.Drawing.Point(158, 79)
        Me.bt_VK3001H.Name = "bt_VK3001H"
        Me.bt_VK3001H.Size = New System.Drawing.Size(64, 23)
        Me.bt_VK3001H.TabIndex = 40
        Me.bt_VK3001H.Text = "VK3001H"
        Me.bt_VK3001H.UseVisualStyleBackColor = True
        '
        'bt_VK3002DB
        '
        Me.bt_VK3002DB.Location = New System.Drawing.Point(158, 104)
        Me.bt_VK3002DB.Name = "bt_VK3002DB"
        Me.bt_VK3002DB.Size = New System.Drawing.Size(141, 23)
        Me.bt_VK3002DB.TabIndex = 41
        Me.bt_VK3002DB.Text = "VK3002DB"
        Me.bt_VK3002DB.UseVisualStyleBackColor = True
        '
        'tbCountry
        '
        Me.tbCountry.Controls.Add(Me.tbUSSR)
        Me.tbCountry.Controls.Add(Me.tbGermany)
        Me.tbCountry.Controls.Add(Me.tbUSA)
        Me.tbCountry.Controls.Add(Me.tbFrance)
        Me.tbCountry.Controls.Add(Me.tbPremium)
        Me.tbCountry.Location = New System.Drawing.Point(4, 28)
        Me.tbCountry.Name = "tbCountry"
        Me.tbCountry.SelectedIndex = 0
        Me.tbCountry.Size = New System.Drawing.Size(646, 279)
        Me.tbCountry.TabIndex = 11
        '
        'tbUSSR
        '
        Me.tbUSSR.Controls.Add(Me.bt_Ob_212)
        Me.tbUSSR.Controls.Add(Me.bt_Ob_704)
        Me.tbUSSR.Controls.Add(Me.bt_T_54)
        Me.tbUSSR.Controls.Add(Me.Label4)
        Me.tbUSSR.Controls.Add(Me.bt_C_51)
        Me.tbUSSR.Controls.Add(Me.bt_MC_1)
        Me.tbUSSR.Controls.Add(Me.bt_SU_14)
        Me.tbUSSR.Controls.Add(Me.Label1)
        Me.tbUSSR.Controls.Add(Me.bt_SU_5)
        Me.tbUSSR.Controls.Add(Me.Label2)
        Me.tbUSSR.Controls.Add(Me.bt_SU_8)
        Me.tbUSSR.Controls.Add(Me.Label3)
        Me.tbUSSR.Controls.Add(Me.bt_SU_26)
        Me.tbUSSR.Controls.Add(Me.Label5)
        Me.tbUSSR.Controls.Add(Me.bt_SU_18)
        Me.tbUSSR.Controls.Add(Me.bt_T_26)
        Me.tbUSSR.Controls.Add(Me.bt_ISU_152)
        Me.tbUSSR.Controls.Add(Me.bt_BT_2)
        Me.tbUSSR.Controls.Add(Me.bt_SU_152)
        Me.tbUSSR.Controls.Add(Me.bt_T_46)
        Me.tbUSSR.Controls.Add(Me.bt_SU_100)
        Me.tbUSSR.Controls.Add(Me.bt_BT_7)
        Me.tbUSSR.Controls.Add(Me.bt_SU_85)
        Me.tbUSSR.Controls.Add(Me.bt_A_20)
        Me.tbUSSR.Controls.Add(Me.bt_SU_85B)
        Me.tbUSSR.Controls.Add(Me.bt_T_34)
        Me.tbUSSR.Controls.Add(Me.bt_SU_76)
        Me.tbUSSR.Controls.Add(Me.bt_T_28)
        Me.tbUSSR.Controls.Add(Me.bt_AT_1)
        Me.tbUSSR.Controls.Add(Me.bt_T_34_85)
        Me.tbUSSR.Controls.Add(Me.bt_IS_7)
        Me.tbUSSR.Controls.Add(Me.bt_T_43)
        Me.tbUSSR.Controls.Add(Me.bt_IS_4)
        Me.tbUSSR.Controls.Add(Me.bt_T_44)
        Me.tbUSSR.Controls.Add(Me.bt_IS_3)
        Me.tbUSSR.Controls.Add(Me.bt_KV)
        Me.tbUSSR.Controls.Add(Me.bt_IS)
        Me.tbUSSR.Controls.Add(Me.bt_KV_1S)
        Me.tbUSSR.Controls.Add(Me.bt_KV_3)
        Me.tbUSSR.Location = New System.Drawing.Point(4, 22)
        Me.tbUSSR.Name = "tbUSSR"
        Me.tbUSSR.Padding = New System.Windows.Forms.Padding(3)
        Me.tbUSSR.Size = New System.Drawing.Size(638, 253)
        Me.tbUSSR.TabIndex = 0
        Me.tbUSSR.Text = "СССР"
        Me.tbUSSR.UseVisualStyleBackColor = True
        '
        'bt_Ob_212
        '
        Me.bt_Ob_212.Location = New System.Drawing.Point(419, 107)
        Me.bt_Ob_212.Name = "bt_Ob_212"
        Me.bt_Ob_212.Size = New System.Drawing.Size(112, 23)
        Me.bt_Ob_212.TabIndex = 43
        Me.bt_Ob_212.Text = "Объект 212"
        Me.bt_Ob_212.UseVisualStyleBackColor = True
        '
        'bt_Ob_704
        '
        Me.bt_Ob_704.Location = New System.Drawing.Point(304, 133)
        Me.bt_Ob_704.Name = "bt_Ob_704"
        Me.bt_Ob_704.Size = New System.Drawing.Size(109, 23)
        Me.bt_Ob_704.TabIndex = 42
        Me.bt_Ob_704.Text = "Объект 704"
        Me.bt_Ob_704.UseVisualStyleBackColor = True
        '
        'bt_T_54
        '
        Me.bt_T_54.Location = New System.Drawing.Point(110, 133)
        Me.bt_T_54.Name = "bt_T_54"
        Me.bt_T_54.Size = New System.Drawing.Size(88, 23)
        Me.bt_T_54.TabIndex = 41
        Me.bt_T_54.Text = "Т-54"
        Me.bt_T_54.UseVisualStyleBackColor = True
        '
        'tbGermany
        '
        Me.tbGermany.Controls.Add(Me.bt_Gw_Tiger)
        Me.tbGermany.Controls.Add(Me.bt_Gw_Panter)
        Me.tbGermany.Controls.Add(Me.bt_Panter_II)
        Me.tbGermany.Controls.Add(Me.bt_Wespe)
        Me.tbGermany.Controls.Add(Me.bt_VK3601P)
        Me.tbGermany.Controls.Add(Me.bt_VK3002DB)
        Me.tbGermany.Controls.Add(Me.bt_LTraktor)
        Me.tbGermany.Controls.Add(Me.bt_VK3001H)
        Me.tbGermany.Controls.Add(Me.Label11)
        Me.tbGermany.Controls.Add(Me.bt_Maus)
        Me.tbGermany.Controls.Add(Me.Label10)
        Me.tbGermany.Controls.Add(Me.bt_VK4502P_Ausf)
        Me.tbGermany.Controls.Add(Me.Label9)
        Me.tbGermany.Controls.Add(Me.bt_PzVIBTigerII)
        Me.tbGermany.Controls.Add(Me.Label8)
        Me.tbGermany.Controls.Add(Me.bt_PzVITiger)
        Me.tbGermany.Controls.Add(Me.Label7)
        Me.tbGermany.Controls.Add(Me.bt_PzVPanther)
        Me.tbGermany.Controls.Add(Me.bt_PzIIAusfA)
        Me.tbGermany.Controls.Add(Me.bt_VK3601H)
        Me.tbGermany.Controls.Add(Me.bt_PzIILuchs)
        Me.tbGermany.Controls.Add(Me.bt_PzIV)
        Me.tbGermany.Controls.Add(Me.bt_PzIIIAusf)
        Me.tbGermany.Controls.Add(Me.bt_PzIII_IV)
        Me.tbGermany.Controls.Add(Me.bt_Pz35t)
        Me.tbGermany.Controls.Add(Me.bt_PzIII)
        Me.tbGermany.Controls.Add(Me.bt_Pz38t)
        Me.tbGermany.Controls.Add(Me.bt_VK1602Leopard)
        Me.tbGermany.Controls.Add(Me.bt_Bison)
        Me.tbGermany.Controls.Add(Me.bt_JgTiger)
        Me.tbGermany.Controls.Add(Me.bt_SturmpanzerII)
        Me.tbGermany.Controls.Add(Me.bt_Ferdinand)
        Me.tbGermany.Controls.Add(Me.bt_Grille)
        Me.tbGermany.Controls.Add(Me.bt_JgPanter)
        Me.tbGermany.Controls.Add(Me.bt_Hummel)
        Me.tbGermany.Controls.Add(Me.bt_Marder)
        Me.tbGermany.Controls.Add(Me.bt_JgPzIV)
        Me.tbGermany.Controls.Add(Me.bt_PanzerJagerI)
        Me.tbGermany.Controls.Add(Me.bt_StuGIII)
        Me.tbGermany.Controls.Add(Me.bt_Hetzer)
        Me.tbGermany.Location = New System.Drawing.Point(4, 22)
        Me.tbGermany.Name = "tbGermany"
        Me.tbGermany.Padding = New System.Windows.Forms.Padding(3)
        Me.tbGermany.Size = New System.Drawing.Size(638, 253)
        Me.tbGermany.TabIndex = 1
        Me.tbGermany.Text = "Германия"
        Me.tbGermany.UseVisualStyleBackColor = True
        '
        'bt_Panter_II
        '
        Me.bt_Panter_II.Location = New System.Drawing.Point(157, 162)
        Me.bt_Panter_II.Name = "bt_Panter_II"
        Me.bt_Panter_II.Size = New System.Drawing.Size(141, 23)
        Me.bt_Panter_II.TabIndex = 44
        Me.bt_Panter_II.Text = "Panther II"
        Me.bt_Panter_II.UseVisualStyleBackColor = True
        '
        'bt_Wespe
        '
        Me.bt_Wespe.Location = New System.Drawing.Point(544, 79)
        Me.bt_Wespe.Name = "bt_Wespe"
        Me.bt_Wespe.Size = New System.Drawing.Size(85, 23)
        Me.bt_Wespe.TabIndex = 43
        Me.bt_Wespe.Text = "Wespe"
        Me.bt_Wespe.UseVisualStyleBackColor = True
        '
        'bt_VK3601P
        '
        Me.bt_VK3601P.Location = New System.Drawing.Point(227, 50)
        Me.bt_VK3601P.Name = "bt_VK3601P"
        Me.bt_VK3601P.Size = New System.Drawing.Size(71, 23)
        Me.bt_VK3601P.TabIndex = 42
        Me.bt_VK3601P.Text = "VK3601P"
        Me.bt_VK3601P.UseVisualStyleBackColor = True
        '
        'tbUSA
        '
        Me.tbUSA.Controls.Add(Me.bt_M26_Pershing)
        Me.tbUSA.Controls.Add(Me.bt_M40_M43)
        Me.tbUSA.Controls.Add(Me.bt_M12)
        Me.tbUSA.Controls.Add(Me.bt_T30)
        Me.tbUSA.Controls.Add(Me.bt_T34)
        Me.tbUSA.Controls.Add(Me.bt_T32)
        Me.tbUSA.Controls.Add(Me.bt_T29)
        Me.tbUSA.Controls.Add(Me.bt_M6)
        Me.tbUSA.Controls.Add(Me.bt_T1hvy)
        Me.tbUSA.Controls.Add(Me.bt_M5Stuart)
        Me.tbUSA.Controls.Add(Me.bt_M3Stuart)
        Me.tbUSA.Controls.Add(Me.bt_M2lt)
        Me.tbUSA.Controls.Add(Me.bt_T2med)
        Me.tbUSA.Controls.Add(Me.bt_T23)
        Me.tbUSA.Controls.Add(Me.bt_T20)
        Me.tbUSA.Controls.Add(Me.bt_M4A3E8Sherman)
        Me.tbUSA.Controls.Add(Me.bt_M7)
        Me.tbUSA.Controls.Add(Me.bt_M4Sherman)
        Me.tbUSA.Controls.Add(Me.bt_M3Lee)
        Me.tbUSA.Controls.Add(Me.bt_M2med)
        Me.tbUSA.Controls.Add(Me.bt_M41)
        Me.tbUSA.Controls.Add(Me.bt_M7Priest)
        Me.tbUSA.Controls.Add(Me.bt_M37)
        Me.tbUSA.Controls.Add(Me.bt_T57)
        Me.tbUSA.Controls.Add(Me.bt_T1Cunningham)
        Me.tbUSA.Controls.Add(Me.Label14)
        Me.tbUSA.Controls.Add(Me.Label15)
        Me.tbUSA.Controls.Add(Me.Label16)
        Me.tbUSA.Controls.Add(Me.Label17)
        Me.tbUSA.Location = New System.Drawing.Point(4, 22)
        Me.tbUSA.Name = "tbUSA"
        Me.tbUSA.Size = New System.Drawing.Size(638, 253)
        Me.tbUSA.TabIndex = 2
        Me.tbUSA.Text = "Америка"
        Me.tbUSA.UseVisualStyleBackColor = True
        '
        'bt_T30
        '
        Me.bt_T30.Location = New System.Drawing.Point(257, 137)
        Me.bt_T30.Name = "bt_T30"
        Me.bt_T30.Size = New System.Drawing.Size(122, 23)
        Me.bt_T30.TabIndex = 58
        Me.bt_T30.Text = "T30"
        Me.bt_T30.UseVisualStyleBackColor = True
        '
        'bt_T34
        '
        Me.bt_T34.Location = New System.Drawing.Point(257, 108)
        Me.bt_T34.Name = "bt_T34"
        Me.bt_T34.Size = New System.Drawing.Size(122, 23)
        Me.bt_T34.TabIndex = 57
        Me.bt_T34.Text = "T34"
        Me.bt_T34.UseVisualStyleBackColor = True
        '
        'bt_T32
        '
        Me.bt_T32.Location = New System.Drawing.Point(257, 79)
        Me.bt_T32.Name = "bt_T32"
        Me.bt_T32.Size = New System.Drawing.Size(122, 23)
        Me.bt_T32.TabIndex = 56
        Me.bt_T32.Text = "T32"
        Me.bt_T32.UseVisualStyleBackColor = True
        '
        'bt_T29
        '
        Me.bt_T29.Location = New System.Drawing.Point(257, 50)
        Me.bt_T29.Name = "bt_T29"
        Me.bt_T29.Size = New System.Drawing.Size(122, 23)
        Me.bt_T29.TabIndex = 55
        Me.bt_T29.Text = "T29"
        Me.bt_T29.UseVisualStyleBackColor = True
        '
        'bt_M6
        '
        Me.bt_M6.Location = New System.Drawing.Point(321, 21)
        Me.bt_M6.Name = "bt_M6"
        Me.bt_M6.Size = New System.Drawing.Size(58, 23)
        Me.bt_M6.TabIndex = 54
        Me.bt_M6.Text = "M6"
        Me.bt_M6.UseVisualStyleBackColor = True
        '
        'bt_T1hvy
        '
        Me.bt_T1hvy.Location = New System.Drawing.Point(257, 21)
        Me.bt_T1hvy.Name = "bt_T1hvy"
        Me.bt_T1hvy.Size = New System.Drawing.Size(58, 23)
        Me.bt_T1hvy.TabIndex = 53
        Me.bt_T1hvy.Text = "T1 hvy"
        Me.bt_T1hvy.UseVisualStyleBackColor = True
        '
        'bt_M5Stuart
        '
        Me.bt_M5Stuart.Location = New System.Drawing.Point(6, 137)
        Me.bt_M5Stuart.Name = "bt_M5Stuart"
        Me.bt_M5Stuart.Size = New System.Drawing.Size(98, 23)
        Me.bt_M5Stuart.TabIndex = 52
        Me.bt_M5Stuart.Text = "M5 Stuart"
        Me.bt_M5Stuart.UseVisualStyleBackColor = True
        '
        'bt_M3Stuart
        '
        Me.bt_M3Stuart.Location = New System.Drawing.Point(6, 108)
        Me.bt_M3Stuart.Name = "bt_M3Stuart"
        Me.bt_M3Stuart.Size = New System.Drawing.Size(98, 23)
        Me.bt_M3Stuart.TabIndex = 51
        Me.bt_M3Stuart.Text = "M3 Stuart"
        Me.bt_M3Stuart.UseVisualStyleBackColor = True
        '
        'bt_M2lt
        '
        Me.bt_M2lt.Location = New System.Drawing.Point(6, 79)
        Me.bt_M2lt.Name = "bt_M2lt"
        Me.bt_M2lt.Size = New System.Drawing.Size(98, 23)
        Me.bt_M2lt.TabIndex = 50
        Me.bt_M2lt.Text = "M2 lt"
        Me.bt_M2lt.UseVisualStyleBackColor = True
        '
        'bt_T2med
        '
        Me.bt_T2med.Location = New System.Drawing.Point(6, 50)
        Me.bt_T2med.Name = "bt_T2med"
        Me.bt_T2med.Size = New System.Drawing.Size(98, 23)
        Me.bt_T2med.TabIndex = 49
        Me.bt_T2med.Text = "T2 med"
        Me.bt_T2med.UseVisualStyleBackColor = True
        '
        'bt_T23
        '
        Me.bt_T23.Location = New System.Drawing.Point(112, 137)
        Me.bt_T23.Name = "bt_T23"
        Me.bt_T23.Size = New System.Drawing.Size(139, 23)
        Me.bt_T23.TabIndex = 48
        Me.bt_T23.Text = "T23"
        Me.bt_T23.UseVisualStyleBackColor = True
        '
        'bt_T20
        '
        Me.bt_T20.Location = New System.Drawing.Point(112, 108)
        Me.bt_T20.Name = "bt_T20"
        Me.bt_T20.Size = New System.Drawing.Size(139, 23)
        Me.bt_T20.TabIndex = 47
        Me.bt_T20.Text = "T20"
        Me.bt_T20.UseVisualStyleBackColor = True
        '
        'bt_M4A3E8Sherman
        '
        Me.bt_M4A3E8Sherman.Location = New System.Drawing.Point(112, 79)
        Me.bt_M4A3E8Sherman.Name = "bt_M4A3E8Sherman"
        Me.bt_M4A3E8Sherman.Size = New System.Drawing.Size(139, 23)
        Me.bt_M4A3E8Sherman.TabIndex = 46
        Me.bt_M4A3E8Sherman.Text = "M4A3E8 Sherman"
        Me.bt_M4A3E8Sherman.UseVisualStyleBackColor = True
        '
        'bt_M7
        '
        Me.bt_M7.Location = New System.Drawing.Point(193, 50)
        Me.bt_M7.Name = "bt_M7"
        Me.bt_M7.Size = New System.Drawing.Size(58, 23)
        Me.bt_M7.TabIndex = 45
        Me.bt_M7.Text = "M7"
        Me.bt_M7.UseVisualStyleBackColor = True
        '
        'bt_M4Sherman
        '
        Me.bt_M4Sherman.Location = New System.Drawing.Point(112, 50)
        Me.bt_M4Sherman.Name = "bt_M4Sherman"
        Me.bt_M4Sherman.Size = New System.Drawing.Size(75, 23)
        Me.bt_M4Sherman.TabIndex = 44
        Me.bt_M4Sherman.Text = "M4 Sherman"
        Me.bt_M4Sherman.UseVisualStyleBackColor = True
        '
        'bt_M3Lee
        '
        Me.bt_M3Lee.Location = New System.Drawing.Point(193, 21)
        Me.bt_M3Lee.Name = "bt_M3Lee"
        Me.bt_M3Lee.Size = New System.Drawing.Size(58, 23)
        Me.bt_M3Lee.TabIndex = 43
        Me.bt_M3Lee.Text = "M3 Lee"
        Me.bt_M3Lee.UseVisualStyleBackColor = True
        '
        'bt_M2med
        '
        Me.bt_M2med.Location = New System.Drawing.Point(112, 21)
        Me.bt_M2med.Name = "bt_M2med"
        Me.bt_M2med.Size = New System.Drawing.Size(75, 23)
        Me.bt_M2med.TabIndex = 41
        Me.bt_M2med.Text = "M2 med"
        Me.bt_M2med.UseVisualStyleBackColor = True
        '
        'bt_M41
        '
        Me.bt_M41.Location = New System.Drawing.Point(385, 108)
        Me.bt_M41.Name = "bt_M41"
        Me.bt_M41.Size = New System.Drawing.Size(64, 23)
        Me.bt_M41.TabIndex = 40
        Me.bt_M41.Text = "M41"
        Me.bt_M41.UseVisualStyleBackColor = True
        '
        'bt_M7Priest
        '
        Me.bt_M7Priest.Location = New System.Drawing.Point(385, 79)
        Me.bt_M7Priest.Name = "bt_M7Priest"
        Me.bt_M7Priest.Size = New System.Drawing.Size(64, 23)
        Me.bt_M7Priest.TabIndex = 39
        Me.bt_M7Priest.Text = "M7 Priest"
        Me.bt_M7Priest.UseVisualStyleBackColor = True
        '
        'bt_M37
        '
        Me.bt_M37.Location = New System.Drawing.Point(385, 50)
        Me.bt_M37.Name = "bt_M37"
        Me.bt_M37.Size = New System.Drawing.Size(64, 23)
        Me.bt_M37.TabIndex = 38
        Me.bt_M37.Text = "M37"
        Me.bt_M37.UseVisualStyleBackColor = True
        '
        'bt_T57
        '
        Me.bt_T57.Location = New System.Drawing.Point(385, 21)
        Me.bt_T57.Name = "bt_T57"
        Me.bt_T57.Size = New System.Drawing.Size(64, 23)
        Me.bt_T57.TabIndex = 37
        Me.bt_T57.Text = "T57"
        Me.bt_T57.UseVisualStyleBackColor = True
        '
        'bt_T1Cunningham
        '
        Me.bt_T1Cunningham.Location = New System.Drawing.Point(6, 21)
        Me.bt_T1Cunningham.Name = "bt_T1Cunningham"
        Me.bt_T1Cunningham.Size = New System.Drawing.Size(98, 23)
        Me.bt_T1Cunningham.TabIndex = 10
        Me.bt_T1Cunningham.Text = "T1 Cunningham"
        Me.bt_T1Cunningham.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.Location = New System.Drawing.Point(45, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "ЛТ"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(180, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "СТ"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.Location = New System.Drawing.Point(306, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "ТТ"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.Location = New System.Drawing.Point(386, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 13)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "АРТ-САУ"
        '
        'tbFrance
        '
        Me.tbFrance.Controls.Add(Me.PictureBox3)
        Me.tbFrance.Controls.Add(Me.PictureBox2)
        Me.tbFrance.Controls.Add(Me.Label18)
        Me.tbFrance.Location = New System.Drawing.Point(4, 22)
        Me.tbFrance.Name = "tbFrance"
        Me.tbFrance.Size = New System.Drawing.Size(638, 253)
        Me.tbFrance.TabIndex = 3
        Me.tbFrance.Text = "Франция"
        Me.tbFrance.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.ftank1
        Me.PictureBox3.Location = New System.Drawing.Point(237, 45)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(164, 104)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Smile_Default
        Me.PictureBox2.Location = New System.Drawing.Point(547, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 32)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.Location = New System.Drawing.Point(78, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(472, 42)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Ждём, Надеемся, Верим"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.is_mid_trans
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(8, 313)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(115, 112)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'lbIS_URL
        '
        Me.lbIS_URL.AutoSize = True
        Me.lbIS_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbIS_URL.Location = New System.Drawing.Point(189, 344)
        Me.lbIS_URL.Name = "lbIS_URL"
        Me.lbIS_URL.Size = New System.Drawing.Size(437, 55)
        Me.lbIS_URL.TabIndex = 14
        Me.lbIS_URL.TabStop = True
        Me.lbIS_URL.Text = "www.CalteTec.ru"
        '
        'btClear
        '
        Me.btClear.Location = New System.Drawing.Point(910, 25)
        Me.btClear.Name = "btClear"
        Me.btClear.Size = New System.Drawing.Size(29, 23)
        Me.btClear.TabIndex = 16
        Me.btClear.Text = "X"
        Me.ttHelp.SetToolTip(Me.btClear, "Очистить выбранный список." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btClear.UseVisualStyleBackColor = True
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuFile, Me.menuEdit, Me.menuView, Me.menuAbout})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MainMenu.Size = New System.Drawing.Size(940, 24)
        Me.MainMenu.TabIndex = 19
        Me.MainMenu.Text = "MenuStrip1"
        '
        'menuFile
        '
        Me.menuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuImport, Me.menuExport, Me.menuExit})
        Me.menuFile.Name = "menuFile"
        Me.menuFile.Size = New System.Drawing.Size(48, 20)
        Me.menuFile.Text = "Файл"
        '
        'menuImport
        '
        Me.menuImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuImportXML})
        Me.menuImport.Name = "menuImport"
        Me.menuImport.Size = New System.Drawing.Size(119, 22)
        Me.menuImport.Text = "Импорт"
        '
        'menuImportXML
        '
        Me.menuImportXML.Name = "menuImportXML"
        Me.menuImportXML.Size = New System.Drawing.Size(98, 22)
        Me.menuImportXML.Text = "XML"
        '
        'menuExport
        '
        Me.menuExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuText, Me.menuCSV, Me.menuExportXML, Me.menuExportBBcode})
        Me.menuExport.Name = "menuExport"
        Me.menuExport.Size = New System.Drawing.Size(119, 22)
        Me.menuExport.Text = "Экспорт"
        '
        'menuText
        '
        Me.menuText.Enabled = False
        Me.menuText.Name = "menuText"
        Me.menuText.Size = New System.Drawing.Size(142, 22)
        Me.menuText.Text = "Текст"
        '
        'menuCSV
        '
        Me.menuCSV.Name = "menuCSV"
        Me.menuCSV.Size = New System.Drawing.Size(142, 22)
        Me.menuCSV.Text = "CSV"
        '
        'menuExportXML
        '
        Me.menuExportXML.Name = "menuExportXML"
        Me.menuExportXML.Size = New System.Drawing.Size(142, 22)
        Me.menuExportXML.Text = "XML"
        '
        'menuExportBBcode
        '
        Me.menuExportBBcode.Name = "menuExportBBcode"
        Me.menuExportBBcode.Size = New System.Drawing.Size(142, 22)
        Me.menuExportBBcode.Text = "Для форума"
        '
        'menuExit
        '
        Me.menuExit.Name = "menuExit"
        Me.menuExit.Size = New System.Drawing.Size(119, 22)
        Me.menuExit.Text = "Выход"
        '
        'menuEdit
        '
        Me.menuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuClear})
        Me.menuEdit.Name = "menuEdit"
        Me.menuEdit.Size = New System.Drawing.Size(59, 20)
        Me.menuEdit.Text = "Правка"
        '
        'menuClear
        '
        Me.menuClear.Name = "menuClear"
        Me.menuClear.Size = New System.Drawing.Size(147, 22)
        Me.menuClear.Text = "Очистить все"
        '
        'menuView
        '
        Me.menuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuOnTop, Me.menuOpacity})
        Me.menuView.Name = "menuView"
        Me.menuView.Size = New System.Drawing.Size(39, 20)
        Me.menuView.Text = "Вид"
        '
        'menuOnTop
        '
        Me.menuOnTop.Name = "menuOnTop"
        Me.menuOnTop.Size = New System.Drawing.Size(170, 22)
        Me.menuOnTop.Text = "Поверх всех окон"
        '
        'menuOpacity
        '
        Me.menuOpacity.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuOpacity25, Me.menuOpacity50, Me.menuOpacity75, Me.menuOpacity100})
        Me.menuOpacity.Name = "menuOpacity"
        Me.menuOpacity.Size = New System.Drawing.Size(170, 22)
        Me.menuOpacity.Text = "Прозрачность"
        '
        'menuOpacity25
        '
        Me.menuOpacity25.Name = "menuOpacity25"
        Me.menuOpacity25.Size = New System.Drawing.Size(92, 22)
        Me.menuOpacity25.Text = "25"
        '
        'menuOpacity50
        '
        Me.menuOpacity50.Name = "menuOpacity50"
        Me.menuOpacity50.Size = New System.Drawing.Size(92, 22)
        Me.menuOpacity50.Text = "50"
        '
        'menuOpacity75
        '
        Me.menuOpacity75.Name = "menuOpacity75"
        Me.menuOpacity75.Size = New System.Drawing.Size(92, 22)
        Me.menuOpacity75.Text = "75"
        '
        'menuOpacity100
        '
        Me.menuOpacity100.Name = "menuOpacity100"
        Me.menuOpacity100.Size = New System.Drawing.Size(92, 22)
        Me.menuOpacity100.Text = "100"
        '
        'menuAbout
        '
        Me.menuAbout.Name = "menuAbout"
        Me.menuAbout.Size = New System.Drawing.Size(94, 20)
        Me.menuAbout.Text = "О программе"
        '
        'lsTanks2
        '
        Me.lsTanks2.FormattingEnabled = True
        Me.lsTanks2.Location = New System.Drawing.Point(796, 49)
        Me.lsTanks2.Name = "lsTanks2"
        Me.lsTanks2.Size = New System.Drawing.Size(142, 342)
        Me.lsTanks2.TabIndex = 20
        '
        'rbTeam1
        '
        Me.rbTeam1.AutoSize = True
        Me.rbTeam1.Checked = True
        Me.rbTeam1.Location = New System.Drawing.Point(652, 28)
        Me.rbTeam1.Name = "rbTeam1"
        Me.rbTeam1.Size = New System.Drawing.Size(79, 17)
        Me.rbTeam1.TabIndex = 21
        Me.rbTeam1.TabStop = True
        Me.rbTeam1.Text = "Команда 1"
        Me.rbTeam1.UseVisualStyleBackColor = True
        '
        'rbTeam2
        '
        Me.rbTeam2.AutoSize = True
        Me.rbTeam2.Location = New System.Drawing.Point(796, 27)
        Me.rbTeam2.Name = "rbTeam2"
        Me.rbTeam2.Size = New System.Drawing.Size(79, 17)
        Me.rbTeam2.TabIndex = 22
        Me.rbTeam2.Text = "Команда 2"
        Me.rbTeam2.UseVisualStyleBackColor = True
        '
        'lbCount2
        '
        Me.lbCount2.AutoSize = True
        Me.lbCount2.Location = New System.Drawing.Point(881, 412)
        Me.lbCount2.Name = "lbCount2"
        Me.lbCount2.Size = New System.Drawing.Size(13, 13)
        Me.lbCount2.TabIndex = 26
        Me.lbCount2.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(799, 412)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Танков:"
        '
        'lbSumm2
        '
        Me.lbSumm2.AutoSize = True
        Me.lbSumm2.Location = New System.Drawing.Point(881, 394)
        Me.lbSumm2.Name = "lbSumm2"
        Me.lbSumm2.Size = New System.Drawing.Size(13, 13)
        Me.lbSumm2.TabIndex = 24
        Me.lbSumm2.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(799, 394)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(76, 13)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "Сумма очков:"
        '
        'lbSolvevo
        '
        Me.lbSolvevo.AutoSize = True
        Me.lbSolvevo.Location = New System.Drawing.Point(487, 399)
        Me.lbSolvevo.Name = "lbSolvevo"
        Me.lbSolvevo.Size = New System.Drawing.Size(125, 13)
        Me.lbSolvevo.TabIndex = 27
        Me.lbSolvevo.TabStop = True
        Me.lbSolvevo.Text = "developed by Solvevo.ru"
        '
        'bt_Gw_Panter
        '
        Me.bt_Gw_Panter.Location = New System.Drawing.Point(544, 162)
        Me.bt_Gw_Panter.Name = "bt_Gw_Panter"
        Me.bt_Gw_Panter.Size = New System.Drawing.Size(85, 23)
        Me.bt_Gw_Panter.TabIndex = 45
        Me.bt_Gw_Panter.Text = "Gw-Panter"
        Me.bt_Gw_Panter.UseVisualStyleBackColor = True
        '
        'bt_Gw_Tiger
        '
        Me.bt_Gw_Tiger.Location = New System.Drawing.Point(544, 191)
        Me.bt_Gw_Tiger.Name = "bt_Gw_Tiger"
        Me.bt_Gw_Tiger.Size = New System.Drawing.Size(85, 23)
        Me.bt_Gw_Tiger.TabIndex = 46
        Me.bt_Gw_Tiger.Text = "Gw-Tiger"
        Me.bt_Gw_Tiger.UseVisualStyleBackColor = True
        '
        'bt_M12
        '
        Me.bt_M12.Location = New System.Drawing.Point(385, 137)
        Me.bt_M12.Name = "bt_M12"
        Me.bt_M12.Size = New System.Drawing.Size(64, 23)
        Me.bt_M12.TabIndex = 59
        Me.bt_M12.Text = "M12"
        Me.bt_M12.UseVisualStyleBackColor = True
        '
        'bt_M40_M43
        '
        Me.bt_M40_M43.Location = New System.Drawing.Point(385, 166)
        Me.bt_M40_M43.Name = "bt_M40_M43"
        Me.bt_M40_M43.Size = New System.Drawing.Size(64, 23)
        Me.bt_M40_M43.TabIndex = 60
        Me.bt_M40_M43.Text = "M40/M43"
        Me.bt_M40_M43.UseVisualStyleBackColor = True
        '
        'bt_M26_Pershing
        '
        Me.bt_M26_Pershing.Location = New System.Drawing.Point(112, 166)
        Me.bt_M26_Pershing.Name = "bt_M26_Pershing"
        Me.bt_M26_Pershing.Size = New System.Drawing.Size(139, 23)
        Me.bt_M26_Pershing.TabIndex = 61
        Me.bt_M26_Pershing.Text = "M26 Pershing"
        Me.bt_M26_Pershing.UseVisualStyleBackColor = True
        '
        'tbPremium
        '
        Me.tbPremium.Controls.Add(Me.bt_T14)
        Me.tbPremium.Controls.Add(Me.bt_Ram_II)
        Me.tbPremium.Controls.Add(Me.bt_T2_lt)
        Me.tbPremium.Controls.Add(Me.bt_PzKpfw_B2_740_f)
        Me.tbPremium.Controls.Add(Me.bt_PzKpfw_S35_739_f)
        Me.tbPremium.Controls.Add(Me.bt_PzKpfw_38H735_f)
        Me.tbPremium.Controls.Add(Me.bt_Churchill)
        Me.tbPremium.Controls.Add(Me.bt_Matilda)
        Me.tbPremium.Controls.Add(Me.bt_Valentine)
        Me.tbPremium.Location = New System.Drawing.Point(4, 22)
        Me.tbPremium.Name = "tbPremium"
        Me.tbPremium.Size = New System.Drawing.Size(638, 253)
        Me.tbPremium.TabIndex = 4
        Me.tbPremium.Text = "Премиум"
        Me.tbPremium.UseVisualStyleBackColor = True
        '
        'bt_Valentine
        '
        Me.bt_Valentine.Location = New System.Drawing.Point(7, 21)
        Me.bt_Valentine.Name = "bt_Valentine"
        Me.bt_Valentine.Size = New System.Drawing.Size(98, 23)
        Me.bt_Valentine.TabIndex = 6
        Me.bt_Valentine.Text = "Валентайн"
        Me.bt_Valentine.UseVisualStyleBackColor = True
        '
        'bt_Matilda
        '
        Me.bt_Matilda.Location = New System.Drawing.Point(7, 50)
        Me.bt_Matilda.Name = "bt_Matilda"
        Me.bt_Matilda.Size = New System.Drawing.Size(98, 23)
        Me.bt_Matilda.TabIndex = 7
        Me.bt_Matilda.Text = "Матильда"
        Me.bt_Matilda.UseVisualStyleBackColor = True
        '
        'bt_Churchill
        '
        Me.bt_Churchill.Location = New System.Drawing.Point(7, 79)
        Me.bt_Churchill.Name = "bt_Churchill"
        Me.bt_Churchill.Size = New System.Drawing.Size(98, 23)
        Me.bt_Churchill.TabIndex = 8
        Me.bt_Churchill.Text = "Черчилль"
        Me.bt_Churchill.UseVisualStyleBackColor = True
        '
        'bt_PzKpfw_38H735_f
        '
        Me.bt_PzKpfw_38H735_f.Location = New System.Drawing.Point(111, 21)
        Me.bt_PzKpfw_38H735_f.Name = "bt_PzKpfw_38H735_f"
        Me.bt_PzKpfw_38H735_f.Size = New System.Drawing.Size(107, 23)
        Me.bt_PzKpfw_38H735_f.TabIndex = 9
        Me.bt_PzKpfw_38H735_f.Text = "PzKpfw 38H735(f)"
        Me.bt_PzKpfw_38H735_f.UseVisualStyleBackColor = True
        '
        'bt_PzKpfw_S35_739_f
        '
        Me.bt_PzKpfw_S35_739_f.Location = New System.Drawing.Point(111, 50)
        Me.bt_PzKpfw_S35_739_f.Name = "bt_PzKpfw_S35_739_f"
        Me.bt_PzKpfw_S35_739_f.Size = New System.Drawing.Size(107, 23)
        Me.bt_PzKpfw_S35_739_f.TabIndex = 10
        Me.bt_PzKpfw_S35_739_f.Text = "PzKpfw S35 739(f)"
        Me.bt_PzKpfw_S35_739_f.UseVisualStyleBackColor = True
        '
        'bt_PzKpfw_B2_740_f
        '
        Me.bt_PzKpfw_B2_740_f.Location = New System.Drawing.Point(111, 79)
        Me.bt_PzKpfw_B2_740_f.Name = "bt_PzKpfw_B2_740_f"
        Me.bt_PzKpfw_B2_740_f.Size = New System.Drawing.Size(107, 23)
        Me.bt_PzKpfw_B2_740_f.TabIndex = 11
        Me.bt_PzKpfw_B2_740_f.Text = "PzKpfw B2 740(f)"
        Me.bt_PzKpfw_B2_740_f.UseVisualStyleBackColor = True
        '
        'bt_T2_lt
        '
        Me.bt_T2_lt.Location = New System.Drawing.Point(224, 21)
        Me.bt_T2_lt.Name = "bt_T2_lt"
        Me.bt_T2_lt.Size = New System.Drawing.Size(98, 23)
        Me.bt_T2_lt.TabIndex = 12
        Me.bt_T2_lt.Text = "T2 lt"
        Me.bt_T2_lt.UseVisualStyleBackColor = True
        '
        'bt_Ram_II
        '
        Me.bt_Ram_II.Location = New System.Drawing.Point(224, 50)
        Me.bt_Ram_II.Name = "bt_Ram_II"
        Me.bt_Ram_II.Size = New System.Drawing.Size(98, 23)
        Me.bt_Ram_II.TabIndex = 13
        Me.bt_Ram_II.Text = "Ram-II"
        Me.bt_Ram_II.UseVisualStyleBackColor = True
        '
        'bt_T14
        '
        Me.bt_T14.Location = New System.Drawing.Point(224, 79)
        Me.bt_T14.Name = "bt_T14"
        Me.bt_T14.Size = New System.Drawing.Size(98, 23)
        Me.bt_T14.TabIndex = 28
        Me.bt_T14.Text = "T14"
        Me.bt_T14.UseVisualStyleBackColor = True
        '
        'Calc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 432)
        Me.Controls.Add(Me.lbSolvevo)
        Me.Controls.Add(Me.lbCount2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lbSumm2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.rbTeam2)
        Me.Controls.Add(Me.rbTeam1)
        Me.Controls.Add(Me.lsTanks2)
        Me.Controls.Add(Me.btClear)
        Me.Controls.Add(Me.lbIS_URL)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tbCountry)
        Me.Controls.Add(Me.lbCount1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbSumm1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btListDel1)
        Me.Controls.Add(Me.lsTanks1)
        Me.Controls.Add(Me.MainMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.MaximizeBox = False
        Me.Name = "Calc"
        Me.Text = "Калькулятор танков"
        Me.tbCountry.ResumeLayout(False)
        Me.tbUSSR.ResumeLayout(False)
        Me.tbUSSR.PerformLayout()
        Me.tbGermany.ResumeLayout(False)
        Me.tbGermany.PerformLayout()
        Me.tbUSA.ResumeLayout(False)
        Me.tbUSA.PerformLayout()
        Me.tbFrance.ResumeLayout(False)
        Me.tbFrance.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.tbPremium.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
