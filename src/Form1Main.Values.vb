Partial Friend Class Form1Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each value stays 0 until its box holds a number, so New_Cal_1 sees 0 for a blank or rejected
    ''' entry.
    ''' </summary>
    Public new_dmg2_v As Double
    Public new_cr_v As Double
    Public new_cd_v As Double
    Public new_att_v As Double
    Public new_as_v As Double
    Public new_dmg1_v, new_aps_v As Double
    Public old_dmg1_v, old_dmg2_v, old_aps_v, old_aps1_v, old_as_v, old_cr_v, old_cd_v, old_att_v As Double
    Public Ori_DPS_V, Ori_ATT_V, Ori_SK_V, Ori_APS_V, Ori_CR_V, Ori_CD_V As Double
    ''' <summary>
    ''' Weapon types are the captions of the chosen radio buttons; dualwp_opened_from records which
    ''' menu path opened Form5DualWeapon (see Menu_func_dualwp_Click).
    ''' </summary>
    Public old_wp_type, new_wp_type, char_type, item_type As String
    Public dualwp_opened_from As Integer
    Public msg_onstartup_trigger As Double
    ''' <summary>
    ''' Attack speed % of the rest of the gear, set by Form6DualQuestDialog. 1000 stands for "not
    ''' given", which Form5DualWeapon skips.
    ''' </summary>
    Public other_as_4dual As Double = 1000
    ''' <summary>Default folder of the save and read dialogs.</summary>
    Public setting_path_context As String

    ''' <summary>
    ''' Index of the item tab of the class shown in Tab_Char_Select: 0 is 武器, 1 is 非武器.
    ''' </summary>
    Friend Function ShownItemTabIndex() As Integer
        Return Choose(Tab_Char_Select.SelectedIndex + 1, Tab_DH_Item, Tab_BB_item, Tab_MK_Item, Tab_WD_Item, Tab_WZ_Item).SelectedIndex
    End Function

    ''' <summary>
    ''' Unchecks every skill check box under ctrl, the form itself when called with Me.
    ''' </summary>
    Friend Sub ClearSkillCheck(ByVal ctrl As Control)
        For Each c As Control In ctrl.Controls
            If TypeOf c Is CheckBox Then
                CType(c, CheckBox).Checked = False
            Else
                ClearSkillCheck(c)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Empties the item boxes of the character panels under ctrl. The panels share the old_ and new_
    ''' fields, and each emptied box sets its field back to 0. The original stats in GroupBox1 stay.
    ''' </summary>
    Friend Sub TextBox_clc(ByVal ctrl As Control)
        For Each c As Control In ctrl.Controls
            If TypeOf c Is TextBox Then
                c.Text = ""
            ElseIf c IsNot GroupBox1 Then
                TextBox_clc(c)
            End If
        Next
    End Sub

    Private Sub BB1_N_DMG2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BB1_N_DMG2.TextChanged
        If IsNumeric(BB1_N_DMG2.Text) = True Then
            ' Converts the text to Double implicitly, which is safe once IsNumeric has accepted
            ' it.
            new_dmg2_v = BB1_N_DMG2.Text
        Else
            ' Assigning Text raises TextChanged again. The empty string is not numeric, so this
            ' handler runs once more, sets the value to 0 and recalculates, then stops because the
            ' text no longer changes.
            BB1_N_DMG2.Text = ""
            new_dmg2_v = 0
        End If
        Call New_Cal_1()
    End Sub

    Private Sub BB1_N_AS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BB1_N_AS.TextChanged
        If IsNumeric(BB1_N_AS.Text) = True Then
            new_as_v = BB1_N_AS.Text
        Else
            BB1_N_AS.Text = ""
            new_as_v = 0
        End If
        Call New_Cal_1()
    End Sub

    Private Sub BB1_N_CR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BB1_N_CR.TextChanged
        If IsNumeric(BB1_N_CR.Text) = True Then
            new_cr_v = BB1_N_CR.Text
        Else
            BB1_N_CR.Text = ""
            new_cr_v = 0
        End If
        Call New_Cal_1()
    End Sub

    Private Sub BB1_N_CD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BB1_N_CD.TextChanged
        If IsNumeric(BB1_N_CD.Text) = True Then
            new_cd_v = BB1_N_CD.Text
        Else
            BB1_N_CD.Text = ""
            new_cd_v = 0
        End If
        Call New_Cal_1()
    End Sub

    Private Sub BB1_N_ATT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BB1_N_ATT.TextChanged
        If IsNumeric(BB1_N_ATT.Text) = True Then
            new_att_v = BB1_N_ATT.Text
        Else
            BB1_N_ATT.Text = ""
            new_att_v = 0
        End If
        Call New_Cal_1()
    End Sub

End Class
