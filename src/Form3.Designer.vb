<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form3
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Windows 窗体设计器所必需的
        InitializeComponent()
    End Sub
    'Form3 重写 Dispose，以清理组件列表。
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
        'Form3
        '
        Me.Text = "计价格[2002]1980号"
        Me.ClientSize = New System.Drawing.Size(620, 380)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "Form3"
        '
        'Text1
        '
        Me.Text1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Text1.Multiline = True
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.TabIndex = 0
        Me.Text1.Text = "计价格[2002]1980号 招标代理服务收费标准" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "按中标（成交）金额差额定率累进计算，单位：万元。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "中标金额            货物        服务        工程" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100以下             1.5%        1.5%        1.0%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100～500            1.1%        0.8%        0.7%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "500～1000           0.8%        0.45%       0.55%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000～5000          0.5%        0.25%       0.35%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5000～10000         0.25%       0.1%        0.2%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10000～100000       0.05%       0.05%       0.05%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000000以上         0.01%       0.01%       0.01%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "注：1.各档金额按本档费率计算，各档收费相加即为招标代理服务费。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.文件中100000～1000000万元部分无标准费率，本计算器按0.01%计算。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.例：工程招标中标金额6000万元，收费=100×1.0%+400×0.7%+500×0.55%+4000×0.35%+1000×0.2%=1+2.8+2.75+14+2=22.55万元。"
        Me.Text1.Name = "Text1"
        Me.Controls.Add(Text1)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
