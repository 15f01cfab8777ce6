Public Class Form1_OpeningDialog

    ''' <summary>
    ''' With the check box ticked, Version.ini is written in the "label= value" layout that
    ''' Form1_Load splits on spaces: piece 2 the version, piece 4 the start-up flag.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If CheckBox1.Checked = True Then
            My.Computer.FileSystem.WriteAllText("Version.ini", " 版本= 2.1" & Environment.NewLine & " 启动时不再显示= 1" & Environment.NewLine, False)
        End If
        Me.Close()
    End Sub

End Class
