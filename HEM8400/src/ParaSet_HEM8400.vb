''' <summary>
''' The text tables of the controller calls, one array per language: _C Simplified Chinese, _TW
''' Traditional Chinese, _E English. Each alarm table has one entry per bit of its monitor word;
''' reserved bits are empty.
''' </summary>
Module ParaSet_HEM8400
    ''' <summary>
    ''' The member order matches the info_Text tables, so a member used as an index picks its text;
    ''' for example, 停机报警事件 is 1.
    ''' </summary>
    Public Enum info_Text
        开停机事件
        停机报警事件
    End Enum
    ''' <summary>
    ''' An event record's type byte indexes these tables: type 0 reads as 开停机事件 and type 1 as
    ''' 停机报警事件.
    ''' </summary>
    Public info_Text_C() As String = {"开停机事件", "停机报警事件"}
    Public info_Text_TW() As String = {"開停機事件", "停機報警事件"}
    ''' <summary>
    ''' The tests expect Tur to get these texts too, like any language other than the two Chinese
    ''' ones.
    ''' </summary>
    Public info_Text_E() As String = {"Start/Stop Event", "Shutdown Alarm Event"}

    ''' <summary>
    ''' Start and stop records, indexed like Fun_05.
    ''' </summary>
    Public StartEvent_C() As String = {"遥控开机", "遥控停机"}
    ''' <summary>
    ''' A type-0 record's low byte indexes these tables: 0 for start, 1 for stop.
    ''' </summary>
    Public StartEvent_TW() As String = {"遙控開機", "遙控停機"}
    Public StartEvent_E() As String = {"Remote Start", "Remote Stop"}

    'JianKong2
    Public ShutDown1_C() As String = {"", "", "", "", "报警停机输入", "", "", "", "", "", "速度信号丢失报警停机", "ECU报警停机", "ECU通信失败报警停机", "", "", ""}
    ''' <summary>
    ''' Entry n is bit n of the monitor word, and only bits 4, 10, 11 and 12 have text; a record
    ''' item of 4 reads as the alarm shutdown input.
    ''' </summary>
    Public ShutDown1_TW() As String = {"", "", "", "", "報警停機輸入", "", "", "", "", "", "速度信號丟失報警停機", "ECU報警停機", "ECU通信失敗報警停機", "", "", ""}
    Public ShutDown1_E() As String = {"", "", "", "", "Alarm Shutdown Input", "", "", "", "", "", "Speed Signal Loss Shutdown", "ECU Alarm Shutdown", "ECU Comm. Failure Shutdown", "", "", ""}

    'JianKong3
    Public ShutDown2_C() As String = {"传感器1高报警停机", "传感器1低报警停机", "传感器2高报警停机", "传感器2低报警停机", "燃油液位高报警停机", "燃油液位低报警停机", "", "", "", "", "", "", "水温高停机", "", "", "油压低停机"}
    ''' <summary>
    ''' Bits 0 to 5, 12 and 15 have text. Bits 0 to 3 concern sensors 1 and 2, whose user names
    ''' GetShutDown_AlarmStr writes into the AlarmStr copies.
    ''' </summary>
    Public ShutDown2_TW() As String = {"傳感器1高報警停機", "傳感器1低報警停機", "傳感器2高報警停機", "傳感器2低報警停機", "燃油液位高報警停機", "燃油液位低報警停機", "", "", "", "", "", "", "水溫高停機", "", "", "油壓低停機"}
    Public ShutDown2_E() As String = {"Sensor 1 High Shutdown", "Sensor 1 Low Shutdown", "Sensor 2 High Shutdown", "Sensor 2 Low Shutdown", "Fuel Level High Shutdown", "Fuel Level Low Shutdown", "", "", "", "", "", "", "High Coolant Temp Shutdown", "", "", "Low Oil Pressure Shutdown"}

    'JianKong4
    Public ShutDown3_C() As String = {"输入口1停机", "输入口2停机", "输入口3停机", "输入口4停机", "输入口5停机", "输入口6停机", "输入口7停机", "", "", "", "", "", "", "", "", ""}
    ''' <summary>
    ''' Bits 0 to 6, one per input.
    ''' </summary>
    Public ShutDown3_TW() As String = {"輸入口1停機", "輸入口2停機", "輸入口3停機", "輸入口4停機", "輸入口5停機", "輸入口6停機", "輸入口7停機", "", "", "", "", "", "", "", "", ""}
    Public ShutDown3_E() As String = {"Input 1 Shutdown", "Input 2 Shutdown", "Input 3 Shutdown", "Input 4 Shutdown", "Input 5 Shutdown", "Input 6 Shutdown", "Input 7 Shutdown", "", "", "", "", "", "", "", "", ""}

    'JianKong7
    Public Alarm1_C() As String = {"速度信号丢失警告", "充电失败警告", "起动失败警告", "停机失败警告", "电池过压警告", "电池欠压警告", "ECU通信失败警告", "ECU警告", "机油压力报警", "水温过高报警", "空滤堵塞报警", "尿素液位报警", "柴滤报警", "水位过低报警", "", ""}
    ''' <summary>
    ''' Bits 0 to 13 have text; bits 14 and 15 are reserved.
    ''' </summary>
    Public Alarm1_TW() As String = {"速度信號丟失警告", "充電失敗警告", "起動失敗警告", "停機失敗警告", "電池過壓警告", "電池欠壓警告", "ECU通信失敗警告", "ECU警告", "機油壓力報警", "水溫過高報警", "空濾堵塞報警", "尿素液位報警", "柴濾報警", "水位過低報警", "", ""}
    Public Alarm1_E() As String = {"Speed Signal Loss Warn", "Charge Failure Warn", "Start Failure Warn", "Stop Failure Warn", "Battery Over Voltage Warn", "Battery Under Voltage Warn", "ECU Comm. Failure Warn", "ECU Warn", "Oil Pressure Alarm", "High Coolant Temp Alarm", "Air Filter Clogged Alarm", "Urea Level Alarm", "Diesel Filter Alarm", "Low Coolant Level Alarm", "", ""}

    'JianKong11
    Public Alarm1_5_C() As String = {"", "", "", "", "", "", "", "", "", "", "", "", "水温高警告", "水温低警告", "油压高警告", "油压低警告"}
    ''' <summary>
    ''' Only bits 12 to 15 have text.
    ''' </summary>
    Public Alarm1_5_TW() As String = {"", "", "", "", "", "", "", "", "", "", "", "", "水溫高警告", "水溫低警告", "油壓高警告", "油壓低警告"}
    Public Alarm1_5_E() As String = {"", "", "", "", "", "", "", "", "", "", "", "", "High Coolant Temp Warn", "Low Coolant Temp Warn", "High Oil Pressure Warn", "Low Oil Pressure Warn"}

    'JianKong9
    Public Alarm2_C() As String = {"传感器1开路警告", "传感器1高警告", "传感器1低警告", "", "传感器2开路警告", "传感器2高警告", "传感器2低警告", "", "传感器3开路警告", "传感器3高警告", "传感器3低警告", "", "机滤保养时间到", "油滤保养时间到", "", ""}
    ''' <summary>
    ''' Four bits per sensor (open, high, low and a reserved fourth) cover sensors 1 to 3 in bits 0
    ''' to 11; bits 12 and 13 are maintenance.
    ''' </summary>
    Public Alarm2_TW() As String = {"傳感器1開路警告", "傳感器1高警告", "傳感器1低警告", "", "傳感器2開路警告", "傳感器2高警告", "傳感器2低警告", "", "傳感器3開路警告", "傳感器3高警告", "傳感器3低警告", "", "機濾保養時間到", "油濾保養時間到", "", ""}
    Public Alarm2_E() As String = {"Sensor 1 Open Circuit", "Sensor 1 High Warn", "Sensor 1 Low Warn", "", "Sensor 2 Open Circuit", "Sensor 2 High Warn", "Sensor 2 Low Warn", "", "Sensor 3 Open Circuit", "Sensor 3 High Warn", "Sensor 3 Low Warn", "", "Oil Filter Maintenance Due", "Fuel Filter Maintenance Due", "", ""}

    'JianKong10
    Public Alarm3_C() As String = {"输入口1警告", "输入口2警告", "输入口3警告", "输入口4警告", "输入口5警告", "输入口6警告", "输入口7警告", "", "", "", "", "", "", "", "", ""}
    ''' <summary>
    ''' Bits 0 to 6, one per input; a user name for an input replaces the whole entry in AlarmStr.
    ''' </summary>
    Public Alarm3_TW() As String = {"輸入口1警告", "輸入口2警告", "輸入口3警告", "輸入口4警告", "輸入口5警告", "輸入口6警告", "輸入口7警告", "", "", "", "", "", "", "", "", ""}
    Public Alarm3_E() As String = {"Input 1 Warn", "Input 2 Warn", "Input 3 Warn", "Input 4 Warn", "Input 5 Warn", "Input 6 Warn", "Input 7 Warn", "", "", "", "", "", "", "", "", ""}

    ''' <summary>
    ''' The shutdown texts a type-1 event record's low byte indexes: ReadEventlog copies ShutDown1,
    ''' ShutDown2 and ShutDown3 into slots 0-15, 16-31 and 32-47.
    ''' </summary>
    Public EventAlarmStr_C(47) As String
    ''' <summary>
    ''' For example, low byte 31 is slot 16 + 15, ShutDown2's bit 15, the low oil pressure shutdown;
    ''' an empty slot is a reserved bit.
    ''' </summary>
    Public EventAlarmStr_TW(47) As String
    Public EventAlarmStr_E(47) As String
End Module
