<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form12
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Windows 窗体设计器所必需的
        InitializeComponent()
    End Sub
    'Form12 重写 Dispose，以清理组件列表。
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
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    '注意: 以下过程为 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Form12
        '
        Me.Text = "计算工期"
        Me.ClientSize = New System.Drawing.Size(330, 150)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "Form12"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.Text = "开工日期："
        Me.Label1.TabIndex = 0
        Me.Label1.Name = "Label1"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(100, 12)
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.TabIndex = 1
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.Text = "竣工日期："
        Me.Label2.TabIndex = 2
        Me.Label2.Name = "Label2"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(100, 42)
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.TabIndex = 3
        Me.DateTimePicker2.Name = "DateTimePicker2"
        '
        'Command1
        '
        Me.Command1.Location = New System.Drawing.Point(12, 80)
        Me.Command1.Size = New System.Drawing.Size(80, 30)
        Me.Command1.Text = "计算"
        Me.Command1.TabIndex = 4
        Me.Command1.Name = "Command1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(100, 87)
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.Text = "工期（日历天）："
        Me.Label3.TabIndex = 5
        Me.Label3.Name = "Label3"
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(210, 84)
        Me.Text1.Size = New System.Drawing.Size(90, 21)
        Me.Text1.Text = ""
        Me.Text1.ReadOnly = True
        Me.Text1.TabIndex = 6
        Me.Text1.Name = "Text1"
        Me.Controls.Add(Label1)
        Me.Controls.Add(DateTimePicker1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(DateTimePicker2)
        Me.Controls.Add(Command1)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Text1)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
