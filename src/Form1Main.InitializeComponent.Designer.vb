Partial Class Form1Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.PN_CD = New System.Windows.Forms.Label
        Me.PN_CR = New System.Windows.Forms.Label
        Me.PN_APS = New System.Windows.Forms.Label
        Me.PN_ATT = New System.Windows.Forms.Label
        Me.PN_DPS = New System.Windows.Forms.Label
        Me.PN_DPH = New System.Windows.Forms.Label
        Me.New_CD = New System.Windows.Forms.Label
        Me.New_CR = New System.Windows.Forms.Label
        Me.New_APS = New System.Windows.Forms.Label
        Me.New_ATT = New System.Windows.Forms.Label
        Me.New_DPS = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.New_DPH = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Tab_Char_Select = New System.Windows.Forms.TabControl
        Me.DH = New System.Windows.Forms.TabPage
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.DH_SK3 = New System.Windows.Forms.CheckBox
        Me.DH_SK2 = New System.Windows.Forms.CheckBox
        Me.DH_SK1 = New System.Windows.Forms.CheckBox
        Me.Tab_DH_Item = New System.Windows.Forms.TabControl
        Me.DH_wptype_wp = New System.Windows.Forms.TabPage
        Me.DH_NWP_DT = New System.Windows.Forms.GroupBox
        Me.DH_N_DMG2 = New System.Windows.Forms.TextBox
        Me.DH_N_DMG1 = New System.Windows.Forms.TextBox
        Me.DH_N_ATT = New System.Windows.Forms.TextBox
        Me.DH_N_CD = New System.Windows.Forms.TextBox
        Me.DH_N_CR = New System.Windows.Forms.TextBox
        Me.DH_N_APS = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.DH_NWP = New System.Windows.Forms.GroupBox
        Me.RadioButton61 = New System.Windows.Forms.RadioButton
        Me.RadioButton62 = New System.Windows.Forms.RadioButton
        Me.RadioButton76 = New System.Windows.Forms.RadioButton
        Me.RadioButton77 = New System.Windows.Forms.RadioButton
        Me.RadioButton78 = New System.Windows.Forms.RadioButton
        Me.RadioButton79 = New System.Windows.Forms.RadioButton
        Me.RadioButton80 = New System.Windows.Forms.RadioButton
        Me.RadioButton81 = New System.Windows.Forms.RadioButton
        Me.DH_OWP_DT = New System.Windows.Forms.GroupBox
        Me.DH_DMG2 = New System.Windows.Forms.TextBox
        Me.DH_DMG1 = New System.Windows.Forms.TextBox
        Me.DH_ATT = New System.Windows.Forms.TextBox
        Me.DH_CD = New System.Windows.Forms.TextBox
        Me.DH_CR = New System.Windows.Forms.TextBox
        Me.DH_APS = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.DH_OWP = New System.Windows.Forms.GroupBox
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.DH_wptype_nwp = New System.Windows.Forms.TabPage
        Me.Label58 = New System.Windows.Forms.Label
        Me.DH1_APS = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.DH1_OWP = New System.Windows.Forms.GroupBox
        Me.RadioButton107 = New System.Windows.Forms.RadioButton
        Me.RadioButton108 = New System.Windows.Forms.RadioButton
        Me.RadioButton109 = New System.Windows.Forms.RadioButton
        Me.RadioButton110 = New System.Windows.Forms.RadioButton
        Me.RadioButton111 = New System.Windows.Forms.RadioButton
        Me.RadioButton112 = New System.Windows.Forms.RadioButton
        Me.RadioButton113 = New System.Windows.Forms.RadioButton
        Me.RadioButton114 = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DH1_N_DMG2 = New System.Windows.Forms.TextBox
        Me.DH1_N_DMG1 = New System.Windows.Forms.TextBox
        Me.DH1_N_ATT = New System.Windows.Forms.TextBox
        Me.DH1_N_CD = New System.Windows.Forms.TextBox
        Me.DH1_N_CR = New System.Windows.Forms.TextBox
        Me.DH1_N_AS = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.DH1_DMG2 = New System.Windows.Forms.TextBox
        Me.DH1_DMG1 = New System.Windows.Forms.TextBox
        Me.DH1_ATT = New System.Windows.Forms.TextBox
        Me.DH1_CD = New System.Windows.Forms.TextBox
        Me.DH1_CR = New System.Windows.Forms.TextBox
        Me.DH1_AS = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.BB = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.BB_SK4 = New System.Windows.Forms.CheckBox
        Me.BB_SK3 = New System.Windows.Forms.CheckBox
        Me.BB_SK2 = New System.Windows.Forms.CheckBox
        Me.BB_SK1 = New System.Windows.Forms.CheckBox
        Me.Tab_BB_item = New System.Windows.Forms.TabControl
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.BB_N_DMG2 = New System.Windows.Forms.TextBox
        Me.BB_N_DMG1 = New System.Windows.Forms.TextBox
        Me.BB_N_ATT = New System.Windows.Forms.TextBox
        Me.BB_N_CD = New System.Windows.Forms.TextBox
        Me.BB_N_CR = New System.Windows.Forms.TextBox
        Me.BB_N_APS = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.BB_NWP = New System.Windows.Forms.GroupBox
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton31 = New System.Windows.Forms.RadioButton
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.BB_DMG2 = New System.Windows.Forms.TextBox
        Me.BB_DMG1 = New System.Windows.Forms.TextBox
        Me.BB_ATT = New System.Windows.Forms.TextBox
        Me.BB_CD = New System.Windows.Forms.TextBox
        Me.BB_CR = New System.Windows.Forms.TextBox
        Me.BB_APS = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.BB_OWP = New System.Windows.Forms.GroupBox
        Me.RadioButton35 = New System.Windows.Forms.RadioButton
        Me.RadioButton36 = New System.Windows.Forms.RadioButton
        Me.RadioButton37 = New System.Windows.Forms.RadioButton
        Me.RadioButton38 = New System.Windows.Forms.RadioButton
        Me.RadioButton39 = New System.Windows.Forms.RadioButton
        Me.RadioButton40 = New System.Windows.Forms.RadioButton
        Me.RadioButton41 = New System.Windows.Forms.RadioButton
        Me.RadioButton42 = New System.Windows.Forms.RadioButton
        Me.RadioButton43 = New System.Windows.Forms.RadioButton
        Me.RadioButton44 = New System.Windows.Forms.RadioButton
        Me.RadioButton45 = New System.Windows.Forms.RadioButton
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Label59 = New System.Windows.Forms.Label
        Me.BB1_APS = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.BB1_N_DMG2 = New System.Windows.Forms.TextBox
        Me.BB1_N_DMG1 = New System.Windows.Forms.TextBox
        Me.BB1_N_ATT = New System.Windows.Forms.TextBox
        Me.BB1_N_CD = New System.Windows.Forms.TextBox
        Me.BB1_N_CR = New System.Windows.Forms.TextBox
        Me.BB1_N_AS = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.BB1_DMG2 = New System.Windows.Forms.TextBox
        Me.BB1_DMG1 = New System.Windows.Forms.TextBox
        Me.BB1_ATT = New System.Windows.Forms.TextBox
        Me.BB1_CD = New System.Windows.Forms.TextBox
        Me.BB1_CR = New System.Windows.Forms.TextBox
        Me.BB1_AS = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RadioButton115 = New System.Windows.Forms.RadioButton
        Me.RadioButton116 = New System.Windows.Forms.RadioButton
        Me.RadioButton117 = New System.Windows.Forms.RadioButton
        Me.RadioButton118 = New System.Windows.Forms.RadioButton
        Me.RadioButton119 = New System.Windows.Forms.RadioButton
        Me.RadioButton120 = New System.Windows.Forms.RadioButton
        Me.RadioButton121 = New System.Windows.Forms.RadioButton
        Me.RadioButton122 = New System.Windows.Forms.RadioButton
        Me.RadioButton123 = New System.Windows.Forms.RadioButton
        Me.RadioButton124 = New System.Windows.Forms.RadioButton
        Me.RadioButton125 = New System.Windows.Forms.RadioButton
        Me.MK = New System.Windows.Forms.TabPage
        Me.Tab_MK_Item = New System.Windows.Forms.TabControl
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.RadioButton32 = New System.Windows.Forms.RadioButton
        Me.RadioButton33 = New System.Windows.Forms.RadioButton
        Me.RadioButton34 = New System.Windows.Forms.RadioButton
        Me.RadioButton46 = New System.Windows.Forms.RadioButton
        Me.RadioButton47 = New System.Windows.Forms.RadioButton
        Me.RadioButton48 = New System.Windows.Forms.RadioButton
        Me.RadioButton49 = New System.Windows.Forms.RadioButton
        Me.RadioButton50 = New System.Windows.Forms.RadioButton
        Me.RadioButton51 = New System.Windows.Forms.RadioButton
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.RadioButton52 = New System.Windows.Forms.RadioButton
        Me.RadioButton53 = New System.Windows.Forms.RadioButton
        Me.RadioButton54 = New System.Windows.Forms.RadioButton
        Me.RadioButton55 = New System.Windows.Forms.RadioButton
        Me.RadioButton56 = New System.Windows.Forms.RadioButton
        Me.RadioButton57 = New System.Windows.Forms.RadioButton
        Me.RadioButton58 = New System.Windows.Forms.RadioButton
        Me.RadioButton59 = New System.Windows.Forms.RadioButton
        Me.RadioButton60 = New System.Windows.Forms.RadioButton
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.WD = New System.Windows.Forms.TabPage
        Me.Tab_WD_Item = New System.Windows.Forms.TabControl
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.RadioButton82 = New System.Windows.Forms.RadioButton
        Me.RadioButton83 = New System.Windows.Forms.RadioButton
        Me.RadioButton84 = New System.Windows.Forms.RadioButton
        Me.RadioButton85 = New System.Windows.Forms.RadioButton
        Me.RadioButton86 = New System.Windows.Forms.RadioButton
        Me.RadioButton87 = New System.Windows.Forms.RadioButton
        Me.RadioButton88 = New System.Windows.Forms.RadioButton
        Me.RadioButton89 = New System.Windows.Forms.RadioButton
        Me.RadioButton90 = New System.Windows.Forms.RadioButton
        Me.RadioButton91 = New System.Windows.Forms.RadioButton
        Me.RadioButton92 = New System.Windows.Forms.RadioButton
        Me.RadioButton93 = New System.Windows.Forms.RadioButton
        Me.RadioButton94 = New System.Windows.Forms.RadioButton
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.RadioButton63 = New System.Windows.Forms.RadioButton
        Me.RadioButton64 = New System.Windows.Forms.RadioButton
        Me.RadioButton65 = New System.Windows.Forms.RadioButton
        Me.RadioButton66 = New System.Windows.Forms.RadioButton
        Me.RadioButton67 = New System.Windows.Forms.RadioButton
        Me.RadioButton68 = New System.Windows.Forms.RadioButton
        Me.RadioButton69 = New System.Windows.Forms.RadioButton
        Me.RadioButton70 = New System.Windows.Forms.RadioButton
        Me.RadioButton71 = New System.Windows.Forms.RadioButton
        Me.RadioButton72 = New System.Windows.Forms.RadioButton
        Me.RadioButton73 = New System.Windows.Forms.RadioButton
        Me.RadioButton74 = New System.Windows.Forms.RadioButton
        Me.RadioButton75 = New System.Windows.Forms.RadioButton
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.WZ = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.WZ_SK3 = New System.Windows.Forms.CheckBox
        Me.WZ_SK2 = New System.Windows.Forms.CheckBox
        Me.WZ_SK1 = New System.Windows.Forms.CheckBox
        Me.Tab_WZ_Item = New System.Windows.Forms.TabControl
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.WZ_N_DMG2 = New System.Windows.Forms.TextBox
        Me.WZ_N_DMG1 = New System.Windows.Forms.TextBox
        Me.WZ_N_ATT = New System.Windows.Forms.TextBox
        Me.WZ_N_CD = New System.Windows.Forms.TextBox
        Me.WZ_N_CR = New System.Windows.Forms.TextBox
        Me.WZ_N_APS = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.WZ_DMG2 = New System.Windows.Forms.TextBox
        Me.WZ_DMG1 = New System.Windows.Forms.TextBox
        Me.WZ_ATT = New System.Windows.Forms.TextBox
        Me.WZ_CD = New System.Windows.Forms.TextBox
        Me.WZ_CR = New System.Windows.Forms.TextBox
        Me.WZ_APS = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.RadioButton95 = New System.Windows.Forms.RadioButton
        Me.RadioButton96 = New System.Windows.Forms.RadioButton
        Me.RadioButton97 = New System.Windows.Forms.RadioButton
        Me.RadioButton98 = New System.Windows.Forms.RadioButton
        Me.RadioButton99 = New System.Windows.Forms.RadioButton
        Me.RadioButton100 = New System.Windows.Forms.RadioButton
        Me.RadioButton101 = New System.Windows.Forms.RadioButton
        Me.RadioButton102 = New System.Windows.Forms.RadioButton
        Me.RadioButton103 = New System.Windows.Forms.RadioButton
        Me.RadioButton104 = New System.Windows.Forms.RadioButton
        Me.RadioButton105 = New System.Windows.Forms.RadioButton
        Me.RadioButton106 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label60 = New System.Windows.Forms.Label
        Me.WZ1_APS = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.WZ1_N_DMG2 = New System.Windows.Forms.TextBox
        Me.WZ1_N_DMG1 = New System.Windows.Forms.TextBox
        Me.WZ1_N_ATT = New System.Windows.Forms.TextBox
        Me.WZ1_N_CD = New System.Windows.Forms.TextBox
        Me.WZ1_N_CR = New System.Windows.Forms.TextBox
        Me.WZ1_N_AS = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.WZ1_DMG2 = New System.Windows.Forms.TextBox
        Me.WZ1_DMG1 = New System.Windows.Forms.TextBox
        Me.WZ1_ATT = New System.Windows.Forms.TextBox
        Me.WZ1_CD = New System.Windows.Forms.TextBox
        Me.WZ1_CR = New System.Windows.Forms.TextBox
        Me.WZ1_AS = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.EH_SK = New System.Windows.Forms.Label
        Me.EH_DPH = New System.Windows.Forms.Label
        Me.EH_CD = New System.Windows.Forms.Label
        Me.EH_CR = New System.Windows.Forms.Label
        Me.EH_APS = New System.Windows.Forms.Label
        Me.EH_DPS = New System.Windows.Forms.Label
        Me.EH_ATT = New System.Windows.Forms.Label
        Me.Ori_SK = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Ori_CD = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Ori_CR = New System.Windows.Forms.TextBox
        Me.Ori_APS = New System.Windows.Forms.TextBox
        Me.Ori_ATT = New System.Windows.Forms.TextBox
        Me.Ori_DPS = New System.Windows.Forms.TextBox
        Me.Ori_DPH = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.tool_Menu = New System.Windows.Forms.ToolStripMenuItem
        Me.read_settings = New System.Windows.Forms.ToolStripMenuItem
        Me.save_settings = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_skill = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_skill_hi = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_skill_hp = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_settings = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Functions = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_func_inc = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_func_1to2 = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_func_dualwp = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_func_others = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.Tab_Char_Select.SuspendLayout()
        Me.DH.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Tab_DH_Item.SuspendLayout()
        Me.DH_wptype_wp.SuspendLayout()
        Me.DH_NWP_DT.SuspendLayout()
        Me.DH_NWP.SuspendLayout()
        Me.DH_OWP_DT.SuspendLayout()
        Me.DH_OWP.SuspendLayout()
        Me.DH_wptype_nwp.SuspendLayout()
        Me.DH1_OWP.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.BB.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.Tab_BB_item.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.BB_NWP.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.BB_OWP.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.MK.SuspendLayout()
        Me.Tab_MK_Item.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.WD.SuspendLayout()
        Me.Tab_WD_Item.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.WZ.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Tab_WZ_Item.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(-3, 23)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(802, 553)
        Me.TabControl1.TabIndex = 0
        'TabPage1
        Me.TabPage1.Controls.Add(Me.GroupBox19)
        Me.TabPage1.Controls.Add(Me.Tab_Char_Select)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(794, 527)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "粗略计算"
        Me.TabPage1.UseVisualStyleBackColor = True
        'GroupBox19
        Me.GroupBox19.Controls.Add(Me.PN_CD)
        Me.GroupBox19.Controls.Add(Me.PN_CR)
        Me.GroupBox19.Controls.Add(Me.PN_APS)
        Me.GroupBox19.Controls.Add(Me.PN_ATT)
        Me.GroupBox19.Controls.Add(Me.PN_DPS)
        Me.GroupBox19.Controls.Add(Me.PN_DPH)
        Me.GroupBox19.Controls.Add(Me.New_CD)
        Me.GroupBox19.Controls.Add(Me.New_CR)
        Me.GroupBox19.Controls.Add(Me.New_APS)
        Me.GroupBox19.Controls.Add(Me.New_ATT)
        Me.GroupBox19.Controls.Add(Me.New_DPS)
        Me.GroupBox19.Controls.Add(Me.Label79)
        Me.GroupBox19.Controls.Add(Me.New_DPH)
        Me.GroupBox19.Controls.Add(Me.Label81)
        Me.GroupBox19.Controls.Add(Me.Label82)
        Me.GroupBox19.Controls.Add(Me.Label83)
        Me.GroupBox19.Controls.Add(Me.Label84)
        Me.GroupBox19.Controls.Add(Me.Label85)
        Me.GroupBox19.Location = New System.Drawing.Point(3, 268)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(233, 253)
        Me.GroupBox19.TabIndex = 2
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "更新装备后"
        'PN_CD
        Me.PN_CD.AutoSize = True
        Me.PN_CD.ForeColor = System.Drawing.Color.Red
        Me.PN_CD.Location = New System.Drawing.Point(172, 185)
        Me.PN_CD.Name = "PN_CD"
        Me.PN_CD.Size = New System.Drawing.Size(0, 13)
        Me.PN_CD.TabIndex = 27
        'PN_CR
        Me.PN_CR.AutoSize = True
        Me.PN_CR.ForeColor = System.Drawing.Color.Red
        Me.PN_CR.Location = New System.Drawing.Point(172, 145)
        Me.PN_CR.Name = "PN_CR"
        Me.PN_CR.Size = New System.Drawing.Size(0, 13)
        Me.PN_CR.TabIndex = 26
        'PN_APS
        Me.PN_APS.AutoSize = True
        Me.PN_APS.ForeColor = System.Drawing.Color.Red
        Me.PN_APS.Location = New System.Drawing.Point(172, 105)
        Me.PN_APS.Name = "PN_APS"
        Me.PN_APS.Size = New System.Drawing.Size(0, 13)
        Me.PN_APS.TabIndex = 25
        'PN_ATT
        Me.PN_ATT.AutoSize = True
        Me.PN_ATT.ForeColor = System.Drawing.Color.Red
        Me.PN_ATT.Location = New System.Drawing.Point(172, 65)
        Me.PN_ATT.Name = "PN_ATT"
        Me.PN_ATT.Size = New System.Drawing.Size(0, 13)
        Me.PN_ATT.TabIndex = 24
        'PN_DPS
        Me.PN_DPS.AutoSize = True
        Me.PN_DPS.ForeColor = System.Drawing.Color.Red
        Me.PN_DPS.Location = New System.Drawing.Point(172, 25)
        Me.PN_DPS.Name = "PN_DPS"
        Me.PN_DPS.Size = New System.Drawing.Size(0, 13)
        Me.PN_DPS.TabIndex = 23
        'PN_DPH
        Me.PN_DPH.AutoSize = True
        Me.PN_DPH.ForeColor = System.Drawing.Color.Red
        Me.PN_DPH.Location = New System.Drawing.Point(172, 225)
        Me.PN_DPH.Name = "PN_DPH"
        Me.PN_DPH.Size = New System.Drawing.Size(0, 13)
        Me.PN_DPH.TabIndex = 22
        'New_CD
        Me.New_CD.AutoSize = True
        Me.New_CD.Location = New System.Drawing.Point(103, 185)
        Me.New_CD.Name = "New_CD"
        Me.New_CD.Size = New System.Drawing.Size(0, 13)
        Me.New_CD.TabIndex = 21
        'New_CR
        Me.New_CR.AutoSize = True
        Me.New_CR.Location = New System.Drawing.Point(103, 145)
        Me.New_CR.Name = "New_CR"
        Me.New_CR.Size = New System.Drawing.Size(0, 13)
        Me.New_CR.TabIndex = 20
        'New_APS
        Me.New_APS.AutoSize = True
        Me.New_APS.Location = New System.Drawing.Point(103, 105)
        Me.New_APS.Name = "New_APS"
        Me.New_APS.Size = New System.Drawing.Size(0, 13)
        Me.New_APS.TabIndex = 19
        'New_ATT
        Me.New_ATT.AutoSize = True
        Me.New_ATT.Location = New System.Drawing.Point(103, 65)
        Me.New_ATT.Name = "New_ATT"
        Me.New_ATT.Size = New System.Drawing.Size(0, 13)
        Me.New_ATT.TabIndex = 18
        'New_DPS
        Me.New_DPS.AutoSize = True
        Me.New_DPS.Location = New System.Drawing.Point(103, 25)
        Me.New_DPS.Name = "New_DPS"
        Me.New_DPS.Size = New System.Drawing.Size(0, 13)
        Me.New_DPS.TabIndex = 17
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(16, 185)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(55, 13)
        Me.Label79.TabIndex = 15
        Me.Label79.Text = "暴击伤害"
        'New_DPH
        Me.New_DPH.AutoSize = True
        Me.New_DPH.Location = New System.Drawing.Point(103, 225)
        Me.New_DPH.Name = "New_DPH"
        Me.New_DPH.Size = New System.Drawing.Size(0, 13)
        Me.New_DPH.TabIndex = 9
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(17, 225)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(42, 13)
        Me.Label81.TabIndex = 8
        Me.Label81.Text = "总DPH"
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(17, 145)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(43, 13)
        Me.Label82.TabIndex = 6
        Me.Label82.Text = "暴击率"
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(17, 105)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(72, 13)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "攻击次数/秒"
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(17, 65)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(43, 13)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "主属性"
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(17, 25)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(53, 13)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "面板DPS"
        'Tab_Char_Select
        Me.Tab_Char_Select.Controls.Add(Me.DH)
        Me.Tab_Char_Select.Controls.Add(Me.BB)
        Me.Tab_Char_Select.Controls.Add(Me.MK)
        Me.Tab_Char_Select.Controls.Add(Me.WD)
        Me.Tab_Char_Select.Controls.Add(Me.WZ)
        Me.Tab_Char_Select.Location = New System.Drawing.Point(244, 6)
        Me.Tab_Char_Select.Name = "Tab_Char_Select"
        Me.Tab_Char_Select.SelectedIndex = 0
        Me.Tab_Char_Select.Size = New System.Drawing.Size(532, 518)
        Me.Tab_Char_Select.TabIndex = 1
        'DH
        Me.DH.Controls.Add(Me.GroupBox18)
        Me.DH.Controls.Add(Me.Tab_DH_Item)
        Me.DH.Location = New System.Drawing.Point(4, 22)
        Me.DH.Name = "DH"
        Me.DH.Size = New System.Drawing.Size(524, 492)
        Me.DH.TabIndex = 2
        Me.DH.Text = "猎魔人"
        Me.DH.UseVisualStyleBackColor = True
        'GroupBox18
        Me.GroupBox18.Controls.Add(Me.DH_SK3)
        Me.GroupBox18.Controls.Add(Me.DH_SK2)
        Me.GroupBox18.Controls.Add(Me.DH_SK1)
        Me.GroupBox18.Location = New System.Drawing.Point(7, 420)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(506, 69)
        Me.GroupBox18.TabIndex = 8
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "技能"
        'DH_SK3
        Me.DH_SK3.AutoSize = True
        Me.DH_SK3.Location = New System.Drawing.Point(140, 23)
        Me.DH_SK3.Name = "DH_SK3"
        Me.DH_SK3.Size = New System.Drawing.Size(92, 17)
        Me.DH_SK3.TabIndex = 2
        Me.DH_SK3.Text = "百步穿杨(满)"
        Me.DH_SK3.UseVisualStyleBackColor = True
        'DH_SK2
        Me.DH_SK2.AutoSize = True
        Me.DH_SK2.Location = New System.Drawing.Point(31, 46)
        Me.DH_SK2.Name = "DH_SK2"
        Me.DH_SK2.Size = New System.Drawing.Size(74, 17)
        Me.DH_SK2.TabIndex = 1
        Me.DH_SK2.Text = "箭术专精"
        Me.DH_SK2.UseVisualStyleBackColor = True
        'DH_SK1
        Me.DH_SK1.AutoSize = True
        Me.DH_SK1.Location = New System.Drawing.Point(31, 23)
        Me.DH_SK1.Name = "DH_SK1"
        Me.DH_SK1.Size = New System.Drawing.Size(74, 17)
        Me.DH_SK1.TabIndex = 0
        Me.DH_SK1.Text = "沉着狙击"
        Me.DH_SK1.UseVisualStyleBackColor = True
        'Tab_DH_Item
        Me.Tab_DH_Item.Controls.Add(Me.DH_wptype_wp)
        Me.Tab_DH_Item.Controls.Add(Me.DH_wptype_nwp)
        Me.Tab_DH_Item.Location = New System.Drawing.Point(3, 3)
        Me.Tab_DH_Item.Name = "Tab_DH_Item"
        Me.Tab_DH_Item.SelectedIndex = 0
        Me.Tab_DH_Item.Size = New System.Drawing.Size(516, 415)
        Me.Tab_DH_Item.TabIndex = 2
        'DH_wptype_wp
        Me.DH_wptype_wp.Controls.Add(Me.DH_NWP_DT)
        Me.DH_wptype_wp.Controls.Add(Me.DH_NWP)
        Me.DH_wptype_wp.Controls.Add(Me.DH_OWP_DT)
        Me.DH_wptype_wp.Controls.Add(Me.DH_OWP)
        Me.DH_wptype_wp.Location = New System.Drawing.Point(4, 22)
        Me.DH_wptype_wp.Name = "DH_wptype_wp"
        Me.DH_wptype_wp.Padding = New System.Windows.Forms.Padding(3)
        Me.DH_wptype_wp.Size = New System.Drawing.Size(508, 389)
        Me.DH_wptype_wp.TabIndex = 0
        Me.DH_wptype_wp.Text = "武器"
        Me.DH_wptype_wp.UseVisualStyleBackColor = True
        'DH_NWP_DT
        Me.DH_NWP_DT.Controls.Add(Me.DH_N_DMG2)
        Me.DH_NWP_DT.Controls.Add(Me.DH_N_DMG1)
        Me.DH_NWP_DT.Controls.Add(Me.DH_N_ATT)
        Me.DH_NWP_DT.Controls.Add(Me.DH_N_CD)
        Me.DH_NWP_DT.Controls.Add(Me.DH_N_CR)
        Me.DH_NWP_DT.Controls.Add(Me.DH_N_APS)
        Me.DH_NWP_DT.Controls.Add(Me.Label66)
        Me.DH_NWP_DT.Controls.Add(Me.Label67)
        Me.DH_NWP_DT.Controls.Add(Me.Label68)
        Me.DH_NWP_DT.Controls.Add(Me.Label69)
        Me.DH_NWP_DT.Controls.Add(Me.Label70)
        Me.DH_NWP_DT.Controls.Add(Me.Label71)
        Me.DH_NWP_DT.Location = New System.Drawing.Point(259, 151)
        Me.DH_NWP_DT.Name = "DH_NWP_DT"
        Me.DH_NWP_DT.Size = New System.Drawing.Size(243, 231)
        Me.DH_NWP_DT.TabIndex = 7
        Me.DH_NWP_DT.TabStop = False
        Me.DH_NWP_DT.Text = "新武器数据"
        'DH_N_DMG2
        Me.DH_N_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.DH_N_DMG2.Name = "DH_N_DMG2"
        Me.DH_N_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.DH_N_DMG2.TabIndex = 1
        'DH_N_DMG1
        Me.DH_N_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.DH_N_DMG1.Name = "DH_N_DMG1"
        Me.DH_N_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.DH_N_DMG1.TabIndex = 0
        'DH_N_ATT
        Me.DH_N_ATT.Location = New System.Drawing.Point(109, 183)
        Me.DH_N_ATT.Name = "DH_N_ATT"
        Me.DH_N_ATT.Size = New System.Drawing.Size(100, 20)
        Me.DH_N_ATT.TabIndex = 21
        'DH_N_CD
        Me.DH_N_CD.Location = New System.Drawing.Point(109, 143)
        Me.DH_N_CD.Name = "DH_N_CD"
        Me.DH_N_CD.Size = New System.Drawing.Size(100, 20)
        Me.DH_N_CD.TabIndex = 20
        'DH_N_CR
        Me.DH_N_CR.Location = New System.Drawing.Point(109, 103)
        Me.DH_N_CR.Name = "DH_N_CR"
        Me.DH_N_CR.Size = New System.Drawing.Size(100, 20)
        Me.DH_N_CR.TabIndex = 19
        'DH_N_APS
        Me.DH_N_APS.Location = New System.Drawing.Point(109, 63)
        Me.DH_N_APS.Name = "DH_N_APS"
        Me.DH_N_APS.Size = New System.Drawing.Size(100, 20)
        Me.DH_N_APS.TabIndex = 15
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(23, 187)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(43, 13)
        Me.Label66.TabIndex = 18
        Me.Label66.Text = "主属性"
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(154, 27)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(10, 13)
        Me.Label67.TabIndex = 17
        Me.Label67.Text = "-"
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(23, 147)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(63, 13)
        Me.Label68.TabIndex = 14
        Me.Label68.Text = "暴击伤害%"
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(23, 27)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(31, 13)
        Me.Label69.TabIndex = 8
        Me.Label69.Text = "伤害"
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(23, 107)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(51, 13)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "暴击率%"
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(23, 67)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 13)
        Me.Label71.TabIndex = 10
        Me.Label71.Text = "攻击次数/秒"
        'DH_NWP
        Me.DH_NWP.Controls.Add(Me.RadioButton61)
        Me.DH_NWP.Controls.Add(Me.RadioButton62)
        Me.DH_NWP.Controls.Add(Me.RadioButton76)
        Me.DH_NWP.Controls.Add(Me.RadioButton77)
        Me.DH_NWP.Controls.Add(Me.RadioButton78)
        Me.DH_NWP.Controls.Add(Me.RadioButton79)
        Me.DH_NWP.Controls.Add(Me.RadioButton80)
        Me.DH_NWP.Controls.Add(Me.RadioButton81)
        Me.DH_NWP.Location = New System.Drawing.Point(259, 8)
        Me.DH_NWP.Name = "DH_NWP"
        Me.DH_NWP.Size = New System.Drawing.Size(243, 137)
        Me.DH_NWP.TabIndex = 6
        Me.DH_NWP.TabStop = False
        Me.DH_NWP.Text = "新武器"
        'RadioButton61
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton61.TabIndex = 7
        Me.RadioButton61.Text = "弓"
        Me.RadioButton61.UseVisualStyleBackColor = True
        'RadioButton62
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton62.TabIndex = 6
        Me.RadioButton62.Text = "手弩"
        Me.RadioButton62.UseVisualStyleBackColor = True
        'RadioButton76
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton76.TabIndex = 5
        Me.RadioButton76.Text = "重弩"
        Me.RadioButton76.UseVisualStyleBackColor = True
        'RadioButton77
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton77.TabIndex = 4
        Me.RadioButton77.Text = "匕首"
        Me.RadioButton77.UseVisualStyleBackColor = True
        'RadioButton78
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton78.TabIndex = 3
        Me.RadioButton78.Text = "矛"
        Me.RadioButton78.UseVisualStyleBackColor = True
        'RadioButton79
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton79.TabIndex = 2
        Me.RadioButton79.Text = "单手锤"
        Me.RadioButton79.UseVisualStyleBackColor = True
        'RadioButton80
        Me.RadioButton80.AutoSize = True
        Me.RadioButton80.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton80.TabIndex = 1
        Me.RadioButton80.Text = "单手剑"
        Me.RadioButton80.UseVisualStyleBackColor = True
        'RadioButton81
        Me.RadioButton81.AutoSize = True
        Me.RadioButton81.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton81.TabIndex = 0
        Me.RadioButton81.Text = "单手斧"
        Me.RadioButton81.UseVisualStyleBackColor = True
        'DH_OWP_DT
        Me.DH_OWP_DT.Controls.Add(Me.DH_DMG2)
        Me.DH_OWP_DT.Controls.Add(Me.DH_DMG1)
        Me.DH_OWP_DT.Controls.Add(Me.DH_ATT)
        Me.DH_OWP_DT.Controls.Add(Me.DH_CD)
        Me.DH_OWP_DT.Controls.Add(Me.DH_CR)
        Me.DH_OWP_DT.Controls.Add(Me.DH_APS)
        Me.DH_OWP_DT.Controls.Add(Me.Label72)
        Me.DH_OWP_DT.Controls.Add(Me.Label73)
        Me.DH_OWP_DT.Controls.Add(Me.Label74)
        Me.DH_OWP_DT.Controls.Add(Me.Label75)
        Me.DH_OWP_DT.Controls.Add(Me.Label76)
        Me.DH_OWP_DT.Controls.Add(Me.Label77)
        Me.DH_OWP_DT.Location = New System.Drawing.Point(10, 151)
        Me.DH_OWP_DT.Name = "DH_OWP_DT"
        Me.DH_OWP_DT.Size = New System.Drawing.Size(243, 231)
        Me.DH_OWP_DT.TabIndex = 5
        Me.DH_OWP_DT.TabStop = False
        Me.DH_OWP_DT.Text = "原武器数据"
        'DH_DMG2
        Me.DH_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.DH_DMG2.Name = "DH_DMG2"
        Me.DH_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.DH_DMG2.TabIndex = 1
        'DH_DMG1
        Me.DH_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.DH_DMG1.Name = "DH_DMG1"
        Me.DH_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.DH_DMG1.TabIndex = 0
        'DH_ATT
        Me.DH_ATT.Location = New System.Drawing.Point(109, 183)
        Me.DH_ATT.Name = "DH_ATT"
        Me.DH_ATT.Size = New System.Drawing.Size(100, 20)
        Me.DH_ATT.TabIndex = 21
        'DH_CD
        Me.DH_CD.Location = New System.Drawing.Point(109, 143)
        Me.DH_CD.Name = "DH_CD"
        Me.DH_CD.Size = New System.Drawing.Size(100, 20)
        Me.DH_CD.TabIndex = 20
        'DH_CR
        Me.DH_CR.Location = New System.Drawing.Point(109, 103)
        Me.DH_CR.Name = "DH_CR"
        Me.DH_CR.Size = New System.Drawing.Size(100, 20)
        Me.DH_CR.TabIndex = 19
        'DH_APS
        Me.DH_APS.Location = New System.Drawing.Point(109, 63)
        Me.DH_APS.Name = "DH_APS"
        Me.DH_APS.Size = New System.Drawing.Size(100, 20)
        Me.DH_APS.TabIndex = 2
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(23, 187)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(43, 13)
        Me.Label72.TabIndex = 18
        Me.Label72.Text = "主属性"
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(154, 27)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(10, 13)
        Me.Label73.TabIndex = 17
        Me.Label73.Text = "-"
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(23, 147)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(63, 13)
        Me.Label74.TabIndex = 14
        Me.Label74.Text = "暴击伤害%"
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(23, 27)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(31, 13)
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "伤害"
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(23, 107)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(51, 13)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "暴击率%"
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(23, 67)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(72, 13)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "攻击次数/秒"
        'DH_OWP
        Me.DH_OWP.Controls.Add(Me.RadioButton8)
        Me.DH_OWP.Controls.Add(Me.RadioButton9)
        Me.DH_OWP.Controls.Add(Me.RadioButton10)
        Me.DH_OWP.Controls.Add(Me.RadioButton5)
        Me.DH_OWP.Controls.Add(Me.RadioButton4)
        Me.DH_OWP.Controls.Add(Me.RadioButton3)
        Me.DH_OWP.Controls.Add(Me.RadioButton2)
        Me.DH_OWP.Controls.Add(Me.RadioButton1)
        Me.DH_OWP.Location = New System.Drawing.Point(10, 8)
        Me.DH_OWP.Name = "DH_OWP"
        Me.DH_OWP.Size = New System.Drawing.Size(243, 137)
        Me.DH_OWP.TabIndex = 4
        Me.DH_OWP.TabStop = False
        Me.DH_OWP.Text = "原武器"
        'RadioButton8
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton8.TabIndex = 7
        Me.RadioButton8.Text = "弓"
        Me.RadioButton8.UseVisualStyleBackColor = True
        'RadioButton9
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton9.TabIndex = 6
        Me.RadioButton9.Text = "手弩"
        Me.RadioButton9.UseVisualStyleBackColor = True
        'RadioButton10
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton10.TabIndex = 5
        Me.RadioButton10.Text = "重弩"
        Me.RadioButton10.UseVisualStyleBackColor = True
        'RadioButton5
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "匕首"
        Me.RadioButton5.UseVisualStyleBackColor = True
        'RadioButton4
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "矛"
        Me.RadioButton4.UseVisualStyleBackColor = True
        'RadioButton3
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "单手锤"
        Me.RadioButton3.UseVisualStyleBackColor = True
        'RadioButton2
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "单手剑"
        Me.RadioButton2.UseVisualStyleBackColor = True
        'RadioButton1
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "单手斧"
        Me.RadioButton1.UseVisualStyleBackColor = True
        'DH_wptype_nwp
        Me.DH_wptype_nwp.Controls.Add(Me.Label58)
        Me.DH_wptype_nwp.Controls.Add(Me.DH1_APS)
        Me.DH_wptype_nwp.Controls.Add(Me.Label55)
        Me.DH_wptype_nwp.Controls.Add(Me.DH1_OWP)
        Me.DH_wptype_nwp.Controls.Add(Me.GroupBox4)
        Me.DH_wptype_nwp.Controls.Add(Me.GroupBox6)
        Me.DH_wptype_nwp.Location = New System.Drawing.Point(4, 22)
        Me.DH_wptype_nwp.Name = "DH_wptype_nwp"
        Me.DH_wptype_nwp.Padding = New System.Windows.Forms.Padding(3)
        Me.DH_wptype_nwp.Size = New System.Drawing.Size(508, 389)
        Me.DH_wptype_nwp.TabIndex = 1
        Me.DH_wptype_nwp.Text = "非武器"
        Me.DH_wptype_nwp.UseVisualStyleBackColor = True
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(467, 132)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(35, 13)
        Me.Label58.TabIndex = 13
        Me.Label58.Text = "*必填"
        'DH1_APS
        Me.DH1_APS.Location = New System.Drawing.Point(384, 26)
        Me.DH1_APS.Name = "DH1_APS"
        Me.DH1_APS.Size = New System.Drawing.Size(84, 20)
        Me.DH1_APS.TabIndex = 11
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(282, 29)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(100, 13)
        Me.Label55.TabIndex = 12
        Me.Label55.Text = "武器攻击次数/秒*"
        'DH1_OWP
        Me.DH1_OWP.Controls.Add(Me.RadioButton107)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()

    End Sub
End Class
