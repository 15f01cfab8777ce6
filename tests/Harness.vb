<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts the main window afresh in a new temporary working folder, as a user starts the
''' program there.
''' </summary>
Friend Module Harness

    Friend Sub StartMain()
        My.Forms.Form1Main = Nothing
        My.Forms.Form1_OpeningDialog = Nothing
        My.Forms.Form2Settings = Nothing
        My.Forms.Form3Increment = Nothing
        My.Forms.Form5DualWeapon = Nothing
        My.Forms.Form6DualQuestDialog = Nothing
        My.Forms.Form7OtherData = Nothing
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Form1Main.Show()
    End Sub

    ''' <summary>DPS 10000, ATT 100, APS 2, CR 50, CD 100: DPH 10000 / (2 × 2 × 1.5) = 1666.67.</summary>
    Friend Sub EnterStats(Optional ByVal skill As String = "0")
        Form1Main.Ori_DPS.Text = "10000"
        Form1Main.Ori_ATT.Text = "100"
        Form1Main.Ori_APS.Text = "2"
        Form1Main.Ori_CR.Text = "50"
        Form1Main.Ori_CD.Text = "100"
        Form1Main.Ori_SK.Text = skill
    End Sub

    Private WithEvents DialogTimer As New Timer With {.Interval = 500}
    Private dialog_answer As String

    ''' <summary>Enters the file name in the next file dialog and confirms it, as a user does.</summary>
    Friend Sub AnswerFileDialog(ByVal name As String)
        dialog_answer = name
        DialogTimer.Start()
    End Sub

    Private Sub DialogTimer_Tick(sender As Object, e As EventArgs) Handles DialogTimer.Tick
        DialogTimer.Stop()
        ' Mono's file dialog is a form of its own; its file-name box is the combo box at tab index 1.
        Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        For Each c As Control In dialog.Controls
            If TypeOf c Is ComboBox AndAlso c.TabIndex = 1 Then c.Text = dialog_answer
        Next
        dialog.AcceptButton.PerformClick()
    End Sub

End Module
