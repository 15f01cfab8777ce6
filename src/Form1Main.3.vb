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
