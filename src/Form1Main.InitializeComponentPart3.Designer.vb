Partial Class Form1Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'RadioButton118
        '
        Me.RadioButton118.UseVisualStyleBackColor = True
        '
        'RadioButton119
        '
        Me.RadioButton119.AutoSize = True
        Me.RadioButton119.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton119.Name = "RadioButton119"
        Me.RadioButton119.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton119.TabIndex = 6
        Me.RadioButton119.TabStop = True
        Me.RadioButton119.Text = "双手剑"
        Me.RadioButton119.UseVisualStyleBackColor = True
        '
        'RadioButton120
        '
        Me.RadioButton120.AutoSize = True
        Me.RadioButton120.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton120.Name = "RadioButton120"
        Me.RadioButton120.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton120.TabIndex = 5
        Me.RadioButton120.TabStop = True
        Me.RadioButton120.Text = "双手斧"
        Me.RadioButton120.UseVisualStyleBackColor = True
        '
        'RadioButton121
        '
        Me.RadioButton121.AutoSize = True
        Me.RadioButton121.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton121.Name = "RadioButton121"
        Me.RadioButton121.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton121.TabIndex = 4
        Me.RadioButton121.TabStop = True
        Me.RadioButton121.Text = "匕首"
        Me.RadioButton121.UseVisualStyleBackColor = True
        '
        'RadioButton122
        '
        Me.RadioButton122.AutoSize = True
        Me.RadioButton122.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton122.Name = "RadioButton122"
        Me.RadioButton122.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton122.TabIndex = 3
        Me.RadioButton122.TabStop = True
        Me.RadioButton122.Text = "矛"
        Me.RadioButton122.UseVisualStyleBackColor = True
        '
        'RadioButton123
        '
        Me.RadioButton123.AutoSize = True
        Me.RadioButton123.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton123.Name = "RadioButton123"
        Me.RadioButton123.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton123.TabIndex = 2
        Me.RadioButton123.TabStop = True
        Me.RadioButton123.Text = "单手锤"
        Me.RadioButton123.UseVisualStyleBackColor = True
        '
        'RadioButton124
        '
        Me.RadioButton124.AutoSize = True
        Me.RadioButton124.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton124.Name = "RadioButton124"
        Me.RadioButton124.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton124.TabIndex = 1
        Me.RadioButton124.TabStop = True
        Me.RadioButton124.Text = "单手剑"
        Me.RadioButton124.UseVisualStyleBackColor = True
        '
        'RadioButton125
        '
        Me.RadioButton125.AutoSize = True
        Me.RadioButton125.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton125.Name = "RadioButton125"
        Me.RadioButton125.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton125.TabIndex = 0
        Me.RadioButton125.TabStop = True
        Me.RadioButton125.Text = "单手斧"
        Me.RadioButton125.UseVisualStyleBackColor = True
        '
        'MK
        '
        Me.MK.Controls.Add(Me.Tab_MK_Item)
        Me.MK.Location = New System.Drawing.Point(4, 22)
        Me.MK.Name = "MK"
        Me.MK.Size = New System.Drawing.Size(524, 492)
        Me.MK.TabIndex = 1
        Me.MK.Text = "武僧"
        '
        'Tab_MK_Item
        '
        Me.Tab_MK_Item.Controls.Add(Me.TabPage14)
        Me.Tab_MK_Item.Controls.Add(Me.TabPage15)
        Me.Tab_MK_Item.Location = New System.Drawing.Point(3, 3)
        Me.Tab_MK_Item.Name = "Tab_MK_Item"
        Me.Tab_MK_Item.SelectedIndex = 0
        Me.Tab_MK_Item.Size = New System.Drawing.Size(516, 415)
        Me.Tab_MK_Item.TabIndex = 4
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox28)
        Me.TabPage14.Controls.Add(Me.GroupBox17)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(508, 389)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "武器"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.RadioButton32)
        Me.GroupBox28.Controls.Add(Me.RadioButton33)
        Me.GroupBox28.Controls.Add(Me.RadioButton34)
        Me.GroupBox28.Controls.Add(Me.RadioButton46)
        Me.GroupBox28.Controls.Add(Me.RadioButton47)
        Me.GroupBox28.Controls.Add(Me.RadioButton48)
        Me.GroupBox28.Controls.Add(Me.RadioButton49)
        Me.GroupBox28.Controls.Add(Me.RadioButton50)
        Me.GroupBox28.Controls.Add(Me.RadioButton51)
        Me.GroupBox28.Enabled = False
        Me.GroupBox28.Location = New System.Drawing.Point(259, 8)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(243, 137)
        Me.GroupBox28.TabIndex = 6
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "新武器"
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(88, 88)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton32.TabIndex = 8
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "武杖"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton33.TabIndex = 7
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "拳套"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton34.TabIndex = 6
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "长柄武器"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton46.TabIndex = 5
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.Text = "双手法杖"
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton47.TabIndex = 4
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.Text = "匕首"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton48.TabIndex = 3
        Me.RadioButton48.TabStop = True
        Me.RadioButton48.Text = "矛"
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton49.TabIndex = 2
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.Text = "单手锤"
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton50.TabIndex = 1
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.Text = "单手剑"
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton51.TabIndex = 0
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.Text = "单手斧"
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RadioButton52)
        Me.GroupBox17.Controls.Add(Me.RadioButton53)
        Me.GroupBox17.Controls.Add(Me.RadioButton54)
        Me.GroupBox17.Controls.Add(Me.RadioButton55)
        Me.GroupBox17.Controls.Add(Me.RadioButton56)
        Me.GroupBox17.Controls.Add(Me.RadioButton57)
        Me.GroupBox17.Controls.Add(Me.RadioButton58)
        Me.GroupBox17.Controls.Add(Me.RadioButton59)
        Me.GroupBox17.Controls.Add(Me.RadioButton60)
        Me.GroupBox17.Enabled = False
        Me.GroupBox17.Location = New System.Drawing.Point(10, 8)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(243, 137)
        Me.GroupBox17.TabIndex = 4
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "原武器"
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Location = New System.Drawing.Point(88, 88)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton52.TabIndex = 8
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.Text = "武杖"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton53.TabIndex = 7
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.Text = "拳套"
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton54.TabIndex = 6
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.Text = "长柄武器"
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton55.TabIndex = 5
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.Text = "双手法杖"
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton56.TabIndex = 4
        Me.RadioButton56.TabStop = True
        Me.RadioButton56.Text = "匕首"
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton57.TabIndex = 3
        Me.RadioButton57.TabStop = True
        Me.RadioButton57.Text = "矛"
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton58.TabIndex = 2
        Me.RadioButton58.TabStop = True
        Me.RadioButton58.Text = "单手锤"
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton59.TabIndex = 1
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.Text = "单手剑"
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton60.TabIndex = 0
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.Text = "单手斧"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(508, 389)
        Me.TabPage15.TabIndex = 1
        Me.TabPage15.Text = "非武器"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'WD
        '
        Me.WD.Controls.Add(Me.Tab_WD_Item)
        Me.WD.Location = New System.Drawing.Point(4, 22)
        Me.WD.Name = "WD"
        Me.WD.Size = New System.Drawing.Size(524, 492)
        Me.WD.TabIndex = 3
        Me.WD.Text = "巫医"
        '
        'Tab_WD_Item
        '
        Me.Tab_WD_Item.Controls.Add(Me.TabPage16)
        Me.Tab_WD_Item.Controls.Add(Me.TabPage17)
        Me.Tab_WD_Item.Location = New System.Drawing.Point(3, 3)
        Me.Tab_WD_Item.Name = "Tab_WD_Item"
        Me.Tab_WD_Item.SelectedIndex = 0
        Me.Tab_WD_Item.Size = New System.Drawing.Size(516, 415)
        Me.Tab_WD_Item.TabIndex = 4
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.GroupBox30)
        Me.TabPage16.Controls.Add(Me.GroupBox22)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(508, 389)
        Me.TabPage16.TabIndex = 0
        Me.TabPage16.Text = "武器"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.RadioButton82)
        Me.GroupBox30.Controls.Add(Me.RadioButton83)
        Me.GroupBox30.Controls.Add(Me.RadioButton84)
        Me.GroupBox30.Controls.Add(Me.RadioButton85)
        Me.GroupBox30.Controls.Add(Me.RadioButton86)
        Me.GroupBox30.Controls.Add(Me.RadioButton87)
        Me.GroupBox30.Controls.Add(Me.RadioButton88)
        Me.GroupBox30.Controls.Add(Me.RadioButton89)
        Me.GroupBox30.Controls.Add(Me.RadioButton90)
        Me.GroupBox30.Controls.Add(Me.RadioButton91)
        Me.GroupBox30.Controls.Add(Me.RadioButton92)
        Me.GroupBox30.Controls.Add(Me.RadioButton93)
        Me.GroupBox30.Controls.Add(Me.RadioButton94)
        Me.GroupBox30.Enabled = False
        Me.GroupBox30.Location = New System.Drawing.Point(259, 8)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(243, 137)
        Me.GroupBox30.TabIndex = 7
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "新武器"
        '
        'RadioButton82
        '
        Me.RadioButton82.AutoSize = True
        Me.RadioButton82.Location = New System.Drawing.Point(170, 65)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton82.TabIndex = 12
        Me.RadioButton82.TabStop = True
        Me.RadioButton82.Text = "祭祀刀"
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'RadioButton83
        '
        Me.RadioButton83.AutoSize = True
        Me.RadioButton83.Location = New System.Drawing.Point(170, 42)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton83.TabIndex = 11
        Me.RadioButton83.TabStop = True
        Me.RadioButton83.Text = "重弩"
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'RadioButton84
        '
        Me.RadioButton84.AutoSize = True
        Me.RadioButton84.Location = New System.Drawing.Point(170, 19)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton84.TabIndex = 10
        Me.RadioButton84.TabStop = True
        Me.RadioButton84.Text = "弓"
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'RadioButton85
        '
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.Location = New System.Drawing.Point(88, 110)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton85.TabIndex = 9
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.Text = "长柄武器"
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'RadioButton86
        '
        Me.RadioButton86.AutoSize = True
        Me.RadioButton86.Location = New System.Drawing.Point(88, 88)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton86.TabIndex = 8
        Me.RadioButton86.TabStop = True
        Me.RadioButton86.Text = "双手法杖"
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'RadioButton87
        '
        Me.RadioButton87.AutoSize = True
        Me.RadioButton87.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton87.TabIndex = 7
        Me.RadioButton87.TabStop = True
        Me.RadioButton87.Text = "双手锤"
        Me.RadioButton87.UseVisualStyleBackColor = True
        '
        'RadioButton88
        '
        Me.RadioButton88.AutoSize = True
        Me.RadioButton88.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton88.TabIndex = 6
        Me.RadioButton88.TabStop = True
        Me.RadioButton88.Text = "双手剑"
        Me.RadioButton88.UseVisualStyleBackColor = True
        '
        'RadioButton89
        '
        Me.RadioButton89.AutoSize = True
        Me.RadioButton89.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton89.TabIndex = 5
        Me.RadioButton89.TabStop = True
        Me.RadioButton89.Text = "双手斧"
        Me.RadioButton89.UseVisualStyleBackColor = True
        '
        'RadioButton90
        '
        Me.RadioButton90.AutoSize = True
        Me.RadioButton90.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton90.TabIndex = 4
        Me.RadioButton90.TabStop = True
        Me.RadioButton90.Text = "弓"
        Me.RadioButton90.UseVisualStyleBackColor = True
        '
        'RadioButton91
        '
        Me.RadioButton91.AutoSize = True
        Me.RadioButton91.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton91.TabIndex = 3
        Me.RadioButton91.TabStop = True
        Me.RadioButton91.Text = "矛"
        Me.RadioButton91.UseVisualStyleBackColor = True
        '
        'RadioButton92
        '
        Me.RadioButton92.AutoSize = True
        Me.RadioButton92.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton92.TabIndex = 2
        Me.RadioButton92.TabStop = True
        Me.RadioButton92.Text = "单手锤"
        Me.RadioButton92.UseVisualStyleBackColor = True
        '
        'RadioButton93
        '
        Me.RadioButton93.AutoSize = True
        Me.RadioButton93.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton93.TabIndex = 1
        Me.RadioButton93.TabStop = True
        Me.RadioButton93.Text = "单手剑"
        Me.RadioButton93.UseVisualStyleBackColor = True
        '
        'RadioButton94
        '
        Me.RadioButton94.AutoSize = True
        Me.RadioButton94.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton94.TabIndex = 0
        Me.RadioButton94.TabStop = True
        Me.RadioButton94.Text = "单手斧"
        Me.RadioButton94.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.RadioButton63)
        Me.GroupBox22.Controls.Add(Me.RadioButton64)
        Me.GroupBox22.Controls.Add(Me.RadioButton65)
        Me.GroupBox22.Controls.Add(Me.RadioButton66)
        Me.GroupBox22.Controls.Add(Me.RadioButton67)
        Me.GroupBox22.Controls.Add(Me.RadioButton68)
        Me.GroupBox22.Controls.Add(Me.RadioButton69)
        Me.GroupBox22.Controls.Add(Me.RadioButton70)
        Me.GroupBox22.Controls.Add(Me.RadioButton71)
        Me.GroupBox22.Controls.Add(Me.RadioButton72)
        Me.GroupBox22.Controls.Add(Me.RadioButton73)
        Me.GroupBox22.Controls.Add(Me.RadioButton74)
        Me.GroupBox22.Controls.Add(Me.RadioButton75)
        Me.GroupBox22.Enabled = False
        Me.GroupBox22.Location = New System.Drawing.Point(10, 8)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(243, 137)
        Me.GroupBox22.TabIndex = 6
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "原武器"
        '
        'RadioButton63
        '
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.Location = New System.Drawing.Point(170, 65)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton63.TabIndex = 12
        Me.RadioButton63.TabStop = True
        Me.RadioButton63.Text = "祭祀刀"
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.Location = New System.Drawing.Point(170, 42)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton64.TabIndex = 11
        Me.RadioButton64.TabStop = True
        Me.RadioButton64.Text = "重弩"
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'RadioButton65
        '
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.Location = New System.Drawing.Point(170, 19)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton65.TabIndex = 10
        Me.RadioButton65.TabStop = True
        Me.RadioButton65.Text = "弓"
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'RadioButton66
        '
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.Location = New System.Drawing.Point(88, 110)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton66.TabIndex = 9
        Me.RadioButton66.TabStop = True
        Me.RadioButton66.Text = "长柄武器"
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'RadioButton67
        '
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.Location = New System.Drawing.Point(88, 88)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton67.TabIndex = 8
        Me.RadioButton67.TabStop = True
        Me.RadioButton67.Text = "双手法杖"
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton68.TabIndex = 7
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.Text = "双手锤"
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton69.TabIndex = 6
        Me.RadioButton69.TabStop = True
        Me.RadioButton69.Text = "双手剑"
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'RadioButton70
        '
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton70.TabIndex = 5
        Me.RadioButton70.TabStop = True
        Me.RadioButton70.Text = "双手斧"
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton71.TabIndex = 4
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.Text = "弓"
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton72.TabIndex = 3
        Me.RadioButton72.TabStop = True
        Me.RadioButton72.Text = "矛"
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'RadioButton73
        '
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton73.TabIndex = 2
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.Text = "单手锤"
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'RadioButton74
        '
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton74.TabIndex = 1
        Me.RadioButton74.TabStop = True
        Me.RadioButton74.Text = "单手剑"
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton75.TabIndex = 0
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.Text = "单手斧"
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(508, 389)
        Me.TabPage17.TabIndex = 1
        Me.TabPage17.Text = "非武器"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'WZ
        '
        Me.WZ.Controls.Add(Me.GroupBox8)
        Me.WZ.Controls.Add(Me.Tab_WZ_Item)
        Me.WZ.Location = New System.Drawing.Point(4, 22)
        Me.WZ.Name = "WZ"
        Me.WZ.Size = New System.Drawing.Size(524, 492)
        Me.WZ.TabIndex = 4
        Me.WZ.Text = "秘术师"
        Me.WZ.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.WZ_SK3)
        Me.GroupBox8.Controls.Add(Me.WZ_SK2)
        Me.GroupBox8.Controls.Add(Me.WZ_SK1)
        Me.GroupBox8.Location = New System.Drawing.Point(7, 420)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(506, 69)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "技能"
        '
        'WZ_SK3
        '
        Me.WZ_SK3.AutoSize = True
        Me.WZ_SK3.Location = New System.Drawing.Point(140, 23)
        Me.WZ_SK3.Name = "WZ_SK3"
        Me.WZ_SK3.Size = New System.Drawing.Size(146, 17)
        Me.WZ_SK3.TabIndex = 2
        Me.WZ_SK3.Text = "弃防强攻（玻璃大炮）"
        Me.WZ_SK3.UseVisualStyleBackColor = True
        '
        'WZ_SK2
        '
        Me.WZ_SK2.AutoSize = True
        Me.WZ_SK2.Location = New System.Drawing.Point(31, 46)
        Me.WZ_SK2.Name = "WZ_SK2"
        Me.WZ_SK2.Size = New System.Drawing.Size(74, 17)
        Me.WZ_SK2.TabIndex = 1
        Me.WZ_SK2.Text = "守护之星"
        Me.WZ_SK2.UseVisualStyleBackColor = True
        '
        'WZ_SK1
        '
        Me.WZ_SK1.AutoSize = True
        Me.WZ_SK1.Location = New System.Drawing.Point(31, 23)
        Me.WZ_SK1.Name = "WZ_SK1"
        Me.WZ_SK1.Size = New System.Drawing.Size(74, 17)
        Me.WZ_SK1.TabIndex = 0
        Me.WZ_SK1.Text = "魔法武器"
        Me.WZ_SK1.UseVisualStyleBackColor = True
        '
        'Tab_WZ_Item
        '
        Me.Tab_WZ_Item.Controls.Add(Me.TabPage10)
        Me.Tab_WZ_Item.Controls.Add(Me.TabPage11)
        Me.Tab_WZ_Item.Location = New System.Drawing.Point(3, 3)
        Me.Tab_WZ_Item.Name = "Tab_WZ_Item"
        Me.Tab_WZ_Item.SelectedIndex = 0
        Me.Tab_WZ_Item.Size = New System.Drawing.Size(516, 415)
        Me.Tab_WZ_Item.TabIndex = 3
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox2)
        Me.TabPage10.Controls.Add(Me.GroupBox3)
        Me.TabPage10.Controls.Add(Me.GroupBox31)
        Me.TabPage10.Controls.Add(Me.GroupBox5)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(508, 389)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "武器"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.WZ_N_DMG2)
        Me.GroupBox2.Controls.Add(Me.WZ_N_DMG1)
        Me.GroupBox2.Controls.Add(Me.WZ_N_ATT)
        Me.GroupBox2.Controls.Add(Me.WZ_N_CD)
        Me.GroupBox2.Controls.Add(Me.WZ_N_CR)
        Me.GroupBox2.Controls.Add(Me.WZ_N_APS)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(259, 151)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "新武器数据"
        '
        'WZ_N_DMG2
        '
        Me.WZ_N_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.WZ_N_DMG2.Name = "WZ_N_DMG2"
        Me.WZ_N_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.WZ_N_DMG2.TabIndex = 1
        '
        'WZ_N_DMG1
        '
        Me.WZ_N_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.WZ_N_DMG1.Name = "WZ_N_DMG1"
        Me.WZ_N_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.WZ_N_DMG1.TabIndex = 0
        '
        'WZ_N_ATT
        '
        Me.WZ_N_ATT.Location = New System.Drawing.Point(109, 183)
        Me.WZ_N_ATT.Name = "WZ_N_ATT"
        Me.WZ_N_ATT.Size = New System.Drawing.Size(100, 20)
        Me.WZ_N_ATT.TabIndex = 21
        '
        'WZ_N_CD
        '
        Me.WZ_N_CD.Location = New System.Drawing.Point(109, 143)
        Me.WZ_N_CD.Name = "WZ_N_CD"
        Me.WZ_N_CD.Size = New System.Drawing.Size(100, 20)
        Me.WZ_N_CD.TabIndex = 20
        '
        'WZ_N_CR
        '
        Me.WZ_N_CR.Location = New System.Drawing.Point(109, 103)
        Me.WZ_N_CR.Name = "WZ_N_CR"
        Me.WZ_N_CR.Size = New System.Drawing.Size(100, 20)
        Me.WZ_N_CR.TabIndex = 19
        '
        'WZ_N_APS
        '
        Me.WZ_N_APS.Location = New System.Drawing.Point(109, 63)
        Me.WZ_N_APS.Name = "WZ_N_APS"
        Me.WZ_N_APS.Size = New System.Drawing.Size(100, 20)
        Me.WZ_N_APS.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 187)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "主属性"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(154, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "-"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(23, 147)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "暴击伤害%"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(23, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "伤害"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(23, 107)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "暴击率%"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "攻击次数/秒"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.WZ_DMG2)
        Me.GroupBox3.Controls.Add(Me.WZ_DMG1)
        Me.GroupBox3.Controls.Add(Me.WZ_ATT)
        Me.GroupBox3.Controls.Add(Me.WZ_CD)
        Me.GroupBox3.Controls.Add(Me.WZ_CR)
        Me.GroupBox3.Controls.Add(Me.WZ_APS)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 151)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "原武器数据"
        '
        'WZ_DMG2
        '
        Me.WZ_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.WZ_DMG2.Name = "WZ_DMG2"
        Me.WZ_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.WZ_DMG2.TabIndex = 1
        '
        'WZ_DMG1
        '
        Me.WZ_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.WZ_DMG1.Name = "WZ_DMG1"
        Me.WZ_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.WZ_DMG1.TabIndex = 0
        '
        'WZ_ATT
        '
        Me.WZ_ATT.Location = New System.Drawing.Point(109, 183)
        Me.WZ_ATT.Name = "WZ_ATT"
        Me.WZ_ATT.Size = New System.Drawing.Size(100, 20)
        Me.WZ_ATT.TabIndex = 21
        '
        'WZ_CD
        '
        Me.WZ_CD.Location = New System.Drawing.Point(109, 143)
        Me.WZ_CD.Name = "WZ_CD"
        Me.WZ_CD.Size = New System.Drawing.Size(100, 20)
        Me.WZ_CD.TabIndex = 20
        '
        'WZ_CR
        '
        Me.WZ_CR.Location = New System.Drawing.Point(109, 103)
        Me.WZ_CR.Name = "WZ_CR"
        Me.WZ_CR.Size = New System.Drawing.Size(100, 20)
        Me.WZ_CR.TabIndex = 19
        '
        'WZ_APS
        '
        Me.WZ_APS.Location = New System.Drawing.Point(109, 63)
        Me.WZ_APS.Name = "WZ_APS"
        Me.WZ_APS.Size = New System.Drawing.Size(100, 20)
        Me.WZ_APS.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 187)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "主属性"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(154, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "-"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(23, 147)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "暴击伤害%"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(23, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "伤害"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(23, 107)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "暴击率%"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(23, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "攻击次数/秒"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.RadioButton95)
        Me.GroupBox31.Controls.Add(Me.RadioButton96)
        Me.GroupBox31.Controls.Add(Me.RadioButton97)
        Me.GroupBox31.Controls.Add(Me.RadioButton98)
        Me.GroupBox31.Controls.Add(Me.RadioButton99)
        Me.GroupBox31.Controls.Add(Me.RadioButton100)
        Me.GroupBox31.Controls.Add(Me.RadioButton101)
        Me.GroupBox31.Controls.Add(Me.RadioButton102)
        Me.GroupBox31.Controls.Add(Me.RadioButton103)
        Me.GroupBox31.Controls.Add(Me.RadioButton104)
        Me.GroupBox31.Controls.Add(Me.RadioButton105)
        Me.GroupBox31.Controls.Add(Me.RadioButton106)
        Me.GroupBox31.Enabled = False
        Me.GroupBox31.Location = New System.Drawing.Point(259, 8)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(243, 137)
        Me.GroupBox31.TabIndex = 7
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "新武器"
        '
        'RadioButton95
        '
        Me.RadioButton95.AutoSize = True
        Me.RadioButton95.Location = New System.Drawing.Point(170, 42)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton95.TabIndex = 11
        Me.RadioButton95.TabStop = True
        Me.RadioButton95.Text = "重弩"
        Me.RadioButton95.UseVisualStyleBackColor = True
        '
        'RadioButton96
        '
        Me.RadioButton96.AutoSize = True
        Me.RadioButton96.Location = New System.Drawing.Point(170, 19)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton96.TabIndex = 10
        Me.RadioButton96.TabStop = True
        Me.RadioButton96.Text = "弓"
        Me.RadioButton96.UseVisualStyleBackColor = True
        '
        'RadioButton97
        '
        Me.RadioButton97.AutoSize = True
        Me.RadioButton97.Location = New System.Drawing.Point(88, 110)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton97.TabIndex = 9
        Me.RadioButton97.TabStop = True
        Me.RadioButton97.Text = "单手法杖"
        Me.RadioButton97.UseVisualStyleBackColor = True
        '
        'RadioButton98
        '
        Me.RadioButton98.AutoSize = True
        Me.RadioButton98.Location = New System.Drawing.Point(88, 88)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton98.TabIndex = 8
        Me.RadioButton98.TabStop = True
        Me.RadioButton98.Text = "双手法杖"
        Me.RadioButton98.UseVisualStyleBackColor = True
        '
        'RadioButton99
        '
        Me.RadioButton99.AutoSize = True
        Me.RadioButton99.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton99.TabIndex = 7
        Me.RadioButton99.TabStop = True
        Me.RadioButton99.Text = "双手锤"
        Me.RadioButton99.UseVisualStyleBackColor = True
        '
        'RadioButton100
        '
        Me.RadioButton100.AutoSize = True
        Me.RadioButton100.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton100.TabIndex = 6
        Me.RadioButton100.TabStop = True
        Me.RadioButton100.Text = "双手剑"
        Me.RadioButton100.UseVisualStyleBackColor = True
        '
        'RadioButton101
        '
        Me.RadioButton101.AutoSize = True
        Me.RadioButton101.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton101.TabIndex = 5
        Me.RadioButton101.TabStop = True
        Me.RadioButton101.Text = "双手斧"
        Me.RadioButton101.UseVisualStyleBackColor = True
        '
        'RadioButton102
        '
        Me.RadioButton102.AutoSize = True
        Me.RadioButton102.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton102.TabIndex = 4
        Me.RadioButton102.TabStop = True
        Me.RadioButton102.Text = "弓"
        Me.RadioButton102.UseVisualStyleBackColor = True
        '
        'RadioButton103
        '
        Me.RadioButton103.AutoSize = True
        Me.RadioButton103.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton103.TabIndex = 3
        Me.RadioButton103.TabStop = True
        Me.RadioButton103.Text = "矛"
        Me.RadioButton103.UseVisualStyleBackColor = True
        '
        'RadioButton104
        '
        Me.RadioButton104.AutoSize = True
        Me.RadioButton104.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton104.TabIndex = 2
        Me.RadioButton104.TabStop = True
        Me.RadioButton104.Text = "单手锤"
        Me.RadioButton104.UseVisualStyleBackColor = True
        '
        'RadioButton105
        '
        Me.RadioButton105.AutoSize = True
        Me.RadioButton105.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton105.TabIndex = 1
        Me.RadioButton105.TabStop = True
        Me.RadioButton105.Text = "单手剑"
        Me.RadioButton105.UseVisualStyleBackColor = True
        '
        'RadioButton106
        '
        Me.RadioButton106.AutoSize = True
        Me.RadioButton106.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton106.TabIndex = 0
        Me.RadioButton106.TabStop = True
        Me.RadioButton106.Text = "单手斧"
        Me.RadioButton106.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton19)
        Me.GroupBox5.Controls.Add(Me.RadioButton20)
        Me.GroupBox5.Controls.Add(Me.RadioButton21)
        Me.GroupBox5.Controls.Add(Me.RadioButton22)
        Me.GroupBox5.Controls.Add(Me.RadioButton23)
        Me.GroupBox5.Controls.Add(Me.RadioButton24)
        Me.GroupBox5.Controls.Add(Me.RadioButton25)
        Me.GroupBox5.Controls.Add(Me.RadioButton26)
        Me.GroupBox5.Controls.Add(Me.RadioButton27)
        Me.GroupBox5.Controls.Add(Me.RadioButton28)
        Me.GroupBox5.Controls.Add(Me.RadioButton29)
        Me.GroupBox5.Controls.Add(Me.RadioButton30)
        Me.GroupBox5.Enabled = False
        Me.GroupBox5.Location = New System.Drawing.Point(10, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(243, 137)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "原武器"
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(170, 42)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton19.TabIndex = 11
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "重弩"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(170, 19)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton20.TabIndex = 10
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "弓"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(88, 110)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton21.TabIndex = 9
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "单手法杖"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(88, 88)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton22.TabIndex = 8
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "双手法杖"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(88, 65)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton23.TabIndex = 7
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "双手锤"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(88, 42)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton24.TabIndex = 6
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "双手剑"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(88, 19)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton25.TabIndex = 5
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "双手斧"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(6, 110)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton26.TabIndex = 4
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "弓"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(6, 88)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton27.TabIndex = 3
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "矛"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton28.TabIndex = 2
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "单手锤"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton29.TabIndex = 1
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "单手剑"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton30.TabIndex = 0
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "单手斧"
        Me.RadioButton30.UseVisualStyleBackColor = True
    End Sub

End Class
