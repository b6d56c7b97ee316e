' Computes construction-service fees (tender agency, design, supervision, preliminary work and
' cost consulting) from a chosen standard and an amount, and shows the result together with a
' step-by-step trace. The Option buttons pick the fee type and rebuild the coefficient and item
' combos, and the combo for that type picks the standard; some standards also open another form
' with their notes. Command21 first fetches the time from a web server and then runs jsdlf. jsdlf
' converts the amount to 万元 and passes it either to ljjs, which charges a rate per bracket, or to
' czjs, which interpolates in a fee table, before applying coefficients and a discount. When
' jiance returns 0, Form1_Load measures that same web time against faburiqi to allow 365 days of
' use.
Partial Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set only by huoqulwtime; Form1_Load uses it for the day count and Command21 uses it to
    ''' decide whether to go on.
    ''' </summary>
    Public getWebDatetime As Date
    Public sytianshu As Int16
    ''' <summary>
    ''' The day that Form1_Load's 365-day count starts from.
    ''' </summary>
    Public faburiqi As Date
    Private Sub Combo5_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo5.SelectedIndexChanged
        ' Text3, Text4, Label1, Label8 and Combo11 belong only to item 6.1. This block shows them,
        ' and the next block hides them and clears Text3 for any other item, so a later return to
        ' 6.1 starts with an empty amount.
        If Combo5.Text = "6.1竣工结算审核：基本+效益" Then '这里的”结算“仅指审核，是完全意义上的竣工结算审核，无核减与核增
            Text3.Enabled = True
            Text3.Visible = True
            Text4.Visible = True
            Label1.Visible = True
            Label8.Visible = True
            Combo11.Visible = True
        End If
        If Combo5.Text <> "6.1竣工结算审核：基本+效益" Then
            Text3.Text = ""
            Text3.Visible = False
            Text4.Visible = False
            Label1.Visible = False
            Label8.Visible = False
            Combo11.Visible = False
        End If
    End Sub

    Private Sub Combo6_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo6.SelectedIndexChanged
    End Sub

    Private Sub Combo7_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo7.SelectedIndexChanged
        ' Picking this design-fee standard opens Form7 and fills it with the standard's notes on
        ' the coefficients and the complexity classes. 计价格[2002]10号 opens Form9 instead, and any
        ' other text opens nothing.
        If Combo7.Text = "桂建标[2018]37号" Then
            Form7.Show()
            Form7.Text1.Text = "注∶1.计费额>2,000,00 0万元的，以计费额乘以1.45%的收费率计算收费基价。" & vbCrLf & "工程设计费按照工程费用分档计算，工程费用处于两个数值区间的，采用直线内插法计算。计算公式如下：基本设计费=工程设计计费基价*专业调整系数*工程复杂程度调整系数*( 1+附加调整系数)。" & vbCrLf & "专业调整系数：邮政工艺工程按0.8，建筑、市政、电信工程按1.0，人防、园林绿化、广电工艺工程按1.1计算。" & vbCrLf & "工程复杂程度调整系数是不同工程复杂程度对设计单位基本服务成本基数影响程度的调整系数的分析数据。工程复杂程度调整系数取定附后。" & vbCrLf & "附加调整系数：改扩建和技术改造建设项目按0.1～0.4计算；古建筑、仿古建筑、保护性建筑等，根据实际情况按0.3-0.6计算；智能建筑弱电系统设计，以弱电系统的设计概算为计费额按0.3计算；室内装修设计以室内装修的设计概算为计费额按0.5计算；特殊声学装修设计，以声学装修的设计概算为计费额按1.0计算。" & vbCrLf & "附加调整系数为两个或两个以上的，附加调整系数相加。" & vbCrLf & "工程复杂程度调整系数：" & vbCrLf & "简单：" & vbCrLf & "     6层及以下一般标准居住建筑工程(不含底商等其它功能）：" & vbCrLf & "     小型公共建筑工程；" & vbCrLf & "     高度＜24米的公共建筑工程；小型仓储建筑工程；" & vbCrLf & "     简单的设备用房及其他配套用房工程；" & vbCrLf & "     简单的建筑环境设计及室外工程；" & vbCrLf & "     相当于一星级饭店及以下标准的室内装修工程。" & vbCrLf & "一般：" & vbCrLf & "     7-18层一般标准的居住建筑工程及居住区建筑工程；" & vbCrLf & "     中型公共建筑工程；" & vbCrLf & "     功能和技术要求较复杂的小型公共建筑工程工程；" & vbCrLf & "     24米＜高度＜50米的公共建筑工程；" & vbCrLf & "     大中型仓储建筑工程；" & vbCrLf & "     建筑面积＞1万平方米的附建地下工程；" & vbCrLf & "     一般标准的建筑环境设计和室外工程；" & vbCrLf & "     相当于二、三星级饭店标准的室内装修工程。" & vbCrLf & "复杂：" & vbCrLf & "     18层以上100米以下居住区建筑工程；" & vbCrLf & "     别墅类、花园洋房等高标准居住建筑工程或综合功能的居住建筑工程；" & vbCrLf & "     大型公共建筑工程；" & vbCrLf & "     功能和技术要求复杂的中小型公共建筑工程；" & vbCrLf & "     50米＜高度W100米的公共建筑工程；" & vbCrLf & "     2万平方米＜单体建筑面积＜8万平方米的公共建筑工程；" & vbCrLf & "     1万平方米＜建筑面积＜5万平方米的附建地下工程；高标准的建筑环境设计和室外工程；" & vbCrLf & "     相当于四、五星级饭店标准的室内装修，特殊声学装修工程。" & vbCrLf & "特别复杂：" & vbCrLf & "     高度＞100米的超高层公共建筑和居住区建筑工程；超大型公共建筑工程；" & vbCrLf & "     适用于国际性活动的大型公建筑工程；功能和技术要求特别复杂的公共建筑工程；" & vbCrLf & "     工艺复杂或800床以上的医疗建筑工程，1600座以上剧院或包含两个及以上不同类型观演厅的综合文化建筑工程，5万平方米以上会议中心、航站楼、客运站，6000座以上体育馆，30000座以上体育场，超过五星级标准的酒店或度假村等公共建筑工程；" & vbCrLf & "     建筑面积＞5万平方米的附建地下工程；" & vbCrLf & "     抗震设防有特殊要求的建筑工程（隔震垫、阻尼器、消能装置等）；超过五星级饭店室内装修、特殊声学装修；" & vbCrLf & "     仿古建筑、宗教建筑、古建筑和保护性建筑工程。"
        Else
            If Combo7.Text = "计价格[2002]10号" Then
                Form9.Show()
            End If
        End If
    End Sub

    Private Sub Combo8_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo8.SelectedIndexChanged
        ' The supervision standard picks which notes form opens: Form8 for 桂建标[2018]37号 and Form4
        ' for 发改价格[2007]670号.
        If Combo8.Text = "桂建标[2018]37号" Then
            Form8.Show()
        Else
            If Combo8.Text = "发改价格[2007]670号" Then
                Form4.Show()
            End If
        End If
    End Sub
    Private Sub Combo9_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo9.SelectedIndexChanged
        ' Combo9 holds only this one entry, which Option7_CheckedChanged puts there; choosing it
        ' opens Form5.
        If Combo9.Text = "计价格[1999]1283、桂价经字[2000]88" Then
            Form5.Show()
        End If
    End Sub
    Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
        ' Opens the help page with the shell's default handler for the address.
        System.Diagnostics.Process.Start("https://feecalc.example/articles/help")
    End Sub
    Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Form2.Show()
    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Form11.Show()
    End Sub
    ''' <summary>
    ''' The order matters. The web time is fetched before anything is computed, and the button is
    ''' disabled only after jsdlf has run, so each click while jiance returns 0 still yields one
    ''' result.
    ''' </summary>
    Private Sub Command21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command21.Click
        huoqulwtime()
        ' If no time has ever been stored, the field still holds Date's default value, which is
        ' what CDate gives for a bare midnight. In that case End stops the whole program.
        If Me.getWebDatetime = CDate("00:00:00") Then End
        jsdlf()
        If jiance() = 0 Then Me.Command21.Enabled = False '注意这句不能放到计算函数中
    End Sub
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        ' Closes this form and then every other form of the program in turn.
        Me.Close()
        Form2.Close()
        Form3.Close()
        Form4.Close()
        Form5.Close()
        Form6.Close()
        Form7.Close()
        Form8.Close()
        Form9.Close()
        Form10.Close()
        Form11.Close()
        Form12.Close()
        Form13.Close()
    End Sub
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Form10.Show()
    End Sub
    Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
        Form6.Show()
    End Sub
    Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Form3.Show()
    End Sub
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        faburiqi = DateSerial(2023, 6, 2)
        Text7.Text = "说明：" & vbCrLf & "    1.2016年1月1日，中华人民共和国国家发展和改革委员会令（第31号）废止了招标代理服务收费管理暂行办法（计价格[2002]1980号）与发改价格[2011]534号文。根据《国家发展改革委关于进一步放开建设项目专业服务价格的通知》（发改价格〔2015〕299号），实行市场调节价。招标代理服务费根据市场调节，可参考上述标准，在招标文件说明计费标准。" & vbCrLf & "    2.招标代理服务收费管理暂行办法（计价格[2002]1980号）与发改价格[2011]534号文的区别：降低中标金额在5亿元以上招标代理服务收费标准，并设置收费上限。5—10亿元的为0.035%；10—50亿元的为0.008%；50—100亿元0.006%；100亿元以上为0.004%。货物、服务、工程一次招标（完成一次招标投标全流程）代理服务费最高限额分别为350万元、300万元和 450万元，并按各标段中标金额比例计算各标段招标代理服务费。" & vbCrLf & "    3.因【2002】1980号文中，10-100亿元部分无标准费率，本计算器【2002】1980号文计算标准中，10-100亿元部分按0.01%计算。 " & vbCrLf & "    4.《建设工程监理与相关服务收费管理规定》（发改价格【2007】670号），铁路、水运、公路、水电、水库工程的施工监理服务费收费按建筑安装工程费分档定额计费方式计算收费。其他工程的施工监理服务收费按照建设项目工程概算投资额分档定额计费方式计算收费。" & vbCrLf & "    5.计算标准中的系数，可查询相关标准，如没有对应系数，可手动输入系数。"
        ' jsdlf divides the amount by 10000 only when Combo1 reads "元"; any other text, including
        ' an empty one, is taken as 万元.
        Combo1.Items.Add("元")
        Combo1.Items.Add("万元")
        Combo11.Items.Add("万元") '竣工结算审核中的费用缩减与提高可由用户选择万元或元，因为跟投资有关，上亿投资就要使用万元单位
        Combo11.Items.Add("元")
        ' 窗体设计时部分文本是透明的，下面语句可以一次性隐藏它们
        Me.Text3.Visible = False
        Me.Text4.Visible = False
        Me.Label1.Visible = False
        Me.Label8.Visible = False
        Me.Combo11.Visible = False
        '为组合框赋初始值，选择招标代理费之后将给出具体选项
        Combo6.Items.Add("计价格[2002]1980号")
        ' jsdlf compares these exact strings with biaozhun. For Combo6, any text other than the
        ' 1980号 and 534号 entries gets the 桂建标 rates, so the three lists must match the strings in
        ' jsdlf.
        Combo6.Items.Add("发改价格[2011]534号")
        Combo6.Items.Add("桂建标[2018]37号")
        Combo7.Items.Add("桂建标[2018]37号")
        Combo7.Items.Add("计价格[2002]10号")
        Combo8.Items.Add("发改价格[2007]670号")
        Combo8.Items.Add("桂建标[2018]37号")
        ' When jiance returns 1 the label shows the registered text and the web time is not
        ' fetched at load. When it returns 0 the day count below runs.
        If jiance() = 1 Then
            Label6.Text = "注册版"
            Label9.Visible = False
        End If

        If jiance() = 0 Then
            huoqulwtime()
            Label9.Visible = True
            ' The days elapsed since faburiqi are counted against 365. For example, 300 elapsed
            ' days shows 65 remaining days. At 365 or more, the fee-type options and the compute
            ' buttons are disabled.
            If DateDiff(DateInterval.Day, faburiqi, getWebDatetime) >= 365 Then
                Label6.Text = "共享版，已到期"
                Option2.Enabled = False
                Option3.Enabled = False
                Option7.Enabled = False
                Option8.Enabled = False
                Command21.Enabled = False
                Button1.Enabled = False
                Button2.Enabled = False
            ElseIf 365 - DateDiff(DateInterval.Day, faburiqi, getWebDatetime) <= 0 Then
                Label6.Text = "共享版，剩余使用天数：0天"
            Else
                Label6.Text = "共享版，剩余使用天数：" & 365 - DateDiff(DateInterval.Day, faburiqi, getWebDatetime) & "天"
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sends a synchronous POST to the address in the TimeUrl app setting and takes the time from
    ''' the response's Date header. Only errors raised after the On Error line jump to err1, which
    ''' shows a network message and leaves getWebDatetime as it was.
    ''' </summary>
    Public Sub huoqulwtime()
        Dim Http
        Http = CreateObject("Microsoft.XMLHTTP", "")
        On Error GoTo err1
        With Http
            Http.Open("POST", System.Configuration.ConfigurationManager.AppSettings("TimeUrl"), False)
            Http.send()
            ' Mid from character 5 for 21 characters skips the weekday prefix and leaves out the
            ' zone suffix, so CDate parses the day, month, year and time. Adding 1/3 to the OLE
            ' date adds a third of a day, which is eight hours.
            Me.getWebDatetime = Date.FromOADate(1 / 3 + CDate(Mid(Http.getResponseHeader("Date"), 5, 21)).ToOADate())
        End With
        Http = Nothing
        Exit Sub
err1:
        MsgBox("程序须联网使用，请检查网络连接情况是否正常。", MsgBoxStyle.OkOnly, "网络连接出错")
    End Sub
    ''' <summary>
    ''' Computes the fee chosen in Frame1 by the standard in that type's combo, in 万元 throughout.
    ''' The fee goes to Text2 (元) and Text9 (万元), and every step to Text8.
    ''' </summary>
    Public Sub jsdlf()
        Dim biaozhun As String, je As Double, fy As Double, xf As Double, yuan As Double, gc As String
        Dim x() As Double, y() As Double, fl()() As Double
        ' Exactly one fee-type Option is expected. Its standard combo supplies biaozhun, which
        ' later steps compare as a string.
        If Option1.Checked Then
            biaozhun = Combo6.Text
        ElseIf Option2.Checked Then
            biaozhun = Combo7.Text
        ElseIf Option3.Checked Then
            biaozhun = Combo8.Text
        ElseIf Option7.Checked Then
            biaozhun = Combo9.Text
        ElseIf Option8.Checked Then
            biaozhun = Combo10.Text
        Else
            MsgBox("请先在第1步选择计算内容。", MsgBoxStyle.OkOnly, "输入出错")
            Exit Sub
        End If
        If biaozhun = "" Then
            MsgBox("请在第1步选择计算标准。", MsgBoxStyle.OkOnly, "输入出错")
            Exit Sub
        End If
        ' Only Option7 and Option8 index their rate rows by Combo5, so only they need an item
        ' chosen.
        If (Option7.Checked Or Option8.Checked) And Combo5.Text = "" Then
            MsgBox("请在第2步选择具体内容。", MsgBoxStyle.OkOnly, "输入出错")
            Exit Sub
        End If
        ' IsNumeric guards the CDbl below. Text3 is checked only when the efficiency fee applies.
        If Not IsNumeric(Text1.Text) Then
            MsgBox("请在第3步输入金额（数字）。", MsgBoxStyle.OkOnly, "输入出错")
            Exit Sub
        End If
        ' The efficiency fee, a percentage of the combined decrease and increase, is added only
        ' for consulting item 6.1.
        Dim xiaoyi As Boolean = Option8.Checked And Combo5.Text = "6.1竣工结算审核：基本+效益"
        If xiaoyi And Not IsNumeric(Text3.Text) Then
            MsgBox("请输入|核减额|+核增额（数字）。", MsgBoxStyle.OkOnly, "输入出错")
            Exit Sub
        End If
        je = CDbl(Text1.Text)
        If Combo1.Text = "元" Then je = je / 10000
        ' gc collects the trace line by line; ljjs and czjs append their own steps to it through
        ' ByRef.
        gc = "计算过程：" & vbCrLf & "计算标准：" & biaozhun & "；计费额：" & geshi(je) & "万元" & vbCrLf
        If Option1.Checked Then
            ' Rates in % for 货物, 服务, 工程 (Option4, 5, 6); x holds the brackets' upper ends.
            If biaozhun = "计价格[2002]1980号" Then
                ' Above 100000 the program charges 0.01%, as Text7's note 3 says.
                x = {100, 500, 1000, 5000, 10000, 100000}
                ' There are seven rates against six upper ends, so ljjs charges the last rate on
                ' everything above 100000.
                fl = {New Double() {1.5, 1.1, 0.8, 0.5, 0.25, 0.05, 0.01}, New Double() {1.5, 0.8, 0.45, 0.25, 0.1, 0.05, 0.01}, New Double() {1.0, 0.7, 0.55, 0.35, 0.2, 0.05, 0.01}}
            Else
                ' 桂建标[2018]37号 has 发改价格[2011]534号's brackets.
                x = {100, 500, 1000, 5000, 10000, 50000, 100000, 500000, 1000000}
                If biaozhun = "发改价格[2011]534号" Then
                    fl = {New Double() {1.5, 1.1, 0.8, 0.5, 0.25, 0.05, 0.035, 0.008, 0.006, 0.004}, New Double() {1.5, 0.8, 0.45, 0.25, 0.1, 0.05, 0.035, 0.008, 0.006, 0.004}, New Double() {1.0, 0.7, 0.55, 0.35, 0.2, 0.05, 0.035, 0.008, 0.006, 0.004}}
                Else
                    ' Each of these rates is the 534号 rate times 0.63. For example, 1.5 × 0.63 =
                    ' 0.945 and 0.035 × 0.63 = 0.02205.
                    fl = {New Double() {0.945, 0.693, 0.504, 0.315, 0.1575, 0.0315, 0.02205, 0.00504, 0.00378, 0.00252}, New Double() {0.945, 0.504, 0.2835, 0.1575, 0.063, 0.0315, 0.02205, 0.00504, 0.00378, 0.00252}, New Double() {0.63, 0.441, 0.3465, 0.2205, 0.126, 0.0315, 0.02205, 0.00504, 0.00378, 0.00252}}
                End If
            End If
            ' Option4 gives row 0 and Option5 gives row 1; any other state, Option6 included,
            ' gives row 2 (工程).
            Dim lb As Integer = IIf(Option4.Checked, 0, IIf(Option5.Checked, 1, 2))
            ' Example with 1980号, 货物 and 800万元: 100×1.5% + 400×1.1% + 300×0.8% = 1.5 + 4.4 + 2.4 =
            ' 8.3万元.
            fy = ljjs(je, x, fl(lb), 100, gc)
            If biaozhun = "发改价格[2011]534号" Then
                ' The caps follow lb's order (货物, 服务, 工程) and apply only to 534号. For example, a
                ' 工程 fee that works out above 450 is cut to 450万元.
                Dim xiane As Double = New Double() {350, 300, 450}(lb)
                If fy > xiane Then
                    fy = xiane
                    gc = gc & "超过" & Choose(lb + 1, "货物", "服务", "工程") & "招标一次代理服务费最高限额，按" & xiane & "万元计" & vbCrLf
                End If
            End If
        ElseIf Option2.Checked Or Option3.Checked Then
            If Option2.Checked Then
                ' These are the 工程设计费 base prices in 万元 at each 计费额 in x, also in 万元. czjs
                ' interpolates between them.
                x = {200, 500, 1000, 3000, 5000, 8000, 10000, 20000, 40000, 60000, 80000, 100000, 200000, 400000, 600000, 800000, 1000000, 2000000}
                y = {9.0, 20.9, 38.8, 103.8, 163.9, 249.6, 304.8, 566.8, 1054.0, 1515.2, 1960.1, 2393.4, 4450.8, 8276.7, 11897.5, 15391.4, 18793.8, 34948.9}
                If biaozhun = "桂建标[2018]37号" Then
                    ' Its 基价 is 计价格[2002]10号's × 0.9, which gives the 1.45% of Form7's note above the table.
                    For i As Integer = 0 To UBound(y)
                        y(i) = y(i) * 0.9
                    Next
                    ' Example with 10号 and 700万元: the amount lies between 500 and 1000, so the fee
                    ' is 20.9 + (38.8 − 20.9) × 200/500 = 28.06万元. Above 2000000 the fee is a flat
                    ' 1.6%, or 1.45% under 桂建标.
                    fy = czjs(je, x, y, 1.45, gc)
                Else
                    fy = czjs(je, x, y, 1.6, gc)
                End If
            Else
                ' 桂建标[2018]37号 charges supervision by 发改价格[2007]670号's table as it stands.
                x = {500, 1000, 3000, 5000, 8000, 10000, 20000, 40000, 60000, 80000, 100000, 200000, 400000, 600000, 800000, 1000000}
                y = {16.5, 30.1, 78.1, 120.8, 181.0, 218.6, 393.4, 708.2, 991.4, 1255.8, 1507.0, 2712.5, 4882.6, 6835.6, 8658.4, 10390.1}
                fy = czjs(je, x, y, 1.039, gc)
            End If
            ' Val reads the number at the start of each coefficient combo's text, so typed
            ' coefficients are used just as selected ones. The trace prints each Option caption
            ' beside its coefficient.
            gc = gc & "收费=" & geshi(fy) & "×" & Option4.Text & Val(Combo2.Text) & "×" & Option5.Text & Val(Combo3.Text) & "×" & Option6.Text & Val(Combo4.Text)
            fy = fy * Val(Combo2.Text) * Val(Combo3.Text) * Val(Combo4.Text)
            gc = gc & "=" & geshi(fy) & "万元" & vbCrLf
        ElseIf Option7.Checked Then
            ' Each item's fee at the brackets' ends, by 桂价经字[2000]88号 below 3000 and 计价格[1999]1283号 above.
            x = {0, 500, 1000, 3000, 10000, 50000, 100000, 500000}
            ' There are four rows, one per Combo5 item in Option7's order. Each gives the fee in
            ' 万元 at the amount in x, so the figures interpolate rather than act as rates.
            fl = {New Double() {1, 1.5, 2.5, 6, 14, 37, 55, 100}, New Double() {2, 4, 6, 12, 28, 75, 110, 200}, New Double() {0.5, 1, 1.5, 4, 8, 12, 15, 17}, New Double() {1, 1.5, 2.5, 5, 10, 15, 20, 25}}
            ' A gxl of 0 makes czjs return the last row's fee above 500000 instead of a
            ' percentage. Example: 编制项目建议书 at 300万元 gives 1 + 0.5 × 300/500 = 1.3万元.
            fy = czjs(je, x, fl(Combo5.SelectedIndex), 0, gc)
            gc = gc & "收费=" & geshi(fy) & "×" & Option4.Text & Val(Combo2.Text) & "×" & Option6.Text & Val(Combo4.Text)
            ' Only two coefficients apply here, because Option7 hides Combo3 and Option5.
            fy = fy * Val(Combo2.Text) * Val(Combo4.Text)
            gc = gc & "=" & geshi(fy) & "万元" & vbCrLf
        Else
            ' Rates in ‰ for the items of Combo5, in its order.
            fl = {New Double() {0.7, 0.5, 0.3, 0.2, 0.12}, New Double() {1.7, 1.4, 1.2, 1.0, 0.8}, New Double() {3.5, 2.5, 2.0, 1.6, 1.3}, New Double() {3.9, 3.0, 2.6, 2.2, 1.8}, New Double() {5.2, 4.0, 3.4, 2.8, 2.4}, New Double() {3.0, 2.0, 1.5, 1.2, 1.0}, New Double() {5.4, 4.2, 3.5, 2.9, 2.5}, New Double() {15, 12, 10, 8.5, 7}, New Double() {13, 10, 8.5, 7.5, 6}, New Double() {9, 7, 6, 5, 4}}
            ' Rates are per mille (dw 1000) on the brackets up to 1000, 5000, 20000 and 50000,
            ' plus a fifth rate above that. Example: 投资估算编制 at 3000万元 gives 1000×0.7‰ + 2000×0.5‰
            ' = 1.7万元.
            fy = ljjs(je, New Double() {1000, 5000, 20000, 50000}, fl(Combo5.SelectedIndex), 1000, gc)
            If xiaoyi Then
                Dim hejian As Double = CDbl(Text3.Text)
                ' Combo11 chooses the unit of the decrease and increase separately from Combo1.
                ' Example: 200000元 becomes 20万元, and at a Text4 of 5, 20 × 5% = 1万元 is added.
                If Combo11.Text = "元" Then hejian = hejian / 10000
                gc = gc & "效益费：" & geshi(hejian) & "×" & Val(Text4.Text) & "%=" & geshi(hejian * Val(Text4.Text) / 100) & "万元" & vbCrLf
                fy = fy + hejian * Val(Text4.Text) / 100
                gc = gc & "基本费+效益费=" & geshi(fy) & "万元" & vbCrLf
            End If
        End If
        ' Val gives 0 for an empty or non-numeric discount, so no discount is taken off. A
        ' discount of 10 turns 8.3万元 into 7.47万元.
        xf = Val(Text6.Text)
        gc = gc & "费用下浮" & xf & "%：" & geshi(fy) & "×(1-" & xf & "%)="
        fy = fy * (1 - xf / 100)
        gc = gc & geshi(fy) & "万元"
        ' The fee is rounded to two decimals in 元, with halves rounded away from zero. Text9 is
        ' derived from that rounded figure, so both boxes agree: 74700.00元 and 7.47万元.
        yuan = Math.Round(fy * 10000, 2, MidpointRounding.AwayFromZero)
        Text2.Text = Format(yuan, "0.00")
        Text9.Text = CStr(yuan / 10000)
        Text8.Text = gc
    End Sub
    ''' <summary>
    ''' 差额定率累进: each slice of je inside a bracket is charged at that bracket's rate. x holds
    ''' the brackets' upper ends (the last bracket has none); the rates fl are per dw (100 or 1000).
    ''' </summary>
    Private Function ljjs(ByVal je As Double, ByVal x() As Double, ByVal fl() As Double, ByVal dw As Double, ByRef gc As String) As Double
        Dim xiaxian As Double, shangxian As Double, fy As Double
        ' The loop runs once per rate. Rate i covers the slice from x(i−1), or 0 for the first
        ' rate, up to x(i) or je, whichever is lower. Past the last upper end, the slice runs to
        ' je.
        For i As Integer = 0 To UBound(fl)
            If i > 0 Then xiaxian = x(i - 1)
            If i <= UBound(x) Then shangxian = Math.Min(je, x(i)) Else shangxian = je
            ' Once je lies at or below a bracket's lower end, no later bracket has a slice, so the
            ' loop stops early.
            If shangxian <= xiaxian Then Exit For
            ' dw turns a rate into a fraction: 100 for % and 1000 for ‰. The trace prints the
            ' matching sign.
            fy = fy + (shangxian - xiaxian) * fl(i) / dw
            gc = gc & "(" & geshi(shangxian) & "-" & geshi(xiaxian) & ")×" & fl(i) & IIf(dw = 100, "%", "‰") & "=" & geshi((shangxian - xiaxian) * fl(i) / dw) & "万元" & vbCrLf
        Next
        gc = gc & "累进合计：" & geshi(fy) & "万元" & vbCrLf
        Return fy
    End Function
    ''' <summary>
    ''' The fee by straight-line interpolation between the two rows of x and y around je. Below the
    ''' first row the first row's rate applies; above the last, the rate gxl (%), or where it is 0
    ''' the last row's fee.
    ''' </summary>
    Private Function czjs(ByVal je As Double, ByVal x() As Double, ByVal y() As Double, ByVal gxl As Double, ByRef gc As String) As Double
        ' x must rise strictly and y must be as long as x. n is the last index, and i starts at 1
        ' so that x(i − 1) is always a valid index.
        Dim i As Integer = 1, n As Integer = UBound(x), fy As Double
        ' Below the first row, the fee is pro rata to that row. Example: 100万元 in the 10号 table
        ' gives 100 × 9/200 = 4.5万元.
        If je < x(0) Then
            fy = je * y(0) / x(0)
            gc = gc & "计费额低于" & geshi(x(0)) & "万元，按其费率：" & geshi(je) & "×" & geshi(y(0)) & "/" & geshi(x(0)) & "=" & geshi(fy) & "万元" & vbCrLf
        ElseIf je > x(n) And gxl > 0 Then
            fy = je * gxl / 100
            gc = gc & "计费额超过" & geshi(x(n)) & "万元，按" & gxl & "%计：" & geshi(je) & "×" & gxl & "%=" & geshi(fy) & "万元" & vbCrLf
        ElseIf je > x(n) Then
            fy = y(n)
            gc = gc & "计费额超过" & geshi(x(n)) & "万元，取" & geshi(x(n)) & "万元的收费额：" & geshi(fy) & "万元" & vbCrLf
        Else
            ' je lies between x(0) and x(n) here, so the loop stops at the first upper end that is
            ' not below je, and it never passes n.
            Do While je > x(i)
                i = i + 1
            Loop
            ' Straight-line interpolation between rows i−1 and i. An amount equal to x(i − 1)
            ' returns y(i − 1) exactly.
            fy = y(i - 1) + (y(i) - y(i - 1)) * (je - x(i - 1)) / (x(i) - x(i - 1))
            gc = gc & "内插：" & geshi(y(i - 1)) & "+(" & geshi(y(i)) & "-" & geshi(y(i - 1)) & ")×(" & geshi(je) & "-" & geshi(x(i - 1)) & ")/(" & geshi(x(i)) & "-" & geshi(x(i - 1)) & ")=" & geshi(fy) & "万元" & vbCrLf
        End If
        Return fy
    End Function
    ' A figure for Text8, without the floating-point tail.
    Private Function geshi(ByVal x As Double) As String
        ' For example, 8.3000000001 prints as 8.3.
        Return CStr(Math.Round(x, 6))
    End Function
    '以下几个过程基本一致
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        If eventSender.Checked Then
            Frame2.Text = "2.请选择代理类别"
            Option4.Text = "货物"
            Option5.Text = "服务"
            Option6.Text = "工程"
            Combo2.Enabled = False
            Combo3.Enabled = False
            Combo4.Enabled = False
            Combo5.Items.Clear()
            Combo5.Enabled = False
            Frame3.Text = "3.请输入中标（成交）金额"
            Combo6.Enabled = True
            Combo7.SelectedIndex = -1
            Combo7.Enabled = False
            Combo8.SelectedIndex = -1
            Combo8.Enabled = False
            Combo9.SelectedIndex = -1
            Combo9.Enabled = False
            Combo10.Items.Clear()
            Combo2.Visible = False
            Combo3.Visible = False
            Combo4.Visible = False
            Text3.Visible = False
            Text4.Visible = False
            Label1.Visible = False
            Label8.Visible = False
            Combo11.Visible = False
            Option4.Visible = True
            Option5.Visible = True
            Option6.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Setting up design fees: the three coefficient combos are refilled with this type's values.
    ''' Option captions are relabelled because jsdlf prints them in the trace, and only Combo7 stays
    ''' enabled as the standard.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        If eventSender.Checked Then
            Combo2.Items.Clear()
            Combo3.Items.Clear()
            Combo4.Items.Clear()
            Combo2.Items.Add("0.8")
            Combo2.Items.Add("0.9")
            Combo2.Items.Add("1.0")
            Combo2.Items.Add("1.1")
            Combo2.Items.Add("1.2")
            Combo2.Items.Add("1.3")
            Combo2.Items.Add("1.6")
            Combo3.Items.Add("0.85")
            Combo3.Items.Add("1.0")
            Combo3.Items.Add("1.15")
            Combo3.Items.Add("1.3")
            Combo4.Items.Add("1.0")
            Combo4.Items.Add("1.1")
            Combo4.Items.Add("1.6")
            Frame3.Text = "3.请输入中标（成交）金额"
            Combo7.Enabled = True
            Combo6.Enabled = False
            Combo8.Enabled = False
            Combo9.Enabled = False
            Frame2.Text = "2.请选择调整系数"
            Combo2.Enabled = True
            Combo3.Enabled = True
            Combo4.Enabled = True
            Combo5.Items.Clear()
            Combo5.Enabled = False
            Option4.Text = "专业调整系数"
            Option5.Text = "工程复杂度调整系数"
            Option6.Text = "附加调整系数"
            Frame3.Text = "3.请输入工程费计费额（建筑安装工程费）"
            Combo7.Enabled = True
            Combo6.SelectedIndex = -1
            Combo6.Enabled = False
            Combo8.SelectedIndex = -1
            Combo8.Enabled = False
            Combo9.SelectedIndex = -1
            Combo9.Enabled = False
            Text3.Visible = False
            Text4.Visible = False
            Label1.Visible = False
            Label8.Visible = False
            Combo11.Visible = False
            Combo2.Visible = True
            Combo3.Visible = True
            Combo4.Visible = True
            Option4.Visible = True
            Option5.Visible = True
            Option6.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Setting up supervision: this works like the design setup, but with this type's coefficient
    ''' values and captions, and with Combo8 as the standard.
    ''' </summary>
    Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
        If eventSender.Checked Then
            Combo2.Items.Clear()
            Combo3.Items.Clear()
            Combo4.Items.Clear()
            Combo2.Items.Add("0.8")
            Combo2.Items.Add("0.9")
            Combo2.Items.Add("1.0")
            Combo2.Items.Add("1.1")
            Combo2.Items.Add("1.2")
            Combo3.Items.Add("1.0")
            Combo3.Items.Add("1.1")
            Combo3.Items.Add("1.2")
            Combo3.Items.Add("1.3")
            Combo4.Items.Add("0.85")
            Combo4.Items.Add("0.95")
            Combo4.Items.Add("1.0")
            Combo4.Items.Add("1.1")
            Combo4.Items.Add("1.15")
            Combo4.Items.Add("1.26")
            Frame2.Text = "2.请选择调整系数"
            Combo2.Enabled = True
            Combo3.Enabled = True
            Combo4.Enabled = True
            Combo5.Enabled = False
            Option4.Text = "专业调整系数"
            Option5.Text = "高程调整系数"
            Option6.Text = "工程复杂度调整系数"
            Frame3.Text = "3.请输入项目概算投资额（或建筑安装工程费）"
            Combo8.Enabled = True
            Combo6.SelectedIndex = -1
            Combo6.Enabled = False
            Combo7.SelectedIndex = -1
            Combo7.Enabled = False
            Combo9.SelectedIndex = -1
            Combo9.Enabled = False
            Text3.Visible = False
            Text4.Visible = False
            Label1.Visible = False
            Label8.Visible = False
            Combo11.Visible = False
            Combo2.Visible = True
            Combo3.Visible = True
            Combo4.Visible = True
            Option4.Visible = True
            Option5.Visible = True
            Option6.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Setting up preliminary work: Combo5 is given the four items whose order matches the four
    ''' rows jsdlf indexes by SelectedIndex. Combo3 and Option5 are hidden because only two
    ''' coefficients apply, and Combo9 is given its only standard.
    ''' </summary>
    Private Sub Option7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option7.CheckedChanged
        If eventSender.Checked Then
            Combo2.Items.Clear()
            Combo4.Items.Clear()
            Combo2.Items.Add("0.7")
            Combo2.Items.Add("0.8")
            Combo2.Items.Add("0.9")
            Combo2.Items.Add("1.0")
            Combo2.Items.Add("1.2")
            Combo2.Items.Add("1.3")
            Combo4.Items.Add("0.8")
            Combo4.Items.Add("0.9")
            Combo4.Items.Add("1.0")
            Combo4.Items.Add("1.1")
            Combo4.Items.Add("1.2")
            Combo2.Enabled = True
            Combo3.Enabled = False
            Combo4.Enabled = True
            Combo5.Enabled = True
            Combo10.Enabled = False
            Combo10.Items.Clear()
            Combo5.Items.Clear()
            Combo5.Items.Add("编制项目建议书")
            Combo5.Items.Add("编制可行性研究报告")
            Combo5.Items.Add("评估项目建议书")
            Combo5.Items.Add("评估可行性研究报告")
            Option4.Text = "行业调整系数"
            Option5.Text = "  "
            Option6.Text = "工程复杂程度调整系数"
            Frame2.Text = "2.请选择前期工作具体内容"
            Frame3.Text = "3.请输入建设项目估算投资额"
            Combo9.Enabled = True
            Combo9.Items.Clear()
            Combo9.Items.Add("计价格[1999]1283、桂价经字[2000]88")
            Combo9.Text = "计价格[1999]1283、桂价经字[2000]88"
            Combo6.SelectedIndex = -1
            Combo6.Enabled = False
            Combo7.SelectedIndex = -1
            Combo7.Enabled = False
            Combo8.SelectedIndex = -1
            Combo8.Enabled = False
            Text3.Visible = False
            Text4.Visible = False
            Label1.Visible = False
            Label8.Visible = False
            Combo11.Visible = False
            Combo2.Visible = True
            Combo3.Visible = False
            Combo4.Visible = True
            Option4.Visible = True
            Option5.Visible = False
            Option6.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Setting up cost consulting: Combo5's ten items line up with the ten per-mille rows in jsdlf,
    ''' and item 6.1 brings up the efficiency inputs through Combo5's handler. No coefficients
    ''' apply, so those controls are hidden.
    ''' </summary>
    Private Sub Option8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option8.CheckedChanged
        If eventSender.Checked Then
            Combo2.Enabled = False
            Combo3.Enabled = False
            Combo4.Enabled = False
            Combo5.Enabled = True
            Combo10.Enabled = True '启用它，它才能保持住设定的值
            Combo10.Items.Clear()
            Combo10.Items.Add("桂价协字〔2019〕15号")
            Combo10.Text = "桂价协字〔2019〕15号"
            Combo9.Items.Clear()
            Combo9.Enabled = False
            Combo5.Items.Clear()
            Combo5.Items.Add("1.投资估算编制")
            Combo5.Items.Add("2.工程概算编制")
            Combo5.Items.Add("3.施工图预算编制")
            Combo5.Items.Add("4.工程量清单及招标控制价编制")
            Combo5.Items.Add("5.施工过程造价咨询")
            Combo5.Items.Add("6.1竣工结算审核：基本+效益")
            Combo5.Items.Add("6.2竣工结算审核：送审价")
            Combo5.Items.Add("7.1全过程造价咨询：立项起")
            Combo5.Items.Add("7.2全过程造价咨询：实施起")
            Combo5.Items.Add("8.工程造价鉴定")
            Option4.Text = ""
            Option5.Text = "  "
            Option6.Text = ""
            Frame2.Text = "2.请选择咨询项目名称"
            Frame3.Text = "3.请输入费用基数" '下一步用户得到费用基数，统一输入，对计算结果的显示可进行单独处理
            Combo6.SelectedIndex = -1
            Combo6.Enabled = False
            Combo7.SelectedIndex = -1
            Combo7.Enabled = False
            Combo8.SelectedIndex = -1
            Combo8.Enabled = False
            Combo2.Visible = False
            Combo3.Visible = False
            Combo4.Visible = False
            Option4.Visible = False
            Option5.Visible = False
            Option6.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form12.Show()
    End Sub
    ''' <summary>
    ''' While jiance returns 0, the button disables itself after opening Form13, so it opens only
    ''' once per run.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form13.Show()
        If jiance() = 0 Then Button2.Enabled = False
    End Sub

    ''' <summary>
    ''' This works like Button2, but for Form12.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form12.Show()
        If jiance() = 0 Then Button1.Enabled = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://feecalc.example/articles/gui-jia-xie-2019-15")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://feecalc.example/articles/fagai-2007-670")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' This link opens two pages, one after the other, with the default handler.
        System.Diagnostics.Process.Start("http://gbdy.ndrc.gov.cn/gbdyzcjd/202009/t20200927_1239635.html")
        System.Diagnostics.Process.Start("https://feecalc.example/articles/fagai-2011-534")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("https://feecalc.example/articles/gui-jian-biao-2018-37")
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub Command2_Click_1(sender As Object, e As EventArgs) Handles Command2.Click
        Form11.Show()
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("https://feecalc.example/articles/jijia-2002-1980")
    End Sub

End Class
