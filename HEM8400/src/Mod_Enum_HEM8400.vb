''' <summary>
''' Holds the numbering tables and base addresses for a 16-bit address map: a monitoring area at
''' zero, seven configuration areas from 0x1000, an area at 0x1900 and a string area at 0x8000.
''' Every enum lets VB number its members implicitly from zero, so a member's value is its position,
''' and inserting or removing a member shifts every later value. Every enum except Fun_05 ends with
''' 总数, whose value is therefore the member count. BigConfig lists the seven configuration areas in
''' the same order as the Addr_Config_* fields, and each area has an enum of the same name. The
''' first fifteen JianKong members share names with the enums JianKong1 to JianKong15, which list up
''' to sixteen members each.
''' </summary>
Module Mod_Enum_HEM8400
    ''' <summary>
    ''' Values 0 to 6 follow the order of the Addr_Config_* fields below, from Timer at 0 to String
    ''' at 6, so 总数 is 7; reordering members here breaks that parallel.
    ''' </summary>
    Public Enum BigConfig
        Config_Timer
        Config_Engine
        Config_Module
        Config_Sensor
        Config_Input
        Config_Output
        Config_String

        总数
    End Enum
    ''' <summary>
    ''' These addresses are Public fields, not Const, so any code can reassign them at run time,
    ''' while the enum values are fixed when compiled. Adding the last JianKong value, 83, to this
    ''' base gives 0x53.
    ''' </summary>
    Public Addr_JianKong As UInt16 = &H0
    ''' <summary>
    ''' Config_Timer has 12 members, so offsets from this base reach 0x100B, well short of the
    ''' engine area at 0x1100.
    ''' </summary>
    Public Addr_Config_Timer As UInt16 = &H1000
    Public Addr_Config_Engine As UInt16 = &H1100
    Public Addr_Config_Module As UInt16 = &H1200
    Public Addr_Config_Sensor As UInt16 = &H1300
    ''' <summary>
    ''' The sensor area has 0x400 of room, four times the other spacings, and Config_Sensor's 135
    ''' members reach only 0x1386.
    ''' </summary>
    Public Addr_Config_Input As UInt16 = &H1700
    Public Addr_Config_Output As UInt16 = &H1800
    ''' <summary>
    ''' 0x8000 is 32768, the only address here above 0x7FFF; the US suffix makes the literal a
    ''' UShort itself. Config_String's 90 members run from 0x8000 to 0x8059.
    ''' </summary>
    Public Addr_Config_String As UInt16 = &H8000US
    ''' <summary>
    ''' The Adjust enum's 27 members would occupy 0x1900 to 0x191A, after the output area, whose 10
    ''' members end at 0x1809.
    ''' </summary>
    Public Addr_Adjust_1900 As UInt16 = &H1900
    ''' <summary>
    ''' Unlike the other enums it has no 总数, and its 20 members take values 0 to 19, with 遥控清零按键 at
    ''' 3.
    ''' </summary>
    Public Enum Fun_05
        遥控开机按键
        遥控停机按键
        保留1
        遥控清零按键
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15
        保留16
        保留17
    End Enum
    ''' <summary>
    ''' 27 members: the three run-time parts are 10 to 12, and the seven time-setting members are 20
    ''' to 26.
    ''' </summary>
    Public Enum Adjust
        传感器1校准
        传感器2校准
        传感器燃油液位校准
        电池电压校准
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        累计运行时间时
        累计运行时间分
        累计运行时间秒
        开机次数设置
        累计机滤保养时间
        累计柴滤保养时间
        累计空滤保养时间
        保留7
        保留8
        保留9
        时间设置年
        时间设置月
        时间设置日
        时间设置周
        时间设置时
        时间设置分
        时间设置秒
        总数
    End Enum
    ''' <summary>
    ''' Worked value: JianKong1 to JianKong15 are 0 to 14 and two reserved members are 15 and 16, so
    ''' 转速 is 17, 冷却液温度 18, and 总数 is 84.
    ''' </summary>
    Public Enum JianKong
        ''' <summary>
        ''' JianKong1 through JianKong15 here are members of this enum and stand apart from the
        ''' enums of the same names further down; inside JianKong they are simply the values 0 to
        ''' 14.
        ''' </summary>
        JianKong1
        JianKong2
        JianKong3
        JianKong4
        JianKong5
        JianKong6
        JianKong7
        JianKong8
        JianKong9
        JianKong10
        JianKong11
        JianKong12
        JianKong13
        JianKong14
        JianKong15
        保留1
        保留2
        转速
        冷却液温度
        滑油压力
        冷却液位
        机油温度
        冷却液压力
        燃油压力
        燃油温度
        进气口温度
        排气口温度
        涡轮压力
        瞬时油耗
        累计燃油消耗L
        累计燃油消耗H
        目标转速
        小计油耗
        小计平均油耗
        保留6
        保留7
        保留8
        可编程传感器1数据
        可编程传感器2数据
        燃油液位传感器数据
        电源电压
        发动机状态
        状态延时
        累计运行时间时
        累计运行时间分
        累计运行时间秒
        累计开机次数
        累计空滤保养时间
        累计机滤保养时间
        累计柴滤保养时间
        空滤保养次数
        机滤保养次数
        柴滤保养次数
        控制器型号
        控制器软件版本
        控制器硬件版本
        发布年
        发布月
        发布日
        保留9
        历史记录总数
        控制器时间年
        控制器时间月
        控制器时间日
        控制器时间星期
        控制器时间时
        控制器时间分
        控制器时间秒
        传感器1电阻
        传感器2电阻
        燃油液位电阻
        发动机负载率
        保留11
        保留12
        保留13
        保留14
        保留15
        保留16
        保留17
        保留18
        保留19
        保留20
        保留21
        保留22
        总数
    End Enum
    '公共报警
    Public Enum JianKong1
        公共报警
        公共停机报警
        公共警告报警
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        总数
    End Enum
    ''' <summary>
    ''' Sixteen members before 总数, so positions run 0 to 15: 报警停机输入 is 4, 速度信号丢失报警停机 is 10, and the
    ''' two ECU members are 11 and 12.
    ''' </summary>
    Public Enum JianKong2
        保留1
        保留2
        保留3
        保留4
        报警停机输入
        保留6
        保留7
        保留8
        保留9
        保留10
        速度信号丢失报警停机
        ECU报警停机
        ECU通信失败报警停机
        保留12
        保留13
        保留14
        总数
    End Enum
    ''' <summary>
    ''' 水温高停机 is 12 and 油压低停机 is 15, the last position before 总数 at 16.
    ''' </summary>
    Public Enum JianKong3
        传感器1高报警停机
        传感器1低报警停机
        传感器2高报警停机
        传感器2低报警停机
        燃油液位高报警停机
        燃油液位低报警停机
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        水温高停机
        保留13
        保留14
        油压低停机
        总数
    End Enum
    Public Enum JianKong4
        输入口1停机
        输入口2停机
        输入口3停机
        输入口4停机
        输入口5停机
        输入口6停机
        输入口7停机
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        总数
    End Enum
    Public Enum JianKong5
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15
        保留16
        总数
    End Enum
    Public Enum JianKong6
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15
        保留16
        总数
    End Enum
    ''' <summary>
    ''' ECU通信失败警告 is 6 and ECU警告 is 7; here 总数 is 15 because the list has fifteen members.
    ''' </summary>
    Public Enum JianKong7
        速度信号丢失警告
        充电失败警告
        起动失败警告
        停机失败警告
        电池过压警告
        电池欠压警告
        ECU通信失败警告
        ECU警告
        机油压力报警
        水温过高报警
        空滤堵塞报警
        尿素液位报警
        柴滤报警
        水位过低报警
        保留1
        总数
    End Enum
    Public Enum JianKong8
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15
        保留16
        总数
    End Enum
    Public Enum JianKong9
        传感器1开路警告
        传感器1高警告
        传感器1低警告
        保留1
        传感器2开路警告
        传感器2高警告
        传感器2低警告
        保留2
        传感器3开路警告
        传感器3高警告
        传感器3低警告
        保留3
        机滤保养时间到
        油滤保养时间到
        保留6
        保留7
        总数
    End Enum
    Public Enum JianKong10
        输入口1警告
        输入口2警告
        输入口3警告
        输入口4警告
        输入口5警告
        输入口6警告
        输入口7警告
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        总数
    End Enum
    Public Enum JianKong11
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        水温高警告
        水温低警告
        油压高警告
        油压低警告
        总数
    End Enum
    Public Enum JianKong12
        输入口1指示
        输入口2指示
        输入口3指示
        输入口4指示
        输入口5指示
        输入口6指示
        输入口7指示
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        总数
    End Enum
    Public Enum JianKong13
        输入口1有效
        输入口2有效
        输入口3有效
        输入口4有效
        输入口5有效
        输入口6有效
        输入口7有效
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        总数
    End Enum
    Public Enum JianKong14
        输入口1状态
        输入口2状态
        输入口3状态
        输入口4状态
        输入口5状态
        水位低报警输入
        空滤堵塞报警输入
        停机灯输入状态
        警告等输入状态
        起动等待灯输入状态
        充电指示灯输入状态
        预热灯指示状态
        保留1
        保留2
        保留3
        保留4
        总数
    End Enum
    ''' <summary>
    ''' Sixteen members with no reserved entries, so 备用灯3状态 takes position 15.
    ''' </summary>
    Public Enum JianKong15
        起动输出状态
        ECU电源状态
        诊断输出状态
        诊断上翻页输出状态
        诊断下翻页输出状态
        输出口1状态
        输出口2状态
        手油门状态
        停机灯状态
        警告等状态
        起动等待灯状态
        充电指示灯状态
        预热指示灯状态
        备用灯1状态
        备用灯2状态
        备用灯3状态
        总数
    End Enum

    ''' <summary>
    ''' 12 timer members numbered 0 to 11, from 开机延时 at 0 to 等待停稳时间 at 11.
    ''' </summary>
    Public Enum Config_Timer
        开机延时
        停机延时
        预热时间
        起动时间
        起动间隔时间
        安全运行时间
        开机怠速时间
        高速暖机时间
        高速散热时间
        停机怠速时间
        得电停机时间
        等待停稳时间
        总数
    End Enum
    ''' <summary>
    ''' Reserved members here are named after their own positions, for example 保留19 at 19 and 保留39
    ''' at 39, so 总数 is 40.
    ''' </summary>
    Public Enum Config_Engine
        机组类型
        SPN报警版本选择
        额定转速
        起动次数
        起动成功条件选择
        起动马达分离转速
        起动成功后油压
        速度信号丢失停机延时
        速度信号丢失动作
        电池额定电压
        电池过压警告
        电池欠压警告
        油门起始转速
        油门最大转速
        油门分辨率
        ''' <summary>
        ''' The three SPN mask members are consecutive, at 15, 16 and 17, followed by ECU通信失败动作 at
        ''' 18.
        ''' </summary>
        SPN报警屏蔽码1
        SPN报警屏蔽码2
        SPN报警屏蔽码3
        ECU通信失败动作
        保留19
        保留20
        保留21
        保留22
        油门怠速使能
        保留24
        发动机负载率
        机油温度
        燃油温度
        燃油压力
        进气口温度
        排气口温度
        涡轮压力
        冷却液压力
        冷却液位
        燃油消耗
        累计燃油消耗
        报警停机禁止使能
        远程模式选择
        ''' <summary>
        ''' ECU通信地址 is 38, just before 保留39 and 总数.
        ''' </summary>
        ECU通信地址
        保留39
        总数
    End Enum
    ''' <summary>
    ''' Ten members, 0 to 9, with 开机界面使能 last.
    ''' </summary>
    Public Enum Config_Module
        模块地址
        语言选择
        口令
        油滤保养时间
        机滤保养时间
        油滤首保时间
        机滤首保时间
        保留1
        保留2
        开机界面使能
        总数
    End Enum
    ''' <summary>
    ''' Three sensor blocks of 35 members each start at 0, 35 and 70. Inside a block, 0 to 18 are
    ''' type, curve, speed, reserved and limit settings, X points are 19 to 26 and Y points 27 to
    ''' 34. For example, 可编程2第3个点Y is 35 + 29 = 64.
    ''' </summary>
    Public Enum Config_Sensor
        可编程1传感器类型
        可编程1传感器曲线类型
        可编程1报警转速
        保留1
        保留2
        可编程1传感器上限停机使能
        可编程1上限停机值
        可编程1上限停机延时时间
        可编程1传感器下限停机使能
        可编程1下限停机值
        可编程1下限停机延时时间
        可编程1传感器上限警告使能
        可编程1上限警告值
        保留3
        可编程1上限警告延时
        可编程1传感器下限警告使能
        可编程1下限警告值
        保留4
        可编程1下限警告延时
        可编程1第1个点X
        可编程1第2个点X
        可编程1第3个点X
        可编程1第4个点X
        可编程1第5个点X
        可编程1第6个点X
        可编程1第7个点X
        可编程1第8个点X
        可编程1第1个点Y
        可编程1第2个点Y
        可编程1第3个点Y
        可编程1第4个点Y
        可编程1第5个点Y
        可编程1第6个点Y
        可编程1第7个点Y
        可编程1第8个点Y
        可编程2传感器类型
        可编程2传感器曲线类型
        可编程2报警转速
        保留5
        保留6
        可编程2传感器上限停机使能
        可编程2上限停机值
        可编程2上限停机延时时间
        可编程2传感器下限停机使能
        可编程2下限停机值
        可编程2下限停机延时时间
        可编程2传感器上限警告使能
        可编程2上限警告值
        保留7
        可编程2上限警告延时
        可编程2传感器下限警告使能
        可编程2下限警告值
        保留8
        可编程2下限警告延时
        可编程2第1个点X
        可编程2第2个点X
        可编程2第3个点X
        可编程2第4个点X
        可编程2第5个点X
        可编程2第6个点X
        可编程2第7个点X
        可编程2第8个点X
        可编程2第1个点Y
        可编程2第2个点Y
        可编程2第3个点Y
        可编程2第4个点Y
        可编程2第5个点Y
        可编程2第6个点Y
        可编程2第7个点Y
        可编程2第8个点Y

        液位传感器类型
        液位传感器曲线类型
        液位报警转速
        保留9
        保留10
        液位传感器上限停机使能
        液位上限停机值
        液位上限停机延时时间
        液位传感器下限停机使能
        液位下限停机值
        液位下限停机延时时间
        液位传感器上限警告使能
        液位上限警告值
        保留11
        液位上限警告延时
        液位传感器下限警告使能
        液位下限警告值
        保留12
        液位下限警告延时
        液位第1个点X
        液位第2个点X
        液位第3个点X
        液位第4个点X
        液位第5个点X
        液位第6个点X
        液位第7个点X
        液位第8个点X
        液位第1个点Y
        液位第2个点Y
        液位第3个点Y
        液位第4个点Y
        液位第5个点Y
        液位第6个点Y
        液位第7个点Y
        液位第8个点Y

        ''' <summary>
        ''' The ECU water-temperature block starts at 105, right after the level sensor's block, and
        ''' with its two reserved members spans 10 positions.
        ''' </summary>
        ECU水温保护转速设置
        ECU水温保护停机使能
        ECU水温保护停机设置值
        ECU水温保护停机延时值
        ECU水温保护报警使能
        ECU水温保护报警设置值
        ECU水温保护报警返回值
        ECU水温保护报警延时值
        保留183
        保留184

        ''' <summary>
        ''' The ECU oil-pressure block starts at 115. Its eight settings and twelve reserved members
        ''' bring 总数 to 135; reserved names such as 保留183 do not match their positions.
        ''' </summary>
        ECU油压保护转速设置
        ECU油压保护停机使能
        ECU油压保护停机设置值
        ECU油压保护停机延时值
        ECU油压保护报警使能
        ECU油压保护报警设置值
        ECU油压保护报警返回值
        ECU油压保护报警延时值
        保留193
        保留194
        保留195
        保留196
        保留197
        保留198
        保留199
        保留200
        保留201
        保留202
        保留203
        保留204
        总数
    End Enum

    ''' <summary>
    ''' Each input has a five-member block, so input n starts at 5 × (n − 1). For example, 输入口3有效动作
    ''' is 10 + 3 = 13, and 总数 is 25 for five inputs.
    ''' </summary>
    Public Enum Config_Input
        输入口1设置
        输入口1有效类型
        输入口1有效转速
        输入口1有效动作
        输入口1输入延时
        输入口2设置
        输入口2有效类型
        输入口2有效转速
        输入口2有效动作
        输入口2输入延时
        输入口3设置
        输入口3有效类型
        输入口3有效转速
        输入口3有效动作
        输入口3输入延时
        输入口4设置
        输入口4有效类型
        输入口4有效转速
        输入口4有效动作
        输入口4输入延时
        输入口5设置
        输入口5有效类型
        输入口5有效转速
        输入口5有效动作
        输入口5输入延时

        总数
    End Enum

    ''' <summary>
    ''' Same stride scheme with five members per output: 输出口2设置 is 5, and 总数 is 10.
    ''' </summary>
    Public Enum Config_Output
        输出口1设置
        输出口1有效方式
        输出口1有效转速
        输出口1延时输出时间
        输出口1输出时间
        输出口2设置
        输出口2有效方式
        输出口2有效转速
        输出口2延时输出时间
        输出口2输出时间

        总数
    End Enum
    ''' <summary>
    ''' Nine ten-member groups: seven inputs take 0 to 69, then 传感器1字符串1 is 70, 传感器2字符串10 is 89, and
    ''' 总数 is 90.
    ''' </summary>
    Public Enum Config_String
        输入口1字符串1
        输入口1字符串2
        输入口1字符串3
        输入口1字符串4
        输入口1字符串5
        输入口1字符串6
        输入口1字符串7
        输入口1字符串8
        输入口1字符串9
        输入口1字符串10

        输入口2字符串1
        输入口2字符串2
        输入口2字符串3
        输入口2字符串4
        输入口2字符串5
        输入口2字符串6
        输入口2字符串7
        输入口2字符串8
        输入口2字符串9
        输入口2字符串10

        输入口3字符串1
        输入口3字符串2
        输入口3字符串3
        输入口3字符串4
        输入口3字符串5
        输入口3字符串6
        输入口3字符串7
        输入口3字符串8
        输入口3字符串9
        输入口3字符串10

        输入口4字符串1
        输入口4字符串2
        输入口4字符串3
        输入口4字符串4
        输入口4字符串5
        输入口4字符串6
        输入口4字符串7
        输入口4字符串8
        输入口4字符串9
        输入口4字符串10

        输入口5字符串1
        输入口5字符串2
        输入口5字符串3
        输入口5字符串4
        输入口5字符串5
        输入口5字符串6
        输入口5字符串7
        输入口5字符串8
        输入口5字符串9
        输入口5字符串10

        输入口6字符串1
        输入口6字符串2
        输入口6字符串3
        输入口6字符串4
        输入口6字符串5
        输入口6字符串6
        输入口6字符串7
        输入口6字符串8
        输入口6字符串9
        输入口6字符串10

        输入口7字符串1
        输入口7字符串2
        输入口7字符串3
        输入口7字符串4
        输入口7字符串5
        输入口7字符串6
        输入口7字符串7
        输入口7字符串8
        输入口7字符串9
        输入口7字符串10

        传感器1字符串1
        传感器1字符串2
        传感器1字符串3
        传感器1字符串4
        传感器1字符串5
        传感器1字符串6
        传感器1字符串7
        传感器1字符串8
        传感器1字符串9
        传感器1字符串10

        传感器2字符串1
        传感器2字符串2
        传感器2字符串3
        传感器2字符串4
        传感器2字符串5
        传感器2字符串6
        传感器2字符串7
        传感器2字符串8
        传感器2字符串9
        传感器2字符串10
        总数
    End Enum
End Module
