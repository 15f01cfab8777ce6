''' <summary>
''' Drives the forms through their buttons and menu items, then checks the text the calculations
''' write back into labels and boxes. Each test gets a fresh StartMain from the constructor, and
''' most fill the main form with EnterStats before opening a tool form. The forms are reached
''' through their default instances, so values set on one form, such as other_as_4dual, are read by
''' another within the same test.
''' </summary>
Public Class FormsTests

    Public Sub New()
        StartMain()
    End Sub

    ''' <summary>
    ''' Empty boxes take Inc_Cal's defaults; the weapon-speed row is computed once the form's button
    ''' runs Inc_Cal again: 10000 / 2 × 1.5 / 100 × 1 = 75.
    ''' </summary>
    <Fact>
    Public Sub IncrementFormGivesTheDpsOfEachStat()
        EnterStats()
        Form1Main.Menu_func_inc.PerformClick()
        Assert.True(Form3Increment.Visible)
        Assert.Equal("1", Form3Increment.Inc_AS.Text)
        Assert.Equal("10", Form3Increment.Inc_ATT.Text)
        Assert.Equal("5", Form3Increment.Inc_DPH.Text)
        Assert.Equal("500", Form3Increment.EH_ATT.Text)
        Assert.Equal("66.67", Form3Increment.EH_CR.Text)
        Assert.Equal("333.33", Form3Increment.EH_CD.Text)
        Assert.Equal("30", Form3Increment.EH_DPH.Text)
        Assert.Equal("", Form3Increment.EH_APS.Text)

        ' Inc_TextChanged keeps "1.5" because it is numeric; EH_APS changes only when Button1 runs
        ' Inc_Cal.
        Form3Increment.Inc_wp_APS.Text = "1.5"
        Form3Increment.Button1.PerformClick()
        Assert.Equal("75", Form3Increment.EH_APS.Text)
    End Sub

    ''' <summary>
    ''' After "Yes", the other gear's 20% attack speed makes each hand 1.4 × 1.35 and the pair 0.945
    ''' APS; the new pair adds 150 to each hand's damage: 300 × 0.945 × 3 = 850.5 more DPS.
    ''' </summary>
    <Fact>
    Public Sub DualToDualAfterYesWithoutSkillMode()
        Form1Main.menu_skill_hi.PerformClick()
        EnterStats()
        ' With 0, Form5DualWeapon is expected to open with RadioButton3 and RadioButton6 checked,
        ' as asserted below.
        Form1Main.dualwp_opened_from = 0
        Form6DualQuestDialog.Show()
        Form6DualQuestDialog.Other_AS.Text = "20"
        Form6DualQuestDialog.Button1.PerformClick()
        ' The text "20" is converted implicitly to the Double 20.
        Assert.Equal(20.0, Form1Main.other_as_4dual)
        Assert.True(Form5DualWeapon.RadioButton3.Checked)
        Assert.True(Form5DualWeapon.RadioButton6.Checked)
        For Each box As TextBox In {Form5DualWeapon.Ori1_DMG1, Form5DualWeapon.Ori2_DMG1, Form5DualWeapon.New1_DMG1, Form5DualWeapon.New2_DMG1}
            box.Text = "100"
        Next
        For Each box As TextBox In {Form5DualWeapon.Ori1_DMG2, Form5DualWeapon.Ori2_DMG2}
            box.Text = "200"
        Next
        Form5DualWeapon.New1_DMG2.Text = "500"
        Form5DualWeapon.New2_DMG2.Text = "500"
        For Each box As TextBox In {Form5DualWeapon.Ori1_APS, Form5DualWeapon.Ori2_APS, Form5DualWeapon.New1_APS, Form5DualWeapon.New2_APS}
            box.Text = "1.4"
        Next
        Form5DualWeapon.Butt_cal.PerformClick()
        ' The pair's 0.945 APS is shown rounded to two places with no leading zero.
        Assert.Equal(".95", Form1Main.New_APS.Text)
        ' The base DPS from EnterStats is 10000, so the new total is 10000 + 850.5.
        Assert.Equal("10850.5", Form1Main.New_DPS.Text)
        Assert.Equal("850.5", Form1Main.PN_DPS.Text)
    End Sub

    ''' <summary>
    ''' Two-hander to one-hand plus off-hand with 魔法武器 (+15%): DPH (1666.67 − 600 + 400) × 1.15,
    ''' APS (2 / 1 + 0.1) × 1.5 = 3.15. The change is taken against the skill-applied DPS 11500.02.
    ''' </summary>
    <Fact>
    Public Sub TwoHanderToOneHandAndOffHandInSkillMode()
        ' Index 4 is the fifth tab, which ShownItemTabIndex maps to Tab_WZ_Item, so the Wizard
        ' panel and WZ_SK1 apply.
        Form1Main.Tab_Char_Select.SelectedIndex = 4
        EnterStats()
        Form1Main.WZ_SK1.Checked = True
        Form1Main.menu_func_1to2.PerformClick()
        Assert.True(Form5DualWeapon.RadioButton1.Checked)
        Assert.True(Form5DualWeapon.RadioButton5.Checked)
        Form5DualWeapon.Ori1_DMG1.Text = "500"
        Form5DualWeapon.Ori1_DMG2.Text = "700"
        Form5DualWeapon.Ori1_APS.Text = "1"
        Form5DualWeapon.New1_DMG1.Text = "300"
        Form5DualWeapon.New1_DMG2.Text = "500"
        Form5DualWeapon.New1_APS.Text = "1.5"
        ' The off-hand's 10 enters the formula above as 10% attack speed, the + 0.1.
        Form5DualWeapon.New2_APS.Text = "10"
        Form5DualWeapon.Butt_cal.PerformClick()
        Assert.Equal("11500.02", Form1Main.EH_DPS.Text)
        Assert.Equal("15939", Form1Main.New_DPS.Text)
        Assert.Equal("4438.98", Form1Main.PN_DPS.Text)
    End Sub

    ''' <summary>
    ''' In 10 seconds at APS 2 and CR 50: 10 crits of 1666.67 × 2 × 2 and 10 plain hits of
    ''' 1666.67 × 2, 100000 in all; the new column is the new item's.
    ''' </summary>
    <Fact>
    Public Sub OtherDataForGivenSeconds()
        Form1Main.menu_skill_hi.PerformClick()
        EnterStats()
        ' With DH_N_CR at 10, the new column's crit count in Label8 is 12, which is 60% of the 20
        ' hits in 10 seconds.
        Form1Main.DH_N_CR.Text = "10"
        Form1Main.menu_func_others.PerformClick()
        Form7OtherData.OD_sec.Text = "10"
        Form7OtherData.Butt_cal.PerformClick()
        Assert.Equal(".66667", Form7OtherData.Label4.Text)
        Assert.Equal("10", Form7OtherData.Label5.Text)
        Assert.Equal("10", Form7OtherData.Label11.Text)
        Assert.Equal("12", Form7OtherData.Label8.Text)
        Assert.Equal("10.66667", Form7OtherData.Label10.Text)
    End Sub

    <Fact>
    Public Sub OpeningDialogTickedIsNotShownAtTheNextStart()
        ' This holds only while no Version.ini with the start-up flag exists in the working
        ' directory.
        Assert.True(Form1_OpeningDialog.Visible)
        Form1_OpeningDialog.CheckBox1.Checked = True
        Form1_OpeningDialog.Button1.PerformClick()
        Assert.True(IO.File.Exists("Version.ini"))

        ' Setting the default instance to Nothing disposes it, so the next access builds a new
        ' Form1Main, and Form1_Load reads Version.ini again.
        My.Forms.Form1Main = Nothing
        Form1Main.Show()
        ' The 1 is piece 4 of the second line the dialog wrote.
        Assert.Equal(1.0, Form1Main.msg_onstartup_trigger)
        Assert.False(Form1_OpeningDialog.Visible)
    End Sub

End Class
