<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form5
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Windows 窗体设计器所必需的
        InitializeComponent()
    End Sub
    'Form5 重写 Dispose，以清理组件列表。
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
        'Form5
        '
        Me.Text = "计价格[1999]1283、桂价经字[2000]88"
        Me.ClientSize = New System.Drawing.Size(760, 380)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "Form5"
        '
        'Text1
        '
        Me.Text1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Text1.Multiline = True
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.TabIndex = 0
        Me.Text1.Text = "计价格[1999]1283号、桂价经字[2000]88号 项目前期工作咨询收费标准" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "按建设项目估算投资额分档，单位：万元。投资额处于档内的，在该档两个收费额之间直线内插。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "估算投资额          编制项目建议书  编制可行性研究报告  评估项目建议书  评估可行性研究报告" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "桂价经字[2000]88号：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0～500              1～1.5          2～4                0.5～1          1～1.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "500～1000           1.5～2.5        4～6                1～1.5          1.5～2.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000～3000          2.5～6          6～12               1.5～4          2.5～5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "计价格[1999]1283号：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3000～10000         6～14           12～28              4～8            5～10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10000～50000        14～37          28～75              8～12           10～15" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50000～100000       37～55          75～110             12～15          15～20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100000～500000      55～100         110～200            15～17          20～25" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "500000以上          100～125        200～250            17～20          25～35" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "注：1.500000万元以上一档无上限可内插，本计算器取其下限收费额。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.咨询收费=内插收费额×行业调整系数×工程复杂程度调整系数。"
        Me.Text1.Name = "Text1"
        Me.Controls.Add(Text1)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
