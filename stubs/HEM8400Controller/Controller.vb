''' <summary>
''' STAND-IN for the HEM8400 engine controller, a device that is not here. It serves the
''' Modbus-style frames of HEM8400 over one end of a pty pair, on its own memory:
''' functions 1, 3, 4, 5 and 6 on 65,536 registers and coils, the event log at &amp;H6000, and
''' functions 9 and 10 on the 16,320-byte LCD boot picture.
''' Arguments: --device PATH (its end of the link), --usb (answer any address, as the USB link's
''' sequence code stands there), --memory FILE (lines "address value" in hex to start from),
''' --picture FILE (where the picture it holds is written after each function-9 step: erase, erase
''' flag, check).
''' </summary>
Module Controller
    Const ModuleAddress As Byte = 1
    ' Registers from Mod_Enum_HEM8400: Addr_JianKong + JianKong members, Addr_Config_Module + 2.
    Const EngineState As Integer = 41, RunHours As Integer = 43, RunMinutes As Integer = 44, RunSeconds As Integer = 45
    Const StartCount As Integer = 46, PasswordAddr As Integer = &H1202
    ' Fun_05 coils.
    Const RemoteStart As Integer = 0, RemoteStop As Integer = 1, HourMeterReset As Integer = 3
    ' The event log: record count, next-write position, then a ring of 99 records of six words.
    Const EventCount As Integer = &H6000, EventNext As Integer = &H6001, EventRing As Integer = &H6002, EventMax As Integer = 99
    Const PictureBase As Long = &H8004000

    Dim Memory(65535) As UShort
    Dim Coils(65535) As Boolean
    Dim Picture(16319) As Byte
    Dim Usb As Boolean
    Dim PicturePath As String = ""

    Sub Main(ByVal args() As String)
        Dim Device As String = "", MemoryFile As String = ""
        For i = 0 To args.Length - 1
            Select Case args(i)
                Case "--device" : i += 1 : Device = args(i)
                Case "--usb" : Usb = True
                Case "--memory" : i += 1 : MemoryFile = args(i)
                Case "--picture" : i += 1 : PicturePath = args(i)
            End Select
        Next
        Memory(PasswordAddr) = 318
        If MemoryFile <> "" Then
            For Each Line In IO.File.ReadAllLines(MemoryFile)
                Dim Parts = Line.Split({" "c, ChrW(9)}, StringSplitOptions.RemoveEmptyEntries)
                If Parts.Length >= 2 Then Memory(Convert.ToInt32(Parts(0), 16)) = Convert.ToUInt16(Parts(1), 16)
            Next
        End If

        Dim Input As New IO.FileStream(Device, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, 1)
        Dim Output As New IO.FileStream(Device, IO.FileMode.Open, IO.FileAccess.Write, IO.FileShare.ReadWrite, 1)
        Console.WriteLine("HEM8400 controller stand-in on " & Device & If(Usb, " (USB)", ""))
        Dim Pending As New List(Of Byte), Buffer(255) As Byte
        Do
            Dim n = Input.Read(Buffer, 0, Buffer.Length)
            If n <= 0 Then Exit Do
            For i = 0 To n - 1
                Pending.Add(Buffer(i))
            Next
            Do
                Dim Length = FrameLength(Pending)
                If Length < 0 Then
                    Pending.RemoveAt(0)
                    Continue Do
                End If
                If Length = 0 OrElse Pending.Count < Length Then Exit Do
                Dim Frame = Pending.GetRange(0, Length).ToArray()
                Pending.RemoveRange(0, Length)
                Dim Reply = Answer(Frame)
                If Reply IsNot Nothing Then
                    Output.Write(Reply, 0, Reply.Length)
                    Output.Flush()
                End If
            Loop
        Loop
    End Sub

    ''' <summary>
    ''' The length of the frame at the head of Pending by its function code: 0 while too little has
    ''' come to tell, -1 for a function this controller does not know.
    ''' </summary>
    Function FrameLength(ByVal Pending As List(Of Byte)) As Integer
        If Pending.Count < 2 Then Return 0
        Select Case Pending(1)
            Case 1, 3, 4, 5, 6 : Return 8
            Case 9 : Return 10
            Case 10 : Return If(Pending.Count < 7, 0, 9 + Pending(6))
            Case Else : Return -1
        End Select
    End Function

    Function Crc(ByVal Data() As Byte, ByVal Count As Integer) As Integer
        Dim Value As Integer = &HFFFF
        For i = 0 To Count - 1
            Value = Value Xor Data(i)
            For b = 1 To 8
                Value = If((Value And 1) = 1, (Value >> 1) Xor &HA001, Value >> 1)
            Next
        Next
        Return Value
    End Function

    ''' <summary>
    ''' Adds the CRC, low byte first, to the reply's last two bytes.
    ''' </summary>
    Function Sealed(ByVal Reply() As Byte) As Byte()
        Dim Value = Crc(Reply, Reply.Length - 2)
        Reply(Reply.Length - 2) = Value And &HFF
        Reply(Reply.Length - 1) = Value >> 8
        Return Reply
    End Function

    ''' <summary>
    ''' The reply to one frame, or Nothing: a bad CRC or another module's address gets no answer.
    ''' </summary>
    Function Answer(ByVal Frame() As Byte) As Byte()
        Dim Value = Crc(Frame, Frame.Length - 2)
        If Frame(Frame.Length - 2) <> (Value And &HFF) OrElse Frame(Frame.Length - 1) <> (Value >> 8) Then Return Nothing
        If Not Usb AndAlso Frame(0) <> ModuleAddress AndAlso Frame(0) <> 0 Then Return Nothing
        Dim Start As Integer = CInt(Frame(2)) << 8 Or Frame(3)
        Dim Count As Integer = CInt(Frame(4)) << 8 Or Frame(5)
        Select Case Frame(1)
            Case 3, 4
                Dim Reply(Count * 2 + 4) As Byte
                Reply(0) = Frame(0) : Reply(1) = Frame(1) : Reply(2) = (Count * 2) And &HFF
                For i = 0 To Count - 1
                    Dim Word = Memory((Start + i) And &HFFFF)
                    Reply(3 + 2 * i) = Word >> 8
                    Reply(4 + 2 * i) = Word And &HFF
                Next
                Return Sealed(Reply)
            Case 1
                Dim Bytes = (Count + 7) \ 8
                Dim Reply(Bytes + 4) As Byte
                Reply(0) = Frame(0) : Reply(1) = 1 : Reply(2) = Bytes
                For i = 0 To Count - 1
                    If Coils((Start + i) And &HFFFF) Then Reply(3 + i \ 8) = Reply(3 + i \ 8) Or (1 << (i Mod 8))
                Next
                Return Sealed(Reply)
            Case 5
                Coils(Start) = (Count = &HFF00)
                If Coils(Start) Then Press(Start)
                Return Frame
            Case 6
                Memory(Start) = Count
                Return Frame
            Case 9, 10
                If Frame(1) = 9 Then
                    ' The length field carries the step: 0 erase, 1 erase flag, 2 check.
                    If Frame(6) = 0 AndAlso Frame(7) = 0 Then Array.Clear(Picture, 0, Picture.Length)
                    If PicturePath <> "" Then IO.File.WriteAllBytes(PicturePath, Picture)
                Else
                    Dim Offset As Long = (CLng(Frame(2)) << 24 Or CLng(Frame(3)) << 16 Or CLng(Frame(4)) << 8 Or Frame(5)) - PictureBase
                    For i = 0 To Frame(6) - 1
                        If Offset + i >= 0 AndAlso Offset + i < Picture.Length Then Picture(Offset + i) = Frame(7 + i)
                    Next
                End If
                Dim Reply(9) As Byte
                Array.Copy(Frame, Reply, 6)
                Reply(7) = If(Frame(1) = 9, Frame(7), Frame(6))
                Return Sealed(Reply)
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' A remote button: start and stop turn the engine and log a record; the reset zeroes the run
    ''' hours.
    ''' </summary>
    Sub Press(ByVal Coil As Integer)
        Select Case Coil
            Case RemoteStart
                Memory(EngineState) = 1
                Memory(StartCount) += 1US
                LogEvent(0, 0)
            Case RemoteStop
                Memory(EngineState) = 0
                LogEvent(0, 1)
            Case HourMeterReset
                Memory(RunHours) = 0 : Memory(RunMinutes) = 0 : Memory(RunSeconds) = 0
        End Select
    End Sub

    Sub LogEvent(ByVal Type As Integer, ByVal Item As Integer)
        Dim Now = DateTime.Now, Slot = EventRing + Memory(EventNext) * 6
        Memory(Slot) = Type << 8 Or Item
        Memory(Slot + 1) = (Now.Year Mod 100) << 8 Or Now.Month
        Memory(Slot + 2) = Now.Day << 8 Or Now.Hour
        Memory(Slot + 3) = Now.Minute << 8 Or Now.Second
        Memory(Slot + 4) = 0
        Memory(Slot + 5) = 0
        Memory(EventNext) = (Memory(EventNext) + 1) Mod EventMax
        If Memory(EventCount) < EventMax Then Memory(EventCount) += 1US
    End Sub
End Module
