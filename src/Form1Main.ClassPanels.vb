' Keeps a set of shared form fields in step with the Demon Hunter, Wizard and Barbarian input
' panels, and reruns New_Cal_1 after every edit. Each text handler checks its box with IsNumeric
' and then does one of two things: it copies a valid entry into an old_* or new_* field, or it
' empties the box and stores 0. Radio-button handlers store the selected button's Text in
' old_wp_type or new_wp_type and also call update_Ori. Skill check boxes call update_Ori only
' while menu_skill_hp is checked. Each APS box enables or disables its panel's AS boxes. Every
' panel writes the same fields, so New_Cal_1 works from whichever box changed last, whatever panel
' it sits on.
Partial Friend Class Form1Main
	Inherits System.Windows.Forms.Form

#Region "Demon Hunter"

	''' <summary>
	''' Checking and unchecking both raise CheckedChanged, so a toggle in either direction
	''' recalculates. update_Ori runs before New_Cal_1, and only while menu_skill_hp is checked, so
	''' the recalculation sees anything update_Ori changed. With the menu item unchecked, only
	''' New_Cal_1 runs.
	''' </summary>
	Private Sub DH_SK1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles DH_SK1.CheckedChanged
		If (menu_skill_hp.Checked = True) Then update_Ori()
		New_Cal_1()
	End Sub

	''' <summary>
	''' Same order as DH_SK1: the optional update_Ori comes first, then New_Cal_1.
	''' </summary>
	Private Sub DH_SK2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles DH_SK2.CheckedChanged
		If (menu_skill_hp.Checked = True) Then update_Ori()
		New_Cal_1()
	End Sub

	''' <summary>
	''' Same order as DH_SK1: the optional update_Ori comes first, then New_Cal_1.
	''' </summary>
	Private Sub DH_SK3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles DH_SK3.CheckedChanged
		If (menu_skill_hp.Checked = True) Then update_Ori()
		New_Cal_1()
	End Sub

	''' <summary>
	''' RadioButton107 to RadioButton114 (DH1_OWP) and RadioButton115 to RadioButton125 (GroupBox10)
	''' are also handled by BB1_OWP_CheckedChanged, which writes old_wp_type. Every change in these
	''' groups runs both handlers, so new_wp_type and old_wp_type get the same text and New_Cal_1
	''' runs once per handler.
	''' </summary>
	Private Sub DH1_OWP_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton107.CheckedChanged, RadioButton114.CheckedChanged, RadioButton113.CheckedChanged, RadioButton112.CheckedChanged, RadioButton111.CheckedChanged, RadioButton110.CheckedChanged, RadioButton109.CheckedChanged, RadioButton108.CheckedChanged, RadioButton115.CheckedChanged, RadioButton116.CheckedChanged, RadioButton117.CheckedChanged, RadioButton118.CheckedChanged, RadioButton119.CheckedChanged, RadioButton120.CheckedChanged, RadioButton121.CheckedChanged, RadioButton122.CheckedChanged, RadioButton123.CheckedChanged, RadioButton124.CheckedChanged, RadioButton125.CheckedChanged
		' CType would throw InvalidCastException if this handler were wired to a control that is
		' not a RadioButton; every sender in the Handles list is one.
		Dim radiobox As RadioButton = CType(sender, RadioButton)
		' A selection change raises CheckedChanged twice: once on the button losing the check and
		' once on the one gaining it. This test skips the first, so new_wp_type only ever takes
		' the newly selected text.
		If radiobox.Checked Then
			new_wp_type = radiobox.Text
			New_Cal_1()
			' Here update_Ori follows New_Cal_1, the reverse of the order used by the skill
			' handlers.
			update_Ori()
		End If
	End Sub
	''' <summary>
	''' A numeric APS entry enables DH1_AS and DH1_N_AS. Anything else empties the box, stores 0 in
	''' old_aps1_v and disables both. Disabling leaves their text, old_as_v and new_as_v untouched,
	''' so New_Cal_1 still receives those values.
	''' </summary>
	Private Sub DH1_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_APS.TextChanged
		If IsNumeric(DH1_APS.Text) Then
			old_aps1_v = DH1_APS.Text
			DH1_AS.Enabled = True
			DH1_N_AS.Enabled = True
		Else
			' Setting Text to an empty string raises TextChanged again. This handler therefore
			' runs nested with an empty box, which IsNumeric rejects, and New_Cal_1 runs inside
			' that nested call as well as after it.
			DH1_APS.Text = ""
			old_aps1_v = 0
			DH1_AS.Enabled = False
			DH1_N_AS.Enabled = False
		End If
		New_Cal_1()
	End Sub
	''' <summary>
	''' Every text handler below follows this pattern. Accepted text is assigned straight to the
	''' field, relying on VB's implicit conversion. Rejected text empties the whole box instead of
	''' restoring the last valid value. For example, typing "a" after "12" gives "12a", which clears
	''' the box and sets old_dmg1_v to 0.
	''' </summary>
	Private Sub DH1_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_DMG1.TextChanged
		If IsNumeric(DH1_DMG1.Text) Then
			old_dmg1_v = DH1_DMG1.Text
		Else
			DH1_DMG1.Text = ""
			old_dmg1_v = 0
		End If
		New_Cal_1()
	End Sub
	''' <summary>
	''' old_dmg2_v is also written by the WZ, WZ1, BB and BB1 DMG2 boxes, so the last of them edited
	''' decides the value.
	''' </summary>
	Private Sub DH1_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_DMG2.TextChanged
		If IsNumeric(DH1_DMG2.Text) Then
			old_dmg2_v = DH1_DMG2.Text
		Else
			DH1_DMG2.Text = ""
			old_dmg2_v = 0
		End If
		New_Cal_1()
	End Sub
	''' <summary>
	''' old_as_v is also written by WZ1_AS and BB1_AS. The user can only edit DH1_AS while DH1_APS
	''' holds a number, because DH1_APS_TextChanged disables it otherwise.
	''' </summary>
	Private Sub DH1_AS_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_AS.TextChanged
		If IsNumeric(DH1_AS.Text) Then
			old_as_v = DH1_AS.Text
		Else
			DH1_AS.Text = ""
			old_as_v = 0
		End If
		New_Cal_1()
	End Sub
	''' <summary>
	''' old_cr_v is also written by the CR boxes on the WZ, WZ1, BB and BB1 panels.
	''' </summary>
	Private Sub DH1_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_CR.TextChanged
		If IsNumeric(DH1_CR.Text) Then
			old_cr_v = DH1_CR.Text
		Else
			DH1_CR.Text = ""
			old_cr_v = 0
		End If
		New_Cal_1()
	End Sub
	''' <summary>
	''' old_cd_v is also written by the CD boxes on the WZ, WZ1, BB and BB1 panels.
	''' </summary>
	Private Sub DH1_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_CD.TextChanged
		If IsNumeric(DH1_CD.Text) Then
			old_cd_v = DH1_CD.Text
		Else
			DH1_CD.Text = ""
			old_cd_v = 0
		End If
		New_Cal_1()
	End Sub
	''' <summary>
	''' old_att_v is also written by the ATT boxes on the WZ, WZ1, BB and BB1 panels.
	''' </summary>
	Private Sub DH1_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_ATT.TextChanged
		If IsNumeric(DH1_ATT.Text) Then
			old_att_v = DH1_ATT.Text
		Else
			DH1_ATT.Text = ""
			old_att_v = 0
		End If
		New_Cal_1()
	End Sub


	''' <summary>
	''' The N_ boxes fill the new_* fields that pair with the old_* fields above. When an N_ box is
	''' rejected, New_Cal_1 runs with 0 in that field, not with the matching old value.
	''' </summary>
	Private Sub DH1_N_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_N_DMG1.TextChanged
		If IsNumeric(DH1_N_DMG1.Text) Then
			new_dmg1_v = DH1_N_DMG1.Text
		Else
			DH1_N_DMG1.Text = ""
			new_dmg1_v = 0
		End If
		New_Cal_1()
	End Sub
	''' <summary>
	''' new_dmg2_v is also written by the WZ, WZ1 and BB N_DMG2 boxes.
	''' </summary>
	Private Sub DH1_N_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_N_DMG2.TextChanged
		If IsNumeric(DH1_N_DMG2.Text) Then
			new_dmg2_v = DH1_N_DMG2.Text
		Else
			DH1_N_DMG2.Text = ""
			new_dmg2_v = 0
		End If
		New_Cal_1()

	End Sub
	''' <summary>
	''' The user can only edit DH1_N_AS while DH1_APS holds a number. A value entered earlier stays
	''' in new_as_v even after the box is disabled.
	''' </summary>
	Private Sub DH1_N_AS_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_N_AS.TextChanged
		If IsNumeric(DH1_N_AS.Text) Then
			new_as_v = DH1_N_AS.Text
		Else
			DH1_N_AS.Text = ""
			new_as_v = 0
		End If
		New_Cal_1()

	End Sub
	''' <summary>
	''' new_cr_v is also written by the WZ, WZ1 and BB N_CR boxes.
	''' </summary>
	Private Sub DH1_N_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_N_CR.TextChanged
		If IsNumeric(DH1_N_CR.Text) Then
			new_cr_v = DH1_N_CR.Text
		Else
			DH1_N_CR.Text = ""
			new_cr_v = 0
		End If
		New_Cal_1()

	End Sub
	''' <summary>
	''' new_cd_v is also written by the WZ, WZ1 and BB N_CD boxes.
	''' </summary>
	Private Sub DH1_N_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_N_CD.TextChanged
		If IsNumeric(DH1_N_CD.Text) Then
			new_cd_v = DH1_N_CD.Text
		Else
			DH1_N_CD.Text = ""
			new_cd_v = 0
		End If
		New_Cal_1()

	End Sub
	''' <summary>
	''' new_att_v is also written by the WZ, WZ1 and BB N_ATT boxes.
	''' </summary>
	Private Sub DH1_N_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles DH1_N_ATT.TextChanged
		If IsNumeric(DH1_N_ATT.Text) Then
			new_att_v = DH1_N_ATT.Text
		Else
			DH1_N_ATT.Text = ""
			new_att_v = 0
		End If
		New_Cal_1()

	End Sub
#End Region

#Region "Wizard"
	''' <summary>
	''' The Wizard panel writes the same old_* fields as the Demon Hunter panel. Editing WZ_DMG1
	''' therefore replaces whatever DH1_DMG1 last stored before New_Cal_1 runs.
	''' </summary>
	Private Sub WZ_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_DMG1.TextChanged
		If IsNumeric(WZ_DMG1.Text) Then
			old_dmg1_v = WZ_DMG1.Text
		Else
			WZ_DMG1.Text = ""
			old_dmg1_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_DMG2.TextChanged
		If IsNumeric(WZ_DMG2.Text) Then
			old_dmg2_v = WZ_DMG2.Text
		Else
			WZ_DMG2.Text = ""
			old_dmg2_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' WZ_APS writes old_aps_v, not old_aps1_v, and has no AS boxes to enable or disable. The WZ1,
	''' DH1 and BB1 panels use old_aps1_v instead.
	''' </summary>
	Private Sub WZ_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_APS.TextChanged
		If IsNumeric(WZ_APS.Text) Then
			old_aps_v = WZ_APS.Text
		Else
			WZ_APS.Text = ""
			old_aps_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_CR.TextChanged
		If IsNumeric(WZ_CR.Text) Then
			old_cr_v = WZ_CR.Text
		Else
			WZ_CR.Text = ""
			old_cr_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_CD.TextChanged
		If IsNumeric(WZ_CD.Text) Then
			old_cd_v = WZ_CD.Text
		Else
			WZ_CD.Text = ""
			old_cd_v = 0
		End If
		New_Cal_1()

	End Sub
	''' <summary>
	''' Empty or non-numeric text stores 0 in old_att_v, and New_Cal_1 runs with that 0.
	''' </summary>
	Private Sub WZ_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_ATT.TextChanged
		If IsNumeric(WZ_ATT.Text) Then
			old_att_v = WZ_ATT.Text
		Else
			WZ_ATT.Text = ""
			old_att_v = 0
		End If
		New_Cal_1()

	End Sub
	''' <summary>
	''' Writes new_dmg1_v, the field that DH1_N_DMG1 and the other N_DMG1 boxes also fill.
	''' </summary>
	Private Sub WZ_N_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_N_DMG1.TextChanged
		If IsNumeric(WZ_N_DMG1.Text) Then
			new_dmg1_v = WZ_N_DMG1.Text
		Else
			WZ_N_DMG1.Text = ""
			new_dmg1_v = 0
		End If
		New_Cal_1()

	End Sub

	Private Sub WZ_N_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_N_DMG2.TextChanged
		If IsNumeric(WZ_N_DMG2.Text) Then
			new_dmg2_v = WZ_N_DMG2.Text
		Else
			WZ_N_DMG2.Text = ""
			new_dmg2_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' new_aps_v pairs with the old_aps_v that WZ_APS writes. BB_N_APS is the only other handler
	''' here that sets it.
	''' </summary>
	Private Sub WZ_N_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_N_APS.TextChanged
		If IsNumeric(WZ_N_APS.Text) Then
			new_aps_v = WZ_N_APS.Text
		Else
			WZ_N_APS.Text = ""
			new_aps_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ_N_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_N_CR.TextChanged
		If IsNumeric(WZ_N_CR.Text) Then
			new_cr_v = WZ_N_CR.Text
		Else
			WZ_N_CR.Text = ""
			new_cr_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ_N_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_N_CD.TextChanged
		If IsNumeric(WZ_N_CD.Text) Then
			new_cd_v = WZ_N_CD.Text
		Else
			WZ_N_CD.Text = ""
			new_cd_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ_N_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ_N_ATT.TextChanged
		If IsNumeric(WZ_N_ATT.Text) Then
			new_att_v = WZ_N_ATT.Text
		Else
			WZ_N_ATT.Text = ""
			new_att_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' The Wizard skill toggles follow the same order as DH_SK1: the optional update_Ori, then
	''' New_Cal_1.
	''' </summary>
	Private Sub WZ_SK1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles WZ_SK1.CheckedChanged
		If (menu_skill_hp.Checked = True) Then update_Ori()
		New_Cal_1()
	End Sub

	Private Sub WZ_SK2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles WZ_SK2.CheckedChanged
		If (menu_skill_hp.Checked = True) Then update_Ori()
		New_Cal_1()
	End Sub

	Private Sub WZ_SK3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles WZ_SK3.CheckedChanged
		If (menu_skill_hp.Checked = True) Then update_Ori()
		New_Cal_1()
	End Sub

	''' <summary>
	''' WZ1_AS and WZ1_N_AS are gated the same way as in DH1_APS_TextChanged. old_aps1_v is shared
	''' with the DH1 and BB1 APS boxes.
	''' </summary>
	Private Sub WZ1_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_APS.TextChanged
		If IsNumeric(WZ1_APS.Text) Then
			old_aps1_v = WZ1_APS.Text
			WZ1_AS.Enabled = True
			WZ1_N_AS.Enabled = True
		Else
			WZ1_APS.Text = ""
			old_aps1_v = 0
			WZ1_AS.Enabled = False
			WZ1_N_AS.Enabled = False
		End If
		New_Cal_1()
	End Sub
	Private Sub WZ1_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_DMG1.TextChanged
		If IsNumeric(WZ1_DMG1.Text) Then
			old_dmg1_v = WZ1_DMG1.Text
		Else
			WZ1_DMG1.Text = ""
			old_dmg1_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ1_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_DMG2.TextChanged
		If IsNumeric(WZ1_DMG2.Text) Then
			old_dmg2_v = WZ1_DMG2.Text
		Else
			WZ1_DMG2.Text = ""
			old_dmg2_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' The user can only edit WZ1_AS while WZ1_APS holds a number. Disabling it does not reset
	''' old_as_v.
	''' </summary>
	Private Sub WZ1_AS_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_AS.TextChanged
		If IsNumeric(WZ1_AS.Text) Then
			old_as_v = WZ1_AS.Text
		Else
			WZ1_AS.Text = ""
			old_as_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ1_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_CR.TextChanged
		If IsNumeric(WZ1_CR.Text) Then
			old_cr_v = WZ1_CR.Text
		Else
			WZ1_CR.Text = ""
			old_cr_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ1_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_CD.TextChanged
		If IsNumeric(WZ1_CD.Text) Then
			old_cd_v = WZ1_CD.Text
		Else
			WZ1_CD.Text = ""
			old_cd_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ1_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_ATT.TextChanged
		If IsNumeric(WZ1_ATT.Text) Then
			old_att_v = WZ1_ATT.Text
		Else
			WZ1_ATT.Text = ""
			old_att_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' Writes the same new_dmg1_v as the DH1, WZ and BB N_DMG1 boxes.
	''' </summary>
	Private Sub WZ1_N_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_N_DMG1.TextChanged
		If IsNumeric(WZ1_N_DMG1.Text) Then
			new_dmg1_v = WZ1_N_DMG1.Text
		Else
			WZ1_N_DMG1.Text = ""
			new_dmg1_v = 0
		End If
		New_Cal_1()
	End Sub
	Private Sub WZ1_N_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_N_DMG2.TextChanged
		If IsNumeric(WZ1_N_DMG2.Text) Then
			new_dmg2_v = WZ1_N_DMG2.Text
		Else
			WZ1_N_DMG2.Text = ""
			new_dmg2_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' The user can only edit WZ1_N_AS while WZ1_APS holds a number. A value entered earlier stays
	''' in new_as_v.
	''' </summary>
	Private Sub WZ1_N_AS_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_N_AS.TextChanged
		If IsNumeric(WZ1_N_AS.Text) Then
			new_as_v = WZ1_N_AS.Text
		Else
			WZ1_N_AS.Text = ""
			new_as_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ1_N_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_N_CR.TextChanged
		If IsNumeric(WZ1_N_CR.Text) Then
			new_cr_v = WZ1_N_CR.Text
		Else
			WZ1_N_CR.Text = ""
			new_cr_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub WZ1_N_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_N_CD.TextChanged
		If IsNumeric(WZ1_N_CD.Text) Then
			new_cd_v = WZ1_N_CD.Text
		Else
			WZ1_N_CD.Text = ""
			new_cd_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' An empty or rejected entry leaves new_att_v at 0 when New_Cal_1 runs.
	''' </summary>
	Private Sub WZ1_N_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles WZ1_N_ATT.TextChanged
		If IsNumeric(WZ1_N_ATT.Text) Then
			new_att_v = WZ1_N_ATT.Text
		Else
			WZ1_N_ATT.Text = ""
			new_att_v = 0
		End If
		New_Cal_1()
	End Sub

#End Region

#Region "Barbarian"
	''' <summary>
	''' RadioButton35 to RadioButton45 set old_wp_type, while the BB_NWP group below sets
	''' new_wp_type. The Checked test stops the button losing its check from storing its own text.
	''' </summary>
	Private Sub BB_OWP_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton35.CheckedChanged, RadioButton36.CheckedChanged, RadioButton37.CheckedChanged, RadioButton38.CheckedChanged, RadioButton39.CheckedChanged, RadioButton40.CheckedChanged, RadioButton41.CheckedChanged, RadioButton42.CheckedChanged, RadioButton43.CheckedChanged, RadioButton44.CheckedChanged, RadioButton45.CheckedChanged
		Dim radiobox As RadioButton = CType(sender, RadioButton)
		If radiobox.Checked Then 'Only need to change once. 
			old_wp_type = radiobox.Text
			New_Cal_1()
			update_Ori()
		End If
	End Sub

	''' <summary>
	''' Picks the new weapon type for the BB panel from the BB_NWP buttons.
	''' </summary>
	Private Sub BB_NWP_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, RadioButton13.CheckedChanged, RadioButton14.CheckedChanged, RadioButton15.CheckedChanged, RadioButton16.CheckedChanged, RadioButton17.CheckedChanged, RadioButton18.CheckedChanged, RadioButton31.CheckedChanged
		Dim radiobox As RadioButton = CType(sender, RadioButton)
		If radiobox.Checked Then 'Only need to change once. - New weapon Type
			' new_wp_type is also written by DH1_OWP_CheckedChanged, so the last selection in
			' either group is the value New_Cal_1 uses.
			new_wp_type = radiobox.Text
			New_Cal_1()
			update_Ori()
		End If
	End Sub

	''' <summary>
	''' The BB panel writes the same old_* fields as the DH and WZ panels, so an edit here replaces
	''' their values.
	''' </summary>
	Private Sub BB_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_DMG1.TextChanged
		If IsNumeric(BB_DMG1.Text) Then
			old_dmg1_v = BB_DMG1.Text
		Else
			BB_DMG1.Text = ""
			old_dmg1_v = 0
		End If
		New_Cal_1()
	End Sub


	Private Sub BB_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_DMG2.TextChanged
		If IsNumeric(BB_DMG2.Text) Then
			old_dmg2_v = BB_DMG2.Text
		Else
			BB_DMG2.Text = ""
			old_dmg2_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' Like WZ_APS, this writes old_aps_v, not old_aps1_v, and gates no AS boxes.
	''' </summary>
	Private Sub BB_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_APS.TextChanged
		If IsNumeric(BB_APS.Text) Then
			old_aps_v = BB_APS.Text
		Else
			BB_APS.Text = ""
			old_aps_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub BB_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_CR.TextChanged
		If IsNumeric(BB_CR.Text) Then
			old_cr_v = BB_CR.Text
		Else
			BB_CR.Text = ""
			old_cr_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub BB_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_CD.TextChanged
		If IsNumeric(BB_CD.Text) Then
			old_cd_v = BB_CD.Text
		Else
			BB_CD.Text = ""
			old_cd_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub BB_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_ATT.TextChanged
		If IsNumeric(BB_ATT.Text) Then
			old_att_v = BB_ATT.Text
		Else
			BB_ATT.Text = ""
			old_att_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub BB_N_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_N_DMG1.TextChanged
		If IsNumeric(BB_N_DMG1.Text) Then
			new_dmg1_v = BB_N_DMG1.Text
		Else
			BB_N_DMG1.Text = ""
			new_dmg1_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub BB_N_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_N_DMG2.TextChanged
		If IsNumeric(BB_N_DMG2.Text) Then
			new_dmg2_v = BB_N_DMG2.Text
		Else
			BB_N_DMG2.Text = ""
			new_dmg2_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' Writes the same new_aps_v as WZ_N_APS.
	''' </summary>
	Private Sub BB_N_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_N_APS.TextChanged
		If IsNumeric(BB_N_APS.Text) Then
			new_aps_v = BB_N_APS.Text
		Else
			BB_N_APS.Text = ""
			new_aps_v = 0
		End If
		New_Cal_1()

	End Sub

	Private Sub BB_N_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_N_CR.TextChanged
		If IsNumeric(BB_N_CR.Text) Then
			new_cr_v = BB_N_CR.Text
		Else
			BB_N_CR.Text = ""
			new_cr_v = 0
		End If
		New_Cal_1()
	End Sub
	Private Sub BB_N_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_N_CD.TextChanged
		If IsNumeric(BB_N_CD.Text) Then
			new_cd_v = BB_N_CD.Text
		Else
			BB_N_CD.Text = ""
			new_cd_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub BB_N_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB_N_ATT.TextChanged
		If IsNumeric(BB_N_ATT.Text) Then
			new_att_v = BB_N_ATT.Text
		Else
			BB_N_ATT.Text = ""
			new_att_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' Like the other skill toggles, update_Ori runs first and only while menu_skill_hp is checked;
	''' New_Cal_1 then recalculates.
	''' </summary>
	Private Sub BB_SK1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles BB_SK1.CheckedChanged
		If (menu_skill_hp.Checked = True) Then update_Ori()
		New_Cal_1()
	End Sub

	Private Sub BB_SK2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles BB_SK2.CheckedChanged
		If (menu_skill_hp.Checked = True) Then update_Ori()
		New_Cal_1()
	End Sub

	Private Sub BB_SK3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles BB_SK3.CheckedChanged
		If (menu_skill_hp.Checked = True) Then update_Ori()
		New_Cal_1()
	End Sub

	''' <summary>
	''' The BB panel has a fourth skill box, handled in the same way as BB_SK1.
	''' </summary>
	Private Sub BB_SK4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles BB_SK4.CheckedChanged
		If (menu_skill_hp.Checked = True) Then update_Ori()
		New_Cal_1()
	End Sub

	''' <summary>
	''' Shares RadioButton107 to RadioButton125 (DH1_OWP and GroupBox10) with DH1_OWP_CheckedChanged.
	''' Both handlers recalculate and call update_Ori on every selection in those groups.
	''' </summary>
	Private Sub BB1_OWP_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton107.CheckedChanged, RadioButton114.CheckedChanged, RadioButton113.CheckedChanged, RadioButton112.CheckedChanged, RadioButton111.CheckedChanged, RadioButton110.CheckedChanged, RadioButton109.CheckedChanged, RadioButton108.CheckedChanged, RadioButton115.CheckedChanged, RadioButton116.CheckedChanged, RadioButton117.CheckedChanged, RadioButton118.CheckedChanged, RadioButton119.CheckedChanged, RadioButton120.CheckedChanged, RadioButton121.CheckedChanged, RadioButton122.CheckedChanged, RadioButton123.CheckedChanged, RadioButton124.CheckedChanged, RadioButton125.CheckedChanged
		Dim radiobox As RadioButton = CType(sender, RadioButton)
		If radiobox.Checked Then 'Only need to change once. 
			' old_wp_type is also set by RadioButton35 to RadioButton45 through
			' BB_OWP_CheckedChanged, so the latest selection in any of these groups wins.
			old_wp_type = radiobox.Text
			New_Cal_1()
			update_Ori()
		End If
	End Sub

	''' <summary>
	''' BB1_AS and BB1_N_AS are gated as in DH1_APS_TextChanged. old_aps1_v is shared with the DH1
	''' and WZ1 APS boxes.
	''' </summary>
	Private Sub BB1_APS_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB1_APS.TextChanged
		If IsNumeric(BB1_APS.Text) Then
			old_aps1_v = BB1_APS.Text
			BB1_AS.Enabled = True
			BB1_N_AS.Enabled = True
		Else
			BB1_APS.Text = ""
			old_aps1_v = 0
			BB1_AS.Enabled = False
			BB1_N_AS.Enabled = False
		End If
		New_Cal_1()
	End Sub

	Private Sub BB1_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB1_DMG1.TextChanged
		If IsNumeric(BB1_DMG1.Text) Then
			old_dmg1_v = BB1_DMG1.Text
		Else
			BB1_DMG1.Text = ""
			old_dmg1_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub BB1_DMG2_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB1_DMG2.TextChanged
		If IsNumeric(BB1_DMG2.Text) Then
			old_dmg2_v = BB1_DMG2.Text
		Else
			BB1_DMG2.Text = ""
			old_dmg2_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' The user can only edit BB1_AS while BB1_APS holds a number. The last value stays in old_as_v
	''' after the box is disabled.
	''' </summary>
	Private Sub BB1_AS_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB1_AS.TextChanged
		If IsNumeric(BB1_AS.Text) Then
			old_as_v = BB1_AS.Text
		Else
			BB1_AS.Text = ""
			old_as_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub BB1_CR_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB1_CR.TextChanged
		If IsNumeric(BB1_CR.Text) Then
			old_cr_v = BB1_CR.Text
		Else
			BB1_CR.Text = ""
			old_cr_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub BB1_CD_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB1_CD.TextChanged
		If IsNumeric(BB1_CD.Text) Then
			old_cd_v = BB1_CD.Text
		Else
			BB1_CD.Text = ""
			old_cd_v = 0
		End If
		New_Cal_1()
	End Sub

	Private Sub BB1_ATT_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB1_ATT.TextChanged
		If IsNumeric(BB1_ATT.Text) Then
			old_att_v = BB1_ATT.Text
		Else
			BB1_ATT.Text = ""
			old_att_v = 0
		End If
		New_Cal_1()
	End Sub

	''' <summary>
	''' Writes the same new_dmg1_v as DH1_N_DMG1, WZ_N_DMG1, WZ1_N_DMG1 and BB_N_DMG1.
	''' </summary>
	Private Sub BB1_N_DMG1_TextChanged(sender As System.Object, e As System.EventArgs) Handles BB1_N_DMG1.TextChanged
		If IsNumeric(BB1_N_DMG1.Text) Then
			new_dmg1_v = BB1_N_DMG1.Text
		Else
			BB1_N_DMG1.Text = ""
			new_dmg1_v = 0
		End If
		New_Cal_1()
	End Sub

#End Region

End Class
