' Shows a monitoring screen for an engine controller and lets the operator send remote commands to
' it. On load, the form sets its captions in Chinese or English and then places Panel1
' horizontally. The button handlers never talk to the controller themselves. Each one stores a
' small code in Common.ComCmd.RemoteControl, and Timer1's tick later turns that code into one coil
' write through ReadWriteData to Common.ModAddr, then resets it to zero. That shared field works
' as a one-slot mailbox between the clicks and the timer, and Common.Com_Hold decides when the
' timer may use the link.
Imports PeltaDor

Partial Public Class Frm_Monitor
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Frm_Monitor_Resize compares this panel's Width with the form's to choose between centering
    ''' it and a fixed left margin.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' In the shown code, the GroupBox and Label fields below are only captions: Linguister writes
    ''' their Text, and nothing here reads it back.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label

    ''' <summary>
    ''' Sets the Text of the group boxes and labels for Common.Language. Chi gets the first block
    ''' and any other language except Tur gets the English block. For Tur, neither branch runs, so
    ''' every caption keeps the text it already had. A label set in only one block keeps its
    ''' existing text in the other language.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.Chi Then
            ' 传感器信息
            Me.GroupBox1.Text = "传感器信息"
            Me.Label27.Text = "可编程传感器1"
            Me.Label28.Text = "可编程传感器2"
            Me.Label29.Text = "燃油液位传感器"
            ' 发动机信息
            Me.GroupBox11.Text = "发动机信息"
            Me.Label9.Text = "转速"
            Me.Label35.Text = "电池电压"
            Me.Label39.Text = "机油温度"
            Me.Label106.Text = "燃油温度"
            Me.Label105.Text = "燃油压力"
            Me.Label109.Text = "进气口温度"
            Me.Label108.Text = "排气口温度"
            Me.Label107.Text = "涡轮压力"
            Me.Label104.Text = "冷却液压力"
            Me.Label17.Text = "冷却液温度"
            Me.Label11.Text = "滑油压力"
            Me.Label37.Text = "冷却液位"
            Me.Label112.Text = "瞬时油耗"
            Me.Label111.Text = "累计燃油消耗"
            Me.Label63.Text = "小计油耗"
            Me.Label64.Text = "小计平均油耗"
            Me.Label72.Text = "发动机负载率"
            Me.Label31.Text = "手油门有效"
            Me.Label23.Text = "目标转速"
            '报警
            Me.GroupBox13.Text = " 报警"
            Label43.Text = "停机报警"
            Label46.Text = "警告"
            ' 输入口
            Me.GroupBox17.Text = "输入口"
            Me.Label56.Text = "输入口 1"
            Me.Label66.Text = "输入口 2"
            Me.Label55.Text = "输入口 3"
            Me.Label54.Text = "输入口 4"
            Me.Label53.Text = "输入口 5"
            Me.Label19.Text = "水位低报警输入"
            Me.Label22.Text = "空滤堵塞报警输入"
            ' 输出口
            Me.GroupBox16.Text = "输出口"
            Me.Label42.Text = "输出口 1"
            Me.Label21.Text = "输出口 2"
            Me.Label45.Text = "起动输出状态"
            Me.Label44.Text = "ECU电源状态"
            Me.Label41.Text = "诊断输出状态"
            Me.Label25.Text = "诊断上翻页输出状态"
            Me.Label26.Text = "诊断下翻页输出状态"
            ' 发动机状态
            Me.GroupBox2.Text = "发动机状态"
            ' 统计信息
            Me.GroupBox8.Text = "累计开机"
            Me.Label93.Text = "时间"
            Me.Label94.Text = "次数"
            ' 模块信息
            Me.GroupBox9.Text = "模块信息"
            Me.Label117.Text = "模块日期"
            Me.Label119.Text = "模块时间"
            Me.Label12.Text = "软件版本"
            Me.Label13.Text = "硬件版本"
            Me.Label14.Text = "发布日期"
            ' 保养信息
            Me.GroupBox3.Text = "保养信息"
            Me.Label58.Text = "空滤保养次数"
            Me.Label57.Text = "累计空滤保养时间"
            Me.Label60.Text = "机滤保养次数"
            Me.Label61.Text = "累计机滤保养时间"
            Me.Label59.Text = "柴滤保养次数"
            Me.Label62.Text = "累计柴滤保养时间"
            Me.Label68.Text = "起动"
            Me.Label69.Text = "小时计清零"
            Me.Label70.Text = "停机"
        ElseIf Common.Language <> Common._Language.Tur Then
            ' 传感器信息
            Me.GroupBox1.Text = "Sensor Info"
            Me.Label27.Text = "Flexible Sensor 1"
            Me.Label28.Text = "Flexible Sensor 2"
            Me.Label29.Text = "Level Sensor"
            ' 发动机信息
            Me.GroupBox11.Text = "Engine Info"
            Me.Label9.Text = "Speed"
            Me.Label35.Text = "Battery Voltage"
            Me.Label39.Text = "Oil Temp"
            Me.Label106.Text = "Fuel Temp"
            Me.Label105.Text = "Fuel Press."
            Me.Label109.Text = "Inlet Temp"
            Me.Label108.Text = "Exhaust Temp"
            Me.Label107.Text = "Turbo Press."
            Me.Label104.Text = "Coolant Press."
            Me.Label17.Text = "Coolant Temp"

            Me.Label11.Text = "Oil Press."
            Me.Label37.Text = "Coolant Level"
            Me.Label112.Text = "Inst. FC"
            Me.Label111.Text = "Accum. FC"
            Me.Label63.Text = "Subtotal FC"
            Me.Label64.Text = "Subtotal Avg. FC"
            Me.Label72.Text = "Percent Load"
            Me.Label31.Text = "Hand Throttle Active"
            Me.Label23.Text = "Target rpm"
            ' 报警
            Me.GroupBox13.Text = " Alarms"
            Label43.Text = "Shutdown"
            Label46.Text = "Warn"
            ' 输入
            Me.GroupBox17.Text = "Input"
            Me.Label56.Text = "Input 1"
            Me.Label66.Text = "Input 2"
            Me.Label55.Text = "Input 3"
            Me.Label54.Text = "Input 4"
            Me.Label53.Text = "Input 5"
            Me.Label19.Text = "Low Coolant Level Alarm"
            Me.Label22.Text = "Air Filter Clogging Alarm"
            ' 输出
            Me.GroupBox16.Text = "Output"
            Me.Label42.Text = "Output 1"
            Me.Label21.Text = "Output 2"
            Me.Label45.Text = "Start up Output Status"
            Me.Label44.Text = "ECU Power Status"
            Me.Label41.Text = "Diagnostic Output Status"
            Me.Label25.Text = "Diagnostic Page Up Output"
            Me.Label26.Text = "Diagnostic Page Down Output"
            ' 发动机状态
            Me.GroupBox2.Text = "Engine Status "
            ' 统计信息
            Me.GroupBox8.Text = "Accumulation Run"
            Me.Label93.Text = "Time"
            Me.Label94.Text = "Starts"
            ' 模块信息
            Me.GroupBox9.Text = "Module Info"
            Me.Label117.Text = "Date"
            Me.Label119.Text = "Time"
            Me.Label12.Text = "Software"
            Me.Label13.Text = "Hardware"
            Me.Label14.Text = "Issue Date"
            '' 保养信息
            Me.GroupBox3.Text = "Maintenance Information"
            Me.Label58.Text = "Air Filter Times"
            Me.Label57.Text = "Accumulated Air Filter"
            Me.Label60.Text = "Oil Filter Times"
            Me.Label61.Text = "Accum. OF Maint. Time"
            Me.Label59.Text = "Diesel Filter Times"
            Me.Label62.Text = "Accum. DF Maint. Time"
            Me.Label68.Text = "Start"
            Me.Label69.Text = "Hourmeter Reset"
            Me.Label70.Text = "Stop"
        End If


    End Sub

    ''' <summary>
    ''' Centers Panel1 when the form is wider than the panel. For example, with a form Width of 1000
    ''' and a panel Width of 800, Left becomes (1000 - 800) / 2 = 100.
    ''' </summary>
    Private Sub Frm_Monitor_Resize(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.Width > Panel1.Width Then
            ' The / operator yields a Double, and assigning it to Left converts it to Integer with
            ' banker's rounding. With a gap of 201, the result is 100.5, which becomes 100.
            Panel1.Left = (Me.Width - Panel1.Width) / 2
        Else
            ' When the form is no wider than the panel, centering would give zero or a negative
            ' Left and push the panel's left edge out of view, so a fixed 10-pixel margin is used
            ' instead.
            Panel1.Left = 10
        End If
    End Sub

  ''' <summary>
  ''' Queues code 1 for Timer1_Tick; the click itself sends nothing. A second button click before
  ''' the next tick overwrites the pending code, so only the last click is sent.
  ''' </summary>
  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Common.ComCmd.RemoteControl = 1
  End Sub

  ''' <summary>
  ''' Timer1_Tick maps code 4 to the Fun_05.遥控清零按键 coil.
  ''' </summary>
  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Common.ComCmd.RemoteControl = 4
  End Sub

  ''' <summary>
  ''' Timer1_Tick maps code 2 to the Fun_05.遥控停机按键 coil.
  ''' </summary>
  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    Common.ComCmd.RemoteControl = 2
  End Sub

  ''' <summary>
  ''' Captions are set first, then the panel is positioned. Frm_Monitor_Resize carries no Handles
  ''' clause, so in this code the positioning runs here, once at load.
  ''' </summary>
  Private Sub Frm_Monitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Linguister()
    Frm_Monitor_Resize(Me, e)
  End Sub

  ''' <summary>
  ''' Sends the remote button waiting in Common.ComCmd.RemoteControl to the controller as a function-5
  ''' coil write, then clears it. A tick that comes while the link is busy leaves it for the next one.
  ''' </summary>
  Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    ' Or evaluates both operands, which is harmless here because both are plain reads. When
    ' Com_Hold is set, the code is left in place rather than cleared, so a later tick can still
    ' send it.
    If Common.ComCmd.RemoteControl = 0 Or Common.Com_Hold Then Return
    ' Each listed code selects a different Fun_05 coil, and the same on-value is written to each
    ' of them.
    Select Case Common.ComCmd.RemoteControl
      Case 1
        ' Here 5 selects Modbus function 5 (write single coil), and &HFF00 is that function's
        ' value for switching a coil on.
        ReadWriteData(Common.ModAddr, 5, Fun_05.遥控开机按键, &HFF00)
      Case 2
        ReadWriteData(Common.ModAddr, 5, Fun_05.遥控停机按键, &HFF00)
      Case 4
        ReadWriteData(Common.ModAddr, 5, Fun_05.遥控清零按键, &HFF00)
    End Select
    ' This runs for every nonzero code, including values the Select does not list, so an unknown
    ' code such as 3 is discarded without any write. Because clearing happens after the call
    ' returns, each queued code is sent once.
    Common.ComCmd.RemoteControl = 0
  End Sub

End Class
