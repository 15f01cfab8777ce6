Partial Class Form1Main
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DH_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents DH_N_DMG1 As System.Windows.Forms.TextBox
    Friend WithEvents DH_N_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents DH_N_APS As System.Windows.Forms.TextBox
    Friend WithEvents DH_N_CR As System.Windows.Forms.TextBox
    Friend WithEvents DH_N_CD As System.Windows.Forms.TextBox
    Friend WithEvents DH_N_ATT As System.Windows.Forms.TextBox
    Friend WithEvents DH_NWP As System.Windows.Forms.GroupBox
    Friend WithEvents DH_NWP_DT As System.Windows.Forms.GroupBox
    Friend WithEvents DH_OWP_DT As System.Windows.Forms.GroupBox
    Friend WithEvents BB_NWP As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton61 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton62 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton78 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton79 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton80 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton81 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton82 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton83 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton84 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton85 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton86 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton87 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton88 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton89 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton90 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton91 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton92 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton93 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton94 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton95 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton96 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton97 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton98 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton99 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton100 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton101 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton102 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton103 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton104 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton105 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton106 As System.Windows.Forms.RadioButton

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Label60)
        Me.TabPage11.Controls.Add(Me.WZ1_APS)
        Me.TabPage11.Controls.Add(Me.Label57)
        Me.TabPage11.Controls.Add(Me.GroupBox9)
        Me.TabPage11.Controls.Add(Me.GroupBox15)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(508, 389)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "非武器"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(467, 122)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(35, 13)
        Me.Label60.TabIndex = 15
        Me.Label60.Text = "*必填"
        '
        'WZ1_APS
        '
        Me.WZ1_APS.Location = New System.Drawing.Point(384, 26)
        Me.WZ1_APS.Name = "WZ1_APS"
        Me.WZ1_APS.Size = New System.Drawing.Size(84, 20)
        Me.WZ1_APS.TabIndex = 13
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(282, 29)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(100, 13)
        Me.Label57.TabIndex = 14
        Me.Label57.Text = "武器攻击次数/秒*"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.WZ1_N_DMG2)
        Me.GroupBox9.Controls.Add(Me.WZ1_N_DMG1)
        Me.GroupBox9.Controls.Add(Me.WZ1_N_ATT)
        Me.GroupBox9.Controls.Add(Me.WZ1_N_CD)
        Me.GroupBox9.Controls.Add(Me.WZ1_N_CR)
        Me.GroupBox9.Controls.Add(Me.WZ1_N_AS)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Location = New System.Drawing.Point(259, 151)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox9.TabIndex = 11
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "新装备数据"
        '
        'WZ1_N_DMG2
        '
        Me.WZ1_N_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.WZ1_N_DMG2.Name = "WZ1_N_DMG2"
        Me.WZ1_N_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.WZ1_N_DMG2.TabIndex = 1
        '
        'WZ1_N_DMG1
        '
        Me.WZ1_N_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.WZ1_N_DMG1.Name = "WZ1_N_DMG1"
        Me.WZ1_N_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.WZ1_N_DMG1.TabIndex = 0
        '
        'WZ1_N_ATT
        '
        Me.WZ1_N_ATT.Location = New System.Drawing.Point(109, 183)
        Me.WZ1_N_ATT.Name = "WZ1_N_ATT"
        Me.WZ1_N_ATT.Size = New System.Drawing.Size(100, 20)
        Me.WZ1_N_ATT.TabIndex = 21
        '
        'WZ1_N_CD
        '
        Me.WZ1_N_CD.Location = New System.Drawing.Point(109, 143)
        Me.WZ1_N_CD.Name = "WZ1_N_CD"
        Me.WZ1_N_CD.Size = New System.Drawing.Size(100, 20)
        Me.WZ1_N_CD.TabIndex = 20
        '
        'WZ1_N_CR
        '
        Me.WZ1_N_CR.Location = New System.Drawing.Point(109, 103)
        Me.WZ1_N_CR.Name = "WZ1_N_CR"
        Me.WZ1_N_CR.Size = New System.Drawing.Size(100, 20)
        Me.WZ1_N_CR.TabIndex = 19
        '
        'WZ1_N_AS
        '
        Me.WZ1_N_AS.Location = New System.Drawing.Point(109, 63)
        Me.WZ1_N_AS.Name = "WZ1_N_AS"
        Me.WZ1_N_AS.Size = New System.Drawing.Size(100, 20)
        Me.WZ1_N_AS.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(23, 187)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 13)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "主属性"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(154, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "-"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(23, 147)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 13)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "暴击伤害%"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(23, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 13)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "伤害"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(23, 107)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 13)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "暴击率%"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(23, 67)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 13)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "攻击速度%"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.WZ1_DMG2)
        Me.GroupBox15.Controls.Add(Me.WZ1_DMG1)
        Me.GroupBox15.Controls.Add(Me.WZ1_ATT)
        Me.GroupBox15.Controls.Add(Me.WZ1_CD)
        Me.GroupBox15.Controls.Add(Me.WZ1_CR)
        Me.GroupBox15.Controls.Add(Me.WZ1_AS)
        Me.GroupBox15.Controls.Add(Me.Label23)
        Me.GroupBox15.Controls.Add(Me.Label24)
        Me.GroupBox15.Controls.Add(Me.Label26)
        Me.GroupBox15.Controls.Add(Me.Label27)
        Me.GroupBox15.Controls.Add(Me.Label40)
        Me.GroupBox15.Controls.Add(Me.Label41)
        Me.GroupBox15.Location = New System.Drawing.Point(10, 151)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox15.TabIndex = 10
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "原装备数据"
        '
        'WZ1_DMG2
        '
        Me.WZ1_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.WZ1_DMG2.Name = "WZ1_DMG2"
        Me.WZ1_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.WZ1_DMG2.TabIndex = 1
        '
        'WZ1_DMG1
        '
        Me.WZ1_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.WZ1_DMG1.Name = "WZ1_DMG1"
        Me.WZ1_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.WZ1_DMG1.TabIndex = 0
        '
        'WZ1_ATT
        '
        Me.WZ1_ATT.Location = New System.Drawing.Point(109, 183)
        Me.WZ1_ATT.Name = "WZ1_ATT"
        Me.WZ1_ATT.Size = New System.Drawing.Size(100, 20)
        Me.WZ1_ATT.TabIndex = 21
        '
        'WZ1_CD
        '
        Me.WZ1_CD.Location = New System.Drawing.Point(109, 143)
        Me.WZ1_CD.Name = "WZ1_CD"
        Me.WZ1_CD.Size = New System.Drawing.Size(100, 20)
        Me.WZ1_CD.TabIndex = 20
        '
        'WZ1_CR
        '
        Me.WZ1_CR.Location = New System.Drawing.Point(109, 103)
        Me.WZ1_CR.Name = "WZ1_CR"
        Me.WZ1_CR.Size = New System.Drawing.Size(100, 20)
        Me.WZ1_CR.TabIndex = 19
        '
        'WZ1_AS
        '
        Me.WZ1_AS.Location = New System.Drawing.Point(109, 63)
        Me.WZ1_AS.Name = "WZ1_AS"
        Me.WZ1_AS.Size = New System.Drawing.Size(100, 20)
        Me.WZ1_AS.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(23, 187)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "主属性"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(154, 27)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(10, 13)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "-"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(23, 147)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 13)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "暴击伤害%"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(23, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(31, 13)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "伤害"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(23, 107)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(51, 13)
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "暴击率%"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(23, 67)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(63, 13)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "攻击速度%"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.EH_DPS)
        Me.GroupBox1.Controls.Add(Me.Ori_DPS)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.EH_ATT)
        Me.GroupBox1.Controls.Add(Me.Ori_ATT)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.EH_APS)
        Me.GroupBox1.Controls.Add(Me.Ori_APS)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.EH_CR)
        Me.GroupBox1.Controls.Add(Me.Ori_CR)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.EH_CD)
        Me.GroupBox1.Controls.Add(Me.Ori_CD)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.EH_SK)
        Me.GroupBox1.Controls.Add(Me.Ori_SK)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.EH_DPH)
        Me.GroupBox1.Controls.Add(Me.Ori_DPH)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(233, 256)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "当前装备"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(90, 18)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(55, 13)
        Me.Label61.TabIndex = 30
        Me.Label61.Text = "原始数据"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(160, 18)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(55, 13)
        Me.Label86.TabIndex = 31
        Me.Label86.Text = "应用技能后"
        '
        'Ori_DPS
        '
        Me.Ori_DPS.Location = New System.Drawing.Point(90, 40)
        Me.Ori_DPS.Name = "Ori_DPS"
        Me.Ori_DPS.Size = New System.Drawing.Size(65, 20)
        Me.Ori_DPS.TabIndex = 0
        '
        'EH_DPS
        '
        Me.EH_DPS.AutoSize = True
        Me.EH_DPS.ForeColor = System.Drawing.Color.Blue
        Me.EH_DPS.Location = New System.Drawing.Point(160, 43)
        Me.EH_DPS.Name = "EH_DPS"
        Me.EH_DPS.Size = New System.Drawing.Size(0, 13)
        Me.EH_DPS.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "面板DPS"
        '
        'Ori_ATT
        '
        Me.Ori_ATT.Location = New System.Drawing.Point(90, 70)
        Me.Ori_ATT.Name = "Ori_ATT"
        Me.Ori_ATT.Size = New System.Drawing.Size(65, 20)
        Me.Ori_ATT.TabIndex = 1
        '
        'EH_ATT
        '
        Me.EH_ATT.AutoSize = True
        Me.EH_ATT.ForeColor = System.Drawing.Color.Blue
        Me.EH_ATT.Location = New System.Drawing.Point(160, 73)
        Me.EH_ATT.Name = "EH_ATT"
        Me.EH_ATT.Size = New System.Drawing.Size(0, 13)
        Me.EH_ATT.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "主属性"
        '
        'Ori_APS
        '
        Me.Ori_APS.Location = New System.Drawing.Point(90, 100)
        Me.Ori_APS.Name = "Ori_APS"
        Me.Ori_APS.Size = New System.Drawing.Size(65, 20)
        Me.Ori_APS.TabIndex = 2
        '
        'EH_APS
        '
        Me.EH_APS.AutoSize = True
        Me.EH_APS.ForeColor = System.Drawing.Color.Blue
        Me.EH_APS.Location = New System.Drawing.Point(160, 103)
        Me.EH_APS.Name = "EH_APS"
        Me.EH_APS.Size = New System.Drawing.Size(0, 13)
        Me.EH_APS.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "攻击次数/秒"
        '
        'Ori_CR
        '
        Me.Ori_CR.Location = New System.Drawing.Point(90, 130)
        Me.Ori_CR.Name = "Ori_CR"
        Me.Ori_CR.Size = New System.Drawing.Size(65, 20)
        Me.Ori_CR.TabIndex = 3
        '
        'EH_CR
        '
        Me.EH_CR.AutoSize = True
        Me.EH_CR.ForeColor = System.Drawing.Color.Blue
        Me.EH_CR.Location = New System.Drawing.Point(160, 133)
        Me.EH_CR.Name = "EH_CR"
        Me.EH_CR.Size = New System.Drawing.Size(0, 13)
        Me.EH_CR.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "暴击率%"
        '
        'Ori_CD
        '
        Me.Ori_CD.Location = New System.Drawing.Point(90, 160)
        Me.Ori_CD.Name = "Ori_CD"
        Me.Ori_CD.Size = New System.Drawing.Size(65, 20)
        Me.Ori_CD.TabIndex = 4
        '
        'EH_CD
        '
        Me.EH_CD.AutoSize = True
        Me.EH_CD.ForeColor = System.Drawing.Color.Blue
        Me.EH_CD.Location = New System.Drawing.Point(160, 163)
        Me.EH_CD.Name = "EH_CD"
        Me.EH_CD.Size = New System.Drawing.Size(0, 13)
        Me.EH_CD.TabIndex = 14
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(10, 163)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(63, 13)
        Me.Label78.TabIndex = 24
        Me.Label78.Text = "暴击伤害%"
        '
        'Ori_SK
        '
        Me.Ori_SK.Location = New System.Drawing.Point(90, 190)
        Me.Ori_SK.Name = "Ori_SK"
        Me.Ori_SK.Size = New System.Drawing.Size(65, 20)
        Me.Ori_SK.TabIndex = 5
        '
        'EH_SK
        '
        Me.EH_SK.AutoSize = True
        Me.EH_SK.ForeColor = System.Drawing.Color.Blue
        Me.EH_SK.Location = New System.Drawing.Point(160, 193)
        Me.EH_SK.Name = "EH_SK"
        Me.EH_SK.Size = New System.Drawing.Size(0, 13)
        Me.EH_SK.TabIndex = 15
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(10, 193)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(63, 13)
        Me.Label80.TabIndex = 25
        Me.Label80.Text = "技能加成%"
        '
        'Ori_DPH
        '
        Me.Ori_DPH.AutoSize = True
        Me.Ori_DPH.Location = New System.Drawing.Point(90, 223)
        Me.Ori_DPH.Name = "Ori_DPH"
        Me.Ori_DPH.Size = New System.Drawing.Size(0, 13)
        Me.Ori_DPH.TabIndex = 6
        '
        'EH_DPH
        '
        Me.EH_DPH.AutoSize = True
        Me.EH_DPH.ForeColor = System.Drawing.Color.Blue
        Me.EH_DPH.Location = New System.Drawing.Point(160, 223)
        Me.EH_DPH.Name = "EH_DPH"
        Me.EH_DPH.Size = New System.Drawing.Size(0, 13)
        Me.EH_DPH.TabIndex = 16
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 223)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(42, 13)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "总DPH"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(794, 527)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "精确计算"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_Menu, Me.Menu_Functions, Me.Menu_Help})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(796, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'tool_Menu
        '
        Me.tool_Menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.read_settings, Me.save_settings, Me.menu_skill, Me.menu_settings})
        Me.tool_Menu.Name = "tool_Menu"
        Me.tool_Menu.Size = New System.Drawing.Size(44, 22)
        Me.tool_Menu.Text = "工具"
        '
        'read_settings
        '
        Me.read_settings.Name = "read_settings"
        Me.read_settings.Size = New System.Drawing.Size(152, 22)
        Me.read_settings.Text = "读取设置"
        '
        'save_settings
        '
        Me.save_settings.Name = "save_settings"
        Me.save_settings.Size = New System.Drawing.Size(152, 22)
        Me.save_settings.Text = "保存设置"
        '
        'menu_skill
        '
        Me.menu_skill.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_skill_hi, Me.menu_skill_hp})
        Me.menu_skill.Name = "menu_skill"
        Me.menu_skill.Size = New System.Drawing.Size(152, 22)
        Me.menu_skill.Text = "技能选择"
        '
        'menu_skill_hi
        '
        Me.menu_skill_hi.CheckOnClick = True
        Me.menu_skill_hi.Name = "menu_skill_hi"
        Me.menu_skill_hi.Size = New System.Drawing.Size(152, 22)
        Me.menu_skill_hi.Text = "手动输入"
        '
        'menu_skill_hp
        '
        Me.menu_skill_hp.CheckOnClick = True
        Me.menu_skill_hp.Name = "menu_skill_hp"
        Me.menu_skill_hp.Size = New System.Drawing.Size(152, 22)
        Me.menu_skill_hp.Text = "直接选取"
        '
        'menu_settings
        '
        Me.menu_settings.Name = "menu_settings"
        Me.menu_settings.Size = New System.Drawing.Size(152, 22)
        Me.menu_settings.Text = "设置"
        '
        'Menu_Functions
        '
        Me.Menu_Functions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_func_inc, Me.menu_func_dualwp, Me.menu_func_1to2, Me.menu_func_others})
        Me.Menu_Functions.Name = "Menu_Functions"
        Me.Menu_Functions.Size = New System.Drawing.Size(44, 22)
        Me.Menu_Functions.Text = "功能"
        '
        'Menu_func_inc
        '
        Me.Menu_func_inc.Name = "Menu_func_inc"
        Me.Menu_func_inc.Size = New System.Drawing.Size(220, 22)
        Me.Menu_func_inc.Text = "属性收益"
        '
        'menu_func_dualwp
        '
        Me.menu_func_dualwp.Name = "menu_func_dualwp"
        Me.menu_func_dualwp.Size = New System.Drawing.Size(220, 22)
        Me.menu_func_dualwp.Text = "双持/副手武器计算"
        '
        'menu_func_1to2
        '
        Me.menu_func_1to2.Name = "menu_func_1to2"
        Me.menu_func_1to2.Size = New System.Drawing.Size(220, 22)
        Me.menu_func_1to2.Text = "双手武器 → 单手+副手/双持"
        '
        'menu_func_others
        '
        Me.menu_func_others.Name = "menu_func_others"
        Me.menu_func_others.Size = New System.Drawing.Size(220, 22)
        Me.menu_func_others.Text = "其它数据"
        '
        'Menu_Help
        '
        Me.Menu_Help.Name = "Menu_Help"
        Me.Menu_Help.Size = New System.Drawing.Size(44, 22)
        Me.Menu_Help.Text = "帮助"
        '
        'Form1Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 574)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1Main"
        Me.Text = "DPS 计算器 v2.1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.Tab_Char_Select.ResumeLayout(False)
        Me.DH.ResumeLayout(False)
        Me.DH.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.Tab_DH_Item.ResumeLayout(False)
        Me.DH_wptype_wp.ResumeLayout(False)
        Me.DH_wptype_wp.PerformLayout()
        Me.DH_NWP_DT.ResumeLayout(False)
        Me.DH_NWP_DT.PerformLayout()
        Me.DH_NWP.ResumeLayout(False)
        Me.DH_NWP.PerformLayout()
        Me.DH_OWP_DT.ResumeLayout(False)
        Me.DH_OWP_DT.PerformLayout()
        Me.DH_OWP.ResumeLayout(False)
        Me.DH_OWP.PerformLayout()
        Me.DH_wptype_nwp.ResumeLayout(False)
        Me.DH_wptype_nwp.PerformLayout()
        Me.DH1_OWP.ResumeLayout(False)
        Me.DH1_OWP.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.BB.ResumeLayout(False)
        Me.BB.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.Tab_BB_item.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.BB_NWP.ResumeLayout(False)
        Me.BB_NWP.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.BB_OWP.ResumeLayout(False)
        Me.BB_OWP.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.MK.ResumeLayout(False)
        Me.Tab_MK_Item.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.WD.ResumeLayout(False)
        Me.Tab_WD_Item.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.WZ.ResumeLayout(False)
        Me.WZ.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Tab_WZ_Item.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
