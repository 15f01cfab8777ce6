Public Class Form3Increment

    ''' <summary>
    ''' A box that does not hold a number is emptied, so Inc_Cal takes its default for it.
    ''' </summary>
    Private Sub Inc_TextChanged(sender As Object, e As EventArgs) Handles Inc_wp_APS.TextChanged, Inc_AS.TextChanged, Inc_ATT.TextChanged, Inc_CR.TextChanged, Inc_CD.TextChanged, Inc_DPH.TextChanged
        Dim box As TextBox = DirectCast(sender, TextBox)
        If Not IsNumeric(box.Text) Then
            box.Text = ""
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Inc_Cal()
    End Sub

End Class
