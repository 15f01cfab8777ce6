<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4Help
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Padding = New System.Windows.Forms.Padding(8)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "[当前装备]：填入人物面板的 DPS、主属性、攻击次数/秒、暴击率%、暴击伤害% 和技能加成%，程序算出总DPH。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右侧选职业，再选 [武器] 或 [非武器] 页，填入原装备和新装备的数据并选武器类型。[更新装备后] 显示新的面板数据，红字为变化量。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[非武器] 页须先填武器攻击次数/秒，才能填攻击速度%。切换职业或装备页时，装备数据会被清空。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[工具]—[技能选择]：[直接选取]时勾选职业页下方的技能，[应用技能后] 一列为加上技能后的数据；[手动输入]时使用填入的技能加成%。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[工具]—[保存设置] / [读取设置]：保存或读取原始数据的 .ini 文件。[设置]：默认文件夹、启动时自动读取的文件、技能选择方式和默认职业，下次启动时生效。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[功能]—[属性收益]：每项属性增加时 DPS 的增加量。[双持/副手武器计算]：更换双持或副手时的 DPS。[其它数据]：若干秒内的暴击次数和总伤害。"
        '
        'Form4Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 300)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form4Help"
        Me.Text = "帮助"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
