''' <summary>
''' State shared by the PeltaDor dialogs and the controller parts.
''' </summary>
Public Module Common
    ''' <summary>
    ''' The files spell the languages several ways; the aliases keep each spelling on the same value.
    ''' </summary>
    Public Enum _Language
        Chinese_Simple
        Chinese_Tradition
        English
        Tur
        简体中文 = Chinese_Simple
        繁体中文 = Chinese_Tradition
        CH = Chinese_Simple
        Chi = Chinese_Simple
    End Enum

    ''' <summary>
    ''' The current UI language. The designers' captions are Chinese, so it starts as Chinese_Simple.
    ''' </summary>
    Public Language As _Language = _Language.Chinese_Simple

    ''' <summary>
    ''' Returns the entry at Index of the table for Language (C for Simplified, TW for Traditional
    ''' Chinese, E otherwise), or DefaultStr where that table has no entry there.
    ''' </summary>
    Public Function GetLanString(ByVal Index As Integer, ByVal C() As String, ByVal TW() As String, ByVal E() As String, ByVal DefaultStr As String) As String
        Dim Table() As String = E
        If Language = _Language.Chinese_Simple Then
            Table = C
        ElseIf Language = _Language.Chinese_Tradition Then
            Table = TW
        End If
        If Table Is Nothing OrElse Index < 0 OrElse Index >= Table.Length OrElse Table(Index) Is Nothing Then Return DefaultStr
        Return Table(Index)
    End Function

    ''' <summary>
    ''' True when bit Bit of the word Value is set.
    ''' </summary>
    Public Function BitByteN(ByVal Value As Integer, ByVal Bit As Integer) As Boolean
        Return ((Value >> Bit) And 1) = 1
    End Function

    '******************************* The controller link *******************************
    Public COM As New System.IO.Ports.SerialPort
    ''' <summary>
    ''' True when the link is the USB HID device instead of the serial port.
    ''' </summary>
    Public USB_Com As Boolean
    ''' <summary>
    ''' The USB sequence code that stands in a frame's address byte.
    ''' </summary>
    Public YzCode As Byte
    Public Com_Hold As Boolean
    Public Com_Err As Boolean
    Public ComData_Err As Boolean
    Public ModAddr As Byte = 1
    Public ProgressBar As New ProgressBar

    Public Structure _ComCmd
        ''' <summary>
        ''' A remote button waiting to be sent: 1 start, 2 stop, 4 hour-meter reset, 0 none.
        ''' </summary>
        Public RemoteControl As Byte
    End Structure
    Public ComCmd As _ComCmd

    ''' <summary>
    ''' The Modbus CRC-16: seed both bytes with 255, feed every byte to Calc_CRC, then send CRCL first.
    ''' </summary>
    Public CRCH As Byte
    Public CRCL As Byte
    Public Sub Calc_CRC(ByVal b As Byte)
        Dim CRC As Integer = ((CInt(CRCH) << 8) Or CRCL) Xor b
        For i = 1 To 8
            If (CRC And 1) = 1 Then
                CRC = (CRC >> 1) Xor &HA001
            Else
                CRC >>= 1
            End If
        Next
        CRCH = CRC >> 8
        CRCL = CRC And &HFF
    End Sub

    Private HidOut As System.IO.FileStream
    Private ReadOnly HidReports As New System.Collections.Concurrent.ConcurrentQueue(Of Byte())

    ''' <summary>
    ''' Opens the USB HID device, a file such as a /dev/hidraw node, and reads its reports in the
    ''' background: each read is one report.
    ''' </summary>
    Public Sub OpenReport(ByVal Path As String)
        HidOut = New System.IO.FileStream(Path, System.IO.FileMode.Open, System.IO.FileAccess.Write, System.IO.FileShare.ReadWrite, 1)
        Dim HidIn As New System.IO.FileStream(Path, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite, 1)
        Dim Reader As New System.Threading.Thread(
            Sub()
                Dim Buffer(4095) As Byte, n As Integer
                Do
                    n = HidIn.Read(Buffer, 0, Buffer.Length)
                    If n <= 0 Then Exit Do
                    Dim Report(n - 1) As Byte
                    Array.Copy(Buffer, Report, n)
                    HidReports.Enqueue(Report)
                Loop
            End Sub)
        Reader.IsBackground = True
        Reader.Start()
    End Sub

    ''' <summary>
    ''' Sends one frame as one report. Returns the bytes written, 0 on failure.
    ''' </summary>
    Public Function WriteReport(ByVal Frame() As Byte) As Integer
        Try
            HidOut.Write(Frame, 0, Frame.Length)
            HidOut.Flush()
            Return Frame.Length
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' True once a reply report has arrived and is copied into Buffer; False at once while none has.
    ''' </summary>
    Public Function ReadReport(ByVal Buffer() As Byte) As Boolean
        Dim Report() As Byte = Nothing
        If Not HidReports.TryDequeue(Report) Then Return False
        Array.Copy(Report, Buffer, Math.Min(Report.Length, Buffer.Length))
        Return True
    End Function
End Module
