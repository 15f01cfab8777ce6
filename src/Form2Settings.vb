' Edits the SysSetting.mo settings file through this dialog and mirrors the choices onto
' Form1Main. Form2_Load splits the file with SysSettingSplit and fills the checkboxes, path boxes
' and radio buttons from the values at odd indices. setting_confirm_Click writes the same six
' label=%value% lines back in the same order, so the two methods must change together. The
' checkbox handlers enable or clear their path boxes, and the class radio handler keeps
' setting_char_type current. Two buttons fill the path boxes, one from a folder dialog and one
' from a file whose header is checked.
Imports System.IO
Partial Public Class Form2Settings
    ''' <summary>
    ''' Holds the Text of the class radio button that was checked last. It is filled by
    ''' setting_char_CheckedChanged when Form2_Load or the user checks a class, and it is empty
    ''' until then.
    ''' </summary>
    Private setting_char_type As String
    ''' <summary>
    ''' This is the startup-load path as of the last confirm. It is empty when its checkbox was off.
    ''' </summary>
    Public setting_rdpath_context As String
    ''' <summary>
    ''' Splits SysSetting.mo only at the "=%" after each label and the "%" that ends each line, for
    ''' Form2_Load and Form1Main's start.
    ''' </summary>
    Friend Const SysSettingSplit As String = "(?m)(?<=^[^%\r\n]*)=%|%(?=\r?$)"

    Private Sub setting_cancel_Click(sender As System.Object, e As System.EventArgs) Handles setting_cancel.Click
        Me.Close()
    End Sub

    Private Sub setting_confirm_Click(sender As System.Object, e As System.EventArgs) Handles setting_confirm.Click
        Dim sys_setting As StreamWriter
        Dim setting_skill_hi As Boolean = False
        Dim setting_cb_path_checked As Boolean = False
        Dim setting_cb_rdpath_checked As Boolean = False

        ' Only one of the pair is read, so an unchecked setting_hi means hand-picked power mode
        ' both on the menu and in the file.
        If setting_hi.Checked = True Then
            Form1Main.menu_skill_hi.Checked = True
            setting_skill_hi = True
        Else
            Form1Main.menu_skill_hp.Checked = True
            setting_skill_hi = False
        End If

        If setting_cb_path.Checked = True Then
            setting_cb_path_checked = True
            ' Form1Main.setting_path_context is shared with the main form, so the path takes
            ' effect there before the file is written.
            Form1Main.setting_path_context = setting_paths.Text
        Else
            setting_cb_path_checked = False
            Form1Main.setting_path_context = ""
        End If

        If setting_cb_rdpath.Checked = True Then
            setting_cb_rdpath_checked = True
            setting_rdpath_context = setting_rdpath.Text
        Else
            setting_cb_rdpath_checked = False
            setting_rdpath_context = ""
        End If

        ' The relative path places the file in the current working directory, and this constructor
        ' replaces any existing content. Booleans become "True" or "False", and the six lines must
        ' stay in the order Form2_Load reads them, at indices 1, 3, 5, 7, 9 and 11.
        sys_setting = New StreamWriter("SysSetting.mo")
        'save settings
        sys_setting.Write("Default_address_for_'save/load_setting'=%" + Convert.ToString(setting_cb_path_checked) + "%" + Environment.NewLine + _
                          "Address=%" + Form1Main.setting_path_context + "%" + Environment.NewLine + _
                          "Load_settings_on_startup=%" + Convert.ToString(setting_cb_rdpath_checked) + "%" + Environment.NewLine + _
                          "Address=%" + setting_rdpath_context + "%" + Environment.NewLine + _
                          "Skill_multiplier_hand_input=%" + Convert.ToString(setting_skill_hi) + "%" + Environment.NewLine + _
                          "Default_charactor_class=%" + setting_char_type + "%")
        'close file
        sys_setting.Close()

        'close setting page
        Me.Close()

    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'load status for setting page
        If My.Computer.FileSystem.FileExists("SysSetting.mo") = True Then
            'if file SysSetting.mo exists
            Dim sys_setting As StreamReader
            Dim SysSetInFile As String
            Dim def_char As String

            sys_setting = New StreamReader("SysSetting.mo")
            'read settings
            SysSetInFile = sys_setting.ReadToEnd
            'close file
            sys_setting.Close()

            ' Every value is wrapped in percent signs, so the values sit at odd indices 1, 3, 5,
            ' 7, 9, 11. For example, "A=%True%" plus a newline and "Address=%x%" splits into "A",
            ' "True", newline plus "Address", "x". Only the "=%" after a label and the "%" that ends
            ' a line split, so a path holding "%" stays whole.
            Dim SysSetValues() As String = System.Text.RegularExpressions.Regex.Split(SysSetInFile, SysSettingSplit)
            ' Checked takes the string "True" or "False" through Visual Basic's implicit
            ' conversion. Checking comes before the Text assignment because unchecking raises
            ' setting_cb_path_CheckedChanged, which clears the box.
            setting_cb_path.Checked = SysSetValues(1)
            setting_paths.Text = SysSetValues(3)
            setting_cb_rdpath.Checked = SysSetValues(5)
            setting_rdpath.Text = SysSetValues(7)
            setting_hi.Checked = SysSetValues(9)

            ' When the stored value is False, setting_hp is checked so that one button of the pair
            ' is selected.
            If SysSetValues(9) = True Then
            Else
                setting_hp.Checked = True
            End If

            def_char = SysSetValues(11)

            ' The stored text is compared against four fixed class texts. Any other value,
            ' including an empty one, selects setting_dh.
            Select Case def_char
                Case "巫医" : setting_wd.Checked = True
                Case "野蛮人" : setting_bb.Checked = True
                Case "秘术师" : setting_wz.Checked = True
                Case "武僧" : setting_mk.Checked = True
                Case Else : setting_dh.Checked = True
            End Select

        Else
            'if file SysSetting.mo not exists.
            setting_hp.Checked = True
            ' Checking a class here raises setting_char_CheckedChanged, which gives
            ' setting_char_type a value to save on first confirm.
            setting_dh.Checked = True
        End If

    End Sub

    Private Sub setting_hi_CheckedChanged(sender As Object, e As EventArgs) Handles setting_hi.CheckedChanged

    End Sub

    Private Sub setting_hp_CheckedChanged(sender As Object, e As EventArgs) Handles setting_hp.CheckedChanged

    End Sub

    Private Sub setting_cb_path_CheckedChanged(sender As Object, e As EventArgs) Handles setting_cb_path.CheckedChanged
        ' Clearing the disabled box means a confirm with the checkbox off saves an empty address.
        If setting_cb_path.Checked = True Then
            setting_paths.Enabled = True
        Else
            setting_paths.Enabled = False
            setting_paths.Text = ""
        End If
    End Sub

    Private Sub setting_cb_rdpath_CheckedChanged(sender As Object, e As EventArgs) Handles setting_cb_rdpath.CheckedChanged
        ' The same enable-or-clear rule applies to the startup-load path box.
        If setting_cb_rdpath.Checked = True Then
            setting_rdpath.Enabled = True
        Else
            setting_rdpath.Enabled = False
            setting_rdpath.Text = ""
        End If
    End Sub

    Private Sub setting_paths_TextChanged(sender As Object, e As EventArgs) Handles setting_paths.TextChanged

    End Sub

    Private Sub setting_rdpath_TextChanged(sender As Object, e As EventArgs) Handles setting_rdpath.TextChanged

    End Sub

    Private Sub setting_char_CheckedChanged(sender As Object, e As EventArgs) Handles setting_dh.CheckedChanged, setting_mk.CheckedChanged, setting_bb.CheckedChanged, setting_wd.CheckedChanged, setting_wz.CheckedChanged
        ' All five class radios share this handler. Unchecking the previous button also raises it,
        ' so only the newly checked one updates the field.
        Dim setting_char_auto_RadioButton As RadioButton = DirectCast(sender, RadioButton)
        If setting_char_auto_RadioButton.Checked Then
            setting_char_type = setting_char_auto_RadioButton.Text
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim setting_path_select As FolderBrowserDialog
        setting_path_select = New FolderBrowserDialog()
        setting_path_select.Description = "选择一个文件夹"
        setting_path_select.ShowDialog()
        ' Cancelling leaves SelectedPath empty, which keeps the existing text.
        If setting_path_select.SelectedPath = "" Then
        Else
            setting_paths.Text = setting_path_select.SelectedPath
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim setting_file_filter_select As OpenFileDialog
        Dim setting_file_filter_result As String
        Dim ver_check_file_stream_reader As StreamReader
        Dim ver_check_file_content As String
RST_SET:
        setting_file_filter_select = New OpenFileDialog()
        setting_file_filter_select.Title = "选择一个正确的配置文件"
        ' The filter has an empty description and lists only .ini files.
        setting_file_filter_select.Filter = "|*.ini"
        setting_file_filter_select.ShowDialog()
        If setting_file_filter_select.FileName = "" Then
            'None'
        Else
            ver_check_file_stream_reader = New StreamReader(setting_file_filter_select.FileName)
            ver_check_file_content = ver_check_file_stream_reader.ReadToEnd()
            ver_check_file_stream_reader.Close()
            ' The first six characters are taken as the header. A shorter file yields fewer
            ' characters and fails the comparison.
            setting_file_filter_result = Mid(ver_check_file_content, 1, 6)
            If setting_file_filter_result = " 原DPS=" Then
                setting_rdpath.Text = setting_file_filter_select.FileName
            Else
                MsgBox("您选择的文件不是正确的配置文件，请重新选择", MsgBoxStyle.Critical, "出错啦！")
                ' This jumps back to a fresh dialog. The loop ends only when the user picks a file
                ' with the expected header or cancels, which leaves FileName empty.
                GoTo RST_SET
            End If
        End If
    End Sub

End Class
