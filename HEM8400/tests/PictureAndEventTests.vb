''' <summary>
''' Checks the picture upload and the event log against the controller. The tests place records
''' straight into the controller's ring with Poke: a record count at &amp;H6000, the slot after the
''' newest at &amp;H6001, and six words per record from &amp;H6002. ReadEventlog fills EventRecord
''' newest first, naming each record from info_Text, StartEvent and EventAlarmStr in the current
''' language. Handlers on ReadOverEvent and Clear_Event record the order of the events that
''' ReadEventlog and ClearEvent raise.
''' </summary>
<Collection("controller")>
Public Class PictureAndEventTests
    Private ReadOnly Raised As New List(Of String)

    Public Sub New(ByVal link As ControllerLink)
        Common.ModAddr = 1
        Common.USB_Com = False
        Common.Language = Common._Language.Chinese_Simple
    End Sub

    <Fact>
    Public Sub WritePictureLeavesTheControllerHoldingThePicture()
        ' A fixed seed gives the same bytes on every run, and they fill PicDefine.PicDataLine in
        ' place.
        Dim random As New Random(7)
        random.NextBytes(PicDefine.PicDataLine)
        Assert.True(WritePicture(0, 90))
        Assert.Equal(100, Common.ProgressBar.Value)
        ' The controller saves what it received to PicturePath, so that file must equal the bytes
        ' sent.
        Assert.Equal(PicDefine.PicDataLine, IO.File.ReadAllBytes(ControllerLink.PicturePath))
    End Sub

    Private Sub OnReadOver()
        Raised.Add("read")
    End Sub

    Private Sub OnCleared()
        Raised.Add("clear")
    End Sub

    <Fact>
    Public Sub RemoteStartAndStopAreLoggedNewestFirst()
        AddHandler Common_HEM8400.ReadOverEvent, AddressOf OnReadOver
        AddHandler Common_HEM8400.Clear_Event, AddressOf OnCleared
        Try
            ' Starting from an empty log makes the two records below the only ones.
            Assert.True(ClearEvent())
            Assert.True(ReadEventlog())
            Assert.Empty(EventRecord)

            ' Function 5 with &HFF00 switches a coil on, as Modbus defines it.
            Assert.True(ReadWriteData(Common.ModAddr, 5, Fun_05.遥控开机按键, &HFF00))
            Assert.True(ReadWriteData(Common.ModAddr, 5, Fun_05.遥控停机按键, &HFF00))
            Assert.True(ReadEventlog())
            Assert.Equal(2, EventRecord.Length)
            Assert.Equal("开停机事件", EventRecord(0).EventType)
            Assert.Equal("遥控停机", EventRecord(0).EventItem)
            Assert.Equal("遥控开机", EventRecord(1).EventItem)
            ' The controller stamps records with its own clock, so today's date is expected.
            Assert.Equal(Format(Now, "yyyy-MM-dd"), EventRecord(0).EventDate)
            ' Each ReadEventlog call adds one "read" and each ClearEvent call one "clear", in call
            ' order.
            Assert.Equal({"clear", "read", "read"}, Raised)
        Finally
            ' The handlers sit on shared events, so they are removed even when an assert fails.
            RemoveHandler Common_HEM8400.ReadOverEvent, AddressOf OnReadOver
            RemoveHandler Common_HEM8400.Clear_Event, AddressOf OnCleared
        End Try
    End Sub

    ' Six words of one record in the ring.
    Private Shared Sub PokeRecord(ByVal slot As Integer, ByVal type As Integer, ByVal item As Integer, ByVal minute As Integer, Optional ByVal spn As Integer = 0)
        ' Word 0 holds the type and item. Words 1 to 3 hold year and month, day and hour, and
        ' minute and second, with the first field of each pair in the high byte. Word 4 holds the
        ' SPN.
        Dim words = {type << 8 Or item, 26 << 8 Or 3, 4 << 8 Or 5, minute << 8 Or 6, spn, 0}
        For i = 0 To 5
            ControllerLink.Poke(&H6002 + slot * 6 + i, words(i))
        Next
    End Sub

    <Fact>
    Public Sub AWrappedLogIsReadNewestFirstInTheUsersLanguage()
        Common.Language = Common._Language.English
        ControllerLink.Poke(&H6000, 99)
        ControllerLink.Poke(&H6001, 2)
        ' With 99 records and the pointer at 2, reading goes slot 1, 0, 98, 97 and on down to 2,
        ' so slot 1 is the newest and slot 2 the oldest.
        PokeRecord(1, 0, 1, 59)          ' the newest
        PokeRecord(0, 1, 31, 58, 100)    ' ShutDown2 bit 15
        PokeRecord(98, 1, 4, 57)         ' ShutDown1 bit 4
        PokeRecord(2, 0, 0, 1)           ' the oldest
        Assert.True(ReadEventlog())
        Assert.Equal(99, EventRecord.Length)
        Assert.Equal("Remote Stop", EventRecord(0).EventItem)
        Assert.Equal("Start/Stop Event", EventRecord(0).EventType)
        Assert.Equal("Shutdown Alarm Event", EventRecord(1).EventType)
        ' Item 31 lands in EventAlarmStr slot 31, which is ShutDown2's bit 15.
        Assert.Equal("Low Oil Pressure Shutdown", EventRecord(1).EventItem)
        Assert.Equal("100", EventRecord(1).EventSPN)
        ' A zero FMI word is expected to give empty text.
        Assert.Equal("", EventRecord(1).EventFMI)
        Assert.Equal("Alarm Shutdown Input", EventRecord(2).EventItem)
        Assert.Equal("Remote Start", EventRecord(98).EventItem)
        ' Slot 2's words give the oldest record's date and time.
        Assert.Equal("2026-03-04", EventRecord(98).EventDate)
        Assert.Equal("05:01:06", EventRecord(98).EventTime)
    End Sub

    <Fact>
    Public Sub AReservedAlarmStopsDecodingTheRecordsAfterIt()
        ControllerLink.Poke(&H6000, 3)
        ControllerLink.Poke(&H6001, 3)
        PokeRecord(0, 0, 0, 1)
        PokeRecord(1, 1, 0, 2) ' ShutDown1 bit 0 is reserved
        PokeRecord(2, 0, 1, 3)
        ' Three records with the pointer at 3 are read from slots 2, 1 and 0. Only the oldest,
        ' slot 0, is expected to get a name; the reserved entry and the newer record stay Nothing.
        Assert.True(ReadEventlog())
        Assert.Null(EventRecord(0).EventItem)
        Assert.Null(EventRecord(1).EventItem)
        Assert.Equal("遥控开机", EventRecord(2).EventItem)
    End Sub
End Class
