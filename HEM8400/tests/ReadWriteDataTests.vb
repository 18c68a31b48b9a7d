''' <summary>
''' Exercises ReadWriteData against the controller: a long read split into pieces, the USB sequence
''' code, failure after three tries without a valid reply, and coil reads. Results land in the
''' shared InData or RealTimeData and errors in Common.ComData_Err. Because all of these are shared,
''' the constructor resets the address and link before each test.
''' </summary>
<Collection("controller")>
Public Class ReadWriteDataTests
    Public Sub New(ByVal link As ControllerLink)
        Common.ModAddr = 1
        Common.USB_Com = False
    End Sub

    <Fact>
    Public Sub ReadsALongBlockInChunksAndWritesARegister()
        For Each a In {0, 119, 120, 199}
            ControllerLink.Poke(&H3000 + a, &H1200 + a)
        Next
        ' The values at both ends and at 119 and 120 show that each piece lands at its right
        ' offset in InData.
        Assert.True(ReadWriteData(Common.ModAddr, 3, &H3000, 200))
        Assert.Equal(200, InData.Length)
        Assert.Equal(&H1200US, InData(0))
        Assert.Equal(CUShort(&H1200 + 119), InData(119))
        Assert.Equal(CUShort(&H1200 + 120), InData(120))
        Assert.Equal(CUShort(&H1200 + 199), InData(199))
        Assert.False(Common.ComData_Err)
    End Sub

    <Fact>
    Public Sub OverUsbTheSequenceCodeStandsForTheAddress()
        Common.USB_Com = True
        ControllerLink.Poke(&H3100, 4321)
        ' The code is taken after the Poke, so only the read's own frames are counted.
        Dim code = Common.YzCode
        Assert.True(ReadWriteData(Common.ModAddr, 3, &H3100, 100))
        Assert.Equal(4321US, InData(0))
        ' 100 registers go as 93 and then 7, one sequence code each.
        Assert.Equal(code + 2, CInt(Common.YzCode))
    End Sub

    <Fact>
    Public Sub NoValidReplyInThreeTriesFails()
        ' The controller answers at address 1; the constructor puts that address back for later
        ' tests.
        Common.ModAddr = 5
        Assert.False(ReadWriteData(Common.ModAddr, 3, 0, 1))
        Assert.True(Common.ComData_Err)
    End Sub

    <Fact>
    Public Sub CoilsReadBackWhatARemoteButtonSet()
        Assert.True(ReadWriteData(Common.ModAddr, 5, Fun_05.遥控停机按键, 0))
        Assert.True(ReadWriteData(Common.ModAddr, 5, Fun_05.遥控清零按键, &HFF00))
        Assert.True(ReadWriteData(Common.ModAddr, 1, 0, 4))
        ' &HA masks bits 1 and 3. The test expects &H8: the stop coil off and the reset coil on,
        ' as the two writes left them.
        Assert.Equal(CUShort(&H8), RealTimeData(0) And &HAUS)
    End Sub
End Class
