<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3Increment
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Inc_wp_APS = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Inc_AS = New System.Windows.Forms.TextBox()
        Me.EH_APS = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Inc_ATT = New System.Windows.Forms.TextBox()
        Me.EH_ATT = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Inc_CR = New System.Windows.Forms.TextBox()
        Me.EH_CR = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Inc_CD = New System.Windows.Forms.TextBox()
        Me.EH_CD = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Inc_DPH = New System.Windows.Forms.TextBox()
        Me.EH_DPH = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(110, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "增加的属性"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(200, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "增加的DPS"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "武器攻击次数/秒"
        '
        'Inc_wp_APS
        '
        Me.Inc_wp_APS.Location = New System.Drawing.Point(110, 35)
        Me.Inc_wp_APS.Name = "Inc_wp_APS"
        Me.Inc_wp_APS.Size = New System.Drawing.Size(80, 20)
        Me.Inc_wp_APS.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "攻击速度% +"
        '
        'Inc_AS
        '
        Me.Inc_AS.Location = New System.Drawing.Point(110, 65)
        Me.Inc_AS.Name = "Inc_AS"
        Me.Inc_AS.Size = New System.Drawing.Size(80, 20)
        Me.Inc_AS.TabIndex = 5
        '
        'EH_APS
        '
        Me.EH_APS.AutoSize = True
        Me.EH_APS.Location = New System.Drawing.Point(200, 68)
        Me.EH_APS.Name = "EH_APS"
        Me.EH_APS.ForeColor = System.Drawing.Color.Red
        Me.EH_APS.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "主属性 +"
        '
        'Inc_ATT
        '
        Me.Inc_ATT.Location = New System.Drawing.Point(110, 95)
        Me.Inc_ATT.Name = "Inc_ATT"
        Me.Inc_ATT.Size = New System.Drawing.Size(80, 20)
        Me.Inc_ATT.TabIndex = 8
        '
        'EH_ATT
        '
        Me.EH_ATT.AutoSize = True
        Me.EH_ATT.Location = New System.Drawing.Point(200, 98)
        Me.EH_ATT.Name = "EH_ATT"
        Me.EH_ATT.ForeColor = System.Drawing.Color.Red
        Me.EH_ATT.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "暴击率% +"
        '
        'Inc_CR
        '
        Me.Inc_CR.Location = New System.Drawing.Point(110, 125)
        Me.Inc_CR.Name = "Inc_CR"
        Me.Inc_CR.Size = New System.Drawing.Size(80, 20)
        Me.Inc_CR.TabIndex = 11
        '
        'EH_CR
        '
        Me.EH_CR.AutoSize = True
        Me.EH_CR.Location = New System.Drawing.Point(200, 128)
        Me.EH_CR.Name = "EH_CR"
        Me.EH_CR.ForeColor = System.Drawing.Color.Red
        Me.EH_CR.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "暴击伤害% +"
        '
        'Inc_CD
        '
        Me.Inc_CD.Location = New System.Drawing.Point(110, 155)
        Me.Inc_CD.Name = "Inc_CD"
        Me.Inc_CD.Size = New System.Drawing.Size(80, 20)
        Me.Inc_CD.TabIndex = 14
        '
        'EH_CD
        '
        Me.EH_CD.AutoSize = True
        Me.EH_CD.Location = New System.Drawing.Point(200, 158)
        Me.EH_CD.Name = "EH_CD"
        Me.EH_CD.ForeColor = System.Drawing.Color.Red
        Me.EH_CD.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "伤害 +"
        '
        'Inc_DPH
        '
        Me.Inc_DPH.Location = New System.Drawing.Point(110, 185)
        Me.Inc_DPH.Name = "Inc_DPH"
        Me.Inc_DPH.Size = New System.Drawing.Size(80, 20)
        Me.Inc_DPH.TabIndex = 17
        '
        'EH_DPH
        '
        Me.EH_DPH.AutoSize = True
        Me.EH_DPH.Location = New System.Drawing.Point(200, 188)
        Me.EH_DPH.Name = "EH_DPH"
        Me.EH_DPH.ForeColor = System.Drawing.Color.Red
        Me.EH_DPH.TabIndex = 18
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(197, 220)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "计算"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form3Increment
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 255)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.EH_DPH)
        Me.Controls.Add(Me.Inc_DPH)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.EH_CD)
        Me.Controls.Add(Me.Inc_CD)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.EH_CR)
        Me.Controls.Add(Me.Inc_CR)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.EH_ATT)
        Me.Controls.Add(Me.Inc_ATT)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.EH_APS)
        Me.Controls.Add(Me.Inc_AS)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Inc_wp_APS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form3Increment"
        Me.Text = "属性收益"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Inc_wp_APS As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Inc_AS As System.Windows.Forms.TextBox
    Friend WithEvents EH_APS As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Inc_ATT As System.Windows.Forms.TextBox
    Friend WithEvents EH_ATT As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Inc_CR As System.Windows.Forms.TextBox
    Friend WithEvents EH_CR As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Inc_CD As System.Windows.Forms.TextBox
    Friend WithEvents EH_CD As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Inc_DPH As System.Windows.Forms.TextBox
    Friend WithEvents EH_DPH As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
