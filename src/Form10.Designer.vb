<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form10
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Windows 窗体设计器所必需的
        InitializeComponent()
    End Sub
    'Form10 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    '注意: 以下过程为 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Form10
        '
        Me.Text = "桂建标[2018]37号 招标代理服务收费"
        Me.ClientSize = New System.Drawing.Size(620, 380)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "Form10"
        '
        'Text1
        '
        Me.Text1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Text1.Multiline = True
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.TabIndex = 0
        Me.Text1.Text = "桂建标[2018]37号 招标代理服务收费标准" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "按中标（成交）金额差额定率累进计算，单位：万元；费率为发改价格[2011]534号费率的0.63倍。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "中标金额            货物        服务        工程" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100以下             0.945%      0.945%      0.63%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100～500            0.693%      0.504%      0.441%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "500～1000           0.504%      0.2835%     0.3465%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000～5000          0.315%      0.1575%     0.2205%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5000～10000         0.1575%     0.063%      0.126%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10000～50000        0.0315%     0.0315%     0.0315%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50000～100000       0.02205%    0.02205%    0.02205%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100000～500000      0.00504%    0.00504%    0.00504%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "500000～1000000     0.00378%    0.00378%    0.00378%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000000以上         0.00252%    0.00252%    0.00252%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "注：各档金额按本档费率计算，各档收费相加即为招标代理服务费；不设收费上限。"
        Me.Text1.Name = "Text1"
        Me.Controls.Add(Text1)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
