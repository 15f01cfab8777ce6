<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2Settings
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.setting_char = New System.Windows.Forms.GroupBox()
        Me.setting_wz = New System.Windows.Forms.RadioButton()
        Me.setting_wd = New System.Windows.Forms.RadioButton()
        Me.setting_mk = New System.Windows.Forms.RadioButton()
        Me.setting_bb = New System.Windows.Forms.RadioButton()
        Me.setting_dh = New System.Windows.Forms.RadioButton()
        Me.setting_general = New System.Windows.Forms.GroupBox()
        Me.setting_cb_path = New System.Windows.Forms.CheckBox()
        Me.setting_cb_rdpath = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.setting_rdpath = New System.Windows.Forms.TextBox()
        Me.setting_hp = New System.Windows.Forms.RadioButton()
        Me.setting_hi = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.setting_paths = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.setting_confirm = New System.Windows.Forms.Button()
        Me.setting_cancel = New System.Windows.Forms.Button()
        Me.setting_char.SuspendLayout()
        Me.setting_general.SuspendLayout()
        Me.SuspendLayout()
        '
        'setting_char
        '
        Me.setting_char.Controls.Add(Me.setting_wz)
        Me.setting_char.Controls.Add(Me.setting_wd)
        Me.setting_char.Controls.Add(Me.setting_mk)
        Me.setting_char.Controls.Add(Me.setting_bb)
        Me.setting_char.Controls.Add(Me.setting_dh)
        Me.setting_char.Location = New System.Drawing.Point(12, 224)
        Me.setting_char.Name = "setting_char"
        Me.setting_char.Size = New System.Drawing.Size(468, 55)
        Me.setting_char.TabIndex = 1
        Me.setting_char.TabStop = False
        Me.setting_char.Text = "启动时显示角色类型"
        '
        'setting_wz
        '
        Me.setting_wz.AutoSize = True
        Me.setting_wz.Location = New System.Drawing.Point(344, 32)
        Me.setting_wz.Name = "setting_wz"
        Me.setting_wz.Size = New System.Drawing.Size(61, 17)
        Me.setting_wz.TabIndex = 4
        Me.setting_wz.TabStop = True
        Me.setting_wz.Text = "秘术师"
        Me.setting_wz.UseVisualStyleBackColor = True
        '
        'setting_wd
        '
        Me.setting_wd.AutoSize = True
        Me.setting_wd.Location = New System.Drawing.Point(281, 32)
        Me.setting_wd.Name = "setting_wd"
        Me.setting_wd.Size = New System.Drawing.Size(49, 17)
        Me.setting_wd.TabIndex = 3
        Me.setting_wd.TabStop = True
        Me.setting_wd.Text = "巫医"
        Me.setting_wd.UseVisualStyleBackColor = True
        '
        'setting_mk
        '
        Me.setting_mk.AutoSize = True
        Me.setting_mk.Location = New System.Drawing.Point(216, 32)
        Me.setting_mk.Name = "setting_mk"
        Me.setting_mk.Size = New System.Drawing.Size(49, 17)
        Me.setting_mk.TabIndex = 2
        Me.setting_mk.TabStop = True
        Me.setting_mk.Text = "武僧"
        Me.setting_mk.UseVisualStyleBackColor = True
        '
        'setting_bb
        '
        Me.setting_bb.AutoSize = True
        Me.setting_bb.Location = New System.Drawing.Point(142, 32)
        Me.setting_bb.Name = "setting_bb"
        Me.setting_bb.Size = New System.Drawing.Size(61, 17)
        Me.setting_bb.TabIndex = 1
        Me.setting_bb.TabStop = True
        Me.setting_bb.Text = "野蛮人"
        Me.setting_bb.UseVisualStyleBackColor = True
        '
        'setting_dh
        '
        Me.setting_dh.AutoSize = True
        Me.setting_dh.Location = New System.Drawing.Point(65, 32)
        Me.setting_dh.Name = "setting_dh"
        Me.setting_dh.Size = New System.Drawing.Size(61, 17)
        Me.setting_dh.TabIndex = 0
        Me.setting_dh.TabStop = True
        Me.setting_dh.Text = "猎魔人"
        Me.setting_dh.UseVisualStyleBackColor = True
        '
        'setting_general
        '
        Me.setting_general.Controls.Add(Me.setting_cb_path)
        Me.setting_general.Controls.Add(Me.setting_cb_rdpath)
        Me.setting_general.Controls.Add(Me.Button5)
        Me.setting_general.Controls.Add(Me.Button4)
        Me.setting_general.Controls.Add(Me.setting_rdpath)
        Me.setting_general.Controls.Add(Me.setting_hp)
        Me.setting_general.Controls.Add(Me.setting_hi)
        Me.setting_general.Controls.Add(Me.Label2)
        Me.setting_general.Controls.Add(Me.setting_paths)
        Me.setting_general.Location = New System.Drawing.Point(12, 12)
        Me.setting_general.Name = "setting_general"
        Me.setting_general.Size = New System.Drawing.Size(468, 206)
        Me.setting_general.TabIndex = 0
        Me.setting_general.TabStop = False
        Me.setting_general.Text = "基本设置"
        '
        'setting_cb_path
        '
        Me.setting_cb_path.AutoSize = True
        Me.setting_cb_path.Location = New System.Drawing.Point(12, 19)
        Me.setting_cb_path.Name = "setting_cb_path"
        Me.setting_cb_path.Size = New System.Drawing.Size(252, 17)
        Me.setting_cb_path.TabIndex = 0
        Me.setting_cb_path.Text = """保存设置"" / ""读取设置"" 选项的默认地址："
        Me.setting_cb_path.UseVisualStyleBackColor = True
        '
        'setting_cb_rdpath
        '
        Me.setting_cb_rdpath.AutoSize = True
        Me.setting_cb_rdpath.Location = New System.Drawing.Point(12, 85)
        Me.setting_cb_rdpath.Name = "setting_cb_rdpath"
        Me.setting_cb_rdpath.Size = New System.Drawing.Size(134, 17)
        Me.setting_cb_rdpath.TabIndex = 3
        Me.setting_cb_rdpath.Text = "启动自动读取设置："
        Me.setting_cb_rdpath.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(411, 40)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(26, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "..."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(411, 106)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(26, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'setting_rdpath
        '
        Me.setting_rdpath.Location = New System.Drawing.Point(65, 108)
        Me.setting_rdpath.Name = "setting_rdpath"
        Me.setting_rdpath.Size = New System.Drawing.Size(340, 20)
        Me.setting_rdpath.TabIndex = 4
        '
        'setting_hp
        '
        Me.setting_hp.AutoSize = True
        Me.setting_hp.Location = New System.Drawing.Point(204, 175)
        Me.setting_hp.Name = "setting_hp"
        Me.setting_hp.Size = New System.Drawing.Size(73, 17)
        Me.setting_hp.TabIndex = 7
        Me.setting_hp.TabStop = True
        Me.setting_hp.Text = "直接选取"
        Me.setting_hp.UseVisualStyleBackColor = True
        '
        'setting_hi
        '
        Me.setting_hi.AutoSize = True
        Me.setting_hi.Location = New System.Drawing.Point(65, 175)
        Me.setting_hi.Name = "setting_hi"
        Me.setting_hi.Size = New System.Drawing.Size(73, 17)
        Me.setting_hi.TabIndex = 6
        Me.setting_hi.TabStop = True
        Me.setting_hi.Text = "手动输入"
        Me.setting_hi.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 159)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "技能伤害加成的默认定义方式："
        '
        'setting_paths
        '
        Me.setting_paths.Location = New System.Drawing.Point(65, 42)
        Me.setting_paths.Name = "setting_paths"
        Me.setting_paths.Size = New System.Drawing.Size(340, 20)
        Me.setting_paths.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(12, 285)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(468, 158)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "未知"
        '
        'setting_confirm
        '
        Me.setting_confirm.Location = New System.Drawing.Point(315, 461)
        Me.setting_confirm.Name = "setting_confirm"
        Me.setting_confirm.Size = New System.Drawing.Size(57, 25)
        Me.setting_confirm.TabIndex = 3
        Me.setting_confirm.Text = "确认"
        Me.setting_confirm.UseVisualStyleBackColor = True
        '
        'setting_cancel
        '
        Me.setting_cancel.Location = New System.Drawing.Point(392, 461)
        Me.setting_cancel.Name = "setting_cancel"
        Me.setting_cancel.Size = New System.Drawing.Size(57, 25)
        Me.setting_cancel.TabIndex = 5
        Me.setting_cancel.Text = "取消"
        Me.setting_cancel.UseVisualStyleBackColor = True
        '
        'Form2Settings
        '
        Me.AcceptButton = Me.setting_confirm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 500)
        Me.Controls.Add(Me.setting_cancel)
        Me.Controls.Add(Me.setting_confirm)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.setting_general)
        Me.Controls.Add(Me.setting_char)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form2Settings"
        Me.Text = "设置"
        Me.setting_char.ResumeLayout(False)
        Me.setting_char.PerformLayout()
        Me.setting_general.ResumeLayout(False)
        Me.setting_general.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents setting_char As System.Windows.Forms.GroupBox
    Friend WithEvents setting_dh As System.Windows.Forms.RadioButton
    Friend WithEvents setting_general As System.Windows.Forms.GroupBox
    Friend WithEvents setting_hp As System.Windows.Forms.RadioButton
    Friend WithEvents setting_hi As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents setting_paths As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents setting_confirm As System.Windows.Forms.Button
    Friend WithEvents setting_cancel As System.Windows.Forms.Button
    Friend WithEvents setting_mk As System.Windows.Forms.RadioButton
    Friend WithEvents setting_bb As System.Windows.Forms.RadioButton
    Friend WithEvents setting_wd As System.Windows.Forms.RadioButton
    Friend WithEvents setting_wz As System.Windows.Forms.RadioButton
    Friend WithEvents setting_cb_path As System.Windows.Forms.CheckBox
    Friend WithEvents setting_cb_rdpath As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents setting_rdpath As System.Windows.Forms.TextBox
End Class
