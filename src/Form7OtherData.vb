''' <summary>
''' Stores the seconds typed in OD_sec in x_sec, then runs OtherData_Cal.
''' </summary>
Public Class Form7OtherData
    '''<summary>秒数，OtherData_Cal 读取</summary>
    Public x_sec As Double

    Private Sub Butt_cal_Click(sender As Object, e As EventArgs) Handles Butt_cal.Click
        ' Val keeps leading digits and yields 0 for text without any.
        x_sec = Val(OD_sec.Text)
        OtherData_Cal()
    End Sub

End Class
