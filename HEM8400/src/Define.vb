' Module-level globals hold the shared state: the live-data buffer, the character table picked
' from that buffer's first word, event and alarm text structures, sensor-curve descriptions and
' one BigConfig per configuration area. SetInitvalue, in the second module, fills seven default
' word arrays. It then wraps each array in a BigConfig with an address, a length and a name. Last,
' it sets the programmable-input and sensor labels in Chinese or English. The BigConfig_* fields
' and the two label structures hold nothing useful until SetInitvalue has run. StrAll reads
' RealTimeData(0) on every call, so it follows whatever that word currently holds.
Imports PeltaDor.Common

Module Define_HEM8400
    Public ReadValueFlag As Boolean = False
    Public SoftPassword As UShort = 318
    Public IFWriteContrPassword As Boolean
    Public ContrPassword As UShort
    Public WorkNum As Byte = 1
    ''' <summary>
    ''' Holds 84 words, indices 0 to 83. Word 0 is the one StrAll inspects, so its contents decide
    ''' which character table StrAll returns.
    ''' </summary>
    Public RealTimeData(83) As UShort
    Public JZSJData(26) As UShort
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until some code ReDims or assigns it. Indexing it
    ''' before then throws.
    ''' </summary>
    Public InData() As UShort
    Public Tmr_Rxd_Flag As Boolean
   
    '文字定义枚举:
    '*****************************************************************************:
    Public Function StrAll() As String
        If BitByteN(RealTimeData(0), 15) =True Then
            Return StrAll_S02
        Else
            Return StrAll_Normal
        End If
    End Function

    ''' <summary>
    ''' Character table returned by StrAll when the BitByteN test on RealTimeData(0) is False.
    ''' Inserting or removing a character here moves every character after it to a new position.
    ''' </summary>
    Public StrAll_Normal As String = "发电机组状态源开关主供备远控模式本地越延时停程不带载待预热燃油输出起动间隔安全怠速高暖准正常运行散得等稳失败负合闸分断转可编传感器池压充累计次数温度力进气口排涡轮冷却液位消耗保留报警记录无历史其他块日期入于软件版硬布跳告紧急超欠信号丢低过通路线指示返回清除恢复厂默认值标密码参配置设定址语言选择令监视波特率使能检测类型齿额成滑周扩展有效按键段修阻流校年月秒遥旁翻左右确页音目最新功条马达离后联阈作切换调方上限下中心点范围反向水加泵润事曲量第个用列表闭始一直从帯项未户自义静升降禁止灯试面板端辅助应答手垂快风门制响继公共百叶窗车完毕二脉冲故障名称滤前海淡空增轴承相子绕简体中当文英普循环据颜色红绿黄异到盘连锁比工泄漏箱馈在雾浓偶采集缸金属颗粒探扫喷减阀飞差大辨诊养息小瞬平均堵塞柴屏蔽首道含或操纵杆踏频歧管驱更繁"
    ''' <summary>
    ''' Repeats the StrAll_Normal sequence and adds two trailing characters. A position below
    ''' StrAll_Normal's length gives the same character from either table; only the last two
    ''' positions exist in this table alone.
    ''' </summary>
    Public StrAll_S02 As String = "发电机组状态源开关主供备远控模式本地越延时停程不带载待预热燃油输出起动间隔安全怠速高暖准正常运行散得等稳失败负合闸分断转可编传感器池压充累计次数温度力进气口排涡轮冷却液位消耗保留报警记录无历史其他块日期入于软件版硬布跳告紧急超欠信号丢低过通路线指示返回清除恢复厂默认值标密码参配置设定址语言选择令监视波特率使能检测类型齿额成滑周扩展有效按键段修阻流校年月秒遥旁翻左右确页音目最新功条马达离后联阈作切换调方上限下中心点范围反向水加泵润事曲量第个用列表闭始一直从帯项未户自义静升降禁止灯试面板端辅助应答手垂快风门制响继公共百叶窗车完毕二脉冲故障名称滤前海淡空增轴承相子绕简体中当文英普循环据颜色红绿黄异到盘连锁比工泄漏箱馈在雾浓偶采集缸金属颗粒探扫喷减阀飞差大辨诊养息小瞬平均堵塞柴屏蔽首道含或操纵杆踏频歧管驱更繁推拉"


    Public DisCurve As Curve
    Public CurveDefine As _CurveDefine

    Public Const EventAddr As UInteger = &H6000   '事件起始地址
    ''' <summary>
    ''' &amp;H6000 in EventAddr is 24576 decimal.
    ''' </summary>
    Public Const EventCount As UShort = 398              '事件总数
    ''' <summary>
    ''' Nothing until ReDimmed. JZDataBuf below is declared the same way.
    ''' </summary>
    Public EventRecord() As _EventRecord    '事件记录结构
    Public AlarmStr As _AlarmStr

    Public JZDataBuf() As Long
    Public ReadModdataCount As Integer

    ''' <summary>
    ''' Each BigConfig here is created in SetInitvalue from the matching InitValue_Config_* array.
    ''' The length passed there equals that array's element count: 12, 40, 10, 135, 25, 10 and 90.
    ''' The fields stay unset until SetInitvalue runs.
    ''' </summary>
    Public BigConfig_Timer As BigConfig    'Timer为12字节
    Public BigConfig_Engine As BigConfig    'Engine为40字节
    Public BigConfig_Module As BigConfig    'Module为10字节
    Public BigConfig_Sensor As BigConfig    'Sensor为135字节
    Public BigConfig_Input As BigConfig    ''Input为25字节
    Public BigConfig_Output As BigConfig    '给Output预留10字节
    Public BigConfig_String As BigConfig    '给String预留90字节

    '显示自定义字符结构变量
    Public MonitorString As _DisplayString
    ''' <summary>
    ''' _DisplayString is a structure, so MonitorString and EditStringString are independent copies.
    ''' SetInitvalue gives both the same labels, and a later change to one leaves the other
    ''' untouched.
    ''' </summary>
    Public EditStringString As _DisplayString

    ''' <summary>
    ''' Seven groups, each made of three parallel string arrays with _C, _TW and _E suffixes. Every
    ''' array starts as Nothing and must be allocated before any element is read.
    ''' </summary>
    Public Structure _AlarmStr

        Public ShutDown1_C() As String
        Public ShutDown1_TW() As String
        Public ShutDown1_E() As String

        Public ShutDown2_C() As String
        Public ShutDown2_TW() As String
        Public ShutDown2_E() As String

        Public ShutDown3_C() As String
        Public ShutDown3_TW() As String
        Public ShutDown3_E() As String

        Public Alarm1_C() As String
        Public Alarm1_TW() As String
        Public Alarm1_E() As String

        Public Alarm1_5_C() As String
        Public Alarm1_5_TW() As String
        Public Alarm1_5_E() As String

        Public Alarm2_C() As String
        Public Alarm2_TW() As String
        Public Alarm2_E() As String

        Public Alarm3_C() As String
        Public Alarm3_TW() As String
        Public Alarm3_E() As String

    End Structure
    '自定义传感器选项

    Public Enum _Sensor_Type
        温度
        油压
        液位
        可编程
    End Enum

    ''' <summary>
    ''' Sensor_Type and Sensor_Type_Specific share the _Sensor_Type enum, whose members count 0 to 3
    ''' in declaration order.
    ''' </summary>
    Public Structure _CurveDefine
        Public Sensor_Type As _Sensor_Type        '0:温度, 1:油压, 2:液位, 3:可编程传感器
        Public Sensor_Type_Specific As _Sensor_Type        '0:温度, 1:油压, 2:液位, 3:可编程传感器
        Public Curve_User As Boolean             '是否为自定义曲线
        Public Curve_DefineName As _Curve_DefineName  '曲线名称：自定义0～5V,自定义电阻
        Public Curve_Index As Byte      '用户曲线时的序号
        Public Curve_Name As String      '曲线的名称
        Public Curve_Caption As String      '曲线的名称, 用于对话框
        Public Sensor_ID As Integer
    End Structure

    ''' <summary>
    ''' Members take values in the order listed: 自定义电阻曲线 is 0, 自定义4_20mA is 1 and 自定义0_5V is 2.
    ''' </summary>
    Public Enum _Curve_DefineName
        自定义电阻曲线
        自定义4_20mA
        自定义0_5V
    End Enum

    '画曲线结构
    Public Structure Curve
        ''' <summary>
        ''' Array of Point values; it is Nothing until assigned.
        ''' </summary>
        Public Points As Point()
    End Structure

    ''' <summary>
    ''' The three members have the same names and values (0 to 2) as the first three members of
    ''' _Sensor_Type. A value of either enum therefore keeps its meaning when cast to the other. 可编程
    ''' (3) has no counterpart here.
    ''' </summary>
    Public Enum _Curve_Type
        温度
        油压
        液位
    End Enum

    ''' <summary>
    ''' Every field is a String, so the date, time, SPN and FMI values are held in display form
    ''' rather than as numbers.
    ''' </summary>
    Public Structure _EventRecord
        Public EventType As String
        Public EventItem As String
        Public EventDate As String
        Public EventTime As String
        Public EventSPN As String
        Public EventFMI As String
    End Structure

    '把可编程输入口的字符串放入结构中
    Public Structure _DisplayString
        ''' <summary>
        ''' Five programmable-input labels followed by two sensor labels. SetInitvalue assigns all
        ''' seven in both language branches.
        ''' </summary>
        Public 输入口1字符串 As String
        Public 输入口2字符串 As String
        Public 输入口3字符串 As String
        Public 输入口4字符串 As String
        Public 输入口5字符串 As String

        Public 传感器1字符串 As String
        Public 传感器2字符串 As String
    End Structure

End Module

''' <summary>
''' Default word values for each configuration area. Each array's upper bound is one less than the
''' length its BigConfig is given; for example, Timer(11) holds 12 words.
''' </summary>
Module InitValue_HEM8400
    Public InitValue_Config_Timer(11) As UShort
    Public InitValue_Config_Engine(39) As UShort
    Public InitValue_Config_Module(9) As UShort
    Public InitValue_Config_Sensor(134) As UShort
    Public InitValue_Config_Input(24) As UShort
    Public InitValue_Config_Output(9) As UShort
    Public InitValue_Config_String(89) As UShort

    ''' <summary>
    ''' Fills every default array before any BigConfig constructor runs, so each BigConfig receives
    ''' finished defaults. Calling it again reassigns every element, replaces all seven BigConfig
    ''' objects and overwrites both label structures.
    ''' </summary>
    Public Sub SetInitvalue()
        '定时器初始值
        InitValue_Config_Timer(0) = &H1
        InitValue_Config_Timer(1) = &H1
        InitValue_Config_Timer(2) = &H0
        InitValue_Config_Timer(3) = &H8
        InitValue_Config_Timer(4) = &HA
        InitValue_Config_Timer(5) = &HA
        InitValue_Config_Timer(6) = &H0
        InitValue_Config_Timer(7) = &H0
        InitValue_Config_Timer(8) = &HA
        InitValue_Config_Timer(9) = &H0
        ' In decimal, &HA is 10, &H8 is 8 and &H14 is 20.
        InitValue_Config_Timer(10) = &H14
        InitValue_Config_Timer(11) = &H0

        '引擎类型初始值
        InitValue_Config_Engine(0) = &H1
        InitValue_Config_Engine(1) = &H1
        ' In decimal, &H5DC is 1500, &H15E is 350, &HF0 is 240, &H7D is 125, &H320 is 800, &H9C4
        ' is 2500 and &H32 is 50.
        InitValue_Config_Engine(2) = &H5DC
        InitValue_Config_Engine(3) = &H1
        InitValue_Config_Engine(4) = &H0
        InitValue_Config_Engine(5) = &H15E
        InitValue_Config_Engine(6) = &H50
        InitValue_Config_Engine(7) = &H1
        InitValue_Config_Engine(8) = &H0
        InitValue_Config_Engine(9) = &HF0
        InitValue_Config_Engine(10) = &H7D
        InitValue_Config_Engine(11) = &H50
        InitValue_Config_Engine(12) = &H320
        InitValue_Config_Engine(13) = &H9C4
        InitValue_Config_Engine(14) = &H32
        InitValue_Config_Engine(15) = &H0
        InitValue_Config_Engine(16) = &H0
        InitValue_Config_Engine(17) = &H0
        InitValue_Config_Engine(18) = &H0
        InitValue_Config_Engine(19) = &H0
        ' Words 20, 21, 22, 24 and 39 default to &HFFFF (65535, all bits set). Words 25 to 36
        ' default to 1.
        InitValue_Config_Engine(20) = &HFFFF
        InitValue_Config_Engine(21) = &HFFFF
        InitValue_Config_Engine(22) = &HFFFF
        InitValue_Config_Engine(23) = &H1
        InitValue_Config_Engine(24) = &HFFFF
        InitValue_Config_Engine(25) = &H1
        InitValue_Config_Engine(26) = &H1
        InitValue_Config_Engine(27) = &H1
        InitValue_Config_Engine(28) = &H1
        InitValue_Config_Engine(29) = &H1
        InitValue_Config_Engine(30) = &H1
        InitValue_Config_Engine(31) = &H1
        InitValue_Config_Engine(32) = &H1
        InitValue_Config_Engine(33) = &H1
        InitValue_Config_Engine(34) = &H1
        InitValue_Config_Engine(35) = &H1
        InitValue_Config_Engine(36) = &H1
        InitValue_Config_Engine(37) = &H0
        InitValue_Config_Engine(38) = &H7
        InitValue_Config_Engine(39) = &HFFFF

        ' 模块选项初始值
        InitValue_Config_Module(0) = &H1
        InitValue_Config_Module(1) = &H0
        ' In decimal, &H13E is 318, &HFA is 250 and &HC8 is 200.
        InitValue_Config_Module(2) = &H13E
        InitValue_Config_Module(3) = &HFA
        InitValue_Config_Module(4) = &HFA
        InitValue_Config_Module(5) = &HC8
        InitValue_Config_Module(6) = &HC8
        InitValue_Config_Module(7) = &H0
        InitValue_Config_Module(8) = &H0
        InitValue_Config_Module(9) = &H0

        '传感器初始值
        InitValue_Config_Sensor(0) = &H0
        ' Words 0 to 34 and words 35 to 69 are two identical 35-word blocks. Editing a default in
        ' one block without the word 35 positions away makes the two blocks differ.
        InitValue_Config_Sensor(1) = &H1
        InitValue_Config_Sensor(2) = &H4B0
        InitValue_Config_Sensor(3) = &H3E8
        InitValue_Config_Sensor(4) = &H1
        InitValue_Config_Sensor(5) = &H1
        InitValue_Config_Sensor(6) = &H62
        InitValue_Config_Sensor(7) = &H5
        InitValue_Config_Sensor(8) = &H0
        InitValue_Config_Sensor(9) = &H0
        InitValue_Config_Sensor(10) = &H5
        InitValue_Config_Sensor(11) = &H1
        InitValue_Config_Sensor(12) = &H5C
        InitValue_Config_Sensor(13) = &H58
        InitValue_Config_Sensor(14) = &H2
        InitValue_Config_Sensor(15) = &H0
        InitValue_Config_Sensor(16) = &H0
        InitValue_Config_Sensor(17) = &H0
        InitValue_Config_Sensor(18) = &H2
        InitValue_Config_Sensor(19) = &H0
        ' Words 20 to 34 form a fifteen-value sequence: 21, 28, 39, 56, 116, 258, 300, 140, 110,
        ' 100, 90, 80, 60, 40, 20 in decimal. The same sequence recurs at words 55 to 69 and 90 to
        ' 104.
        InitValue_Config_Sensor(20) = &H15
        InitValue_Config_Sensor(21) = &H1C
        InitValue_Config_Sensor(22) = &H27
        InitValue_Config_Sensor(23) = &H38
        InitValue_Config_Sensor(24) = &H74
        InitValue_Config_Sensor(25) = &H102
        InitValue_Config_Sensor(26) = &H12C
        InitValue_Config_Sensor(27) = &H8C
        InitValue_Config_Sensor(28) = &H6E
        InitValue_Config_Sensor(29) = &H64
        InitValue_Config_Sensor(30) = &H5A
        InitValue_Config_Sensor(31) = &H50
        InitValue_Config_Sensor(32) = &H3C
        InitValue_Config_Sensor(33) = &H28
        InitValue_Config_Sensor(34) = &H14
        InitValue_Config_Sensor(35) = &H0
        InitValue_Config_Sensor(36) = &H1
        InitValue_Config_Sensor(37) = &H4B0
        InitValue_Config_Sensor(38) = &H3E8
        InitValue_Config_Sensor(39) = &H1
        InitValue_Config_Sensor(40) = &H1
        InitValue_Config_Sensor(41) = &H62
        InitValue_Config_Sensor(42) = &H5
        InitValue_Config_Sensor(43) = &H0
        InitValue_Config_Sensor(44) = &H0
        InitValue_Config_Sensor(45) = &H5
        InitValue_Config_Sensor(46) = &H1
        InitValue_Config_Sensor(47) = &H5C
        InitValue_Config_Sensor(48) = &H58
        InitValue_Config_Sensor(49) = &H2
        InitValue_Config_Sensor(50) = &H0
        InitValue_Config_Sensor(51) = &H0
        InitValue_Config_Sensor(52) = &H0
        InitValue_Config_Sensor(53) = &H2
        InitValue_Config_Sensor(54) = &H0
        InitValue_Config_Sensor(55) = &H15
        InitValue_Config_Sensor(56) = &H1C
        InitValue_Config_Sensor(57) = &H27
        InitValue_Config_Sensor(58) = &H38
        InitValue_Config_Sensor(59) = &H74
        InitValue_Config_Sensor(60) = &H102
        InitValue_Config_Sensor(61) = &H12C
        InitValue_Config_Sensor(62) = &H8C
        InitValue_Config_Sensor(63) = &H6E
        InitValue_Config_Sensor(64) = &H64
        InitValue_Config_Sensor(65) = &H5A
        InitValue_Config_Sensor(66) = &H50
        InitValue_Config_Sensor(67) = &H3C
        InitValue_Config_Sensor(68) = &H28
        InitValue_Config_Sensor(69) = &H14
        ' Words 70 to 89 hold values seen nowhere else in this array. &H64 is 100 and &HA is 10.
        InitValue_Config_Sensor(70) = &H3
        InitValue_Config_Sensor(71) = &H3
        InitValue_Config_Sensor(72) = &H0
        InitValue_Config_Sensor(73) = &H64
        InitValue_Config_Sensor(74) = &H1
        InitValue_Config_Sensor(75) = &H0
        InitValue_Config_Sensor(76) = &H0
        InitValue_Config_Sensor(77) = &H0
        InitValue_Config_Sensor(78) = &H0
        InitValue_Config_Sensor(79) = &H0
        InitValue_Config_Sensor(80) = &H0
        InitValue_Config_Sensor(81) = &H0
        InitValue_Config_Sensor(82) = &H0
        InitValue_Config_Sensor(83) = &H0
        InitValue_Config_Sensor(84) = &H0
        InitValue_Config_Sensor(85) = &H1
        InitValue_Config_Sensor(86) = &HA
        InitValue_Config_Sensor(87) = &H0
        InitValue_Config_Sensor(88) = &H2
        InitValue_Config_Sensor(89) = &H0
        InitValue_Config_Sensor(90) = &H15
        InitValue_Config_Sensor(91) = &H1C
        InitValue_Config_Sensor(92) = &H27
        InitValue_Config_Sensor(93) = &H38
        InitValue_Config_Sensor(94) = &H74
        InitValue_Config_Sensor(95) = &H102
        InitValue_Config_Sensor(96) = &H12C
        InitValue_Config_Sensor(97) = &H8C
        InitValue_Config_Sensor(98) = &H6E
        InitValue_Config_Sensor(99) = &H64
        InitValue_Config_Sensor(100) = &H5A
        InitValue_Config_Sensor(101) = &H50
        InitValue_Config_Sensor(102) = &H3C
        InitValue_Config_Sensor(103) = &H28
        InitValue_Config_Sensor(104) = &H14
        ' Words 105 to 112 and 115 to 122 are two eight-word records of the same shape. They
        ' differ only at offsets 2, 5 and 6 (&H62/&H67, &H5C/&H7C, &H55/&H8A). &HFFFF fills words
        ' 113, 114 and 123 to 134.
        InitValue_Config_Sensor(105) = &H4B0
        InitValue_Config_Sensor(106) = &H0
        InitValue_Config_Sensor(107) = &H62
        InitValue_Config_Sensor(108) = &H5
        InitValue_Config_Sensor(109) = &H0
        InitValue_Config_Sensor(110) = &H5C
        InitValue_Config_Sensor(111) = &H55
        InitValue_Config_Sensor(112) = &H2
        InitValue_Config_Sensor(113) = &HFFFF
        InitValue_Config_Sensor(114) = &HFFFF
        InitValue_Config_Sensor(115) = &H4B0
        InitValue_Config_Sensor(116) = &H0
        InitValue_Config_Sensor(117) = &H67
        InitValue_Config_Sensor(118) = &H5
        InitValue_Config_Sensor(119) = &H0
        InitValue_Config_Sensor(120) = &H7C
        InitValue_Config_Sensor(121) = &H8A
        InitValue_Config_Sensor(122) = &H2
        InitValue_Config_Sensor(123) = &HFFFF
        InitValue_Config_Sensor(124) = &HFFFF
        InitValue_Config_Sensor(125) = &HFFFF
        InitValue_Config_Sensor(126) = &HFFFF
        InitValue_Config_Sensor(127) = &HFFFF
        InitValue_Config_Sensor(128) = &HFFFF
        InitValue_Config_Sensor(129) = &HFFFF
        InitValue_Config_Sensor(130) = &HFFFF
        InitValue_Config_Sensor(131) = &HFFFF
        InitValue_Config_Sensor(132) = &HFFFF
        InitValue_Config_Sensor(133) = &HFFFF
        InitValue_Config_Sensor(134) = &HFFFF

        '输入口
        'INPUT1
        InitValue_Config_Input(0) = &H0
        ' Each of the five inputs takes five consecutive words, so input n starts at index
        ' 5*(n-1); INPUT3, for example, starts at 10. All five get the same defaults: 0, 0, &H4B0
        ' (1200), 0 and &H14 (20).
        InitValue_Config_Input(1) = &H0
        InitValue_Config_Input(2) = &H4B0
        InitValue_Config_Input(3) = &H0
        InitValue_Config_Input(4) = &H14
        'INPUT2
        InitValue_Config_Input(5) = &H0
        InitValue_Config_Input(6) = &H0
        InitValue_Config_Input(7) = &H4B0
        InitValue_Config_Input(8) = &H0
        InitValue_Config_Input(9) = &H14
        'INPUT3
        InitValue_Config_Input(10) = &H0
        InitValue_Config_Input(11) = &H0
        InitValue_Config_Input(12) = &H4B0
        InitValue_Config_Input(13) = &H0
        InitValue_Config_Input(14) = &H14
        'INPUT4
        InitValue_Config_Input(15) = &H0
        InitValue_Config_Input(16) = &H0
        InitValue_Config_Input(17) = &H4B0
        InitValue_Config_Input(18) = &H0
        InitValue_Config_Input(19) = &H14
        'INPUT5
        InitValue_Config_Input(20) = &H0
        InitValue_Config_Input(21) = &H0
        InitValue_Config_Input(22) = &H4B0
        InitValue_Config_Input(23) = &H0
        InitValue_Config_Input(24) = &H14

        '输出口
        InitValue_Config_Output(0) = &H0
        ' All ten words are zero, which a new UShort array already holds; the assignments still
        ' reset the words on later calls.
        InitValue_Config_Output(1) = &H0
        InitValue_Config_Output(2) = &H0
        InitValue_Config_Output(3) = &H0
        InitValue_Config_Output(4) = &H0
        InitValue_Config_Output(5) = &H0
        InitValue_Config_Output(6) = &H0
        InitValue_Config_Output(7) = &H0
        InitValue_Config_Output(8) = &H0
        InitValue_Config_Output(9) = &H0
      
        ' Each UShort packs two bytes of &H20, the ASCII space code. Read as bytes, the 90-word
        ' string area therefore defaults to 180 spaces.
        For i As Integer = 0 To InitValue_Config_String.Length - 1
            InitValue_Config_String(i) = &H2020
        Next

        ' Each BigConfig gets its default array, a start address from the matching Addr_Config_*
        ' value, a word count and a name. Each count must match the length of the array declared
        ' above it.
        BigConfig_Timer = New BigConfig(InitValue_Config_Timer, Addr_Config_Timer, 12, "Timer")
        BigConfig_Engine = New BigConfig(InitValue_Config_Engine, Addr_Config_Engine, 40, "Engine")
        BigConfig_Module = New BigConfig(InitValue_Config_Module, Addr_Config_Module, 10, "Module")
        BigConfig_Sensor = New BigConfig(InitValue_Config_Sensor, Addr_Config_Sensor, 135, "Sensor")
        BigConfig_Input = New BigConfig(InitValue_Config_Input, Addr_Config_Input, 25, "Input")
        BigConfig_Output = New BigConfig(InitValue_Config_Output, Addr_Config_Output, 10, "Output")
        BigConfig_String = New BigConfig(InitValue_Config_String, Addr_Config_String, 90, "String")

        ' Any Language value other than _Language.CH takes the English branch.
        If Language = _Language.CH Then
            With EditStringString
                .输入口1字符串 = "可编程输入口1"
                .输入口2字符串 = "可编程输入口2"
                .输入口3字符串 = "可编程输入口3"
                .输入口4字符串 = "可编程输入口4"
                .输入口5字符串 = "可编程输入口5"
                .传感器1字符串 = "油压传感器"
                .传感器2字符串 = "水温传感器"
            End With
            With MonitorString
                .输入口1字符串 = "可编程输入口1"
                .输入口2字符串 = "可编程输入口2"
                .输入口3字符串 = "可编程输入口3"
                .输入口4字符串 = "可编程输入口4"
                .输入口5字符串 = "可编程输入口5"
                .传感器1字符串 = "油压传感器"
                .传感器2字符串 = "水温传感器"
            End With
        Else
            With EditStringString
                .输入口1字符串 = "AUX.Input 1"
                .输入口2字符串 = "AUX.Input 2"
                .输入口3字符串 = "AUX.Input 3"
                .输入口4字符串 = "AUX.Input 4"
                .输入口5字符串 = "AUX.Input 5"
                .传感器1字符串 = "Oil Pressure"
                .传感器2字符串 = "Water Temp."
            End With
            With MonitorString
                .输入口1字符串 = "AUX.Input 1"
                .输入口2字符串 = "AUX.Input 2"
                .输入口3字符串 = "AUX.Input 3"
                .输入口4字符串 = "AUX.Input 4"
                .输入口5字符串 = "AUX.Input 5"
                .传感器1字符串 = "Oil Pressure"
                .传感器2字符串 = "Water Temp."
            End With
        End If

    End Sub

End Module
