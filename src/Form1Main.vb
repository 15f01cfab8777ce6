' Gathers a character's base stats and the stats of an old and a new item, copies each textbox
' into a shared numeric field and reruns the calculations after every edit. Base-stat edits call
' Ori_Cal then New_Cal_1, while item edits and weapon-type choices call New_Cal_1 alone, the
' latter followed by update_Ori. Profiles are written to and read from an .ini file whose values
' are found by their position after splitting on spaces, so save_settings_Click,
' read_settings_Click and the auto-load in Form1_Load must agree on one layout. On load,
' Version.ini decides whether the opening dialog appears, and SysSetting.mo restores the dialog
' folder, skill mode, character tab and optionally a profile. The two skill-mode menu items are
' kept as an exclusive pair.
Imports System.IO

Partial Friend Class Form1Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents DH1_OWP As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton107 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton108 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton109 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton110 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton111 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton112 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton113 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton114 As System.Windows.Forms.RadioButton

    '技能选择时 Check 手动输入 和 菜单 互斥
    Private Sub menu_skill_hi_CheckedChanged(sender As Object, e As EventArgs) Handles menu_skill_hi.CheckedChanged
        ' Setting the partner's Checked raises its CheckedChanged, which sets this item to a value
        ' it already has, so no further event fires and the pair settles with exactly one item
        ' checked.
        If menu_skill_hi.Checked = True Then
            menu_skill_hp.Checked = False
        Else
            menu_skill_hp.Checked = True
        End If
        ClearSkillCheck(Me)
        ' Only this handler re-reads Ori_SK and recalculates, but a click on menu_skill_hp still
        ' gets here because that handler flips menu_skill_hi.
        Ori_Skill_TextChanged(Ori_SK, e)
    End Sub
    Private Sub menu_skill_hp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_skill_hp.CheckedChanged
        If menu_skill_hp.Checked = True Then
            menu_skill_hi.Checked = False
        Else
            menu_skill_hi.Checked = True
        End If
        ClearSkillCheck(Me)
    End Sub

    Private Sub save_settings_Click(sender As Object, e As EventArgs) Handles save_settings.Click
        Dim sfd As New SaveFileDialog
        Dim setting_path As String
        Dim f_Ori_DPS
        Dim f_Ori_ATT
        Dim f_Ori_Skill
        Dim f_Ori_APS
        Dim f_Ori_CR
        Dim f_Ori_CD
        ' The filter has an empty description and lists only *.ini files.
        sfd.Filter = "|*.ini"
        sfd.Title = "保存设置"
        sfd.InitialDirectory = setting_path_context
        ' The dialog result is not checked; on cancel FileName stays empty and the test below
        ' skips the write.
        sfd.ShowDialog()
        setting_path = sfd.FileName
        If setting_path <> "" Then
            ' Empty fields, and DPS text that is not a number, are written as 0 so that every value
            ' slot holds a number and the positional parse on loading never meets an empty piece.
            If IsNumeric(Ori_DPS.Text) Then f_Ori_DPS = Ori_DPS.Text Else f_Ori_DPS = 0
            If Ori_ATT.Text <> "" Then f_Ori_ATT = Ori_ATT.Text Else f_Ori_ATT = 0
            If Ori_SK.Text <> "" Then f_Ori_Skill = Ori_SK.Text Else f_Ori_Skill = 0
            If Ori_APS.Text <> "" Then f_Ori_APS = Ori_APS.Text Else f_Ori_APS = 0
            If Ori_CR.Text <> "" Then f_Ori_CR = Ori_CR.Text Else f_Ori_CR = 0
            If Ori_CD.Text <> "" Then f_Ori_CD = Ori_CD.Text Else f_Ori_CD = 0
            ' StreamWriter(path) replaces any existing file and writes UTF-8, which StreamReader
            ' reads back by default, so the Chinese labels survive the round trip.
            Dim sw As StreamWriter = New StreamWriter(setting_path)
            ' Each label and value is wrapped in single spaces, so splitting on " " puts the six
            ' values at pieces 2, 4, 6, 8, 10 and 12. For DPS 1500 and main stat 900 the pieces
            ' begin "", "原DPS=", "1500" plus newline, "原主属性=", "900" plus newline. A value
            ' containing a space would shift every later index. The flag line is found by its full
            ' label, not by position.
            sw.Write(" 原DPS= " & Convert.ToString(f_Ori_DPS) & Environment.NewLine & " 原主属性= " & Convert.ToString(f_Ori_ATT) & Environment.NewLine & " 原技能加成= " & Convert.ToString(f_Ori_Skill) & Environment.NewLine & " 原攻击次数/秒= " & Convert.ToString(f_Ori_APS) & Environment.NewLine & " 原暴击率= " & Convert.ToString(f_Ori_CR) & Environment.NewLine & " 原暴击伤害= " & Convert.ToString(f_Ori_CD) & Environment.NewLine & " ------------- " & Environment.NewLine & " 技能选择>手动输入= (true/false) " & Convert.ToString(menu_skill_hi.Checked) & Environment.NewLine)
            sw.Close()
        End If
    End Sub
    Private Sub read_settings_Click(sender As Object, e As EventArgs) Handles read_settings.Click
        Dim ofd As New OpenFileDialog
        Dim setting_path As String
        ofd.Filter = "|*.ini"
        ofd.Title = "读取设置"
        ofd.InitialDirectory = setting_path_context
        ofd.ShowDialog()
        setting_path = ofd.FileName
        If setting_path <> "" Then
            Dim sr As StreamReader = New StreamReader(setting_path)
            Dim chars As String = sr.ReadToEnd()
            sr.Close()
            ' Each assignment raises that textbox's TextChanged, so the shared values and both
            ' calculations refresh once per field in this order.
            Ori_DPS.Text = Convert.ToDouble(Split(chars, " ")(2))
            Ori_ATT.Text = Convert.ToDouble(Split(chars, " ")(4))
            Ori_SK.Text = Convert.ToDouble(Split(chars, " ")(6))
            Ori_APS.Text = Convert.ToDouble(Split(chars, " ")(8))
            Ori_CR.Text = Convert.ToDouble(Split(chars, " ")(10))
            Ori_CD.Text = Convert.ToDouble(Split(chars, " ")(12))
            ' The flag is whatever follows the full label text, e.g. "True" and a newline.
            menu_skill_hi.Checked = Convert.ToBoolean(Split(chars, "技能选择>手动输入= (true/false) ")(1))
            ' If menu_skill_hi was already unchecked, setting it to False again raises no event,
            ' so menu_skill_hp is checked here directly.
            If menu_skill_hi.Checked = False Then
                menu_skill_hp.Checked = True
            End If
        End If
    End Sub

    Friend WithEvents menu_settings As System.Windows.Forms.ToolStripMenuItem

    Private Sub menu_settings_Click(sender As Object, e As EventArgs) Handles menu_settings.Click
        Form2Settings.Show()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The six controls start disabled; nothing in this form enables them again.
        DH1_AS.Enabled = False
        DH1_N_AS.Enabled = False
        BB1_AS.Enabled = False
        BB1_N_AS.Enabled = False
        WZ1_AS.Enabled = False
        WZ1_N_AS.Enabled = False

        Dim Version As Double
        If My.Computer.FileSystem.FileExists("Version.ini") Then
            Dim sr As StreamReader = New StreamReader("Version.ini")
            Dim chars As String = sr.ReadToEnd()
            sr.Close()
            ' Version.ini uses the same space-separated layout, with the version at piece 2 and
            ' the startup flag at piece 4.
            Version = CDbl(Split(chars, " ")(2))
            msg_onstartup_trigger = CDbl(Split(chars, " ")(4))
        Else
            msg_onstartup_trigger = 0
            Version = 0
        End If
        ' The dialog is skipped only when the file gives flag 1 and version 2.1; a missing file
        ' yields 0 and 0, so the dialog appears.
        If msg_onstartup_trigger <> 1 Or Version <> 2.1 Then
            Form1_OpeningDialog.Show()
            Form1_OpeningDialog.TopMost = True
        End If

        If My.Computer.FileSystem.FileExists("SysSetting.mo") Then
            Dim sr_s As StreamReader = New StreamReader("SysSetting.mo")
            Dim char_s As String = sr_s.ReadToEnd()
            sr_s.Close()
            ' SysSetting.mo is split as in Form2Settings and only the odd pieces are read: 1 and 3
            ' the flag and folder for the dialogs, 5 and 7 the auto-load flag and profile path, 9 the
            ' manual-skill flag, 11 the saved character name. A file with fewer than 12 pieces
            ' throws here.
            Dim sys_values() As String = System.Text.RegularExpressions.Regex.Split(char_s, Form2Settings.SysSettingSplit)
            ' setting_path_context is the InitialDirectory used by both the save and the read
            ' dialogs.
            setting_path_context = sys_values(3)
            If CBool(sys_values(1)) = True Then
                If setting_path_context <> Nothing Then 'Null string Diff.
                End If
            End If

            ' Setting the flag here runs the mutual-exclusion handlers before the tab is chosen.
            menu_skill_hi.Checked = CBool(sys_values(9))
            Dim ch_saved_chartype As String = sys_values(11)
            ' Names map to tab indexes, e.g. "野蛮人" selects tab 1; an unknown or empty name selects
            ' tab 0. A change of tab raises SelectedIndexChanged and so runs TextBox_clc.
            Select Case ch_saved_chartype
                Case "巫医" 'Witch Doctor
                    Tab_Char_Select.SelectTab(3)
                Case "野蛮人" 'Barbarian
                    Tab_Char_Select.SelectTab(1)
                Case "秘术师" 'Wizard
                    Tab_Char_Select.SelectTab(4)
                Case "武僧" 'Monk
                    Tab_Char_Select.SelectTab(2)
                Case Else
                    Tab_Char_Select.SelectTab(0)
            End Select
            If menu_skill_hi.Checked = False Then
                menu_skill_hp.Checked = True
            End If

            ' Comparing a String with Nothing in VB treats Nothing as "", so both a missing and an
            ' empty path skip the auto-load.
            Dim ch_saved_profile As String = sys_values(7)
            If CBool(sys_values(5)) = True Then
                If ch_saved_profile <> Nothing Then
                    Dim sr As StreamReader = New StreamReader(ch_saved_profile)
                    Dim chars As String = sr.ReadToEnd()
                    sr.Close()
                    ' This repeats the parse in read_settings_Click but reads the flag first, so
                    ' the mode is set before the numeric fields trigger their recalculations. Any
                    ' change to the file layout has to be made here as well.
                    menu_skill_hi.Checked = Convert.ToBoolean(Split(chars, "技能选择>手动输入= (true/false) ")(1))
                    Ori_DPS.Text = Convert.ToDouble(Split(chars, " ")(2))
                    Ori_ATT.Text = Convert.ToDouble(Split(chars, " ")(4))
                    Ori_SK.Text = Convert.ToDouble(Split(chars, " ")(6))
                    Ori_APS.Text = Convert.ToDouble(Split(chars, " ")(8))
                    Ori_CR.Text = Convert.ToDouble(Split(chars, " ")(10))
                    Ori_CD.Text = Convert.ToDouble(Split(chars, " ")(12))
                    If menu_skill_hi.Checked = False Then
                        menu_skill_hp.Checked = True
                    End If
                End If
            End If
        Else
            ' Without SysSetting.mo the form keeps its designer defaults apart from checking
            ' menu_skill_hp, and the rest of the load is skipped.
            menu_skill_hp.Checked = True 'if SysSetting is not exsit => default setting
            Return
        End If

    End Sub

    ''' <summary>
    ''' Inc_Cal runs before Form3Increment is shown, so its results exist when the form appears.
    ''' </summary>
    Private Sub Menu_func_inc_Click(sender As Object, e As EventArgs) Handles Menu_func_inc.Click
        Inc_Cal()
        Form3Increment.Show()
    End Sub
    Private Sub Menu_func_dualwp_Click(sender As Object, e As EventArgs) Handles menu_func_dualwp.Click
        ' DefaultButton2 makes "No" the default, so pressing Enter takes the Form5DualWeapon path.
        Dim answer As MsgBoxResult = MsgBox("现有武器是否为双持？", MsgBoxStyle.YesNo Or MsgBoxStyle.Information Or MsgBoxStyle.DefaultButton2, "确认")
        ' dualwp_opened_from records which path opened the follow-up form: 0 after "Yes", 1 after
        ' "No", and 2 from Menu_func_1to2_Click.
        If answer = MsgBoxResult.Yes Then
            dualwp_opened_from = 0
            Form6DualQuestDialog.Show()
        Else
            dualwp_opened_from = 1
            Form5DualWeapon.Show()
        End If
    End Sub
    ''' <summary>
    ''' Sets the same shared field as Menu_func_dualwp_Click before opening Form5DualWeapon, so that
    ''' form can tell the two entry paths apart.
    ''' </summary>
    Private Sub Menu_func_1to2_Click(sender As Object, e As EventArgs) Handles menu_func_1to2.Click
        dualwp_opened_from = 2
        Form5DualWeapon.Show()
    End Sub


    Private Sub Menu_func_others_Click(sender As Object, e As EventArgs) Handles menu_func_others.Click
        Form7OtherData.Show()
    End Sub

    Private Sub Menu_Help_Click(sender As Object, e As EventArgs) Handles Menu_Help.Click
        Form4Help.Show()
    End Sub

    ''' <summary>
    ''' A single handler covers the character tabs and the three item tab sets; any tab change runs
    ''' TextBox_clc on the whole form.
    ''' </summary>
    Private Sub Tab_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Tab_Char_Select.SelectedIndexChanged, Tab_DH_Item.SelectedIndexChanged, Tab_BB_item.SelectedIndexChanged, Tab_WZ_Item.SelectedIndexChanged
        TextBox_clc(Me)
    End Sub

    ''' <summary>
    ''' Unlike the other base-stat handlers, non-numeric text is left in the box here; only the
    ''' shared value falls back to 0.
    ''' </summary>
    Private Sub Ori_DPS_TextChanged(sender As Object, e As EventArgs) Handles Ori_DPS.TextChanged
        If IsNumeric(Ori_DPS.Text) Then
            Ori_DPS_V = Ori_DPS.Text
        Else
            Ori_DPS_V = 0
        End If
        Ori_Cal()
        New_Cal_1()
    End Sub
    ''' <summary>
    ''' Blanking the text raises TextChanged again; the nested call finds empty text, assigns 0 and
    ''' recalculates, and stops because setting "" on an empty box raises no further event.
    ''' </summary>
    Private Sub Ori_Att_TextChanged(sender As Object, e As EventArgs) Handles Ori_ATT.TextChanged
        If IsNumeric(Ori_ATT.Text) Then
            Ori_ATT_V = Ori_ATT.Text
        Else
            Ori_ATT.Text = ""
            Ori_ATT_V = 0
        End If
        Ori_Cal()
        New_Cal_1()
    End Sub
    Private Sub Ori_APS_TextChanged(sender As Object, e As EventArgs) Handles Ori_APS.TextChanged
        If IsNumeric(Ori_APS.Text) Then
            Ori_APS_V = Ori_APS.Text
        Else
            Ori_APS.Text = ""
            Ori_APS_V = 0
        End If
        Ori_Cal()
        New_Cal_1()
    End Sub
    Private Sub Ori_CR_TextChanged(sender As Object, e As EventArgs) Handles Ori_CR.TextChanged
        If IsNumeric(Ori_CR.Text) Then
            Ori_CR_V = Ori_CR.Text
        Else
            Ori_CR.Text = ""
            Ori_CR_V = 0
        End If
        Ori_Cal()
        New_Cal_1()
    End Sub
    Private Sub Ori_CD_TextChanged(sender As Object, e As EventArgs) Handles Ori_CD.TextChanged
        If IsNumeric(Ori_CD.Text) Then
            Ori_CD_V = Ori_CD.Text
        Else
            Ori_CD.Text = ""
            Ori_CD_V = 0
        End If
        Ori_Cal()
        New_Cal_1()
    End Sub
    Private Sub Ori_Skill_TextChanged(sender As Object, e As EventArgs) Handles Ori_SK.TextChanged
        If IsNumeric(Ori_SK.Text) Then
            Ori_SK_V = Ori_SK.Text
        Else
            Ori_SK.Text = ""
            Ori_SK_V = 0
        End If
        Ori_Cal()
        New_Cal_1()
    End Sub

    ''' <summary>
    ''' These clicks only record the character and item kind in shared fields; no calculation runs.
    ''' </summary>
    Private Sub DH_Click(sender As Object, e As EventArgs) Handles DH.Click
        char_type = "DH"
    End Sub
    Private Sub DH_wptype_wp_Click(sender As Object, e As EventArgs) Handles DH_wptype_wp.Click
        item_type = "weapon"
    End Sub
    Private Sub DH_wptype_nwp_Click(sender As Object, e As EventArgs) Handles DH_wptype_nwp.Click
        item_type = "non-weapon"
    End Sub

    ''' <summary>
    ''' A radio change raises CheckedChanged on both the button losing and the one gaining the
    ''' check; the Checked test keeps only the new choice, whose caption becomes old_wp_type.
    ''' </summary>
    Private Sub DH_OWP_CheckedChanged(sender As Object, e As EventArgs) Handles _
    RadioButton1.CheckedChanged, RadioButton8.CheckedChanged,
    RadioButton9.CheckedChanged, RadioButton10.CheckedChanged, RadioButton5.CheckedChanged,
    RadioButton4.CheckedChanged, RadioButton3.CheckedChanged, RadioButton2.CheckedChanged
        Dim OWPbutton As System.Windows.Forms.RadioButton = DirectCast(sender, System.Windows.Forms.RadioButton)
        If OWPbutton.Checked = True Then
            old_wp_type = OWPbutton.Text
            New_Cal_1()
            update_Ori()
        End If
    End Sub
    ''' <summary>
    ''' The same pattern for the new weapon, storing the caption in new_wp_type.
    ''' </summary>
    Private Sub DH_NWP_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton75.CheckedChanged, _
    RadioButton61.CheckedChanged, RadioButton62.CheckedChanged, RadioButton76.CheckedChanged, RadioButton77.CheckedChanged,
    RadioButton78.CheckedChanged, RadioButton79.CheckedChanged, RadioButton80.CheckedChanged, RadioButton81.CheckedChanged
        Dim NWPbutton As System.Windows.Forms.RadioButton = DirectCast(sender, System.Windows.Forms.RadioButton)
        If NWPbutton.Checked = True Then
            new_wp_type = NWPbutton.Text
            New_Cal_1()
            update_Ori()
        End If
    End Sub

    ''' <summary>
    ''' Old-item fields feed the old_*_v values and run only New_Cal_1, leaving the base-stat result
    ''' from Ori_Cal as it is.
    ''' </summary>
    Private Sub DH_DMG1_TextChanged(sender As Object, e As EventArgs) Handles DH_DMG1.TextChanged
        If IsNumeric(DH_DMG1.Text) Then
            old_dmg1_v = DH_DMG1.Text
        Else
            DH_DMG1.Text = ""
            old_dmg1_v = 0
        End If
        New_Cal_1()
    End Sub
    Private Sub DH_DMG2_TextChanged(sender As Object, e As EventArgs) Handles DH_DMG2.TextChanged
        If IsNumeric(DH_DMG2.Text) Then
            old_dmg2_v = DH_DMG2.Text
        Else
            DH_DMG2.Text = ""
            old_dmg2_v = 0
        End If
        New_Cal_1()
    End Sub
    Private Sub DH_APS_TextChanged(sender As Object, e As EventArgs) Handles DH_APS.TextChanged
        If IsNumeric(DH_APS.Text) Then
            old_aps_v = DH_APS.Text
        Else
            DH_APS.Text = ""
            old_aps_v = 0
        End If
        New_Cal_1()
    End Sub
    Private Sub DH_CR_TextChanged(sender As Object, e As EventArgs) Handles DH_CR.TextChanged
        If IsNumeric(DH_CR.Text) Then
            old_cr_v = DH_CR.Text
        Else
            DH_CR.Text = ""
            old_cr_v = 0
        End If
        New_Cal_1()
    End Sub
    Private Sub DH_CD_TextChanged(sender As Object, e As EventArgs) Handles DH_CD.TextChanged
        If IsNumeric(DH_CD.Text) Then
            old_cd_v = DH_CD.Text
        Else
            DH_CD.Text = ""
            old_cd_v = 0
        End If
        New_Cal_1()
    End Sub
    Private Sub DH_ATT_TextChanged(sender As Object, e As EventArgs) Handles DH_ATT.TextChanged
        If IsNumeric(DH_ATT.Text) Then
            old_att_v = DH_ATT.Text
        Else
            DH_ATT.Text = ""
            old_att_v = 0
        End If
        New_Cal_1()
    End Sub

    ''' <summary>
    ''' New-item fields mirror the old-item handlers but feed the new_*_v values.
    ''' </summary>
    Private Sub DH_N_DMG1_TextChanged(sender As Object, e As EventArgs) Handles DH_N_DMG1.TextChanged
        If IsNumeric(DH_N_DMG1.Text) Then
            new_dmg1_v = DH_N_DMG1.Text
        Else
            DH_N_DMG1.Text = ""
            new_dmg1_v = 0
        End If
        New_Cal_1()
    End Sub
    Private Sub DH_N_DMG2_TextChanged(sender As Object, e As EventArgs) Handles DH_N_DMG2.TextChanged
        If IsNumeric(DH_N_DMG2.Text) Then
            new_dmg2_v = DH_N_DMG2.Text
        Else
            DH_N_DMG2.Text = ""
            new_dmg2_v = 0
        End If
        New_Cal_1()
    End Sub
    Private Sub DH_N_APS_TextChanged(sender As Object, e As EventArgs) Handles DH_N_APS.TextChanged
        If IsNumeric(DH_N_APS.Text) Then
            new_aps_v = DH_N_APS.Text
        Else
            DH_N_APS.Text = ""
            new_aps_v = 0
        End If
        New_Cal_1()
    End Sub
    Private Sub DH_N_CR_TextChanged(sender As Object, e As EventArgs) Handles DH_N_CR.TextChanged
        If IsNumeric(DH_N_CR.Text) Then
            new_cr_v = DH_N_CR.Text
        Else
            DH_N_CR.Text = ""
            new_cr_v = 0
        End If
        New_Cal_1()
    End Sub
    Private Sub DH_N_CD_TextChanged(sender As Object, e As EventArgs) Handles DH_N_CD.TextChanged
        If IsNumeric(DH_N_CD.Text) Then
            new_cd_v = DH_N_CD.Text
        Else
            DH_N_CD.Text = ""
            new_cd_v = 0
        End If
        New_Cal_1()
    End Sub
    Private Sub DH_N_ATT_TextChanged(sender As Object, e As EventArgs) Handles DH_N_ATT.TextChanged
        If IsNumeric(DH_N_ATT.Text) Then
            new_att_v = DH_N_ATT.Text
        Else
            DH_N_ATT.Text = ""
            new_att_v = 0
        End If
        New_Cal_1()
    End Sub

End Class
