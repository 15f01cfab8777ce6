' Compares a character's stats before and after a weapon swap between two-handed, one-hand plus
' off-hand and dual-wield setups. TextChanged handlers copy each weapon's text boxes into numeric
' fields. The calculate button checks the weapon-type selections, then runs the one case method
' that matches the checked old and new setup buttons. Each case method strips the old weapons from
' the main form's panel values (Ori_*), adds the new weapons, and leaves the results in shared
' fields. It must then call Form5Skill_Cal, which applies skill modifiers and writes the new
' values and their differences back to the main form.
Partial Public Class Form5DualWeapon
    ''' <summary>
    ''' Each of these four groups holds one weapon's two damage bounds (later averaged), attack
    ''' speed, crit rate, crit damage and damage bonus. The handlers at the end of the class fill
    ''' them, and any non-numeric box stores 0.
    ''' </summary>
    Dim ori1_dmg1_v, ori1_dmg2_v, ori1_aps_v, ori1_cr_v, ori1_cd_v, ori1_att_v As Double '原主手武器
    Dim ori2_dmg1_v, ori2_dmg2_v, ori2_aps_v, ori2_cr_v, ori2_cd_v, ori2_att_v As Double '原副手武器
    Dim new1_dmg1_v, new1_dmg2_v, new1_aps_v, new1_cr_v, new1_cd_v, new1_att_v As Double '新主手武器
    Dim new2_dmg1_v, new2_dmg2_v, new2_aps_v, new2_cr_v, new2_cd_v, new2_att_v As Double '新副手武器
    ''' <summary>
    ''' Average damage per weapon, computed as (low + high) / 2 by each case method.
    ''' </summary>
    Dim ori_wp_dmg, ori_as_dmg, new_wp_dmg, new_as_dmg As Double
    ''' <summary>
    ''' dph_wthout_ori is the per-hit base left after removing the old weapons; as_wthout_ori is the
    ''' attack-speed multiplier left after removing the old weapons.
    ''' </summary>
    Dim dph_wthout_ori, dph_new, as_wthout_ori As Double
    Dim aps_new As Double
    Dim cr_new, cd_new, att_new As Double
    Dim dps_new As Double
    Dim sk_dmg As Double '技能伤害
    ''' <summary>
    ''' ori_item_as is only assigned by the calculate button, as 1 + other_as_4dual / 100; otherwise
    ''' it keeps its last value, starting at 0.
    ''' </summary>
    Dim ori1_dual_aps, ori2_dual_aps, ori_dual_aps, ori_item_as, aps_old As Double
    Dim new1_dual_aps, new2_dual_aps, new_dual_aps As Double


    '情况一：双手武器；双手武器；
    Public Sub TwoToTwo_Cal()
        ' Only shows an error and returns, so Form5Skill_Cal is not called and the main form's
        ' result boxes keep their previous contents.
        MsgBox("请于 [主窗体]—[武器面板] 中计算 [双手武器]—[双手武器]", MsgBoxStyle.Critical, "出错啦！")
    End Sub

    '情况二：单手武器+副手武器(弓/弩+箭袋)；单手武器+副手武器；
    '情况三：单手武器+副手武器（非弓/弩+箭袋）；双手武器
    Public Sub WpAsToWpAs_Cal()
        ' Same as the two-handed case: a message only, with no result written.
        MsgBox("请于 [主窗体]—[武器面板] 中计算 [单手武器]—[单手武器]。 [副手] 于 [非武器面板]", MsgBoxStyle.Critical, "出错啦！")
    End Sub

    '情况四：单手武器+副手武器(弓/弩+箭袋)；双手武器；
    Public Sub WpAsToTwo_Cal()
        '1. 计算原主手武器与副手伤害
        ori_wp_dmg = (ori1_dmg1_v + ori1_dmg2_v) / 2
        ' The new setup is a single two-handed weapon, so no new off-hand average is computed in
        ' this case.
        ori_as_dmg = (ori2_dmg1_v + ori2_dmg2_v) / 2
        new_wp_dmg = (new1_dmg1_v + new1_dmg2_v) / 2

        '2. 计算新dph dph_new
        dph_wthout_ori = dph_rough - ori_wp_dmg - ori_as_dmg
        ' Example: dph_rough 1000 minus old main-hand 300 and off-hand 50 leaves 650; adding a new
        ' two-hander averaging 400 gives 1050.
        dph_new = dph_wthout_ori + new_wp_dmg

        '3.1 计算除了原武器之外的双持面板攻击速度
        as_wthout_ori = Form1Main.Ori_APS_V / ori1_aps_v - ori2_aps_v / 100 '新面板时的攻速-副手对攻速加成

        '3.2 计算新主手攻击速度 aps_new
        aps_new = as_wthout_ori * new1_aps_v '新面板攻击速度=除了原武器之外的双持面板攻击速度*新主手攻击速度


        '4 计算面板爆率 cr_new 
        cr_new = Form1Main.Ori_CR_V - ori1_cr_v - ori2_cr_v + new1_cr_v '新面板爆率=原面板爆率-原主手爆率-副手爆率+新主手爆率

        '5 计算暴伤 cd_new
        cd_new = Form1Main.Ori_CD_V - ori1_cd_v - ori2_cd_v + new1_cd_v '新面板暴伤=原面板暴伤-原主手暴伤-副手暴伤+新主手暴伤

        '6 计算伤害% att_new 
        att_new = Form1Main.Ori_ATT_V - ori1_att_v - ori2_att_v + new1_att_v '新面板伤害加成=原面板伤害加成-原主手伤害加成-副手伤害加成+新主手伤害加成

        ' Must run last because it reads every *_new field set above. Attack speed here divides
        ' the panel speed by the old main-hand speed, subtracts the off-hand percent / 100, and
        ' scales by the new speed: for example 2.2 / 1.1 − 0.10 = 1.9, and 1.9 × 1.4 = 2.66.
        Form5Skill_Cal()
    End Sub

    '情况五：双手武器；单手武器+副手武器（非弓/弩+箭袋）；
    Public Sub TwoToWpAs_Cal()
        '1. 计算原主手武器与新武器伤害
        ori_wp_dmg = (ori1_dmg1_v + ori1_dmg2_v) / 2
        new_wp_dmg = (new1_dmg1_v + new1_dmg2_v) / 2
        new_as_dmg = (new2_dmg1_v + new2_dmg2_v) / 2

        '2. 计算新dph dph_new
        dph_wthout_ori = dph_rough - ori_wp_dmg
        ' The old two-hander is the only weapon removed, and both new hands are added. The new
        ' speed adds the new off-hand percent / 100 to the multiplier before scaling by the new
        ' main-hand speed.
        dph_new = dph_wthout_ori + new_wp_dmg + new_as_dmg

        '3.1 计算除了原武器之外的面板攻击速度
        as_wthout_ori = Form1Main.Ori_APS_V / ori1_aps_v

        '3.2 计算新攻击速度 aps_new
        aps_new = (as_wthout_ori + new2_aps_v / 100) * new1_aps_v '新面板攻击速度=(除了原武器之外的面板攻击速度+新副手攻速加成)*新主手攻击速度

        '4 计算面板爆率 cr_new 
        cr_new = Form1Main.Ori_CR_V - ori1_cr_v + new2_cr_v + new1_cr_v

        '5 计算暴伤 cd_new
        cd_new = Form1Main.Ori_CD_V - ori1_cd_v + new2_cd_v + new1_cd_v

        '6 计算伤害% att_new 
        att_new = Form1Main.Ori_ATT_V - ori1_att_v + new2_att_v + new1_att_v

        ' At this point cr_new, cd_new and att_new have had the old two-hander's stats removed and
        ' both new hands' stats added.
        Form5Skill_Cal()
    End Sub

    '情况六：双持（单手武器/单手武器 or 其它）；单手武器+副手武器
    Public Sub DualToWpAs_Cal()
        '1. 计算原主手武器与副手伤害
        ori_wp_dmg = (ori1_dmg1_v + ori1_dmg2_v) / 2 '原主手平均伤害
        ori_as_dmg = (ori2_dmg1_v + ori2_dmg2_v) / 2 '原副手平均伤害
        new_wp_dmg = (new1_dmg1_v + new1_dmg2_v) / 2
        new_as_dmg = (new2_dmg1_v + new2_dmg2_v) / 2

        '2. 计算原攻击速度与原装备 dph_rough
        aps_old = 1 / (1 / (ori1_aps_v * (0.15 + ori_item_as)) + 1 / (ori2_aps_v * (0.15 + ori_item_as))) '1/(1/主手攻速+1/副手攻速)
        ' Rebuilds per-hit damage by dividing panel DPS by speed, damage bonus, crit factor and
        ' skill bonus. Example: 100000 / (0.8328 × 1.2 × 2 × 1.1), using att 20, cr 50, cd 200 and
        ' sk 10, gives about 45484.
        dph_rough = Form1Main.Ori_DPS_V / (aps_old * (1 + Form1Main.Ori_ATT_V / 100) * (1 + Form1Main.Ori_CR_V / 100 * Form1Main.Ori_CD_V / 100) * (1 + Form1Main.Ori_SK_V / 100)) '计算原武器dph_rough
        ' Removes both old weapon averages, then halves what is left, so each hand gets half of
        ' the shared base.
        dph_wthout_ori = (dph_rough - ori_wp_dmg - ori_as_dmg) / 2
        ' New speed here is new1_aps_v × (ori_item_as + new2_aps_v / 100), with the new off-hand
        ' read as a percent bonus.
        dph_new = dph_wthout_ori + new_wp_dmg + new_as_dmg

        '4 计算新攻击速度 aps_new
        aps_new = new1_aps_v * (ori_item_as + new2_aps_v / 100)

        '5 计算面板爆率 cr_new 
        cr_new = Form1Main.Ori_CR_V - ori1_cr_v - ori2_cr_v + new1_cr_v + new2_cr_v

        '6 计算暴伤 cd_new
        cd_new = Form1Main.Ori_CD_V - ori1_cd_v - ori2_cd_v + new1_cd_v + new2_cd_v

        '7 计算伤害% att_new 
        att_new = Form1Main.Ori_ATT_V - ori1_att_v - ori2_att_v + new1_att_v + new2_att_v

        ' Crit rate, crit damage and damage bonus all swap both old hands for both new hands.
        Form5Skill_Cal()
    End Sub

    '情况七：单手武器+副手武器（非弓/弩+箭袋)；双持（单手武器/单手武器 or 其它）
    Public Sub WpAsToDual_Cal()
        '1. 计算原主手武器与副手伤害
        ori_wp_dmg = (ori1_dmg1_v + ori1_dmg2_v) / 2 '原主手平均伤害
        ori_as_dmg = (ori2_dmg1_v + ori2_dmg2_v) / 2 '原副手平均伤害

        '2. 计算新dph dph_new
        dph_wthout_ori = dph_rough - ori_wp_dmg - ori_as_dmg
        ' The shared base is added to each new weapon separately, so dph_new counts it once per
        ' hand. Example: a base of 650 with averages 300 and 280 gives 950 + 930 = 1880.
        new_wp_dmg = (new1_dmg1_v + new1_dmg2_v) / 2 + dph_wthout_ori
        new_as_dmg = (new2_dmg1_v + new2_dmg2_v) / 2 + dph_wthout_ori
        dph_new = new_wp_dmg + new_as_dmg

        '3 计算新攻击速度 (a)+(c) 
        as_wthout_ori = Form1Main.Ori_APS_V / ori1_aps_v - ori2_aps_v / 100 '双持面板攻击速度-副手攻击速度加成
        ' Each new hand's speed is its weapon speed × (0.15 + the remaining multiplier).
        new1_dual_aps = new1_aps_v * (0.15 + as_wthout_ori) '新主手攻速
        new2_dual_aps = new2_aps_v * (0.15 + as_wthout_ori) '新副手攻速
        ' Combines the two hands' speeds. Example: 1.61 and 1.725 give about 0.833, which is below
        ' either hand alone.
        aps_new = 1 / (1 / new1_dual_aps + 1 / new2_dual_aps) '1/(1/主手攻速+1/副手攻速)

        '5 计算面板爆率 cr_new 
        cr_new = Form1Main.Ori_CR_V - ori1_cr_v - ori2_cr_v + new1_cr_v + new2_cr_v

        '6 计算暴伤 cd_new
        cd_new = Form1Main.Ori_CD_V - ori1_cd_v - ori2_cd_v + new1_cd_v + new2_cd_v

        '7 计算伤害% att_new 
        att_new = Form1Main.Ori_ATT_V - ori1_att_v - ori2_att_v + new1_att_v + new2_att_v

        ' Stats remove the old main hand and off-hand and add both new dual-wield weapons.
        Form5Skill_Cal()
    End Sub

    '情况八：双持（单手武器/单手武器 or 其它）；双手武器
    Public Sub DualToTwo_Cal()
        '1. 计算原主手武器与副手伤害
        ori_wp_dmg = (ori1_dmg1_v + ori1_dmg2_v) / 2 '原主手平均伤害
        ori_as_dmg = (ori2_dmg1_v + ori2_dmg2_v) / 2 '原副手平均伤害
        new_wp_dmg = (new1_dmg1_v + new1_dmg2_v) / 2

        '2. 计算原攻击速度与原装备 dph_rough
        aps_old = 1 / (1 / (ori1_aps_v * (0.15 + ori_item_as)) + 1 / (ori2_aps_v * (0.15 + ori_item_as))) '1/(1/主手攻速+1/副手攻速)
        ' Recomputes dph_rough from the panel values each time, so any earlier dph_rough value is
        ' replaced before the difference output uses it.
        dph_rough = Form1Main.Ori_DPS_V / (aps_old * (1 + Form1Main.Ori_ATT_V /100) * (1 + Form1Main.Ori_CR_V / 100 * Form1Main.Ori_CD_V / 100) * (1 + Form1Main.Ori_SK_V / 100)) '计算原武器dph_rough

        ' Half of the base remains after both old weapons are removed.
        dph_wthout_ori = (dph_rough - ori_wp_dmg - ori_as_dmg) / 2
        ' Only the new two-hander is added. The speed below is new1_aps_v × ori_item_as.
        dph_new = dph_wthout_ori + new_wp_dmg

        '4 计算新攻击速度 aps_new
        aps_new = new1_aps_v * ori_item_as

        '5 计算面板爆率 cr_new 
        cr_new = Form1Main.Ori_CR_V - ori1_cr_v - ori2_cr_v + new1_cr_v

        '6 计算暴伤 cd_new
        cd_new = Form1Main.Ori_CD_V - ori1_cd_v - ori2_cd_v + new1_cd_v

        '7 计算伤害% att_new 
        att_new = Form1Main.Ori_ATT_V - ori1_att_v - ori2_att_v + new1_att_v

        ' Stats drop both old hands and add only the new two-hander's values.
        Form5Skill_Cal()
    End Sub


    '情况九：双手武器；双持（单手武器/单手武器 or 其它）
    Public Sub TwoToDual_Cal()
        '1. 计算原主手武器与新武器伤害
        ori_wp_dmg = (ori1_dmg1_v + ori1_dmg2_v) / 2
        new_wp_dmg = (new1_dmg1_v + new1_dmg2_v) / 2
        new_as_dmg = (new2_dmg1_v + new2_dmg2_v) / 2

        '2. 计算新dph dph_new
        dph_wthout_ori = dph_rough - ori_wp_dmg
        ' Recomputes both new averages with the shared base added, replacing the plain averages
        ' computed just above.
        new_wp_dmg = (new1_dmg1_v + new1_dmg2_v) / 2 + dph_wthout_ori
        new_as_dmg = (new2_dmg1_v + new2_dmg2_v) / 2 + dph_wthout_ori
        dph_new = new_wp_dmg + new_as_dmg

        '3 计算新攻击速度 (a)+(c) 
        as_wthout_ori = Form1Main.Ori_APS_V / ori1_aps_v '双持面板攻击速度（不算次要属性）

        ' The multiplier comes from the panel speed divided by the old two-hander's speed, with no
        ' off-hand bonus to remove.
        new1_dual_aps = new1_aps_v * (0.15 + as_wthout_ori) '新主手攻速
        new2_dual_aps = new2_aps_v * (0.15 + as_wthout_ori) '新副手攻速
        ' The dual-wield combination formula, 1 / (1/a + 1/b).
        aps_new = 1 / (1 / new1_dual_aps + 1 / new2_dual_aps) '1/(1/主手攻速+1/副手攻速)

        '5 计算面板爆率 cr_new 
        cr_new = Form1Main.Ori_CR_V - ori1_cr_v + new2_cr_v + new1_cr_v

        '6 计算暴伤 cd_new
        cd_new = Form1Main.Ori_CD_V - ori1_cd_v + new2_cd_v + new1_cd_v

        '7 计算伤害% att_new 
        att_new = Form1Main.Ori_ATT_V - ori1_att_v + new2_att_v + new1_att_v

        ' Adds both new hands' stats to the panel values after removing the old two-hander.
        Form5Skill_Cal()
    End Sub

    '情况十：双持（单手武器/单手武器 or other）；双持（单手武器/单手武器 or 其它）
    Public Sub DualToDual_Cal()
        '1. 计算原主手武器与副手伤害
        ori_wp_dmg = (ori1_dmg1_v + ori1_dmg2_v) / 2 '原主手平均伤害
        ori_as_dmg = (ori2_dmg1_v + ori2_dmg2_v) / 2 '原副手平均伤害
        new_wp_dmg = (new1_dmg1_v + new1_dmg2_v) / 2
        new_as_dmg = (new2_dmg1_v + new2_dmg2_v) / 2

        '2. 计算原攻击速度与原装备 dph_rough
        aps_old = 1 / (1 / (ori1_aps_v * (0.15 + ori_item_as)) + 1 / (ori2_aps_v * (0.15 + ori_item_as))) '1/(1/主手攻速+1/副手攻速)
        dph_rough = Form1Main.Ori_DPS_V / (aps_old * (1 + Form1Main.Ori_ATT_V / 100) * (1 + Form1Main.Ori_CR_V / 100 * Form1Main.Ori_CD_V / 100) * (1 + Form1Main.Ori_SK_V / 100)) '计算原武器dph_rough
        ' Each hand gets half of the base after both old averages are removed.
        dph_wthout_ori = (dph_rough - ori_wp_dmg - ori_as_dmg) / 2

        ' Each new hand carries its own copy of the half base, and dph_new is their sum.
        new_wp_dmg = (new1_dmg1_v + new1_dmg2_v) / 2 + dph_wthout_ori
        new_as_dmg = (new2_dmg1_v + new2_dmg2_v) / 2 + dph_wthout_ori
        dph_new = new_wp_dmg + new_as_dmg

        ' Both new hands use the same 0.15 + ori_item_as multiplier as the old pair.
        new1_dual_aps = new1_aps_v * (0.15 + ori_item_as) '新主手攻速
        new2_dual_aps = new2_aps_v * (0.15 + ori_item_as) '新副手攻速
        aps_new = 1 / (1 / new1_dual_aps + 1 / new2_dual_aps) '1/(1/主手攻速+1/副手攻速)

        '5 计算面板爆率 cr_new 
        cr_new = Form1Main.Ori_CR_V - ori1_cr_v - ori2_cr_v + new2_cr_v + new1_cr_v

        '6 计算暴伤 cd_new
        cd_new = Form1Main.Ori_CD_V - ori1_cd_v - ori2_cd_v + new2_cd_v + new1_cd_v

        '7 计算伤害% att_new 
        att_new = Form1Main.Ori_ATT_V - ori1_att_v - ori2_att_v + new2_att_v + new1_att_v

        ' Stats fully swap both old hands for both new hands.
        Form5Skill_Cal()
    End Sub

    ''' <summary>
    ''' Applies a skill-damage multiplier to dph_new, computes dps_new, and writes both the new
    ''' values and their differences to the main form. It needs every *_new field already set by a
    ''' case method.
    ''' </summary>
    Public Sub Form5Skill_Cal()
        ' In this mode sk_dmg is built from 1 using the skill boxes checked on the selected
        ' character tab, and these skills can also add to cr_new and cd_new.
        If Form1Main.menu_skill_hp.Checked Then
            sk_dmg = 1

            ' Tabs 2 and 3 have no cases with code, so they leave sk_dmg at 1.
            Select Case Form1Main.Tab_Char_Select.SelectedIndex
                Case 0 '魔人猎
                    If Form1Main.DH_SK1.Checked Then
                        sk_dmg += 0.2
                    End If
                    If Form1Main.DH_SK2.Checked Then
                        ' new_wp_type must match these strings exactly; any other value adds
                        ' nothing.
                        Select Case Form1Main.new_wp_type
                            Case "重弩"
                                cd_new += 50
                            Case "弓"
                                sk_dmg += 0.15
                            Case "手弩"
                                cr_new += 10
                        End Select
                    End If

                    If Form1Main.DH_SK3.Checked Then
                        ' Overwrites crit rate with 100, discarding the additions made above in
                        ' this branch.
                        cr_new = 100
                    End If
                ' Each checked box adds on top of the others, so all four together add 18 + 10 to
                ' crit rate before the weapon-type check.
                Case 1 '野蛮人
                    If Form1Main.BB_SK1.Checked Then
                        cr_new += 10
                    End If

                    If Form1Main.BB_SK2.Checked Then
                        cr_new += 3
                        sk_dmg += 0.15
                    End If

                    If Form1Main.BB_SK3.Checked Then
                        cr_new += 5
                        cd_new += 50
                    End If

                    ' Sword and dagger types add 0.15 skill damage, and axe and mace types add 10
                    ' crit rate.
                    If Form1Main.BB_SK4.Checked Then
                        Select Case Form1Main.new_wp_type
                            Case "单手剑"
                                sk_dmg += 0.15
                            Case "双手剑"
                                sk_dmg += 0.15
                            Case "匕首"
                                sk_dmg += 0.15
                            Case "单手斧"
                                cr_new += 10
                            Case "单手锤"
                                cr_new += 10
                            Case "双手锤"
                                cr_new += 10
                            Case "双手斧"
                                cr_new += 10
                            ' These two types are listed but add nothing.
                            Case "长柄武器"
                            Case "矛"
                        End Select
                    End If
                Case 2 '秘术师
                Case 3 '圣教军
                ' Three independent bonuses, so all three checked give sk_dmg = 1.42.
                Case 4 '巫医
                    If Form1Main.WZ_SK1.Checked Then
                        sk_dmg += 0.15
                    End If

                    If Form1Main.WZ_SK2.Checked Then
                        sk_dmg += 0.12
                    End If

                    If Form1Main.WZ_SK3.Checked Then
                        sk_dmg += 0.15
                    End If
            End Select

        Else
            ' Uses the panel skill percent, so 10 becomes a multiplier of 1.1.
            sk_dmg = Form1Main.Ori_SK_V / 100 + 1
        End If

        '8 最后步骤
        dph_new = dph_new * sk_dmg

        ' Crit factor is 1 + cr × cd / 10000. Example: 60 and 250 give 2.5, and dph 1000, aps 2,
        ' att 20 give 1000 × 2 × 2.5 × 1.2 = 6000.
        dps_new = dph_new * aps_new * (1 + cr_new * cd_new / 10000) * (1 + att_new / 100)
        ' The "#.##" format rounds to two decimals. A zero value shows as an empty box, and 0.5
        ' shows as ".5".
        Form1Main.New_ATT.Text = Format(att_new, "#.##")
        Form1Main.New_APS.Text = Format(aps_new, "#.##")
        Form1Main.New_CR.Text = Format(cr_new, "#.##")
        Form1Main.New_CD.Text = Format(cd_new, "#.##")
        Form1Main.New_DPH.Text = Format(dph_new, "#.##")
        Form1Main.New_DPS.Text = Format(dps_new, "#.##")

        ' Differences use different baselines by mode. Skill mode compares crit, damage per hit
        ' and DPS against the cal_new_sk_* values and dps_after_eh; the other mode compares
        ' against the main form's Ori_* values.
        If Form1Main.menu_skill_hp.Checked Then
            Form1Main.PN_ATT.Text = Format(att_new - Form1Main.Ori_ATT_V, "#.##")
            Form1Main.PN_APS.Text = Format(aps_new - Form1Main.Ori_APS_V, "#.##")
            Form1Main.PN_CD.Text = Format(cd_new - cal_new_sk_ocd, "#.##")
            Form1Main.PN_CR.Text = Format(cr_new - cal_new_sk_ocr, "#.##")
            ' PN_DPH is only updated when the main form's Ori_DPH box has text; otherwise it keeps
            ' its previous contents.
            If Form1Main.Ori_DPH.Text <> "" Then
                ' Scales the baseline dph_rough by cal_new_sk_odmg so both sides of the difference
                ' include a skill factor.
                Form1Main.PN_DPH.Text = Format(dph_new - dph_rough * cal_new_sk_odmg, "#.##")
            End If
            ' DPS difference against dps_after_eh rather than the panel DPS.
            Form1Main.PN_DPS.Text = Format(dps_new - dps_after_eh, "#.##")
        Else
            Form1Main.PN_ATT.Text = Format(att_new - Form1Main.Ori_ATT_V, "#.##")
            Form1Main.PN_APS.Text = Format(aps_new - Form1Main.Ori_APS_V, "#.##")
            Form1Main.PN_CD.Text = Format(cd_new - Form1Main.Ori_CD_V, "#.##")
            Form1Main.PN_CR.Text = Format(cr_new - Form1Main.Ori_CR_V, "#.##")

            ' Same guard on Ori_DPH as in the skill branch.
            If Form1Main.Ori_DPH.Text <> "" Then
                Form1Main.PN_DPH.Text = Format(dph_new - dph_rough, "#.##")
            End If
            Form1Main.PN_DPS.Text = Format(dps_new - Form1Main.Ori_DPS_V, "#.##")
        End If
    End Sub

    Private Sub Form5DualWeapon_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' dualwp_opened_from chooses the defaults. With 0, old dual wield is enabled and
        ' selected. With 1, old dual wield is disabled and two-handed is selected. With 2, old
        ' dual wield is disabled and the form starts on two-handed to one-hand plus off-hand.
        ' Any other value leaves the designer defaults.
        If (Form1Main.dualwp_opened_from = 0 Or Form1Main.dualwp_opened_from = 1) Then  '若于双手武器面板 & 非武器面板操作
            If Form1Main.dualwp_opened_from = 0 Then
                RadioButton3.Enabled = True '启动双持
                RadioButton3.Checked = True
            Else
                RadioButton3.Enabled = False '关闭双持
                RadioButton1.Checked = True
            End If

            RadioButton6.Enabled = True '启动双持
            RadioButton1.Enabled = True '启动双手武器
            RadioButton2.Enabled = True '启动单手武器+副手
            RadioButton4.Enabled = True '启动双手武器
            RadioButton5.Enabled = True '启动单手武器+副手
            ' In modes 0 and 1 the new side starts on dual wield.
            RadioButton6.Checked = True
        ElseIf Form1Main.dualwp_opened_from = 2 Then
            RadioButton3.Enabled = False '关闭双持
            RadioButton6.Enabled = True '启动双持
            RadioButton1.Enabled = True '启动双手武器
            RadioButton2.Enabled = True '启动单手武器+副手
            RadioButton4.Enabled = True '启动双手武器
            RadioButton5.Enabled = True '启动单手武器+副手
            RadioButton1.Checked = True
            ' In mode 2 the old side starts on two-handed and the new side on one-hand plus
            ' off-hand.
            RadioButton5.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' One handler for all six buttons that checks every button's state. The old-side buttons
    ''' toggle GroupBox2 and Label6, and the new-side buttons toggle GroupBox4 and Label12. The
    ''' speed label shows a percent for an off-hand and attacks per second for dual wield, matching
    ''' the case methods, which divide off-hand speed by 100 but use a dual-wield hand's speed
    ''' directly.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged
        If RadioButton1.Checked Then
            ' A two-handed old setup has no second weapon, so its input group is disabled.
            GroupBox2.Enabled = False
        End If

        If RadioButton2.Checked Then
            GroupBox2.Enabled = True
            Label6.Text = "攻击速度%"
        End If

        If RadioButton3.Checked Then
            GroupBox2.Enabled = True
            Label6.Text = "攻击次数/秒"
        End If

        If RadioButton4.Checked Then
            ' Same for the new side: a two-hander disables the second weapon's inputs.
            GroupBox4.Enabled = False
        End If

        If RadioButton5.Checked Then
            GroupBox4.Enabled = True
            Label12.Text = "攻击速度%"
        End If

        If RadioButton6.Checked Then
            GroupBox4.Enabled = True
            Label12.Text = "攻击次数/秒"
        End If
    End Sub

    Private Sub Butt_help_Click(sender As System.Object, e As System.EventArgs) Handles Butt_help.Click
        Form5_1Help.Show()
    End Sub

    ''' <summary>
    ''' Sets ori_item_as, checks the weapon-type selections the skill branches need, then dispatches
    ''' to a case method.
    ''' </summary>
    Private Sub Butt_cal_Click(sender As System.Object, e As System.EventArgs) Handles Butt_cal.Click
        Dim cal_ready As Double
        cal_ready = 0
        ' When other_as_4dual is non-numeric or equals 1000, ori_item_as keeps its previous value.
        ' Example: 12 gives 1.12.
        If IsNumeric(Form1Main.other_as_4dual) And Form1Main.other_as_4dual <> 1000 Then 'If other attack speed is numeric and <> 1000
            ori_item_as = 1 + Form1Main.other_as_4dual / 100
        End If

        ' Weapon types only matter when a skill that reads new_wp_type is checked, so only then
        ' are both types required.
        If Form1Main.DH_SK2.Checked = True Or Form1Main.BB_SK4.Checked = True Then
            If Form1Main.old_wp_type <> "" Then '若旧武器 选取
                If Form1Main.new_wp_type <> "" Then '若新武器 选取
                    cal_ready = 1
                Else
                    MsgBox("请在主面板选取 [新武器](主手) 类型")
                End If
            Else
                ' Shown when the old type is empty, whether or not the new type is set.
                MsgBox("请在主面板选取 [原武器](主手) 和 [新武器](主手) 类型")
            End If
        Else
            cal_ready = 1
        End If


        ' The checked old-side button (1 to 3) and new-side button (4 to 6) select exactly one of
        ' the nine calls below.
        If cal_ready = 1 Then
            If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                TwoToTwo_Cal()
            End If
            If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                TwoToWpAs_Cal()
            End If
            If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                TwoToDual_Cal()
            End If

            If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                WpAsToTwo_Cal()
            End If
            If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                WpAsToWpAs_Cal()
            End If
            If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                WpAsToDual_Cal()
            End If

            If RadioButton3.Checked = True And RadioButton4.Checked = True Then
                DualToTwo_Cal()
            End If
            If RadioButton3.Checked = True And RadioButton5.Checked = True Then
                DualToWpAs_Cal()
            End If
            If RadioButton3.Checked = True And RadioButton6.Checked = True Then
                DualToDual_Cal()
            End If

        End If
    End Sub

    Private Sub Butt_close_Click(sender As System.Object, e As System.EventArgs) Handles Butt_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each handler converts numeric text to Double. Non-numeric text clears the box and stores 0,
    ''' so an empty box counts as zero in every formula, including as a divisor.
    ''' </summary>
    Private Sub Ori1_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori1_DMG1.TextChanged
        If IsNumeric(Ori1_DMG1.Text) Then
            ori1_dmg1_v = Ori1_DMG1.Text
        Else
            Ori1_DMG1.Text = ""
            ori1_dmg1_v = 0
        End If
    End Sub
    Private Sub Ori1_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori1_DMG2.TextChanged
        If IsNumeric(Ori1_DMG2.Text) Then
            ori1_dmg2_v = Ori1_DMG2.Text
        Else
            Ori1_DMG2.Text = ""
            ori1_dmg2_v = 0
        End If
    End Sub
    Private Sub Ori1_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori1_APS.TextChanged
        If IsNumeric(Ori1_APS.Text) Then
            ori1_aps_v = Ori1_APS.Text
        Else
            Ori1_APS.Text = ""
            ori1_aps_v = 0
        End If
    End Sub
    Private Sub Ori1_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori1_CD.TextChanged
        If IsNumeric(Ori1_CD.Text) Then
            ori1_cd_v = Ori1_CD.Text
        Else
            Ori1_CD.Text = ""
            ori1_cd_v = 0
        End If
    End Sub
    Private Sub Ori1_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori1_CR.TextChanged
        If IsNumeric(Ori1_CR.Text) Then
            ori1_cr_v = Ori1_CR.Text
        Else
            Ori1_CR.Text = ""
            ori1_cr_v = 0
        End If
    End Sub
    Private Sub Ori1_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori1_ATT.TextChanged
        If IsNumeric(Ori1_ATT.Text) Then
            ori1_att_v = Ori1_ATT.Text
        Else
            Ori1_ATT.Text = ""
            ori1_att_v = 0
        End If
    End Sub

    ''' <summary>
    ''' Old off-hand fields, read by the off-hand and dual-wield source cases.
    ''' </summary>
    Private Sub Ori2_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori2_DMG1.TextChanged
        If IsNumeric(Ori2_DMG1.Text) Then
            ori2_dmg1_v = Ori2_DMG1.Text
        Else
            Ori2_DMG1.Text = ""
            ori2_dmg1_v = 0
        End If
    End Sub
    Private Sub Ori2_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori2_DMG2.TextChanged
        If IsNumeric(Ori2_DMG2.Text) Then
            ori2_dmg2_v = Ori2_DMG2.Text
        Else
            Ori2_DMG2.Text = ""
            ori2_dmg2_v = 0
        End If
    End Sub
    Private Sub Ori2_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori2_APS.TextChanged
        If IsNumeric(Ori2_APS.Text) Then
            ori2_aps_v = Ori2_APS.Text
        Else
            Ori2_APS.Text = ""
            ori2_aps_v = 0
        End If
    End Sub

    Private Sub Ori2_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori2_CD.TextChanged
        If IsNumeric(Ori2_CD.Text) Then
            ori2_cd_v = Ori2_CD.Text
        Else
            Ori2_CD.Text = ""
            ori2_cd_v = 0
        End If
    End Sub
    Private Sub Ori2_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori2_CR.TextChanged
        If IsNumeric(Ori2_CR.Text) Then
            ori2_cr_v = Ori2_CR.Text
        Else
            Ori2_CR.Text = ""
            ori2_cr_v = 0
        End If
    End Sub
    Private Sub Ori2_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ori2_ATT.TextChanged
        If IsNumeric(Ori2_ATT.Text) Then
            ori2_att_v = Ori2_ATT.Text
        Else
            Ori2_ATT.Text = ""
            ori2_att_v = 0
        End If
    End Sub


    ''' <summary>
    ''' New main-hand fields, read by every case that calculates.
    ''' </summary>
    Private Sub New1_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles New1_DMG1.TextChanged
        If IsNumeric(New1_DMG1.Text) Then
            new1_dmg1_v = New1_DMG1.Text
        Else
            New1_DMG1.Text = ""
            new1_dmg1_v = 0
        End If
    End Sub
    Private Sub New1_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles New1_DMG2.TextChanged
        If IsNumeric(New1_DMG2.Text) Then
            new1_dmg2_v = New1_DMG2.Text
        Else
            New1_DMG2.Text = ""
            new1_dmg2_v = 0
        End If
    End Sub
    Private Sub New1_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles New1_APS.TextChanged
        If IsNumeric(New1_APS.Text) Then
            new1_aps_v = New1_APS.Text
        Else
            New1_APS.Text = ""
            new1_aps_v = 0
        End If
    End Sub
    Private Sub New1_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles New1_CD.TextChanged
        If IsNumeric(New1_CD.Text) Then
            new1_cd_v = New1_CD.Text
        Else
            New1_CD.Text = ""
            new1_cd_v = 0
        End If
    End Sub
    Private Sub New1_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles New1_CR.TextChanged
        If IsNumeric(New1_CR.Text) Then
            new1_cr_v = New1_CR.Text
        Else
            New1_CR.Text = ""
            new1_cr_v = 0
        End If
    End Sub
    Private Sub New1_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles New1_ATT.TextChanged
        If IsNumeric(New1_ATT.Text) Then
            new1_att_v = New1_ATT.Text
        Else
            New1_ATT.Text = ""
            new1_att_v = 0
        End If
    End Sub

    ''' <summary>
    ''' New second-weapon fields, only read when the new setup is not two-handed.
    ''' </summary>
    Private Sub New2_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles New2_DMG1.TextChanged
        If IsNumeric(New2_DMG1.Text) Then
            new2_dmg1_v = New2_DMG1.Text
        Else
            New2_DMG1.Text = ""
            new2_dmg1_v = 0
        End If
    End Sub
    Private Sub New2_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles New2_DMG2.TextChanged
        If IsNumeric(New2_DMG2.Text) Then
            new2_dmg2_v = New2_DMG2.Text
        Else
            New2_DMG2.Text = ""
            new2_dmg2_v = 0
        End If
    End Sub
    Private Sub New2_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles New2_APS.TextChanged
        If IsNumeric(New2_APS.Text) Then
            new2_aps_v = New2_APS.Text
        Else
            New2_APS.Text = ""
            new2_aps_v = 0
        End If
    End Sub
    Private Sub New2_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles New2_CD.TextChanged
        If IsNumeric(New2_CD.Text) Then
            new2_cd_v = New2_CD.Text
        Else
            New2_CD.Text = ""
            new2_cd_v = 0
        End If
    End Sub
    Private Sub New2_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles New2_CR.TextChanged
        If IsNumeric(New2_CR.Text) Then
            new2_cr_v = New2_CR.Text
        Else
            New2_CR.Text = ""
            new2_cr_v = 0
        End If
    End Sub
    Private Sub New2_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles New2_ATT.TextChanged
        If IsNumeric(New2_ATT.Text) Then
            new2_att_v = New2_ATT.Text
        Else
            New2_ATT.Text = ""
            new2_att_v = 0
        End If
    End Sub

End Class
