Public Class MainWindowTests

    Public Sub New()
        StartMain()
    End Sub

    <Fact>
    Public Sub OriginalStatsGiveDph()
        EnterStats()
        Assert.Equal("1666.67", Form1Main.Ori_DPH.Text)
    End Sub

    ''' <summary>
    ''' Bow to heavy crossbow with 箭术专精: the new type adds 50 crit damage, the old bow 15% skill
    ''' damage to the skill-applied original. APS 2 / 1.5 × 1.2 = 1.6, DPH 1666.67 − 150 + 400.
    ''' </summary>
    <Fact>
    Public Sub DemonHunterWeaponComparisonUsesBothWeaponTypes()
        EnterStats()
        Form1Main.DH_SK2.Checked = True
        Form1Main.RadioButton8.Checked = True
        Form1Main.RadioButton76.Checked = True
        Form1Main.DH_DMG1.Text = "100"
        Form1Main.DH_DMG2.Text = "200"
        Form1Main.DH_APS.Text = "1.5"
        Form1Main.DH_N_DMG1.Text = "300"
        Form1Main.DH_N_DMG2.Text = "500"
        Form1Main.DH_N_APS.Text = "1.2"
        Assert.Equal("150", Form1Main.New_CD.Text)
        Assert.Equal("1.6", Form1Main.New_APS.Text)
        Assert.Equal("1916.67", Form1Main.EH_DPH.Text)
        Assert.Equal("10733.33", Form1Main.New_DPS.Text)
        Assert.Equal("-766.69", Form1Main.PN_DPS.Text)
    End Sub

    ''' <summary>
    ''' 武器大师 gives crit chance to axes and skill damage to swords, so the crit figures show which
    ''' weapon types the Barbarian's groups set.
    ''' </summary>
    <Fact>
    Public Sub BarbarianWeaponGroupsSetTheTypesThatTheSkillReads()
        Form1Main.Tab_Char_Select.SelectedIndex = 1
        EnterStats()
        Form1Main.BB_SK4.Checked = True
        Form1Main.RadioButton45.Checked = True
        Form1Main.RadioButton31.Checked = True
        Assert.Equal("60", Form1Main.EH_CR.Text)
        Assert.Equal("60", Form1Main.New_CR.Text)

        Form1Main.Tab_BB_item.SelectedIndex = 1
        Form1Main.RadioButton124.Checked = True
        Assert.Equal("50", Form1Main.EH_CR.Text)
        Assert.Equal("50", Form1Main.New_CR.Text)
        Assert.Equal("1916.67", Form1Main.EH_DPH.Text)
    End Sub

    <Fact>
    Public Sub WizardNonWeaponComparisonAddsAttackSpeedOnTheWeaponSpeed()
        Form1Main.Tab_Char_Select.SelectedIndex = 4
        Form1Main.Tab_WZ_Item.SelectedIndex = 1
        EnterStats()
        Assert.False(Form1Main.WZ1_N_AS.Enabled)
        Form1Main.WZ1_APS.Text = "1.4"
        Assert.True(Form1Main.WZ1_N_AS.Enabled)
        Form1Main.WZ1_N_AS.Text = "9"
        Form1Main.WZ1_N_CR.Text = "5"
        Assert.Equal("2.13", Form1Main.New_APS.Text)
        Assert.Equal("55", Form1Main.New_CR.Text)
    End Sub

    ''' <summary>
    ''' Skill mode fills the skill-applied column; manual input clears the ticked skills and takes the
    ''' skill % typed in: DPH 10000 / (2 × 2 × 1.5 × 1.2) = 1388.89.
    ''' </summary>
    <Fact>
    Public Sub SkillModeAndManualSkillInput()
        Form1Main.Tab_Char_Select.SelectedIndex = 4
        EnterStats()
        Assert.True(Form1Main.menu_skill_hp.Checked)
        Form1Main.WZ_SK1.Checked = True
        Assert.Equal("15", Form1Main.EH_SK.Text)
        Assert.Equal("1916.67", Form1Main.EH_DPH.Text)

        Form1Main.menu_skill_hi.PerformClick()
        Assert.False(Form1Main.menu_skill_hp.Checked)
        Assert.False(Form1Main.WZ_SK1.Checked)
        Form1Main.Ori_SK.Text = "20"
        Assert.Equal("1388.89", Form1Main.Ori_DPH.Text)
        Assert.Equal("1666.67", Form1Main.New_DPH.Text)
    End Sub

    ''' <summary>
    ''' The settings dialog names a profile to load at start-up; the next start reads it, with the
    ''' character tab, skill mode and dialog folder (here holding "%") that the dialog saved.
    ''' </summary>
    <Fact>
    Public Sub ProfileNamedInTheSettingsIsLoadedAtTheNextStart()
        Dim profile As String = IO.Path.GetFullPath("mine.ini")
        Dim folder As String = IO.Path.GetFullPath("100%")
        IO.File.WriteAllText(profile, " 原DPS= 10000" & vbLf & " 原主属性= 100" & vbLf & " 原技能加成= 20" & vbLf & " 原攻击次数/秒= 2" & vbLf &
                             " 原暴击率= 50" & vbLf & " 原暴击伤害= 100" & vbLf & " ------------- " & vbLf & " 技能选择>手动输入= (true/false) True" & vbLf)
        Form2Settings.Show()
        Form2Settings.setting_cb_rdpath.Checked = True
        Form2Settings.setting_rdpath.Text = profile
        Form2Settings.setting_bb.Checked = True
        Form2Settings.setting_cb_path.Checked = True
        Form2Settings.setting_paths.Text = folder
        Form2Settings.setting_confirm.PerformClick()

        My.Forms.Form1Main = Nothing
        Form1Main.Show()
        Assert.Equal(1, Form1Main.Tab_Char_Select.SelectedIndex)
        Assert.True(Form1Main.menu_skill_hi.Checked)
        Assert.Equal("20", Form1Main.Ori_SK.Text)
        Assert.Equal("1388.89", Form1Main.Ori_DPH.Text)
        Assert.Equal(folder, Form1Main.setting_path_context)
        Form2Settings.Show()
        Assert.Equal(folder, Form2Settings.setting_paths.Text)
        Assert.Equal(profile, Form2Settings.setting_rdpath.Text)
    End Sub

    ''' <summary>
    ''' The Demon Hunter panel left on 非武器 does not change the Barbarian's weapon rule: APS 2 / 1.4
    ''' × 1.2, DPH 1666.67 − 400 + 700.
    ''' </summary>
    ''' <summary>
    ''' 保存设置 then 读取设置 brings the original stats back; DPS text that is not a number is saved as 0.
    ''' </summary>
    <Fact>
    Public Sub SavedProfileReadsBack()
        EnterStats()
        Form1Main.Ori_DPS.Text = "abc"
        Dim profile As String = IO.Path.GetFullPath("p.ini")
        AnswerFileDialog(profile)
        Form1Main.save_settings.PerformClick()
        Form1Main.Ori_ATT.Text = ""
        AnswerFileDialog(profile)
        Form1Main.read_settings.PerformClick()
        Assert.Equal("0", Form1Main.Ori_DPS.Text)
        Assert.Equal("100", Form1Main.Ori_ATT.Text)
    End Sub

    <Fact>
    Public Sub WeaponRuleFollowsTheShownClassOnly()
        Form1Main.Tab_DH_Item.SelectedIndex = 1
        Form1Main.Tab_Char_Select.SelectedIndex = 1
        EnterStats("30")
        Form1Main.BB_DMG1.Text = "300"
        Form1Main.BB_DMG2.Text = "500"
        Form1Main.BB_APS.Text = "1.4"
        Form1Main.BB_N_DMG1.Text = "600"
        Form1Main.BB_N_DMG2.Text = "800"
        Form1Main.BB_N_APS.Text = "1.2"
        Assert.Equal("1.71", Form1Main.New_APS.Text)
        Assert.Equal("10114.29", Form1Main.New_DPS.Text)
    End Sub

    <Fact>
    Public Sub EmptyDpsBoxInSkillModeRaisesNothing()
        EnterStats()
        Form1Main.Ori_DPS.Text = ""
        Assert.Equal("", Form1Main.EH_DPS.Text)
        Form1Main.Ori_DPS.Text = "10000"
        Assert.Equal("1666.67", Form1Main.Ori_DPH.Text)
        Assert.Equal("10000.02", Form1Main.EH_DPS.Text) ' from the DPH rounded to 1666.67
    End Sub

    ''' <summary>
    ''' Switching the skill mode after the stats recalculates under the new mode: manual input takes the
    ''' 30% typed in, DPH 10000 / (2 × 2 × 1.5 × 1.3) = 1282.05, DPS (1282.05 + 300) × 1.3 × 1.5 × 2 × 2,
    ''' and the DPH gains 300 × 1.3.
    ''' </summary>
    <Fact>
    Public Sub SkillModeSwitchRecalculates()
        Form1Main.Tab_Char_Select.SelectedIndex = 4
        EnterStats("30")
        Form1Main.WZ_DMG1.Text = "200"
        Form1Main.WZ_DMG2.Text = "400"
        Form1Main.WZ_APS.Text = "1.4"
        Form1Main.WZ_N_DMG1.Text = "500"
        Form1Main.WZ_N_DMG2.Text = "700"
        Form1Main.WZ_N_APS.Text = "1.4"
        Assert.Equal("1666.67", Form1Main.Ori_DPH.Text)
        Assert.Equal("11800", Form1Main.New_DPS.Text)

        Form1Main.menu_skill_hi.PerformClick()
        Assert.Equal("1282.05", Form1Main.Ori_DPH.Text)
        Assert.Equal("12340", Form1Main.New_DPS.Text)
        Assert.Equal("390", Form1Main.PN_DPH.Text)

        Form1Main.menu_skill_hp.PerformClick()
        Assert.Equal("1666.67", Form1Main.Ori_DPH.Text)
        Assert.Equal("11800", Form1Main.New_DPS.Text)
    End Sub

    <Fact>
    Public Sub TabChangeClearsTheItemBoxesButNotTheOriginalStats()
        EnterStats()
        Form1Main.DH_DMG1.Text = "100"
        Form1Main.DH_N_CR.Text = "5"
        Form1Main.Tab_DH_Item.SelectedIndex = 1
        Assert.Equal("", Form1Main.DH_DMG1.Text)
        Assert.Equal(0.0, Form1Main.old_dmg1_v)
        Assert.Equal(0.0, Form1Main.new_cr_v)
        Assert.Equal("10000", Form1Main.Ori_DPS.Text)
        Assert.Equal("50", Form1Main.New_CR.Text)
    End Sub

    <Fact>
    Public Sub NonNumericEntryEmptiesItsBox()
        EnterStats()
        Form1Main.Ori_ATT.Text = "abc"
        Form1Main.DH_N_DMG2.Text = "x"
        Assert.Equal("", Form1Main.Ori_ATT.Text)
        Assert.Equal(0.0, Form1Main.Ori_ATT_V)
        Assert.Equal("", Form1Main.DH_N_DMG2.Text)
        Assert.Equal("3333.33", Form1Main.Ori_DPH.Text)
    End Sub

End Class
