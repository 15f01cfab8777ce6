''' <summary>
''' Works out damage for a character build from the stats typed on the main form, and shows what
''' changes when an item or a skill is swapped. Ori_Cal strips the attack, crit and skill
''' multipliers out of the displayed DPS to get the base damage per hit, dph_rough. New_Cal_1 swaps
''' the old item's stats for the new item's, applies the checked skills, and writes the new values
''' and their differences back to the form. When skills are on, New_Cal_1 calls update_Ori to
''' rebuild the skill-applied original values. Inc_Cal and OtherData_Cal then read dph_rough and the
''' stored cal_new_* values, so Ori_Cal must run before them.
''' </summary>
Module Mod1Calculations

    '输入伤害，总攻击速度，总爆率，总暴伤，总攻击力计算新DPS
    ''' <summary>
    ''' 未使用Input DPH计算New_dph时
    ''' </summary>
    ''' <remarks>计算新的伤害</remarks>
    '''' <summary>新伤害</summary>
    Public cal_new_dph As Double
    '''<summary>新攻击力</summary>
    Public cal_new_att As Double
    '''<summary>新攻速</summary>
    Public cal_new_aps As Double
    '''<summary>新暴率</summary>
    Public cal_new_cr As Double
    '''<summary>新暴伤</summary>
    Public cal_new_cd As Double
    '''<summary>新DPS</summary>
    Public cal_new_dps As Double

    '最终的加成
    '''<summary>新技能伤害的提高</summary>
    Public cal_new_sk_dmg As Double = 1
    '''<summary>新技能暴率</summary>
    Public cal_new_sk_cr As Double = 0
    '''<summary>新技能暴伤</summary>
    Public cal_new_sk_cd As Double = 0
    '''<summary>新技能攻速</summary>
    Public cal_new_sk_atkspeed As Double = 1
    '''<summary>使用技能后的伤害</summary>
    Public cal_new_sk_odmg As Double = 1
    '''<summary>使用技能后的暴伤</summary>
    Public cal_new_sk_ocd As Double = 0
    '''<summary>使用技能后的暴率</summary>
    Public cal_new_sk_ocr As Double = 0
    '''<summary>使用技能后的攻速</summary>
    Public cal_new_sk_oatkspeed As Double = 1
    '''<summary>使用技能后的攻速</summary>
    Public cal_new_sk_oaps As Double = 0
    '''<summary>使用技能后的攻击力</summary>
    Public cal_new_sk_oatt As Double = 0
    '''<summary>使用技能后的DPS</summary>
    Public dps_after_eh As Double = 0
    '''<summary>使用技能后的DPH</summary>
    Public dph_final As Double = 0

    '估算的伤害
    '''<summary>每秒造成的伤害，计算完成后等于DPS，(计算时)大致的每秒伤害总数</summary>
    Public dph_rough As Double = 0


    ''' <summary>
    ''' 点击计算原始DPH，初始化计算和赋值时使用
    ''' </summary>
    ''' <remarks>原始状态下的DPH计算，如果在已切换Combo的情况下使用，使用不同的计算方式</remarks>
    Public Sub Ori_Cal()

        '判断是否有技能伤害加成
        If Form1Main.menu_skill_hp.Checked = True Then
            ' With the skill option on, the skill bonus is left out of the divisor, so dph_rough
            ' keeps any skill damage that is already in the displayed DPS.
            Form1Main.Ori_SK_V = 0
        End If

        '判断APS是否存在攻速加成(被动的没有算入)
        If Form1Main.Ori_APS_V <> 0 Then
            ' For example, ATT 200, CR 50 and CD 100 give (1+2)*(1+0.5*1.0)*1 = 4.5. With DPS
            ' 100000 and APS 1.5, dph_rough = 100000/(1.5*4.5) ≈ 14814.81.
            Dim ori_multiplier As Double
            '原始状态下的DPH计算
            ori_multiplier = (1 + Form1Main.Ori_ATT_V / 100) * (1 + Form1Main.Ori_CR_V / 100 * Form1Main.Ori_CD_V / 100) * (1 + Form1Main.Ori_SK_V / 100)

            '将结果赋值于dph_rough和Ori_DPH
            dph_rough = Form1Main.Ori_DPS_V / (Form1Main.Ori_APS_V * ori_multiplier)
            ' The "#.##" format rounds to two decimals, and a zero value formats as an empty
            ' string, which is why the other routines check this box for "".
            Form1Main.Ori_DPH.Text = Format(dph_rough, "#.##")
        Else
            ' A zero APS would make the divisor zero, so the base damage is set to 0 instead of
            ' being divided.
            Form1Main.Ori_DPH.Text = 0
            dph_rough = 0
        End If

    End Sub
    ''' <summary>
    ''' 计算切换Combo后的新DPH
    ''' </summary>
    Public Sub New_Cal_1()

        '判断DPH是否为空，初始为空
        If Form1Main.Ori_DPH.Text = "" Then
            ' The new values are built from the original ones by taking out the old item's part
            ' and adding the new item's part. An empty DPH box is treated as a base damage of 0 so
            ' that the arithmetic below can still run.
            Form1Main.Ori_DPH.Text = 0
            dph_rough = 0
        End If

        '判断APS是否存在攻速加成，由于口袋被动能加攻速故按计算比例加入。
        '为啥这么算？wiki脑残，怎么可能用有加成的值/100%获出基础值？150→0.02 which?
        Select Case Form1Main.ShownItemTabIndex()
            ' Tab 0 scales APS by the ratio of new to old weapon speed. For example, 1.5/1.2*1.4 =
            ' 1.75. If either weapon speed is 0, APS stays unchanged. Any tab index other than 0
            ' or 1 leaves cal_new_aps at whatever it held from the last call.
            Case 0
                If (Form1Main.old_aps_v <> 0) And (Form1Main.new_aps_v <> 0) Then
                    cal_new_aps = Form1Main.Ori_APS_V / Form1Main.old_aps_v * Form1Main.new_aps_v
                Else
                    cal_new_aps = Form1Main.Ori_APS_V
                End If
            Case 1
                If (Form1Main.old_aps1_v <> 0) Then
                    ' Tab 1 adds the change in attack-speed percent, applied to old_aps1_v. For
                    ' example, 1.5 + 1.2*(7-0)/100 = 1.584.
                    cal_new_aps = Form1Main.Ori_APS_V + Form1Main.old_aps1_v * (Form1Main.new_as_v - Form1Main.old_as_v) / 100
                Else
                    cal_new_aps = Form1Main.Ori_APS_V
                End If
        End Select

        '新攻击力，原攻击力-老攻击力+新攻击力
        cal_new_att = Form1Main.Ori_ATT_V - Form1Main.old_att_v + Form1Main.new_att_v

        '新暴击率，原暴击率-老暴击率+新暴击率
        cal_new_cr = Form1Main.Ori_CR_V - Form1Main.old_cr_v + Form1Main.new_cr_v
        '新暴击伤害，原暴击伤害-老暴击伤害+新暴击伤害
        cal_new_cd = Form1Main.Ori_CD_V - Form1Main.old_cd_v + Form1Main.new_cd_v

        '新伤害，原伤害-老伤害均值+新伤害均值
        cal_new_dph = dph_rough - (Form1Main.old_dmg1_v + Form1Main.old_dmg2_v) / 2 + (Form1Main.new_dmg1_v + Form1Main.new_dmg2_v) / 2

        '计算新的伤害提高
        '应用技能，技能无加成的计算，直接输入
        If Form1Main.menu_skill_hp.Checked = True Then
            ' The skill multiplier restarts at 1 on every call, and each checked skill adds its
            ' percent as a fraction. Crit rate and crit damage bonuses are added directly to
            ' cal_new_cr and cal_new_cd in percent points.
            cal_new_sk_dmg = 1
            '不同职业不同测算
            Select Case Form1Main.Tab_Char_Select.SelectedIndex
                Case 0

                    '弓术,伤害+20%
                    If Form1Main.DH_SK1.Checked = True Then
                        cal_new_sk_dmg = cal_new_sk_dmg + 0.2
                    End If
                    '阻碍射击，重弩暴伤+50%，弓伤害+15%,手弩暴率+10%
                    If Form1Main.DH_SK2.Checked = True Then
                        Select Case Form1Main.new_wp_type
                            Case "重弩"
                                cal_new_cd = cal_new_cd + 50
                            Case "弓"
                                cal_new_sk_dmg = cal_new_sk_dmg + 0.15
                            Case "手弩"
                                cal_new_cr = cal_new_cr + 10
                        End Select
                    End If
                    '枪手，暴率100%
                    If Form1Main.DH_SK3.Checked = True Then
                        ' This assignment runs after the weapon-type bonus, so it also replaces a
                        ' hand-crossbow +10 with a flat 100.
                        cal_new_cr = 100
                    End If

                Case 1
                    '盾击 暴率+10%
                    If Form1Main.BB_SK1.Checked = True Then
                        cal_new_cr = cal_new_cr + 10
                    End If
                    '劈斩 暴率+3%，月刃+15%
                    If Form1Main.BB_SK2.Checked = True Then
                        cal_new_cr = cal_new_cr + 3
                        cal_new_sk_dmg = cal_new_sk_dmg + 0.15
                    End If
                    '顺劈 暴率+5%，暴伤50%
                    If Form1Main.BB_SK3.Checked = True Then
                        cal_new_cr = cal_new_cr + 5
                        cal_new_cd = cal_new_cd + 50
                    End If
                    '狂攻 单手剑、双手剑、匕首伤害+15%，单手斧、单手锤、双手锤、双手斧暴率+10%
                    If Form1Main.BB_SK4.Checked = True Then
                        Select Case Form1Main.new_wp_type
                            Case "单手剑"
                                cal_new_sk_dmg = cal_new_sk_dmg + 0.15
                            Case "双手剑"
                                cal_new_sk_dmg = cal_new_sk_dmg + 0.15
                            Case "匕首"
                                cal_new_sk_dmg = cal_new_sk_dmg + 0.15
                            Case "单手斧"
                                cal_new_cr = cal_new_cr + 10
                            Case "单手锤"
                                cal_new_cr = cal_new_cr + 10
                            Case "双手锤"
                                cal_new_cr = cal_new_cr + 10
                            Case "双手斧"
                                cal_new_cr = cal_new_cr + 10
                            Case "长柄武器"

                            Case "矛"

                        End Select
                    End If

                Case 2
                    '未完成
                Case 3
                    '未完成
                Case 4
                    '神奇箭矢 +15%
                    If Form1Main.WZ_SK1.Checked = True Then
                        cal_new_sk_dmg = cal_new_sk_dmg + 0.15
                    End If
                    '烈割箭矢 +12%
                    If Form1Main.WZ_SK2.Checked = True Then
                        cal_new_sk_dmg = cal_new_sk_dmg + 0.12
                    End If
                    '佣金 +15%
                    If Form1Main.WZ_SK3.Checked = True Then
                        cal_new_sk_dmg = cal_new_sk_dmg + 0.15
                    End If
                Case Else
                    '什么都不做
            End Select

            '先更新计算Original的数值
            update_Ori()  '更新原始数值

        Else
            '计算未应用技能的整体加成 1+0.75
            cal_new_sk_dmg = (Form1Main.Ori_SK_V / 100) + 1

        End If
        ' In skill mode the multiplier comes from the checked skills, which were summed above.
        ' Otherwise it comes from Ori_SK_V, so 75 gives 1.75. A base damage of 1000 with skills
        ' totalling 0.35 becomes 1350.
        cal_new_dph = cal_new_dph * cal_new_sk_dmg
        '再计算新的DPS
        cal_new_dps = cal_new_dph * (1 + cal_new_cd / 100 * cal_new_cr / 100) * cal_new_aps * (1 + cal_new_att / 100)

        '显示DPH，APS，攻击力，暴击率，暴击伤害，输出新的技能

        Form1Main.New_ATT.Text = Format(cal_new_att, "#.##")
        Form1Main.New_APS.Text = Format(cal_new_aps, "#.##")
        Form1Main.New_CR.Text = Format(cal_new_cr, "#.##")
        Form1Main.New_CD.Text = Format(cal_new_cd, "#.##")
        Form1Main.New_DPH.Text = Format(cal_new_dph, "#.##")
        ' The DPS uses the same product that Ori_Cal divided by, with the skill factor already
        ' inside cal_new_dph. For example, 1350*(1+0.5*1.0)*1.5*(1+2) = 9112.5.
        Form1Main.New_DPS.Text = Format(cal_new_dps, "#.##")

        '更新ComboApply
        '有技能加成时的变化，主要是因为原始的ori值中已经加入了技能加成，新的技能加成，实际上是技能加成后的数据，需要计算出来，故有以下变化
        If Form1Main.menu_skill_hp.Checked = True Then
            ' In skill mode, crit, DPH and DPS are compared with the skill-applied original values
            ' that update_Ori just stored, not with the raw originals. Attack and APS are compared
            ' with the raw originals because update_Ori does not change them.
            Form1Main.PN_ATT.Text = Format(cal_new_att - Form1Main.Ori_ATT_V, "#.##")
            Form1Main.PN_APS.Text = Format(cal_new_aps - Form1Main.Ori_APS_V, "#.##")
            Form1Main.PN_CD.Text = Format(cal_new_cd - cal_new_sk_ocd, "#.##")
            Form1Main.PN_CR.Text = Format(cal_new_cr - cal_new_sk_ocr, "#.##")
            If Form1Main.Ori_DPH.Text <> "" Then
                Form1Main.PN_DPH.Text = Format(cal_new_dph - dph_rough * cal_new_sk_odmg, "#.##")
            End If


            ' dps_after_eh is only refreshed by update_Ori, which may have skipped its work if a
            ' box held non-numeric text. In that case this difference uses the previous value.
            Form1Main.PN_DPS.Text = Format(cal_new_dps - dps_after_eh, "#.##")
        Else
            '无技能的计算
            Form1Main.PN_ATT.Text = Format(cal_new_att - Form1Main.Ori_ATT_V, "#.##")
            ' Without skills, every difference is taken against the raw original values.
            Form1Main.PN_APS.Text = Format(cal_new_aps - Form1Main.Ori_APS_V, "#.##")
            Form1Main.PN_CD.Text = Format(cal_new_cd - Form1Main.Ori_CD_V, "#.##")
            Form1Main.PN_CR.Text = Format(cal_new_cr - Form1Main.Ori_CR_V, "#.##")
            If Form1Main.Ori_DPH.Text <> "" Then
                ' The same skill multiplier is applied to both the old and the new base damage, so
                ' the difference reflects only the item change.
                Form1Main.PN_DPH.Text = Format(cal_new_dph - dph_rough * cal_new_sk_dmg, "#.##")
            End If

            Form1Main.PN_DPS.Text = Format(cal_new_dps - Form1Main.Ori_DPS_V, "#.##")
        End If
    End Sub

    ''' <summary>
    ''' 更新Ori值
    ''' </summary>
    Public Sub update_Ori()
        Dim chk_wp_type  As Object               '检查武器类型跟旧武器并非一致

        '更新原始数值
        If (IsNumeric((Form1Main.Ori_CD.Text)) And IsNumeric((Form1Main.Ori_CR.Text)) And IsNumeric((Form1Main.Ori_DPH.Text)) And IsNumeric((Form1Main.Ori_ATT.Text)) And IsNumeric((Form1Main.Ori_APS.Text))) Then
            '修改数值
            '伤害，暴击率，暴击伤害，攻速，攻击力
            cal_new_sk_odmg = 1
            ' Everything in this block runs only when all five original boxes hold numbers;
            ' otherwise the previous cal_new_sk_o* values and dps_after_eh are kept. The text is
            ' converted implicitly to Double here.
            cal_new_sk_ocd = Form1Main.Ori_CD.Text
            cal_new_sk_ocr = Form1Main.Ori_CR.Text

            '检查使用的武器类型
            '相同武器
            Select Case Form1Main.ShownItemTabIndex()
                Case 0
                    ' The skill bonuses for the original build depend on the old weapon's type,
                    ' not the new one.
                    chk_wp_type = Form1Main.old_wp_type
                Case 1
                    chk_wp_type = Form1Main.old_wp_type
            End Select

            '检查老职业
            '武僧的有心灵运转，有回功力的，有使用timer，故没有列入其中
            Select Case Form1Main.Tab_Char_Select.SelectedIndex
                Case 0
                    '弓术,伤害+20%
                    If Form1Main.DH_SK1.Checked = True Then
                        cal_new_sk_odmg = cal_new_sk_odmg + 0.2
                    End If
                    '阻碍射击，重弩暴伤+50%，弓伤害+15%,手弩暴率+10%
                    If Form1Main.DH_SK2.Checked = True Then
                        Select Case chk_wp_type
                            Case "重弩"
                                ' This sets the crit damage from the box value plus 50 rather than
                                ' adding to the running total. The "+" adds numerically because
                                ' one operand is a number.
                                cal_new_sk_ocd = Form1Main.Ori_CD.Text + 50
                            Case "弓"
                                cal_new_sk_odmg = cal_new_sk_odmg + 0.15
                            Case "手弩"
                                cal_new_sk_ocr = Form1Main.Ori_CR.Text + 10
                        End Select
                    End If
                    '枪手，暴率100%
                    If Form1Main.DH_SK3.Checked = True Then
                        ' As in New_Cal_1, this check comes last, so it overrides any earlier
                        ' crit-rate bonus.
                        cal_new_sk_ocr = 100
                    End If

                Case 1
                    '盾击 暴率+10%
                    If Form1Main.BB_SK1.Checked = True Then
                        cal_new_sk_ocr = cal_new_sk_ocr + 10
                    End If
                    '劈斩 暴率+3%，月刃+15%
                    If Form1Main.BB_SK2.Checked = True Then
                        cal_new_sk_ocr = cal_new_sk_ocr + 3
                        cal_new_sk_odmg = cal_new_sk_odmg + 0.15
                    End If
                    '顺劈 暴率+5%，暴伤50%
                    If Form1Main.BB_SK3.Checked = True Then
                        cal_new_sk_ocr = cal_new_sk_ocr + 5
                        cal_new_sk_ocd = Form1Main.Ori_CD.Text + 50
                    End If
                    '狂攻 单手剑、双手剑、匕首伤害+15%，单手斧、单手锤、双手锤、双手斧暴率+10%
                    If Form1Main.BB_SK4.Checked = True Then
                        Select Case chk_wp_type
                            Case "单手剑"
                                cal_new_sk_odmg = cal_new_sk_odmg + 0.15
                            Case "双手剑"
                                cal_new_sk_odmg = cal_new_sk_odmg + 0.15
                            Case "匕首"
                                cal_new_sk_odmg = cal_new_sk_odmg + 0.15
                            Case "单手斧"
                                cal_new_sk_ocr = cal_new_sk_ocr + 10
                            Case "单手锤"
                                cal_new_sk_ocr = cal_new_sk_ocr + 10
                            Case "双手锤"
                                cal_new_sk_ocr = cal_new_sk_ocr + 10
                            Case "双手斧"
                                cal_new_sk_ocr = cal_new_sk_ocr + 10
                            Case "长柄武器"

                        End Select
                    End If

                Case 2
                    '未完成
                Case 3
                    '未完成
                Case 4
                    '神奇箭矢 +15%
                    If Form1Main.WZ_SK1.Checked = True Then
                        cal_new_sk_odmg = cal_new_sk_odmg + 0.15
                    End If
                    '烈割箭矢 +12%
                    If Form1Main.WZ_SK2.Checked = True Then
                        cal_new_sk_odmg = cal_new_sk_odmg + 0.12
                    End If
                    '佣金 +15%
                    If Form1Main.WZ_SK3.Checked = True Then
                        cal_new_sk_odmg = cal_new_sk_odmg + 0.15
                    End If
                Case Else
                    '什么都不做
            End Select

            ' No skill here changes attack or APS, so the skill-applied values equal the
            ' originals.
            cal_new_sk_oaps = Form1Main.Ori_APS_V
            cal_new_sk_oatt = Form1Main.Ori_ATT_V

            '如果有applyair的，显示完后就重新计算，故可以不在这设置applyair的赋值
            '显示所有数据
            Form1Main.EH_CD.Text = Format(cal_new_sk_ocd, "#.##")
            Form1Main.EH_CR.Text = Format(cal_new_sk_ocr, "#.##")
            ' The multiplier is shown as a percent. For example, 1.35 displays as 35.
            Form1Main.EH_SK.Text = Format((cal_new_sk_odmg - 1) * 100, "#.##") '这样做为了避免1.二次方问题
            Form1Main.EH_DPH.Text = Format(dph_rough * cal_new_sk_odmg, "#.##")

            ' Val reads back the rounded two-decimal text, so the rounding carries into
            ' dps_after_eh. The formula mirrors New_Cal_1, using the skill-applied crit values and
            ' the original attack and APS.
            dps_after_eh = Val(Form1Main.EH_DPH.Text) * (1 + (cal_new_sk_ocd / 100) * (cal_new_sk_ocr / 100)) * (1 + Form1Main.Ori_ATT.Text / 100) * Form1Main.Ori_APS.Text
            Form1Main.EH_DPS.Text = Format(dps_after_eh, "#.##")

            Form1Main.EH_ATT.Text = cal_new_sk_oatt
            Form1Main.EH_APS.Text = cal_new_sk_oaps
        End If

    End Sub

    ''' <summary>
    ''' 戒指能量计算计算
    ''' </summary>
    Public Sub Inc_Cal()
        ' Estimates how much DPS each stat increment on the increment form would add, using the
        ' original stats and the dph_rough from Ori_Cal. Blank increment boxes get a default
        ' value, which is also written back into the box.
        If IsNumeric(Form1Main.Ori_CD_V) And IsNumeric(Form1Main.Ori_CR_V) And IsNumeric(Form1Main.Ori_DPH.Text) And IsNumeric(Form1Main.Ori_ATT_V) And IsNumeric(Form1Main.Ori_APS_V) And IsNumeric(Form1Main.Ori_DPS_V) Then
            Dim Cal_Inc_AS, Cal_Inc_ATT, Cal_Inc_cd, Cal_Inc_CR, Cal_Inc_DPH, Cal_Inc_wp_APS As Double
            '计算戒指相关
            '攻速
            If Form3Increment.Inc_wp_APS.Text = "" Then
                ' A blank weapon-APS box counts as 0 and, unlike the other boxes, is not filled
                ' in.
                Cal_Inc_wp_APS = 0
            Else
                Cal_Inc_wp_APS = Form3Increment.Inc_wp_APS.Text
            End If

            If Form3Increment.Inc_AS.Text = "" Then
                Cal_Inc_AS = 1
                ' The added DPS is DPS per point of APS, times the weapon APS percent, times the
                ' increment. For example, 100000/1.5*1.2/100*1 = 800.
                Form3Increment.Inc_AS.Text = 1
            Else
                Cal_Inc_AS = Form3Increment.Inc_AS.Text
            End If

            ''DPS×攻速的百分比÷自带攻速=增加的DPS
            ''用攻速来计算DPS量
            Form3Increment.EH_APS.Text = Format((Form1Main.Ori_DPS_V / Form1Main.Ori_APS_V * Cal_Inc_wp_APS / 100 * Cal_Inc_AS), "#.##")

            '攻击强度
            If Form3Increment.Inc_ATT.Text = "" Then
                Cal_Inc_ATT = 10
                Form3Increment.Inc_ATT.Text = 10
            Else
                Cal_Inc_ATT = Form3Increment.Inc_ATT.Text
            End If

            ' DPS is divided by the attack multiplier to get DPS per 1% attack. For example,
            ' 100000/3/100 = 333.33, and times the default 10 gives 3333.33.
            Form3Increment.EH_ATT.Text = Format((Form1Main.Ori_DPS_V / (1 + Form1Main.Ori_ATT_V / 100) / 100) * Cal_Inc_ATT, "#.##")

            '暴击率
            If Form3Increment.Inc_CR.Text = "" Then
                Cal_Inc_CR = 1
                Form3Increment.Inc_CR.Text = 1
            Else
                Cal_Inc_CR = Form3Increment.Inc_CR.Text
            End If
            ' This is the gain per 1% crit rate: the DPS without the crit factor, times CD/10000.
            ' With CR 50 and CD 100, 100000/1.5*100/10000 = 666.67 per point.
            Form3Increment.EH_CR.Text = Format(((Form1Main.Ori_DPS_V / (1 + (Form1Main.Ori_CD_V * Form1Main.Ori_CR_V) / 10000) * Form1Main.Ori_CD_V / 10000) * Cal_Inc_CR), "#.##")

            '爆伤
            If Form3Increment.Inc_CD.Text = "" Then
                Cal_Inc_cd = 10
                Form3Increment.Inc_CD.Text = 10
            Else
                Cal_Inc_cd = Form3Increment.Inc_CD.Text
            End If
            ' This mirrors the crit-rate formula with the two stats swapped. With the same stats,
            ' 66666.67*50/10000 = 333.33 per point, so the default 10 gives 3333.33.
            Form3Increment.EH_CD.Text = Format(((Form1Main.Ori_DPS_V / (1 + (Form1Main.Ori_CD_V * Form1Main.Ori_CR_V) / 10000)) * Form1Main.Ori_CR_V / 10000) * Cal_Inc_cd, "#.##")

            '伤害dph
            If Form3Increment.Inc_DPH.Text = "" Then
                Cal_Inc_DPH = 5
                Form3Increment.Inc_DPH.Text = 5
            Else
                Cal_Inc_DPH = Form3Increment.Inc_DPH.Text
            End If

            ' The gain is DPS per point of base damage, times the increment. A dph_rough of 0
            ' gives a Double division by zero, which does not throw.
            Form3Increment.EH_DPH.Text = Format((Form1Main.Ori_DPS_V / (dph_rough)) * Cal_Inc_DPH, "#.##")
        End If

    End Sub


    ''' <summary>
    ''' Other data的计算
    ''' </summary>
    Public Sub OtherData_Cal()
        ' Estimates the damage of one critical hit and the total damage over Form7OtherData.x_sec
        ' seconds, first for the original build and then for the new one. With menu_skill_hi
        ' checked the raw original stats are used; otherwise the skill-applied values from
        ' update_Ori are used.
        Dim OD_ex_dps_n, OD_exp_dps_n, hitx_n, OD_hitx_m, OD_ex_dps_m As Double
        If Form1Main.menu_skill_hi.Checked = True Then
            '人物有伤害还在
            'DEX伤害，原始版本----------------------
            OD_ex_dps_n = dph_rough * (1 + Form1Main.Ori_CD_V / 100) * (1 + Form1Main.Ori_SK_V / 100) * (1 + Form1Main.Ori_ATT_V / 100)
            '个/秒寻找=秒数*APS*暴率
            hitx_n = Form7OtherData.x_sec * Form1Main.Ori_APS_V * Form1Main.Ori_CR_V / 100
            ' Only whole hits count: crits are Int(hitx_n), and the rest of the truncated total
            ' are normal hits. For example, 10 s at APS 1.5 with CR 50 gives hitx_n 7.5, so 7
            ' crits and Int(15-7) = 8 normal hits.
            OD_exp_dps_n = OD_ex_dps_n * Int(hitx_n) + Int(Form7OtherData.x_sec * Form1Main.Ori_APS_V - Int(hitx_n)) * (dph_rough) * (1 + Form1Main.Ori_SK_V / 100) * (1 + Form1Main.Ori_ATT_V / 100)

        Else
            'mk点数伤害 CAL_NEW_DPH已乘过1+cd，加入的伤害
            'DEX伤害，应用技能后--------------------
            OD_ex_dps_n = dph_rough * (1 + cal_new_sk_ocd / 100) * cal_new_sk_odmg * (1 + cal_new_sk_oatt / 100)
            hitx_n = Form7OtherData.x_sec * cal_new_sk_oaps * cal_new_sk_ocr / 100
            ' Normal hits use the displayed skill-applied DPH, which already includes
            ' cal_new_sk_odmg, so only the attack factor is applied here.
            OD_exp_dps_n = OD_ex_dps_n * Int(hitx_n) + Int(Form7OtherData.x_sec * cal_new_sk_oaps - Int(hitx_n)) * Val(Form1Main.EH_DPH.Text) * (1 + cal_new_sk_oatt / 100)
        End If

        'DEX伤害，原始版本----------------------
        Form7OtherData.Label4.Text = Format(OD_ex_dps_n / 10000, "#.#####")
        ' Damage values are shown divided by 10000, while the hit count is shown as is.
        Form7OtherData.Label5.Text = Format(hitx_n, "#.##")
        Form7OtherData.Label11.Text = Format(OD_exp_dps_n / 10000, "#.#####")

        If IsNumeric(cal_new_dph) Then
            ' The new build has no separate skill factor because New_Cal_1 already multiplied
            ' cal_new_dph by cal_new_sk_dmg. These values stay at whatever the last New_Cal_1 call
            ' left in them.
            OD_ex_dps_m = (cal_new_dph) * (1 + (cal_new_cd / 100)) * (1 + (cal_new_att / 100))
            '个/秒寻找 非EH
            OD_hitx_m = Form7OtherData.x_sec * cal_new_aps * cal_new_cr / 100
            '秒伤害+个/秒寻找=伤害总
            Dim OD_hitx_e As Double = OD_ex_dps_m * Int(OD_hitx_m) + Int(Form7OtherData.x_sec * cal_new_aps - Int(OD_hitx_m)) * (cal_new_dph) * (1 + (cal_new_att / 100))
            ' The totals use the same whole-hit split as the original build, based on the new APS
            ' and crit rate.
            Form7OtherData.Label7.Text = Format(OD_ex_dps_m / 10000, "#.#####")
            Form7OtherData.Label8.Text = Format(OD_hitx_m, "#.##")
            Form7OtherData.Label10.Text = Format(OD_hitx_e / 10000, "#.#####")
        End If


    End Sub

End Module
