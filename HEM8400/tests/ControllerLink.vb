<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The link to the controller stand-in that the test command starts: the serial port at
''' /tmp/hem8400, the USB device at /tmp/hem8400-usb, the stand-in's picture at
''' /tmp/hem8400-picture.bin. Opened once, as the program's start opens it.
''' </summary>
Public Class ControllerLink
    Public Const PicturePath As String = "/tmp/hem8400-picture.bin"

    Public Sub New()
        Common.Language = Common._Language.Chinese_Simple
        SetInitvalue()
        Common.COM.PortName = "/tmp/hem8400"
        Common.COM.Open()
        Common.OpenReport("/tmp/hem8400-usb")
    End Sub

    ''' <summary>
    ''' Writes one register of the stand-in with function 6.
    ''' </summary>
    Public Shared Sub Poke(ByVal Addr As Integer, ByVal Value As Integer)
        Assert.True(ReadWriteData(Common.ModAddr, 6, Addr, Value))
    End Sub

    Public Shared Function Peek(ByVal Addr As Integer) As UShort
        Assert.True(ReadWriteData(Common.ModAddr, 3, Addr, 1))
        Return InData(0)
    End Function
End Class

<CollectionDefinition("controller")>
Public Class ControllerCollection
    Implements ICollectionFixture(Of ControllerLink)
End Class
