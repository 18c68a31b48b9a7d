''' <summary>
''' Checks the default names SetInitvalue gives in each language, then a full round trip of user
''' names. The edit names are packed into the 90 registers of BigConfig_String, written to the
''' controller and read back as module values. Those values are unpacked into MonitorString and
''' EditStringString, and GetShutDown_AlarmStr then splices the names into the alarm texts.
''' </summary>
<Collection("controller")>
Public Class NamesTests
    Public Sub New(ByVal link As ControllerLink)
        Common.ModAddr = 1
        Common.USB_Com = False
    End Sub

    <Theory>
    <InlineData(Common._Language.Chinese_Simple, "可编程输入口1", "油压传感器")>
    <InlineData(Common._Language.English, "AUX.Input 1", "Oil Pressure")>
    Public Sub SetInitvalueGivesTheDefaultNamesInTheLanguage(ByVal language As Common._Language, ByVal input1 As String, ByVal sensor1 As String)
        Common.Language = language
        SetInitvalue()
        Assert.Equal(input1, EditStringString.输入口1字符串)
        Assert.Equal(sensor1, MonitorString.传感器1字符串)
        ' The string block has 90 registers, and its last default is &H2020, two space bytes.
        Assert.Equal(90, BigConfig_String.ConfigList.Length)
        Assert.Equal(&H2020US, BigConfig_String.ConfigList(89).ModValue)
        ' &H13E is 318, the value PasswordTests writes back to Addr_Config_Module + 2.
        Assert.Equal(&H13EUS, BigConfig_Module.ConfigList(Config_Module.口令).IndataValue)
    End Sub

    <Fact>
    Public Sub NamesGoIntoTheControllerAndComeBack()
        Common.Language = Common._Language.Chinese_Simple
        SetInitvalue()
        ' An ASCII name, a Chinese name and an empty name exercise each path of the packing.
        EditStringString.输入口1字符串 = "Fuel Pump"
        EditStringString.输入口2字符串 = "水温高"
        EditStringString.输入口3字符串 = ""
        EditStringString.传感器1字符串 = "油压A"
        String_Conversion_Postion()
        ' 油 and 压 take two bytes each (FA and a place in StrAll), then "A" and a space pad.
        Assert.Equal(&H2041US, BigConfig_String.ConfigList(72).IndataValue)

        For i = 0 To 89
            ' Each register is written one at a time, and the whole block comes back in one read
            ' into ModValue, so the decoding below works on what the controller holds.
            ControllerLink.Poke(Addr_Config_String + i, BigConfig_String.ConfigList(i).IndataValue)
        Next
        Assert.True(ReadWriteData(Common.ModAddr, 3, Addr_Config_String, 90))
        For i = 0 To 89
            BigConfig_String.ConfigList(i).ModValue = InData(i)
        Next
        Position_Conversion_String_MonitorString()
        Assert.Equal("Fuel Pump", MonitorString.输入口1字符串)
        Assert.Equal("水温高", MonitorString.输入口2字符串)
        Assert.Equal("", MonitorString.输入口3字符串)
        Assert.Equal("油压A", MonitorString.传感器1字符串)
        ' Sensor 2 was not edited, so its default name survives the trip.
        Assert.Equal("水温传感器", MonitorString.传感器2字符串)

        ' Clearing the edit names shows that Position_Conversion_String_EditString rebuilds them
        ' from the module values.
        EditStringString = Nothing
        Position_Conversion_String_EditString()
        Assert.Equal("水温高", EditStringString.输入口2字符串)

        GetShutDown_AlarmStr()
        ' A sensor name replaces the table's own sensor wording and runs straight into the rest of
        ' the text, whereas an input name replaces the whole entry in every language.
        Assert.Equal("油压A高停机", AlarmStr.ShutDown2_C(0))
        Assert.Equal("油压ALow Warn", AlarmStr.Alarm2_E(2))
        Assert.Equal("水温传感器开路警告", AlarmStr.Alarm2_C(4))
        Assert.Equal("Fuel Pump", AlarmStr.ShutDown3_E(0))
        Assert.Equal("水温高", AlarmStr.Alarm3_TW(1))
        ' An empty name keeps the table's own text.
        Assert.Equal("Input 3 Warn", AlarmStr.Alarm3_E(2))
    End Sub
End Class
