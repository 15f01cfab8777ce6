Public Class Form6DualQuestDialog

    ''' <summary>
    ''' Hands the attack speed % on to Form5DualWeapon through Form1Main.other_as_4dual; an entry
    ''' that is not a number is passed as 1000, which Butt_cal_Click skips.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If IsNumeric(Other_AS.Text) Then
            Form1Main.other_as_4dual = Other_AS.Text
        Else
            Form1Main.other_as_4dual = 1000
        End If
        Form5DualWeapon.Show()
        Me.Close()
    End Sub

End Class
