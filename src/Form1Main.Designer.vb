Partial Class Form1Main
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents Menu_Functions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_func_inc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents BB_SK3 As System.Windows.Forms.CheckBox
    Friend WithEvents BB_SK2 As System.Windows.Forms.CheckBox
    Friend WithEvents BB_SK1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents BB_N_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents BB_N_DMG1 As System.Windows.Forms.TextBox
    Friend WithEvents BB_N_ATT As System.Windows.Forms.TextBox
    Friend WithEvents BB_N_CD As System.Windows.Forms.TextBox
    Friend WithEvents BB_N_CR As System.Windows.Forms.TextBox
    Friend WithEvents BB_N_APS As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents BB_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents BB_DMG1 As System.Windows.Forms.TextBox
    Friend WithEvents BB_ATT As System.Windows.Forms.TextBox
    Friend WithEvents BB_CD As System.Windows.Forms.TextBox
    Friend WithEvents BB_CR As System.Windows.Forms.TextBox
    Friend WithEvents BB_APS As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents BB1_N_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents BB1_N_DMG1 As System.Windows.Forms.TextBox
    Friend WithEvents BB1_N_ATT As System.Windows.Forms.TextBox
    Friend WithEvents BB1_N_CD As System.Windows.Forms.TextBox
    Friend WithEvents BB1_N_CR As System.Windows.Forms.TextBox
    Friend WithEvents BB1_N_AS As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents BB1_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents BB1_DMG1 As System.Windows.Forms.TextBox
    Friend WithEvents BB1_ATT As System.Windows.Forms.TextBox
    Friend WithEvents BB1_CD As System.Windows.Forms.TextBox
    Friend WithEvents BB1_CR As System.Windows.Forms.TextBox
    Friend WithEvents BB1_AS As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton115 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton116 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton117 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton118 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton119 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton120 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton121 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton122 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton123 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton124 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton125 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents WZ_N_DMG2 As System.Windows.Forms.TextBox
    Friend WithEvents WZ_N_DMG1 As System.Windows.Forms.TextBox
    Friend WithEvents WZ_N_ATT As System.Windows.Forms.TextBox
End Class
