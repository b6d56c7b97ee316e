<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form11
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Windows 窗体设计器所必需的
        InitializeComponent()
    End Sub
    'Form11 重写 Dispose，以清理组件列表。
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
        'Form11
        '
        Me.Text = "桂价协字〔2019〕15号"
        Me.ClientSize = New System.Drawing.Size(800, 360)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "Form11"
        '
        'Text1
        '
        Me.Text1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Text1.Multiline = True
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.TabIndex = 0
        Me.Text1.Text = "桂价协字〔2019〕15号 工程造价咨询服务收费标准" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "按费用基数差额定率累进计算，费率单位：‰；金额单位：万元。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "咨询项目（费用基数）                        1000以下  1000～5000  5000～20000  20000～50000  50000以上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.投资估算编制（建设项目总投资）               0.7       0.5         0.3          0.2           0.12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.工程概算编制（建设项目总投资）               1.7       1.4         1.2          1.0           0.8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.施工图预算编制（建安工程造价）               3.5       2.5         2.0          1.6           1.3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4.工程量清单及招标控制价编制（建安工程造价）   3.9       3.0         2.6          2.2           1.8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5.施工过程造价咨询（建安工程造价）             5.2       4.0         3.4          2.8           2.4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6.1竣工结算审核 基本费（送审价）               3.0       2.0         1.5          1.2           1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6.2竣工结算审核（送审价）                      5.4       4.2         3.5          2.9           2.5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7.1全过程造价咨询：立项起（建安工程造价）      15        12          10           8.5           7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7.2全过程造价咨询：实施起（建安工程造价）      13        10          8.5          7.5           6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8.工程造价鉴定（鉴定标的额）                   9         7           6            5             4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "注：1.6.1竣工结算审核另收效益费=(|核减额|+核增额)×效益费率（默认5%）。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.例：施工图预算编制，建安工程造价3000万元，收费=1000×3.5‰+2000×2.5‰=8.5万元。"
        Me.Text1.Name = "Text1"
        Me.Controls.Add(Text1)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
