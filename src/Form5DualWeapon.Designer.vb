<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5DualWeapon
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Groupbox1 = New System.Windows.Forms.GroupBox()
        Me.Ori1_DMG2 = New System.Windows.Forms.TextBox()
        Me.Ori1_DMG1 = New System.Windows.Forms.TextBox()
        Me.Ori1_ATT = New System.Windows.Forms.TextBox()
        Me.Ori1_CD = New System.Windows.Forms.TextBox()
        Me.Ori1_CR = New System.Windows.Forms.TextBox()
        Me.Ori1_APS = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Ori2_DMG2 = New System.Windows.Forms.TextBox()
        Me.Ori2_DMG1 = New System.Windows.Forms.TextBox()
        Me.Ori2_ATT = New System.Windows.Forms.TextBox()
        Me.Ori2_CD = New System.Windows.Forms.TextBox()
        Me.Ori2_CR = New System.Windows.Forms.TextBox()
        Me.Ori2_APS = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Butt_cal = New System.Windows.Forms.Button()
        Me.Butt_close = New System.Windows.Forms.Button()
        Me.Butt_help = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.New1_DMG2 = New System.Windows.Forms.TextBox()
        Me.New1_DMG1 = New System.Windows.Forms.TextBox()
        Me.New1_ATT = New System.Windows.Forms.TextBox()
        Me.New1_CD = New System.Windows.Forms.TextBox()
        Me.New1_CR = New System.Windows.Forms.TextBox()
        Me.New1_APS = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.New2_DMG2 = New System.Windows.Forms.TextBox()
        Me.New2_DMG1 = New System.Windows.Forms.TextBox()
        Me.New2_ATT = New System.Windows.Forms.TextBox()
        Me.New2_CD = New System.Windows.Forms.TextBox()
        Me.New2_CR = New System.Windows.Forms.TextBox()
        Me.New2_APS = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Groupbox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Groupbox1
        '
        Me.Groupbox1.Controls.Add(Me.Ori1_DMG2)
        Me.Groupbox1.Controls.Add(Me.Ori1_DMG1)
        Me.Groupbox1.Controls.Add(Me.Ori1_ATT)
        Me.Groupbox1.Controls.Add(Me.Ori1_CD)
        Me.Groupbox1.Controls.Add(Me.Ori1_CR)
        Me.Groupbox1.Controls.Add(Me.Ori1_APS)
        Me.Groupbox1.Controls.Add(Me.Label72)
        Me.Groupbox1.Controls.Add(Me.Label73)
        Me.Groupbox1.Controls.Add(Me.Label74)
        Me.Groupbox1.Controls.Add(Me.Label75)
        Me.Groupbox1.Controls.Add(Me.Label76)
        Me.Groupbox1.Controls.Add(Me.Label77)
        Me.Groupbox1.Location = New System.Drawing.Point(6, 46)
        Me.Groupbox1.Name = "Groupbox1"
        Me.Groupbox1.Size = New System.Drawing.Size(243, 231)
        Me.Groupbox1.TabIndex = 6
        Me.Groupbox1.TabStop = False
        Me.Groupbox1.Text = "原主手/原双手武器"
        '
        'Ori1_DMG2
        '
        Me.Ori1_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.Ori1_DMG2.Name = "Ori1_DMG2"
        Me.Ori1_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.Ori1_DMG2.TabIndex = 1
        '
        'Ori1_DMG1
        '
        Me.Ori1_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.Ori1_DMG1.Name = "Ori1_DMG1"
        Me.Ori1_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.Ori1_DMG1.TabIndex = 0
        '
        'Ori1_ATT
        '
        Me.Ori1_ATT.Location = New System.Drawing.Point(109, 183)
        Me.Ori1_ATT.Name = "Ori1_ATT"
        Me.Ori1_ATT.Size = New System.Drawing.Size(100, 20)
        Me.Ori1_ATT.TabIndex = 21
        '
        'Ori1_CD
        '
        Me.Ori1_CD.Location = New System.Drawing.Point(109, 143)
        Me.Ori1_CD.Name = "Ori1_CD"
        Me.Ori1_CD.Size = New System.Drawing.Size(100, 20)
        Me.Ori1_CD.TabIndex = 20
        '
        'Ori1_CR
        '
        Me.Ori1_CR.Location = New System.Drawing.Point(109, 103)
        Me.Ori1_CR.Name = "Ori1_CR"
        Me.Ori1_CR.Size = New System.Drawing.Size(100, 20)
        Me.Ori1_CR.TabIndex = 19
        '
        'Ori1_APS
        '
        Me.Ori1_APS.Location = New System.Drawing.Point(109, 63)
        Me.Ori1_APS.Name = "Ori1_APS"
        Me.Ori1_APS.Size = New System.Drawing.Size(100, 20)
        Me.Ori1_APS.TabIndex = 2
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(23, 187)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(43, 13)
        Me.Label72.TabIndex = 18
        Me.Label72.Text = "主属性"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(154, 27)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(10, 13)
        Me.Label73.TabIndex = 17
        Me.Label73.Text = "-"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(23, 147)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(63, 13)
        Me.Label74.TabIndex = 14
        Me.Label74.Text = "暴击伤害%"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(23, 27)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(31, 13)
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "伤害"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(23, 107)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(51, 13)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "暴击率%"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(23, 67)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(72, 13)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "攻击次数/秒"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Ori2_DMG2)
        Me.GroupBox2.Controls.Add(Me.Ori2_DMG1)
        Me.GroupBox2.Controls.Add(Me.Ori2_ATT)
        Me.GroupBox2.Controls.Add(Me.Ori2_CD)
        Me.GroupBox2.Controls.Add(Me.Ori2_CR)
        Me.GroupBox2.Controls.Add(Me.Ori2_APS)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(255, 46)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(244, 231)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "原副手"
        '
        'Ori2_DMG2
        '
        Me.Ori2_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.Ori2_DMG2.Name = "Ori2_DMG2"
        Me.Ori2_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.Ori2_DMG2.TabIndex = 1
        '
        'Ori2_DMG1
        '
        Me.Ori2_DMG1.Location = New System.Drawing.Point(108, 23)
        Me.Ori2_DMG1.Name = "Ori2_DMG1"
        Me.Ori2_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.Ori2_DMG1.TabIndex = 0
        '
        'Ori2_ATT
        '
        Me.Ori2_ATT.Location = New System.Drawing.Point(109, 183)
        Me.Ori2_ATT.Name = "Ori2_ATT"
        Me.Ori2_ATT.Size = New System.Drawing.Size(100, 20)
        Me.Ori2_ATT.TabIndex = 21
        '
        'Ori2_CD
        '
        Me.Ori2_CD.Location = New System.Drawing.Point(109, 143)
        Me.Ori2_CD.Name = "Ori2_CD"
        Me.Ori2_CD.Size = New System.Drawing.Size(100, 20)
        Me.Ori2_CD.TabIndex = 20
        '
        'Ori2_CR
        '
        Me.Ori2_CR.Location = New System.Drawing.Point(109, 103)
        Me.Ori2_CR.Name = "Ori2_CR"
        Me.Ori2_CR.Size = New System.Drawing.Size(100, 20)
        Me.Ori2_CR.TabIndex = 19
        '
        'Ori2_APS
        '
        Me.Ori2_APS.Location = New System.Drawing.Point(109, 63)
        Me.Ori2_APS.Name = "Ori2_APS"
        Me.Ori2_APS.Size = New System.Drawing.Size(100, 20)
        Me.Ori2_APS.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 187)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "主属性"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(154, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "暴击伤害%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "伤害"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "暴击率%"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "攻击次数/秒"
        '
        'Butt_cal
        '
        Me.Butt_cal.Location = New System.Drawing.Point(342, 582)
        Me.Butt_cal.Name = "Butt_cal"
        Me.Butt_cal.Size = New System.Drawing.Size(75, 23)
        Me.Butt_cal.TabIndex = 10
        Me.Butt_cal.Text = "计算"
        Me.Butt_cal.UseVisualStyleBackColor = True
        '
        'Butt_close
        '
        Me.Butt_close.Location = New System.Drawing.Point(436, 582)
        Me.Butt_close.Name = "Butt_close"
        Me.Butt_close.Size = New System.Drawing.Size(75, 23)
        Me.Butt_close.TabIndex = 11
        Me.Butt_close.Text = "关闭"
        Me.Butt_close.UseVisualStyleBackColor = True
        '
        'Butt_help
        '
        Me.Butt_help.Location = New System.Drawing.Point(13, 582)
        Me.Butt_help.Name = "Butt_help"
        Me.Butt_help.Size = New System.Drawing.Size(75, 23)
        Me.Butt_help.TabIndex = 12
        Me.Butt_help.Text = "说明"
        Me.Butt_help.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton3)
        Me.GroupBox5.Controls.Add(Me.RadioButton2)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        Me.GroupBox5.Controls.Add(Me.GroupBox2)
        Me.GroupBox5.Controls.Add(Me.Groupbox1)
        Me.GroupBox5.Location = New System.Drawing.Point(5, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(506, 277)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "原装备"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(354, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton3.TabIndex = 10
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "双持"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(182, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(147, 17)
        Me.RadioButton2.TabIndex = 9
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "单手+副手 (弓/弩+箭袋)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(82, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton1.TabIndex = 8
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "双手武器"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.New1_DMG2)
        Me.GroupBox3.Controls.Add(Me.New1_DMG1)
        Me.GroupBox3.Controls.Add(Me.New1_ATT)
        Me.GroupBox3.Controls.Add(Me.New1_CD)
        Me.GroupBox3.Controls.Add(Me.New1_CR)
        Me.GroupBox3.Controls.Add(Me.New1_APS)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 231)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "新主手 / 新双手武器"
        '
        'New1_DMG2
        '
        Me.New1_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.New1_DMG2.Name = "New1_DMG2"
        Me.New1_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.New1_DMG2.TabIndex = 1
        '
        'New1_DMG1
        '
        Me.New1_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.New1_DMG1.Name = "New1_DMG1"
        Me.New1_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.New1_DMG1.TabIndex = 0
        '
        'New1_ATT
        '
        Me.New1_ATT.Location = New System.Drawing.Point(109, 183)
        Me.New1_ATT.Name = "New1_ATT"
        Me.New1_ATT.Size = New System.Drawing.Size(100, 20)
        Me.New1_ATT.TabIndex = 21
        '
        'New1_CD
        '
        Me.New1_CD.Location = New System.Drawing.Point(109, 143)
        Me.New1_CD.Name = "New1_CD"
        Me.New1_CD.Size = New System.Drawing.Size(100, 20)
        Me.New1_CD.TabIndex = 20
        '
        'New1_CR
        '
        Me.New1_CR.Location = New System.Drawing.Point(109, 103)
        Me.New1_CR.Name = "New1_CR"
        Me.New1_CR.Size = New System.Drawing.Size(100, 20)
        Me.New1_CR.TabIndex = 19
        '
        'New1_APS
        '
        Me.New1_APS.Location = New System.Drawing.Point(109, 63)
        Me.New1_APS.Name = "New1_APS"
        Me.New1_APS.Size = New System.Drawing.Size(100, 20)
        Me.New1_APS.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(23, 187)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "主属性"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(154, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 13)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "-"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(23, 147)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "暴击伤害%"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(23, 27)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "伤害"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(23, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "暴击率%"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(23, 67)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 13)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "攻击次数/秒"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.New2_DMG2)
        Me.GroupBox4.Controls.Add(Me.New2_DMG1)
        Me.GroupBox4.Controls.Add(Me.New2_ATT)
        Me.GroupBox4.Controls.Add(Me.New2_CD)
        Me.GroupBox4.Controls.Add(Me.New2_CR)
        Me.GroupBox4.Controls.Add(Me.New2_APS)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(256, 48)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(242, 231)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "新副手"
        '
        'New2_DMG2
        '
        Me.New2_DMG2.Location = New System.Drawing.Point(169, 23)
        Me.New2_DMG2.Name = "New2_DMG2"
        Me.New2_DMG2.Size = New System.Drawing.Size(40, 20)
        Me.New2_DMG2.TabIndex = 1
        '
        'New2_DMG1
        '
        Me.New2_DMG1.Location = New System.Drawing.Point(109, 23)
        Me.New2_DMG1.Name = "New2_DMG1"
        Me.New2_DMG1.Size = New System.Drawing.Size(40, 20)
        Me.New2_DMG1.TabIndex = 0
        '
        'New2_ATT
        '
        Me.New2_ATT.Location = New System.Drawing.Point(109, 183)
        Me.New2_ATT.Name = "New2_ATT"
        Me.New2_ATT.Size = New System.Drawing.Size(100, 20)
        Me.New2_ATT.TabIndex = 21
        '
        'New2_CD
        '
        Me.New2_CD.Location = New System.Drawing.Point(109, 143)
        Me.New2_CD.Name = "New2_CD"
        Me.New2_CD.Size = New System.Drawing.Size(100, 20)
        Me.New2_CD.TabIndex = 20
        '
        'New2_CR
        '
        Me.New2_CR.Location = New System.Drawing.Point(109, 103)
        Me.New2_CR.Name = "New2_CR"
        Me.New2_CR.Size = New System.Drawing.Size(100, 20)
        Me.New2_CR.TabIndex = 19
        '
        'New2_APS
        '
        Me.New2_APS.Location = New System.Drawing.Point(109, 63)
        Me.New2_APS.Name = "New2_APS"
        Me.New2_APS.Size = New System.Drawing.Size(100, 20)
        Me.New2_APS.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(23, 187)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "主属性"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(154, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "-"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(23, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "暴击伤害%"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "伤害"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 107)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "暴击率%"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(23, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "攻击次数/秒"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(84, 21)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton4.TabIndex = 11
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "双手武器"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(181, 21)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(147, 17)
        Me.RadioButton5.TabIndex = 12
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "单手+副手 (弓/弩+箭袋)"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(356, 21)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton6.TabIndex = 13
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "双持"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton6)
        Me.GroupBox6.Controls.Add(Me.RadioButton5)
        Me.GroupBox6.Controls.Add(Me.RadioButton4)
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Controls.Add(Me.GroupBox3)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 287)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(505, 279)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "新装备"
        '
        'Form5DualWeapon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 615)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Butt_help)
        Me.Controls.Add(Me.Butt_close)
        Me.Controls.Add(Me.Butt_cal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form5DualWeapon"
        Me.Text = "双持计算"
        Me.Groupbox1.ResumeLayout(False)
        Me.Groupbox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Groupbox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Ori1_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents Ori1_DMG1 As System.Windows.Forms.TextBox
    Friend WithEvents Ori1_ATT As System.Windows.Forms.TextBox
    Friend WithEvents Ori1_CD As System.Windows.Forms.TextBox
    Friend WithEvents Ori1_CR As System.Windows.Forms.TextBox
    Friend WithEvents Ori1_APS As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Ori2_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents Ori2_DMG1 As System.Windows.Forms.TextBox
    Friend WithEvents Ori2_ATT As System.Windows.Forms.TextBox
    Friend WithEvents Ori2_CD As System.Windows.Forms.TextBox
    Friend WithEvents Ori2_CR As System.Windows.Forms.TextBox
    Friend WithEvents Ori2_APS As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Butt_cal As System.Windows.Forms.Button
    Friend WithEvents Butt_close As System.Windows.Forms.Button
    Friend WithEvents Butt_help As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents New1_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents New1_DMG1 As System.Windows.Forms.TextBox
    Friend WithEvents New1_ATT As System.Windows.Forms.TextBox
    Friend WithEvents New1_CD As System.Windows.Forms.TextBox
    Friend WithEvents New1_CR As System.Windows.Forms.TextBox
    Friend WithEvents New1_APS As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents New2_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents New2_DMG1 As System.Windows.Forms.TextBox
    Friend WithEvents New2_ATT As System.Windows.Forms.TextBox
    Friend WithEvents New2_CD As System.Windows.Forms.TextBox
    Friend WithEvents New2_CR As System.Windows.Forms.TextBox
    Friend WithEvents New2_APS As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
End Class
