''' <summary>
''' Checks the shared helpers that need no controller: time spelling, start-mode mapping, the byte
''' limit of text boxes, hex dumps, the language tables and the debug log. The tests that change
''' Common.Language put it back, because later tests read that shared value.
''' </summary>
Public Class HelperTests
    <Theory>
    <InlineData(59, 1, "59s")>
    <InlineData(120, 1, "2min ")>
    <InlineData(90, 1, "1min 30s")>
    <InlineData(3600, 1, "1h ")>
    <InlineData(3605, 1, "1h 5s")>
    <InlineData(3660, 1, "1h 1min ")>
    <InlineData(3661, 1, "1h 1min 1s")>
    <InlineData(90061, 1, "1d 1h 1min 1s")>
    Public Sub DisTimeSpellsOutEachRange(ByVal seconds As UInteger, ByVal multiple As Decimal, ByVal expected As String)
        ' A unit appears only when it is non-zero, and a trailing hours or minutes unit keeps its
        ' space. For example, 90061 = 86400 + 3600 + 60 + 1, so every unit appears once.
        Assert.Equal(expected, DisTime(seconds, multiple))
    End Sub

    <Theory>
    <InlineData(0, True, 2)>
    <InlineData(3, True, 5)>
    <InlineData(6, True, 4)>
    <InlineData(1, True, 1)>
    <InlineData(1, False, 0)>
    <InlineData(2, False, 0)>
    <InlineData(4, False, 6)>
    <InlineData(5, False, 3)>
    <InlineData(0, False, 0)>
    Public Sub SetStartValueMapsTheStartModes(ByVal num As UShort, ByVal selected As Boolean, ByVal expected As Integer)
        ' With selected True, 0, 3 and 6 become 2, 5 and 4. With False, 2, 5 and 4 go back to 0, 3
        ' and 6, while 1 gives 1 one way and 0 the other.
        Assert.Equal(expected, CInt(SetStartValue(num, selected)))
    End Sub

    <Fact>
    Public Sub ChkTxtMaxByteCutsTextToTheByteLimit()
        Dim box As New TextBox With {.Text = "abcdefghijklmnopqrstuvwxyz"}
        box.SelectionStart = 3
        ' The default limit is 20 bytes: the 26 letters are cut to the first 20, and the caret at
        ' 3 stays where it was.
        ChkTxtMaxByte(box)
        Assert.Equal("abcdefghijklmnopqrst", box.Text)
        Assert.Equal(3, box.SelectionStart)
        ' A character that would cross the limit is dropped whole.
        box.Text = "abcdefghijklmnopqrs中"
        ' The 19 letters use 19 of the 20 bytes, and 中 needs more than the one byte left.
        ChkTxtMaxByte(box)
        Assert.Equal("abcdefghijklmnopqrs", box.Text)
        box.Text = "short"
        ' Text exactly at the given limit is kept.
        ChkTxtMaxByte(box, 5)
        Assert.Equal("short", box.Text)
    End Sub

    <Fact>
    Public Sub ByteArray2HexStringWritesEachByteAsTwoDigits()
        ' Each byte gets a leading space and two upper-case hex digits; an empty array and Nothing
        ' both give an empty string.
        Assert.Equal(" 01 AB 00", ByteArray2HexString({1, &HAB, 0}))
        Assert.Equal("", ByteArray2HexString(New Byte() {}))
        Assert.Equal("", ByteArray2HexString(Nothing))
    End Sub

    <Theory>
    <InlineData(Common._Language.Chinese_Simple, "停机报警事件", "遥控开机")>
    <InlineData(Common._Language.Chinese_Tradition, "停機報警事件", "遙控開機")>
    <InlineData(Common._Language.Tur, "Shutdown Alarm Event", "Remote Start")>
    Public Sub TextsFollowTheLanguage(ByVal language As Common._Language, ByVal info As String, ByVal firstItem As String)
        Common.Language = language
        Try
            ' Tur reads the English tables, like any language other than the two Chinese ones.
            Assert.Equal(info, Common_HEM8400.Info(ParaSet_HEM8400.info_Text.停机报警事件))
            Dim combo As New ComboBox
            combo.Items.Add("old")
            ' The "old" item is removed: the box ends with exactly the two StartEvent entries.
            AddComboItem(combo, ParaSet_HEM8400.StartEvent_C, ParaSet_HEM8400.StartEvent_TW, ParaSet_HEM8400.StartEvent_E)
            Assert.Equal(2, combo.Items.Count)
            Assert.Equal(firstItem, combo.Items(0))
            ' Index 2 is past every two-entry table, so the default comes back.
            Assert.Equal("none", Common.GetLanString(2, ParaSet_HEM8400.StartEvent_C, ParaSet_HEM8400.StartEvent_TW, ParaSet_HEM8400.StartEvent_E, "none"))
        Finally
            ' Language is shared state, so it is restored whatever the asserts did.
            Common.Language = Common._Language.Chinese_Simple
        End Try
    End Sub

    <Fact>
    Public Sub DebugPrintAppendsOnlyToALogThatExists()
        Dim log = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Log.txt"
        IO.File.Delete(log)
        ' With no log file present, debugPrint writes nothing and creates no file.
        debugPrint("first")
        Assert.False(IO.File.Exists(log))
        IO.File.WriteAllText(log, "")
        Try
            debugPrint("second")
            ' Once the file exists, each call appends the text and a CR LF.
            Assert.Equal("second" & vbCrLf, IO.File.ReadAllText(log))
        Finally
            IO.File.Delete(log)
        End Try
    End Sub
End Class
