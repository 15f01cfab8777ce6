Partial Class Form1Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.DH1_OWP.Controls.Add(Me.RadioButton108)
        Me.DH1_OWP.Controls.Add(Me.RadioButton109)
        Me.DH1_OWP.Controls.Add(Me.RadioButton110)
        Me.DH1_OWP.Controls.Add(Me.RadioButton111)
        Me.DH1_OWP.Controls.Add(Me.RadioButton112)
        Me.DH1_OWP.Controls.Add(Me.RadioButton113)
        Me.DH1_OWP.Controls.Add(Me.RadioButton114)
        Me.DH1_OWP.Location = New System.Drawing.Point(10, 8)
        Me.DH1_OWP.Name = "DH1_OWP"
        Me.DH1_OWP.Size = New System.Drawing.Size(243, 137)
        Me.DH1_OWP.TabIndex = 10
        Me.DH1_OWP.TabStop = False
        Me.DH1_OWP.Text = "武器"
        'RadioButton107
        Me.RadioButton107.AutoSize = True
        Me.RadioButton107.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton107.TabIndex = 7
        Me.RadioButton107.Text = "弓"
        Me.RadioButton107.UseVisualStyleBackColor = True
        'RadioButton108
        Me.RadioButton108.AutoSize = True
        Me.RadioButton108.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton108.TabIndex = 6
        Me.RadioButton108.Text = "手弩"
        Me.RadioButton108.UseVisualStyleBackColor = True
        'RadioButton109
        Me.RadioButton109.AutoSize = True
        Me.RadioButton109.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton109.TabIndex = 5
        Me.RadioButton109.Text = "重弩"
        Me.RadioButton109.UseVisualStyleBackColor = True
        'RadioButton110
        Me.RadioButton110.AutoSize = True
        Me.RadioButton110.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton110.TabIndex = 4
        Me.RadioButton110.Text = "匕首"
        Me.RadioButton110.UseVisualStyleBackColor = True
        'RadioButton111
        Me.RadioButton111.AutoSize = True
        Me.RadioButton111.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton111.TabIndex = 3
        Me.RadioButton111.Text = "矛"
        Me.RadioButton111.UseVisualStyleBackColor = True
        'RadioButton112
        Me.RadioButton112.AutoSize = True
        Me.RadioButton112.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton112.TabIndex = 2
        Me.RadioButton112.Text = "单手锤"
        Me.RadioButton112.UseVisualStyleBackColor = True
        'RadioButton113
        Me.RadioButton113.AutoSize = True
        Me.RadioButton113.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton113.TabIndex = 1
        Me.RadioButton113.Text = "单手剑"
        Me.RadioButton113.UseVisualStyleBackColor = True
        'RadioButton114
        Me.RadioButton114.AutoSize = True
        Me.RadioButton114.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton114.Name = "RadioButton114"
        Me.RadioButton114.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton114.TabIndex = 0
        Me.RadioButton114.Text = "单手斧"
        Me.RadioButton114.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.DH1_N_DMG2)
        Me.GroupBox4.Controls.Add(Me.DH1_N_DMG1)
        Me.GroupBox4.Controls.Add(Me.DH1_N_ATT)
        Me.GroupBox4.Controls.Add(Me.DH1_N_CD)
        Me.GroupBox4.Controls.Add(Me.DH1_N_CR)
        Me.GroupBox4.Controls.Add(Me.DH1_N_AS)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Location = New System.Drawing.Point(259, 151)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "新装备数据"
        'DH1_N_DMG2
        Me.DH1_N_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.DH1_N_DMG2.Name = "DH1_N_DMG2"
        Me.DH1_N_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.DH1_N_DMG2.TabIndex = 1
        'DH1_N_DMG1
        Me.DH1_N_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.DH1_N_DMG1.Name = "DH1_N_DMG1"
        Me.DH1_N_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.DH1_N_DMG1.TabIndex = 0
        'DH1_N_ATT
        Me.DH1_N_ATT.Location = New System.Drawing.Point(109, 183)
        Me.DH1_N_ATT.Name = "DH1_N_ATT"
        Me.DH1_N_ATT.Size = New System.Drawing.Size(100, 20)
        Me.DH1_N_ATT.TabIndex = 21
        'DH1_N_CD
        Me.DH1_N_CD.Location = New System.Drawing.Point(109, 143)
        Me.DH1_N_CD.Name = "DH1_N_CD"
        Me.DH1_N_CD.Size = New System.Drawing.Size(100, 20)
        Me.DH1_N_CD.TabIndex = 20
        'DH1_N_CR
        Me.DH1_N_CR.Location = New System.Drawing.Point(109, 103)
        Me.DH1_N_CR.Name = "DH1_N_CR"
        Me.DH1_N_CR.Size = New System.Drawing.Size(100, 20)
        Me.DH1_N_CR.TabIndex = 19
        'DH1_N_AS
        Me.DH1_N_AS.Location = New System.Drawing.Point(109, 63)
        Me.DH1_N_AS.Name = "DH1_N_AS"
        Me.DH1_N_AS.Size = New System.Drawing.Size(100, 20)
        Me.DH1_N_AS.TabIndex = 15
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(23, 187)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 13)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "主属性"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(154, 27)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 13)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "-"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(23, 147)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 13)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "暴击伤害%"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(23, 27)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 13)
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "伤害"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(23, 107)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 13)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "暴击率%"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(23, 67)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 13)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "攻击速度%"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.DH1_DMG2)
        Me.GroupBox6.Controls.Add(Me.DH1_DMG1)
        Me.GroupBox6.Controls.Add(Me.DH1_ATT)
        Me.GroupBox6.Controls.Add(Me.DH1_CD)
        Me.GroupBox6.Controls.Add(Me.DH1_CR)
        Me.GroupBox6.Controls.Add(Me.DH1_AS)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 151)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "原装备数据"
        'DH1_DMG2
        Me.DH1_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.DH1_DMG2.Name = "DH1_DMG2"
        Me.DH1_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.DH1_DMG2.TabIndex = 1
        'DH1_DMG1
        Me.DH1_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.DH1_DMG1.Name = "DH1_DMG1"
        Me.DH1_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.DH1_DMG1.TabIndex = 0
        'DH1_ATT
        Me.DH1_ATT.Location = New System.Drawing.Point(109, 183)
        Me.DH1_ATT.Name = "DH1_ATT"
        Me.DH1_ATT.Size = New System.Drawing.Size(100, 20)
        Me.DH1_ATT.TabIndex = 21
        'DH1_CD
        Me.DH1_CD.Location = New System.Drawing.Point(109, 143)
        Me.DH1_CD.Name = "DH1_CD"
        Me.DH1_CD.Size = New System.Drawing.Size(100, 20)
        Me.DH1_CD.TabIndex = 20
        'DH1_CR
        Me.DH1_CR.Location = New System.Drawing.Point(109, 103)
        Me.DH1_CR.Name = "DH1_CR"
        Me.DH1_CR.Size = New System.Drawing.Size(100, 20)
        Me.DH1_CR.TabIndex = 19
        'DH1_AS
        Me.DH1_AS.Location = New System.Drawing.Point(109, 63)
        Me.DH1_AS.Name = "DH1_AS"
        Me.DH1_AS.Size = New System.Drawing.Size(100, 20)
        Me.DH1_AS.TabIndex = 2
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(23, 187)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(43, 13)
        Me.Label34.TabIndex = 18
        Me.Label34.Text = "主属性"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(154, 27)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 13)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = "-"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(23, 147)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(63, 13)
        Me.Label36.TabIndex = 14
        Me.Label36.Text = "暴击伤害%"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(23, 27)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(31, 13)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "伤害"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(23, 107)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(51, 13)
        Me.Label38.TabIndex = 12
        Me.Label38.Text = "暴击率%"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(23, 67)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 13)
        Me.Label39.TabIndex = 10
        Me.Label39.Text = "攻击速度%"
        'BB
        Me.BB.Controls.Add(Me.GroupBox14)
        Me.BB.Controls.Add(Me.Tab_BB_item)
        Me.BB.Location = New System.Drawing.Point(4, 22)
        Me.BB.Name = "BB"
        Me.BB.Size = New System.Drawing.Size(524, 492)
        Me.BB.TabIndex = 0
        Me.BB.Text = "野蛮人"
        Me.BB.UseVisualStyleBackColor = True
        'GroupBox14
        Me.GroupBox14.Controls.Add(Me.Label54)
        Me.GroupBox14.Controls.Add(Me.BB_SK4)
        Me.GroupBox14.Controls.Add(Me.BB_SK3)
        Me.GroupBox14.Controls.Add(Me.BB_SK2)
        Me.GroupBox14.Controls.Add(Me.BB_SK1)
        Me.GroupBox14.Location = New System.Drawing.Point(7, 420)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(506, 69)
        Me.GroupBox14.TabIndex = 9
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "技能"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.Location = New System.Drawing.Point(262, 47)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(123, 13)
        Me.Label54.TabIndex = 4
        Me.Label54.Text = "**暂时对攻速加成无效"
        'BB_SK4
        Me.BB_SK4.AutoSize = True
        Me.BB_SK4.Location = New System.Drawing.Point(140, 46)
        Me.BB_SK4.Name = "BB_SK4"
        Me.BB_SK4.Size = New System.Drawing.Size(82, 17)
        Me.BB_SK4.TabIndex = 3
        Me.BB_SK4.Text = "武器大师**"
        Me.BB_SK4.UseVisualStyleBackColor = True
        'BB_SK3
        Me.BB_SK3.AutoSize = True
        Me.BB_SK3.Location = New System.Drawing.Point(140, 23)
        Me.BB_SK3.Name = "BB_SK3"
        Me.BB_SK3.Size = New System.Drawing.Size(74, 17)
        Me.BB_SK3.TabIndex = 2
        Me.BB_SK3.Text = "无情暴虐"
        Me.BB_SK3.UseVisualStyleBackColor = True
        'BB_SK2
        Me.BB_SK2.AutoSize = True
        Me.BB_SK2.Location = New System.Drawing.Point(31, 46)
        Me.BB_SK2.Name = "BB_SK2"
        Me.BB_SK2.Size = New System.Drawing.Size(74, 17)
        Me.BB_SK2.TabIndex = 1
        Me.BB_SK2.Text = "战斗暴怒"
        Me.BB_SK2.UseVisualStyleBackColor = True
        'BB_SK1
        Me.BB_SK1.AutoSize = True
        Me.BB_SK1.Location = New System.Drawing.Point(31, 23)
        Me.BB_SK1.Name = "BB_SK1"
        Me.BB_SK1.Size = New System.Drawing.Size(82, 17)
        Me.BB_SK1.TabIndex = 0
        Me.BB_SK1.Text = "狂战之怒**"
        Me.BB_SK1.UseVisualStyleBackColor = True
        'Tab_BB_item
        Me.Tab_BB_item.Controls.Add(Me.TabPage12)
        Me.Tab_BB_item.Controls.Add(Me.TabPage13)
        Me.Tab_BB_item.Location = New System.Drawing.Point(3, 3)
        Me.Tab_BB_item.Name = "Tab_BB_item"
        Me.Tab_BB_item.SelectedIndex = 0
        Me.Tab_BB_item.Size = New System.Drawing.Size(516, 415)
        Me.Tab_BB_item.TabIndex = 2
        'TabPage12
        Me.TabPage12.Controls.Add(Me.GroupBox7)
        Me.TabPage12.Controls.Add(Me.BB_NWP)
        Me.TabPage12.Controls.Add(Me.GroupBox12)
        Me.TabPage12.Controls.Add(Me.BB_OWP)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(508, 389)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "武器"
        Me.TabPage12.UseVisualStyleBackColor = True
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.BB_N_DMG2)
        Me.GroupBox7.Controls.Add(Me.BB_N_DMG1)
        Me.GroupBox7.Controls.Add(Me.BB_N_ATT)
        Me.GroupBox7.Controls.Add(Me.BB_N_CD)
        Me.GroupBox7.Controls.Add(Me.BB_N_CR)
        Me.GroupBox7.Controls.Add(Me.BB_N_APS)
        Me.GroupBox7.Controls.Add(Me.Label87)
        Me.GroupBox7.Controls.Add(Me.Label88)
        Me.GroupBox7.Controls.Add(Me.Label89)
        Me.GroupBox7.Controls.Add(Me.Label114)
        Me.GroupBox7.Controls.Add(Me.Label115)
        Me.GroupBox7.Controls.Add(Me.Label116)
        Me.GroupBox7.Location = New System.Drawing.Point(259, 151)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "新武器数据"
        'BB_N_DMG2
        Me.BB_N_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.BB_N_DMG2.Name = "BB_N_DMG2"
        Me.BB_N_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.BB_N_DMG2.TabIndex = 1
        'BB_N_DMG1
        Me.BB_N_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.BB_N_DMG1.Name = "BB_N_DMG1"
        Me.BB_N_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.BB_N_DMG1.TabIndex = 0
        'BB_N_ATT
        Me.BB_N_ATT.Location = New System.Drawing.Point(109, 183)
        Me.BB_N_ATT.Name = "BB_N_ATT"
        Me.BB_N_ATT.Size = New System.Drawing.Size(100, 20)
        Me.BB_N_ATT.TabIndex = 21
        'BB_N_CD
        Me.BB_N_CD.Location = New System.Drawing.Point(109, 143)
        Me.BB_N_CD.Name = "BB_N_CD"
        Me.BB_N_CD.Size = New System.Drawing.Size(100, 20)
        Me.BB_N_CD.TabIndex = 20
        'BB_N_CR
        Me.BB_N_CR.Location = New System.Drawing.Point(109, 103)
        Me.BB_N_CR.Name = "BB_N_CR"
        Me.BB_N_CR.Size = New System.Drawing.Size(100, 20)
        Me.BB_N_CR.TabIndex = 19
        'BB_N_APS
        Me.BB_N_APS.Location = New System.Drawing.Point(109, 63)
        Me.BB_N_APS.Name = "BB_N_APS"
        Me.BB_N_APS.Size = New System.Drawing.Size(100, 20)
        Me.BB_N_APS.TabIndex = 15
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(23, 187)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(43, 13)
        Me.Label87.TabIndex = 18
        Me.Label87.Text = "主属性"
        'Label88
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(154, 27)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(10, 13)
        Me.Label88.TabIndex = 17
        Me.Label88.Text = "-"
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(23, 147)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(63, 13)
        Me.Label89.TabIndex = 14
        Me.Label89.Text = "暴击伤害%"
        'Label114
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(23, 27)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(31, 13)
        Me.Label114.TabIndex = 8
        Me.Label114.Text = "伤害"
        'Label115
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(23, 107)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(51, 13)
        Me.Label115.TabIndex = 12
        Me.Label115.Text = "暴击率%"
        'Label116
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(23, 67)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(72, 13)
        Me.Label116.TabIndex = 10
        Me.Label116.Text = "攻击次数/秒"
        'BB_NWP
        Me.BB_NWP.Controls.Add(Me.RadioButton6)
        Me.BB_NWP.Controls.Add(Me.RadioButton7)
        Me.BB_NWP.Controls.Add(Me.RadioButton11)
        Me.BB_NWP.Controls.Add(Me.RadioButton12)
        Me.BB_NWP.Controls.Add(Me.RadioButton13)
        Me.BB_NWP.Controls.Add(Me.RadioButton14)
        Me.BB_NWP.Controls.Add(Me.RadioButton15)
        Me.BB_NWP.Controls.Add(Me.RadioButton16)
        Me.BB_NWP.Controls.Add(Me.RadioButton17)
        Me.BB_NWP.Controls.Add(Me.RadioButton18)
        Me.BB_NWP.Controls.Add(Me.RadioButton31)
        Me.BB_NWP.Location = New System.Drawing.Point(259, 8)
        Me.BB_NWP.Name = "BB_NWP"
        Me.BB_NWP.Size = New System.Drawing.Size(243, 137)
        Me.BB_NWP.TabIndex = 5
        Me.BB_NWP.TabStop = False
        Me.BB_NWP.Text = "新武器"
        'RadioButton6
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(164, 19)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton6.TabIndex = 10
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "长柄武器"
        Me.RadioButton6.UseVisualStyleBackColor = True
        'RadioButton7
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(88, 110)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton7.TabIndex = 9
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "双手蛮力武器"
        Me.RadioButton7.UseVisualStyleBackColor = True
        'RadioButton11
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(88, 88)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton11.TabIndex = 8
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "单手蛮力武器"
        Me.RadioButton11.UseVisualStyleBackColor = True
        'RadioButton12
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton12.TabIndex = 7
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "双手锤"
        Me.RadioButton12.UseVisualStyleBackColor = True
        'RadioButton13
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton13.TabIndex = 6
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "双手剑"
        Me.RadioButton13.UseVisualStyleBackColor = True
        'RadioButton14
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton14.TabIndex = 5
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "双手斧"
        Me.RadioButton14.UseVisualStyleBackColor = True
        'RadioButton15
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton15.TabIndex = 4
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "匕首"
        Me.RadioButton15.UseVisualStyleBackColor = True
        'RadioButton16
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton16.TabIndex = 3
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "矛"
        Me.RadioButton16.UseVisualStyleBackColor = True
        'RadioButton17
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton17.TabIndex = 2
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "单手锤"
        Me.RadioButton17.UseVisualStyleBackColor = True
        'RadioButton18
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton18.TabIndex = 1
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "单手剑"
        Me.RadioButton18.UseVisualStyleBackColor = True
        'RadioButton31
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton31.TabIndex = 0
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "单手斧"
        Me.RadioButton31.UseVisualStyleBackColor = True
        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.BB_DMG2)
        Me.GroupBox12.Controls.Add(Me.BB_DMG1)
        Me.GroupBox12.Controls.Add(Me.BB_ATT)
        Me.GroupBox12.Controls.Add(Me.BB_CD)
        Me.GroupBox12.Controls.Add(Me.BB_CR)
        Me.GroupBox12.Controls.Add(Me.BB_APS)
        Me.GroupBox12.Controls.Add(Me.Label117)
        Me.GroupBox12.Controls.Add(Me.Label118)
        Me.GroupBox12.Controls.Add(Me.Label119)
        Me.GroupBox12.Controls.Add(Me.Label120)
        Me.GroupBox12.Controls.Add(Me.Label121)
        Me.GroupBox12.Controls.Add(Me.Label122)
        Me.GroupBox12.Location = New System.Drawing.Point(10, 151)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox12.TabIndex = 8
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "原武器数据"
        'BB_DMG2
        Me.BB_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.BB_DMG2.Name = "BB_DMG2"
        Me.BB_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.BB_DMG2.TabIndex = 1
        'BB_DMG1
        Me.BB_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.BB_DMG1.Name = "BB_DMG1"
        Me.BB_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.BB_DMG1.TabIndex = 0
        'BB_ATT
        Me.BB_ATT.Location = New System.Drawing.Point(109, 183)
        Me.BB_ATT.Name = "BB_ATT"
        Me.BB_ATT.Size = New System.Drawing.Size(100, 20)
        Me.BB_ATT.TabIndex = 21
        'BB_CD
        Me.BB_CD.Location = New System.Drawing.Point(109, 143)
        Me.BB_CD.Name = "BB_CD"
        Me.BB_CD.Size = New System.Drawing.Size(100, 20)
        Me.BB_CD.TabIndex = 20
        'BB_CR
        Me.BB_CR.Location = New System.Drawing.Point(109, 103)
        Me.BB_CR.Name = "BB_CR"
        Me.BB_CR.Size = New System.Drawing.Size(100, 20)
        Me.BB_CR.TabIndex = 19
        'BB_APS
        Me.BB_APS.Location = New System.Drawing.Point(109, 63)
        Me.BB_APS.Name = "BB_APS"
        Me.BB_APS.Size = New System.Drawing.Size(100, 20)
        Me.BB_APS.TabIndex = 2
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(23, 187)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(43, 13)
        Me.Label117.TabIndex = 18
        Me.Label117.Text = "主属性"
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(154, 27)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(10, 13)
        Me.Label118.TabIndex = 17
        Me.Label118.Text = "-"
        'Label119
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(23, 147)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(63, 13)
        Me.Label119.TabIndex = 14
        Me.Label119.Text = "暴击伤害%"
        'Label120
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(23, 27)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(31, 13)
        Me.Label120.TabIndex = 8
        Me.Label120.Text = "伤害"
        'Label121
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(23, 107)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(51, 13)
        Me.Label121.TabIndex = 12
        Me.Label121.Text = "暴击率%"
        'Label122
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(23, 67)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(72, 13)
        Me.Label122.TabIndex = 10
        Me.Label122.Text = "攻击次数/秒"
        'BB_OWP
        Me.BB_OWP.Controls.Add(Me.RadioButton35)
        Me.BB_OWP.Controls.Add(Me.RadioButton36)
        Me.BB_OWP.Controls.Add(Me.RadioButton37)
        Me.BB_OWP.Controls.Add(Me.RadioButton38)
        Me.BB_OWP.Controls.Add(Me.RadioButton39)
        Me.BB_OWP.Controls.Add(Me.RadioButton40)
        Me.BB_OWP.Controls.Add(Me.RadioButton41)
        Me.BB_OWP.Controls.Add(Me.RadioButton42)
        Me.BB_OWP.Controls.Add(Me.RadioButton43)
        Me.BB_OWP.Controls.Add(Me.RadioButton44)
        Me.BB_OWP.Controls.Add(Me.RadioButton45)
        Me.BB_OWP.Location = New System.Drawing.Point(10, 8)
        Me.BB_OWP.Name = "BB_OWP"
        Me.BB_OWP.Size = New System.Drawing.Size(243, 137)
        Me.BB_OWP.TabIndex = 3
        Me.BB_OWP.TabStop = False
        Me.BB_OWP.Text = "原武器"
        'RadioButton35
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(164, 19)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton35.TabIndex = 10
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "长柄武器"
        Me.RadioButton35.UseVisualStyleBackColor = True
        'RadioButton36
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(88, 110)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton36.TabIndex = 9
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "双手蛮力武器"
        Me.RadioButton36.UseVisualStyleBackColor = True
        'RadioButton37
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(88, 88)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton37.TabIndex = 8
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "单手蛮力武器"
        Me.RadioButton37.UseVisualStyleBackColor = True
        'RadioButton38
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton38.TabIndex = 7
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "双手锤"
        Me.RadioButton38.UseVisualStyleBackColor = True
        'RadioButton39
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton39.TabIndex = 6
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.Text = "双手剑"
        Me.RadioButton39.UseVisualStyleBackColor = True
        'RadioButton40
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton40.TabIndex = 5
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.Text = "双手斧"
        Me.RadioButton40.UseVisualStyleBackColor = True
        'RadioButton41
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton41.TabIndex = 4
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "匕首"
        Me.RadioButton41.UseVisualStyleBackColor = True
        'RadioButton42
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton42.TabIndex = 3
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.Text = "矛"
        Me.RadioButton42.UseVisualStyleBackColor = True
        'RadioButton43
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton43.TabIndex = 2
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.Text = "单手锤"
        Me.RadioButton43.UseVisualStyleBackColor = True
        'RadioButton44
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton44.TabIndex = 1
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.Text = "单手剑"
        Me.RadioButton44.UseVisualStyleBackColor = True
        'RadioButton45
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton45.TabIndex = 0
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.Text = "单手斧"
        Me.RadioButton45.UseVisualStyleBackColor = True
        'TabPage13
        Me.TabPage13.Controls.Add(Me.Label59)
        Me.TabPage13.Controls.Add(Me.BB1_APS)
        Me.TabPage13.Controls.Add(Me.Label56)
        Me.TabPage13.Controls.Add(Me.GroupBox11)
        Me.TabPage13.Controls.Add(Me.GroupBox13)
        Me.TabPage13.Controls.Add(Me.GroupBox10)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(508, 389)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "非武器"
        Me.TabPage13.UseVisualStyleBackColor = True
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(467, 122)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(35, 13)
        Me.Label59.TabIndex = 15
        Me.Label59.Text = "*必填"
        'BB1_APS
        Me.BB1_APS.Location = New System.Drawing.Point(384, 26)
        Me.BB1_APS.Name = "BB1_APS"
        Me.BB1_APS.Size = New System.Drawing.Size(84, 20)
        Me.BB1_APS.TabIndex = 13
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(282, 29)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(100, 13)
        Me.Label56.TabIndex = 14
        Me.Label56.Text = "武器攻击次数/秒*"
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.BB1_N_DMG2)
        Me.GroupBox11.Controls.Add(Me.BB1_N_DMG1)
        Me.GroupBox11.Controls.Add(Me.BB1_N_ATT)
        Me.GroupBox11.Controls.Add(Me.BB1_N_CD)
        Me.GroupBox11.Controls.Add(Me.BB1_N_CR)
        Me.GroupBox11.Controls.Add(Me.BB1_N_AS)
        Me.GroupBox11.Controls.Add(Me.Label42)
        Me.GroupBox11.Controls.Add(Me.Label43)
        Me.GroupBox11.Controls.Add(Me.Label44)
        Me.GroupBox11.Controls.Add(Me.Label45)
        Me.GroupBox11.Controls.Add(Me.Label46)
        Me.GroupBox11.Controls.Add(Me.Label47)
        Me.GroupBox11.Location = New System.Drawing.Point(259, 151)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox11.TabIndex = 11
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "新装备数据"
        'BB1_N_DMG2
        Me.BB1_N_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.BB1_N_DMG2.Name = "BB1_N_DMG2"
        Me.BB1_N_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.BB1_N_DMG2.TabIndex = 1
        'BB1_N_DMG1
        Me.BB1_N_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.BB1_N_DMG1.Name = "BB1_N_DMG1"
        Me.BB1_N_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.BB1_N_DMG1.TabIndex = 0
        'BB1_N_ATT
        Me.BB1_N_ATT.Location = New System.Drawing.Point(109, 183)
        Me.BB1_N_ATT.Name = "BB1_N_ATT"
        Me.BB1_N_ATT.Size = New System.Drawing.Size(100, 20)
        Me.BB1_N_ATT.TabIndex = 21
        'BB1_N_CD
        Me.BB1_N_CD.Location = New System.Drawing.Point(109, 143)
        Me.BB1_N_CD.Name = "BB1_N_CD"
        Me.BB1_N_CD.Size = New System.Drawing.Size(100, 20)
        Me.BB1_N_CD.TabIndex = 20
        'BB1_N_CR
        Me.BB1_N_CR.Location = New System.Drawing.Point(109, 103)
        Me.BB1_N_CR.Name = "BB1_N_CR"
        Me.BB1_N_CR.Size = New System.Drawing.Size(100, 20)
        Me.BB1_N_CR.TabIndex = 19
        'BB1_N_AS
        Me.BB1_N_AS.Location = New System.Drawing.Point(109, 63)
        Me.BB1_N_AS.Name = "BB1_N_AS"
        Me.BB1_N_AS.Size = New System.Drawing.Size(100, 20)
        Me.BB1_N_AS.TabIndex = 15
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(23, 187)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 13)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "主属性"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(154, 27)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 13)
        Me.Label43.TabIndex = 17
        Me.Label43.Text = "-"
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(23, 147)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(63, 13)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "暴击伤害%"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(23, 27)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(31, 13)
        Me.Label45.TabIndex = 8
        Me.Label45.Text = "伤害"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(23, 107)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(51, 13)
        Me.Label46.TabIndex = 12
        Me.Label46.Text = "暴击率%"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(23, 67)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(63, 13)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "攻击速度%"
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.BB1_DMG2)
        Me.GroupBox13.Controls.Add(Me.BB1_DMG1)
        Me.GroupBox13.Controls.Add(Me.BB1_ATT)
        Me.GroupBox13.Controls.Add(Me.BB1_CD)
        Me.GroupBox13.Controls.Add(Me.BB1_CR)
        Me.GroupBox13.Controls.Add(Me.BB1_AS)
        Me.GroupBox13.Controls.Add(Me.Label48)
        Me.GroupBox13.Controls.Add(Me.Label49)
        Me.GroupBox13.Controls.Add(Me.Label50)
        Me.GroupBox13.Controls.Add(Me.Label51)
        Me.GroupBox13.Controls.Add(Me.Label52)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Location = New System.Drawing.Point(10, 151)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox13.TabIndex = 10
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "原装备数据"
        'BB1_DMG2
        Me.BB1_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.BB1_DMG2.Name = "BB1_DMG2"
        Me.BB1_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.BB1_DMG2.TabIndex = 1
        'BB1_DMG1
        Me.BB1_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.BB1_DMG1.Name = "BB1_DMG1"
        Me.BB1_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.BB1_DMG1.TabIndex = 0
        'BB1_ATT
        Me.BB1_ATT.Location = New System.Drawing.Point(109, 183)
        Me.BB1_ATT.Name = "BB1_ATT"
        Me.BB1_ATT.Size = New System.Drawing.Size(100, 20)
        Me.BB1_ATT.TabIndex = 21
        'BB1_CD
        Me.BB1_CD.Location = New System.Drawing.Point(109, 143)
        Me.BB1_CD.Name = "BB1_CD"
        Me.BB1_CD.Size = New System.Drawing.Size(100, 20)
        Me.BB1_CD.TabIndex = 20
        'BB1_CR
        Me.BB1_CR.Location = New System.Drawing.Point(109, 103)
        Me.BB1_CR.Name = "BB1_CR"
        Me.BB1_CR.Size = New System.Drawing.Size(100, 20)
        Me.BB1_CR.TabIndex = 19
        'BB1_AS
        Me.BB1_AS.Location = New System.Drawing.Point(109, 63)
        Me.BB1_AS.Name = "BB1_AS"
        Me.BB1_AS.Size = New System.Drawing.Size(100, 20)
        Me.BB1_AS.TabIndex = 2
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(23, 187)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(43, 13)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "主属性"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(154, 27)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(10, 13)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "-"
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(23, 147)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(63, 13)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "暴击伤害%"
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(23, 27)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(31, 13)
        Me.Label51.TabIndex = 8
        Me.Label51.Text = "伤害"
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(23, 107)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(51, 13)
        Me.Label52.TabIndex = 12
        Me.Label52.Text = "暴击率%"
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(23, 67)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(63, 13)
        Me.Label53.TabIndex = 10
        Me.Label53.Text = "攻击速度%"
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.RadioButton115)
        Me.GroupBox10.Controls.Add(Me.RadioButton116)
        Me.GroupBox10.Controls.Add(Me.RadioButton117)
        Me.GroupBox10.Controls.Add(Me.RadioButton118)
        Me.GroupBox10.Controls.Add(Me.RadioButton119)
        Me.GroupBox10.Controls.Add(Me.RadioButton120)
        Me.GroupBox10.Controls.Add(Me.RadioButton121)
        Me.GroupBox10.Controls.Add(Me.RadioButton122)
        Me.GroupBox10.Controls.Add(Me.RadioButton123)
        Me.GroupBox10.Controls.Add(Me.RadioButton124)
        Me.GroupBox10.Controls.Add(Me.RadioButton125)
        Me.GroupBox10.Location = New System.Drawing.Point(10, 8)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(243, 137)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "武器"
        'RadioButton115
        Me.RadioButton115.AutoSize = True
        Me.RadioButton115.Location = New System.Drawing.Point(164, 19)
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton115.TabIndex = 10
        Me.RadioButton115.TabStop = True
        Me.RadioButton115.Text = "长柄武器"
        Me.RadioButton115.UseVisualStyleBackColor = True
        'RadioButton116
        Me.RadioButton116.AutoSize = True
        Me.RadioButton116.Location = New System.Drawing.Point(88, 110)
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton116.TabIndex = 9
        Me.RadioButton116.TabStop = True
        Me.RadioButton116.Text = "双手蛮力武器"
        Me.RadioButton116.UseVisualStyleBackColor = True
        'RadioButton117
        Me.RadioButton117.AutoSize = True
        Me.RadioButton117.Location = New System.Drawing.Point(88, 88)
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton117.TabIndex = 8
        Me.RadioButton117.TabStop = True
        Me.RadioButton117.Text = "单手蛮力武器"
        Me.RadioButton117.UseVisualStyleBackColor = True
        'RadioButton118
        Me.RadioButton118.AutoSize = True
        Me.RadioButton118.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton118.Name = "RadioButton118"
        Me.RadioButton118.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton118.TabIndex = 7
        Me.RadioButton118.TabStop = True
        Me.RadioButton118.Text = "双手锤"
    End Sub

End Class
