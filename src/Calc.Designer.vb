<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calc
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bt_BT_7 As System.Windows.Forms.Button
    Friend WithEvents bt_T_46 As System.Windows.Forms.Button
    Friend WithEvents bt_BT_2 As System.Windows.Forms.Button
    Friend WithEvents bt_T_26 As System.Windows.Forms.Button
    Friend WithEvents bt_MC_1 As System.Windows.Forms.Button
    Friend WithEvents bt_A_20 As System.Windows.Forms.Button
    Friend WithEvents bt_T_44 As System.Windows.Forms.Button
    Friend WithEvents bt_T_43 As System.Windows.Forms.Button
    Friend WithEvents bt_T_34_85 As System.Windows.Forms.Button
    Friend WithEvents bt_T_28 As System.Windows.Forms.Button
    Friend WithEvents bt_T_34 As System.Windows.Forms.Button
    Friend WithEvents bt_KV_3 As System.Windows.Forms.Button
    Friend WithEvents bt_KV_1S As System.Windows.Forms.Button
    Friend WithEvents bt_KV As System.Windows.Forms.Button
    Friend WithEvents bt_IS_7 As System.Windows.Forms.Button
    Friend WithEvents bt_IS_4 As System.Windows.Forms.Button
    Friend WithEvents bt_IS_3 As System.Windows.Forms.Button
    Friend WithEvents bt_IS As System.Windows.Forms.Button
    Friend WithEvents bt_ISU_152 As System.Windows.Forms.Button
    Friend WithEvents bt_SU_152 As System.Windows.Forms.Button
    Friend WithEvents bt_SU_100 As System.Windows.Forms.Button
    Friend WithEvents bt_SU_85 As System.Windows.Forms.Button
    Friend WithEvents bt_SU_85B As System.Windows.Forms.Button
    Friend WithEvents bt_SU_76 As System.Windows.Forms.Button
    Friend WithEvents bt_AT_1 As System.Windows.Forms.Button
    Friend WithEvents bt_SU_18 As System.Windows.Forms.Button
    Friend WithEvents bt_C_51 As System.Windows.Forms.Button
    Friend WithEvents bt_SU_14 As System.Windows.Forms.Button
    Friend WithEvents bt_SU_5 As System.Windows.Forms.Button
    Friend WithEvents bt_SU_8 As System.Windows.Forms.Button
    Friend WithEvents bt_SU_26 As System.Windows.Forms.Button
    Friend WithEvents lsTanks1 As System.Windows.Forms.ListBox
    Friend WithEvents btListDel1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbSumm1 As System.Windows.Forms.Label
    Friend WithEvents bt_PzIILuchs As System.Windows.Forms.Button
    Friend WithEvents bt_PzIIAusfA As System.Windows.Forms.Button
    Friend WithEvents bt_LTraktor As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents bt_PzIIIAusf As System.Windows.Forms.Button
    Friend WithEvents bt_Pz35t As System.Windows.Forms.Button
    Friend WithEvents bt_Pz38t As System.Windows.Forms.Button
    Friend WithEvents bt_Hummel As System.Windows.Forms.Button
    Friend WithEvents bt_Grille As System.Windows.Forms.Button
    Friend WithEvents bt_SturmpanzerII As System.Windows.Forms.Button
    Friend WithEvents bt_Bison As System.Windows.Forms.Button
    Friend WithEvents bt_Hetzer As System.Windows.Forms.Button
    Friend WithEvents bt_PanzerJagerI As System.Windows.Forms.Button
    Friend WithEvents bt_Marder As System.Windows.Forms.Button
    Friend WithEvents bt_VK1602Leopard As System.Windows.Forms.Button
    Friend WithEvents bt_JgTiger As System.Windows.Forms.Button
    Friend WithEvents bt_Ferdinand As System.Windows.Forms.Button
    Friend WithEvents bt_JgPanter As System.Windows.Forms.Button
    Friend WithEvents bt_JgPzIV As System.Windows.Forms.Button
    Friend WithEvents bt_StuGIII As System.Windows.Forms.Button
    Friend WithEvents bt_PzVIBTigerII As System.Windows.Forms.Button
    Friend WithEvents bt_PzVITiger As System.Windows.Forms.Button
    Friend WithEvents bt_PzVPanther As System.Windows.Forms.Button
    Friend WithEvents bt_VK3601H As System.Windows.Forms.Button
    Friend WithEvents bt_PzIV As System.Windows.Forms.Button
    Friend WithEvents bt_PzIII_IV As System.Windows.Forms.Button
    Friend WithEvents bt_PzIII As System.Windows.Forms.Button
    Friend WithEvents bt_Maus As System.Windows.Forms.Button
    Friend WithEvents bt_VK4502P_Ausf As System.Windows.Forms.Button
    Friend WithEvents bt_VK3002DB As System.Windows.Forms.Button
    Friend WithEvents bt_VK3001H As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbCount1 As System.Windows.Forms.Label
    Friend WithEvents tbCountry As System.Windows.Forms.TabControl
    Friend WithEvents tbUSSR As System.Windows.Forms.TabPage
    Friend WithEvents tbGermany As System.Windows.Forms.TabPage
    Friend WithEvents tbUSA As System.Windows.Forms.TabPage
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents bt_M41 As System.Windows.Forms.Button
    Friend WithEvents bt_M7Priest As System.Windows.Forms.Button
    Friend WithEvents bt_M37 As System.Windows.Forms.Button
    Friend WithEvents bt_T57 As System.Windows.Forms.Button
    Friend WithEvents bt_T1Cunningham As System.Windows.Forms.Button
    Friend WithEvents bt_M4A3E8Sherman As System.Windows.Forms.Button
    Friend WithEvents bt_M7 As System.Windows.Forms.Button
    Friend WithEvents bt_M4Sherman As System.Windows.Forms.Button
    Friend WithEvents bt_M3Lee As System.Windows.Forms.Button
    Friend WithEvents bt_M2med As System.Windows.Forms.Button
    Friend WithEvents bt_T30 As System.Windows.Forms.Button
    Friend WithEvents bt_T34 As System.Windows.Forms.Button
    Friend WithEvents bt_T32 As System.Windows.Forms.Button
    Friend WithEvents bt_T29 As System.Windows.Forms.Button
    Friend WithEvents bt_M6 As System.Windows.Forms.Button
    Friend WithEvents bt_T1hvy As System.Windows.Forms.Button
    Friend WithEvents bt_M5Stuart As System.Windows.Forms.Button
    Friend WithEvents bt_M3Stuart As System.Windows.Forms.Button
    Friend WithEvents bt_M2lt As System.Windows.Forms.Button
    Friend WithEvents bt_T2med As System.Windows.Forms.Button
    Friend WithEvents bt_T23 As System.Windows.Forms.Button
    Friend WithEvents bt_T20 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbIS_URL As System.Windows.Forms.LinkLabel
    Friend WithEvents btClear As System.Windows.Forms.Button
    Friend WithEvents tbFrance As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents menuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bt_VK3601P As System.Windows.Forms.Button
    Friend WithEvents lsTanks2 As System.Windows.Forms.ListBox
    Friend WithEvents rbTeam1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTeam2 As System.Windows.Forms.RadioButton
    Friend WithEvents lbCount2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbSumm2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents menuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCSV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbSolvevo As System.Windows.Forms.LinkLabel
    Friend WithEvents dgSaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents menuExportXML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuImportXML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dgOpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents menuExportBBcode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOnTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOpacity As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOpacity25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOpacity50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOpacity75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOpacity100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bt_Wespe As System.Windows.Forms.Button
    Friend WithEvents ttHelp As System.Windows.Forms.ToolTip
    Friend WithEvents bt_T_54 As System.Windows.Forms.Button
    Friend WithEvents bt_Ob_704 As System.Windows.Forms.Button
    Friend WithEvents bt_Ob_212 As System.Windows.Forms.Button
    Friend WithEvents bt_Panter_II As System.Windows.Forms.Button
    Friend WithEvents bt_Gw_Panter As System.Windows.Forms.Button
    Friend WithEvents bt_Gw_Tiger As System.Windows.Forms.Button
    Friend WithEvents bt_M40_M43 As System.Windows.Forms.Button
    Friend WithEvents bt_M12 As System.Windows.Forms.Button
    Friend WithEvents bt_M26_Pershing As System.Windows.Forms.Button
    Friend WithEvents tbPremium As System.Windows.Forms.TabPage
    Friend WithEvents bt_Valentine As System.Windows.Forms.Button
    Friend WithEvents bt_T2_lt As System.Windows.Forms.Button
    Friend WithEvents bt_PzKpfw_B2_740_f As System.Windows.Forms.Button
    Friend WithEvents bt_PzKpfw_S35_739_f As System.Windows.Forms.Button
    Friend WithEvents bt_PzKpfw_38H735_f As System.Windows.Forms.Button
    Friend WithEvents bt_Churchill As System.Windows.Forms.Button
    Friend WithEvents bt_Matilda As System.Windows.Forms.Button
    Friend WithEvents bt_T14 As System.Windows.Forms.Button
    Friend WithEvents bt_Ram_II As System.Windows.Forms.Button

End Class
