' Drives the link to the controller and holds the helpers built on it. ReadWriteData and
' ReadWritePic build CRC-checked request frames and send them either as USB reports or over the
' serial port, depending on USB_Com. They then poll for the reply until it arrives or Tmr_Rxd sets
' Tmr_Rxd_Flag, leave decoded registers in the shared InData array and record the outcome in
' ComData_Err. The event log, event clearing, password check and picture upload routines call them
' in sequence and then read InData. The rest converts between on-screen text and ten-register name
' slots in BigConfig_String, picks localized strings by Language, formats durations and writes
' rotating debug logs.
Imports System.IO
Imports System.Text.Encoding
Imports PeltaDor
Imports PeltaDor.Common
Module Common_HEM8400
    ''' <summary>
    ''' Together with debugLogFile this gates the ordinary debugPrint path; when either is False,
    ''' messages sent without exceptionFlag are dropped.
    ''' </summary>
    Public debugFlag As Boolean = True
    Public debugLogFile As Boolean = True
    ''' <summary>
    ''' When False, messages passed with exceptionFlag skip Error.txt and fall through to the
    ''' ordinary Log.txt path.
    ''' </summary>
    Public debugException As Boolean = True
    ''' <summary>
    ''' Result of ReadModulePassword: 0 when the register read fails, 1 when the password matches or
    ''' the dialog returns OK, 2 when the dialog returns anything else.
    ''' </summary>
    Public Enum ReadPWResult
        通讯失败 = 0
        密码正确 = 1
        密码错误 = 2
    End Enum

    ''' <summary>
    ''' Performs one logical read or write, split into several request/reply exchanges when needed.
    ''' For function 3 the register count is cut into chunks of LenPerTime, and each chunk is
    ''' retried until its reply passes the CRC check. Verified replies become big-endian 16-bit
    ''' values in InData at the chunk's offset, while function 1 copies raw bytes into RealTimeData.
    ''' For functions 5 and 6 DataLeng is not a length but the 16-bit value placed in the frame. A
    ''' nonzero ByteNum overrides the computed reply length for the first chunk only.
    ''' </summary>
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt16, ByVal DataLeng As UInt16, _
                                  Optional ByVal ByteNum As UInt16 = 0) As Boolean
        debugPrint("#############")
        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "功能码" & FunNum & _
                   "起始地址" & vbTab & StartAddr & "长度" & DataLeng & "ByteNum" & ByteNum)
        ' The three attempts are shared by all chunks of one call, because Re_read is not restored
        ' between chunks.
        Const ReTime As Short = 3 '统一重试次数
        Dim Com_Data() As Byte, i, LenPerTime, DataOffet, p, DataLengTmp As UInt16, ReadVerify_Ok As Boolean
        Dim Re_read As Short, DataStartIn As Byte
        DataOffet = 0
        i = 0
        Re_read = ReTime
        DataStartIn = 3
        ' Any runtime error, such as an index past the end of a reply buffer, jumps to the common
        ' exit, which sets ComData_Err from ReadVerify_Ok.
        On Error GoTo ReTurn_Err
        ' Com_Hold stays True while the exchange runs and is cleared at ReTurn_Err.
        Com_Hold = True
        Do
            ' Over USB the address byte is replaced by a rolling sequence number in YzCode that
            ' runs from 1 to 255 and wraps back to 1. A chunk then holds at most 93 registers
            ' instead of 120.
            If USB_Com Then '如果是usb 则一包多发
                LenPerTime = 93
                If YzCode = 255 Then YzCode = 0
                YzCode = YzCode + 1
                Addr = YzCode
            Else
                LenPerTime = 120
            End If

            '当报警信息个数大于120时分多次读
            If DataLeng > LenPerTime And FunNum = 3 Then
                ' Only function 3 requests are shortened to LenPerTime; for other codes the full
                ' DataLeng goes into the frame.
                DataLengTmp = LenPerTime
            Else
                DataLengTmp = DataLeng
            End If
            Do
                ReadVerify_Ok = False

                ' A link error already flagged in Com_Err abandons the attempt with ReadVerify_Ok
                ' still False.
                If Com_Err Then Exit Do
                '定义数据长度
                If ByteNum = 0 Then
                    ' Expected reply length is address, function, byte count, data and two CRC
                    ' bytes, and i is the data byte count. Function 1 carries one bit per item
                    ' rounded up to whole bytes: 20 items give 20\8 + 1 = 3 data bytes and ByteNum
                    ' 8. Functions 3 and 4 return two bytes per register: 10 registers give
                    ' ByteNum 25 and i = 20.
                    If FunNum = 1 Then
                        If DataLengTmp <= 8 Then
                            ByteNum = 6
                        ElseIf DataLengTmp > 8 And DataLengTmp <= 16 Then
                            ByteNum = 7
                        Else

                            ByteNum = (DataLengTmp \ 8) + IIf(DataLengTmp Mod 8 <> 0, 1, 0) + 5
                        End If
                        i = ByteNum - 5
                        DataStartIn = 3
                    ElseIf FunNum = 3 Or FunNum = 4 Then
                        ByteNum = DataLengTmp * 2 + 5
                        i = ByteNum - 5
                        DataStartIn = 3
                    ElseIf FunNum = 5 Then
                        ByteNum = 8
                        i = ByteNum - 6
                        DataStartIn = 4
                    ElseIf FunNum = 6 Then
                        ByteNum = 8
                        i = ByteNum - 6
                        DataStartIn = 4
                    End If
                Else
                    ' With a caller-supplied length, function 12 replies are decoded with a
                    ' two-byte header and four overhead bytes; every other code uses the
                    ' three-byte header and five overhead bytes.
                    If FunNum = 12 Then
                        i = ByteNum - 4
                        DataStartIn = 2
                    Else
                        i = ByteNum - 5
                        DataStartIn = 3
                    End If
                End If

                '定义发送数组
                ReDim Com_Data(7)
                '写串口发送数组
                Com_Data(0) = Addr
                ' Request frame: address, function, start register plus chunk offset, and count,
                ' both big-endian, followed by the CRC.
                Com_Data(1) = FunNum
                Com_Data(2) = (StartAddr + DataOffet) >> 8
                Com_Data(3) = (StartAddr + DataOffet) And 255
                Com_Data(4) = DataLengTmp >> 8
                Com_Data(5) = DataLengTmp And 255
                ' CRCH and CRCL are shared accumulators that Calc_CRC updates byte by byte. They
                ' must be reset to 255 before each frame, and the result goes into the frame low
                ' byte first.
                CRCH = 255
                CRCL = 255
                Calc_CRC(Com_Data(0))
                Calc_CRC(Com_Data(1))
                Calc_CRC(Com_Data(2))
                Calc_CRC(Com_Data(3))
                Calc_CRC(Com_Data(4))
                Calc_CRC(Com_Data(5))
                Com_Data(6) = CRCL
                Com_Data(7) = CRCH

                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWriteData" & _
                           IIf(USB_Com, "USB", "COM") & "发送数据" & vbTab & ByteArray2HexString(Com_Data))
                ' A USB write that returns 0 is retried once after 5 ms before the call is
                ' abandoned.
                If USB_Com Then
                    If WriteReport(Com_Data) = 0 Then
                        Threading.Thread.Sleep(5)
                        If WriteReport(Com_Data) = 0 Then
                            GoTo ReTurn_Err
                        End If
                    End If
                Else
                    ' Both buffers are flushed before writing, so stale bytes from an earlier
                    ' exchange cannot be counted toward this reply.
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()
                    COM.Write(Com_Data, 0, 8)
                End If


                ' ByteNum is still 0 here only when FunNum matched none of the codes above, and
                ' then no reply is awaited.
                If ByteNum = 0 Then Return False

                ' A fresh zeroed buffer of the expected length; if nothing is read into it, it
                ' stays zeroed for the CRC comparison.
                ReDim Com_Data(ByteNum - 1)
                ' Tmr_Rxd_Tick sets Tmr_Rxd_Flag after 2000 ms, which ends the polling loops
                ' below; DoEvents keeps the UI responsive while they spin.
                Tmr_Rxd_Flag = False
                Tmr_Rxd.Interval = 2000
                Tmr_Rxd.Enabled = True
                If USB_Com Then
                    Do While Not Tmr_Rxd_Flag
                        If ReadReport(Com_Data) Then Exit Do
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False
                Else


                    ' The serial reply is read only when exactly ByteNum bytes are waiting. A
                    ' shorter or longer reply is left unread and the buffer stays zeroed.
                    Do
                        If COM.BytesToRead = ByteNum Then Exit Do '接收到指定长度串口数据
                        Application.DoEvents()
                    Loop Until Tmr_Rxd_Flag '超时退出

                    Tmr_Rxd.Enabled = False
                    If COM.BytesToRead = ByteNum Then COM.Read(Com_Data, 0, ByteNum) '读串口数据接收缓冲区数据

                End If

                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWriteData收到数据" & vbTab & ByteArray2HexString(Com_Data))

                '重新计算CRC校验码
                CRCH = 255
                CRCL = 255
                ' The CRC is recomputed over every byte except the last two and compared with
                ' them, low byte first.
                For p = 0 To ByteNum - 3
                    Calc_CRC(Com_Data(p))
                    Application.DoEvents()
                Next
                '转换读取数据
                ReDim Preserve InData(Int(i / 2) - 1 + DataOffet)

                ' InData has just been grown to hold this chunk. For example, a 250-register
                ' function 3 read over serial runs chunks of 120, 120 and 10, growing InData to
                ' upper bounds 119, 239 and 249 and filling it from offsets 0, 120 and 240.
                If Com_Data(ByteNum - 2) = CRCL And Com_Data(ByteNum - 1) = CRCH Then
                    ' Function 1 bytes go unchanged into RealTimeData from index 0, ignoring
                    ' DataOffet; other codes are assembled high byte then low byte into InData.
                    If FunNum = 1 Then
                        For p = 0 To i - 1
                            RealTimeData(p) = Com_Data(p + DataStartIn)
                        Next
                    Else
                        For p = 0 To i - 1 Step 2
                            InData(Int(p / 2) + DataOffet) = Com_Data(p + DataStartIn)
                            InData(Int(p / 2) + DataOffet) = (InData(Int(p / 2) + DataOffet) << 8) + Com_Data(p + DataStartIn + 1)
                        Next
                    End If

                    ReadVerify_Ok = True
                End If

                If ReadVerify_Ok Then Exit Do
                ' Each failed check costs one attempt, and after the third the call exits with
                ' ComData_Err set.
                Re_read -= 1
                If Re_read <= 0 Then GoTo ReTurn_Err
            Loop
            ' After a verified chunk, the remaining length and offset move on by LenPerTime, and
            ' ByteNum is reset so the next chunk's reply length is recomputed. Functions 1, 5 and
            ' 6 always finish after one exchange.
            If DataLeng > LenPerTime And FunNum <> 1 And FunNum <> 5 And FunNum <> 6 Then
                DataOffet += LenPerTime
                DataLeng -= LenPerTime
                ByteNum = 0
            Else
                Exit Do
            End If
        Loop
' Common exit for success, exhausted retries and runtime errors: ComData_Err mirrors the outcome
' and Com_Hold is released.
ReTurn_Err:
        If ReadVerify_Ok = False Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If

        Com_Hold = False
        Return ReadVerify_Ok
    End Function


    ''' <summary>
    ''' Transfers data to or from a 32-bit address range in chunks of up to 48 bytes. Function 9
    ''' sends a 10-byte frame with a big-endian 32-bit address and a 16-bit length. Function 10
    ''' sends the address, a one-byte length and that many data bytes parsed from ByteNum, which
    ''' here is a hex string with two digits per byte. Replies are always read as 10 bytes, each
    ''' chunk gets its own three attempts, and the progress bar can move between startProgressBar
    ''' and endProgressBar.
    ''' </summary>
    Public Function ReadWritePic(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As Int32, _
                                  Optional ByVal ByteNum As String = "0", Optional ByVal startProgressBar As Integer = -1, Optional ByVal endProgressBar As Integer = -1) As Boolean
        debugPrint("#######开机界面操作")
        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWritePic功能码" & FunNum & _
                  "起始地址" & vbTab & StartAddr & "长度" & DataLeng & "内容" & ByteNum)

        Dim Com_Data() As Byte, Reallen, LenPerTime, p, PerLen As UInt16, ReadVerify_Ok As Boolean
        Const ReTime As Byte = 3
        Dim Re_read As Byte, DataOffet As ULong
        ReDim Com_Data(0)
        Re_read = ReTime
        DataOffet = 0
        ReadVerify_Ok = False
        On Error GoTo ReTurn_Err

        Com_Hold = True
        LenPerTime = 48
        Dim ChunkCount As Short
        ' ChunkCount is fixed from the original length and is computed only when progress is
        ' requested: DataLeng 100 gives Ceiling(100 / 48) = 3.
        If startProgressBar <> -1 Then ChunkCount = IIf(DataLeng <= LenPerTime, 1, Math.Ceiling(DataLeng / LenPerTime))
        Do
            If USB_Com Then
                If YzCode = 255 Then YzCode = 0
                YzCode = YzCode + 1
                Addr = YzCode
            End If

            ' Reallen is this chunk's byte count: 48, or whatever remains.
            If DataLeng > LenPerTime Then
                Reallen = LenPerTime
            Else
                Reallen = DataLeng
            End If
            Do
                ReadVerify_Ok = False

                If Com_Err Then Exit Do
                If FunNum = 9 Then
                    ReDim Com_Data(9)
                    '写串口发送数组
                    Com_Data(0) = Addr
                    Com_Data(1) = FunNum
                    ' Address bytes go out most significant first, with DataOffet added so each
                    ' chunk targets the next 48 bytes.
                    Com_Data(2) = (StartAddr + DataOffet) >> 24
                    Com_Data(3) = ((StartAddr + DataOffet) >> 16) And 255
                    Com_Data(4) = ((StartAddr + DataOffet) >> 8) And 255
                    Com_Data(5) = ((StartAddr + DataOffet)) And 255
                    Com_Data(6) = Reallen >> 8
                    Com_Data(7) = (Reallen) And 255
                    CRCH = 255
                    CRCL = 255
                    For p = 0 To 7
                        Calc_CRC(Com_Data(p))
                    Next
                    Com_Data(8) = CRCL
                    Com_Data(9) = CRCH
                ElseIf FunNum = 10 Then
                    ' The frame is 7 header bytes, Reallen data bytes and 2 CRC bytes. Data byte k
                    ' comes from the hex digits at character (DataOffet + k) * 2, so the second
                    ' chunk starts at character 96 of the string.
                    ReDim Com_Data(7 + Reallen + 1)
                    Com_Data(0) = Addr
                    Com_Data(1) = FunNum
                    Com_Data(2) = (StartAddr + DataOffet) >> 24
                    Com_Data(3) = ((StartAddr + DataOffet) >> 16) And 255
                    Com_Data(4) = ((StartAddr + DataOffet) >> 8) And 255
                    Com_Data(5) = ((StartAddr + DataOffet)) And 255
                    Com_Data(6) = Reallen
                    If Reallen = 0 Then
                        Com_Data(7) = "&h" & ByteNum.Substring(DataOffet * 2, 2)
                    ElseIf Reallen >= 1 Then
                        For PerLen = 0 To Reallen - 1
                            Com_Data(7 + PerLen) = "&h" & ByteNum.Substring(PerLen * 2 + DataOffet * 2, 2)
                        Next
                    End If
                    CRCH = 255
                    CRCL = 255
                    For p = 0 To 8 + Reallen - 2
                        Calc_CRC(Com_Data(p))
                    Next
                    Com_Data(7 + Reallen) = CRCL
                    Com_Data(8 + Reallen) = CRCH
                End If

                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWritePic发送数据" & vbTab & ByteArray2HexString(Com_Data))
                If USB_Com Then
                    If WriteReport(Com_Data) = 0 Then
                        GoTo ReTurn_Err
                    End If
                Else
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()
                    COM.Write(Com_Data, 0, (Com_Data.Length))
                End If


                ' For both codes the reply buffer is a fresh zeroed 10-byte array.
                If FunNum = 9 Then
                    ReDim Com_Data(9)
                ElseIf FunNum = 10 Then
                    ReDim Com_Data(9)
                End If
                Tmr_Rxd_Flag = False
                ' Replies here time out after 1000 ms rather than 2000.
                Tmr_Rxd.Interval = 1000
                Tmr_Rxd.Enabled = True

                If USB_Com Then


                    Do While Not Tmr_Rxd_Flag
                        If ReadReport(Com_Data) Then Exit Do
                        If Tmr_Rxd_Flag Then Exit Do

                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False
                Else

                    Do
                        If COM.BytesToRead = Com_Data.Length Then Exit Do '接收到指定长度串口数据
                        Application.DoEvents()
                    Loop Until Tmr_Rxd_Flag '超时退出


                    Tmr_Rxd.Enabled = False

                    If COM.BytesToRead = Com_Data.Length Then COM.Read(Com_Data, 0, Com_Data.Length) '读串口数据接收缓冲区数据
                End If


                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWriteData收到数据" & vbTab & ByteArray2HexString(Com_Data))
                '重新计算CRC校验码
                CRCH = 255
                CRCL = 255
                For p = 0 To Com_Data.Length - 3
                    Calc_CRC(Com_Data(p))
                    Application.DoEvents()
                Next
                ' Function 10 replies skip the CRC comparison. They are accepted unless all ten
                ' bytes are still zero, which means nothing was read into the fresh buffer.
                If FunNum = 10 Or (Com_Data(Com_Data.Length - 2) = CRCL And Com_Data(Com_Data.Length - 1) = CRCH) Then
                    ReadVerify_Ok = True
                End If
                If FunNum = 10 AndAlso Com_Data(0) = 0 And Com_Data(1) = 0 And Com_Data(2) = 0 And Com_Data(3) = 0 And _
                    Com_Data(4) = 0 And Com_Data(5) = 0 And Com_Data(6) = 0 And Com_Data(7) = 0 And _
                    Com_Data(8) = 0 And Com_Data(9) = 0 Then
                    debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWriteData 10功能码收到数据校验不通过")
                    ReadVerify_Ok = False
                End If
                If ReadVerify_Ok Then Exit Do

                Re_read -= 1
                If Re_read <= 0 Then GoTo ReTurn_Err

            Loop

            ' Progress after zero-based chunk n (DataOffet \ 48) is start + Floor((n + 1) * (end -
            ' start) / ChunkCount). With start 10, end 90 and 3 chunks the bar reads 36, 63 and
            ' 90.
            If startProgressBar <> -1 Then Common.ProgressBar.Value = startProgressBar + Math.Floor(((DataOffet \ LenPerTime + 1) * (endProgressBar - startProgressBar)) / ChunkCount)

            If DataLeng > LenPerTime Then
                DataOffet += LenPerTime
                DataLeng -= LenPerTime
                ' Unlike ReadWriteData, the attempt count is restored for every chunk.
                Re_read = ReTime
            Else
                Exit Do
            End If
        Loop
ReTurn_Err:

        If ReadVerify_Ok = False Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If

        Com_Hold = False
        Return ReadVerify_Ok
    End Function


    ''' <summary>
    ''' Single-shot receive timer: the polling loops arm it, and when it elapses the handler raises
    ''' Tmr_Rxd_Flag and disables it, so it fires once per arming.
    ''' </summary>
    Public WithEvents Tmr_Rxd As New System.Timers.Timer
    Public Sub Tmr_Rxd_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Elapsed
        Tmr_Rxd_Flag = True
        Tmr_Rxd.Enabled = False
    End Sub

    ''' <summary>
    ''' Indexes the simplified-Chinese, traditional-Chinese or English table by the info_Text value;
    ''' any other Language falls back to English.
    ''' </summary>
    Public Function Info(ByVal inftxt As ParaSet_HEM8400.info_Text) As String
        If Language = _Language.Chinese_Simple Then
            Return ParaSet_HEM8400.info_Text_C(inftxt)
        ElseIf Language = _Language.Chinese_Tradition Then
            Return ParaSet_HEM8400.info_Text_TW(inftxt)
        Else
            Return ParaSet_HEM8400.info_Text_E(inftxt)
        End If
    End Function

    ''' <summary>
    ''' Replaces the items with the array for the current language, with English as the fallback.
    ''' </summary>
    Public Sub AddComboItem(ByRef Combo As ComboBox, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String)

        Combo.Items.Clear()
        If Language = _Language.Chinese_Simple Then
            Combo.Items.AddRange(Str_C)
        ElseIf Language = _Language.Chinese_Tradition Then
            Combo.Items.AddRange(Str_TW)
        Else
            Combo.Items.AddRange(Str_E)
        End If
    End Sub

    ''' <summary>
    ''' Formats Sec * multiple as a duration. Below a minute the raw value is printed, so fractions
    ''' survive: 30.5 gives "30.5s". Below an hour zero seconds are dropped, and below a day zero
    ''' minutes and zero seconds are dropped separately: 3725 gives "1h 2min 5s" and 3605 gives "1h
    ''' 5s". From one day up all four parts appear: 90061 gives "1d 1h 1min 1s".
    ''' </summary>
    Public Function DisTime(ByVal Sec As UInt32, Optional ByVal multiple As Decimal = 1) As String
        Dim St As Decimal
        St = multiple * Sec

        If St < 60 Then
            Return St & "s"
        ElseIf St < 3600 Then
            If ((St Mod 60) = 0) Then
                Return (Int(St) \ 60) & "min "
            Else
                Return ((Int(St) \ 60) & "min " & (St Mod 60) & "s")
            End If
        ElseIf St < (24 * 3600) Then
            If (Int((St Mod 3600)) \ 60) = 0 Then
                If (((St Mod 3600) Mod 60) = 0) Then
                    Return (Int(St) \ 3600) & "h "
                Else
                    Return ((Int(St) \ 3600) & "h " & ((St Mod 3600) Mod 60) & "s")
                End If
            Else
                If (((St Mod 3600) Mod 60) = 0) Then
                    Return ((Int(St) \ 3600) & "h " & (Int((St Mod 3600)) \ 60) & "min ")
                Else
                    Return ((Int(St) \ 3600) & "h " & (Int((St Mod 3600)) \ 60) & "min " & ((St Mod 3600) Mod 60) & "s")
                End If
            End If
        Else
            Return ((Int(St) \ (24 * 3600)) & "d " & (Int((St Mod (24 * 3600))) \ 3600) & "h " & ((Int(((St Mod (24 * 3600)) Mod 3600)) \ 60) & "min " & ((St Mod (24 * 3600)) Mod 3600) Mod 60) & "s")
        End If
    End Function
    ''' <summary>
    ''' Maps a code to its counterpart by selected. Selecting turns 0 into 2, 3 into 5 and 6 into 4;
    ''' clearing turns 1 and 2 into 0, 4 into 6 and 5 into 3; every other code is returned
    ''' unchanged. With no declared return type, the result comes back as Object.
    ''' </summary>
    Public Function SetStartValue(ByVal num As UInt16, ByVal selected As Boolean)
        If selected = True Then
            Select Case num
                Case 0
                    Return 2
                Case 3
                    Return 5
                Case 6
                    Return 4
                Case Else
                    Return num
            End Select
        Else
            Select Case num
                Case 1
                    Return 0
                Case 2
                    Return 0
                Case 4
                    Return 6
                Case 5
                    Return 3
                Case Else
                    Return num
            End Select
        End If
    End Function

    '读事件记录
    Public Event ReadOverEvent()
    ''' <summary>
    ''' Reads the controller event log into EventRecord as localized, formatted entries. Two
    ''' registers at &amp;H6000 give the record count and a start index, and the records follow from
    ''' &amp;H6002 at six registers each. That makes 99 records a 594-register read, which
    ''' ReadWriteData splits into chunks. Returns False on a failed read or any exception, and
    ''' ReadOverEvent is raised on every exit because it sits in Finally.
    ''' </summary>
    Public Function ReadEventlog() As Boolean
        Dim bytType As Byte
        Dim strItem As String, idx As Int16
        Try

            ' Builds a 48-entry alarm name table per language by placing the three 16-entry
            ' shutdown tables at indexes 0, 16 and 32, so a record's low byte can index it
            ' directly.
            Array.Copy(ParaSet_HEM8400.ShutDown1_C, 0, ParaSet_HEM8400.EventAlarmStr_C, 0, 16)
            Array.Copy(ParaSet_HEM8400.ShutDown2_C, 0, ParaSet_HEM8400.EventAlarmStr_C, 16, 16)
            Array.Copy(ParaSet_HEM8400.ShutDown3_C, 0, ParaSet_HEM8400.EventAlarmStr_C, 32, 16)

            Array.Copy(ParaSet_HEM8400.ShutDown1_TW, 0, ParaSet_HEM8400.EventAlarmStr_TW, 0, 16)
            Array.Copy(ParaSet_HEM8400.ShutDown2_TW, 0, ParaSet_HEM8400.EventAlarmStr_TW, 16, 16)
            Array.Copy(ParaSet_HEM8400.ShutDown3_TW, 0, ParaSet_HEM8400.EventAlarmStr_TW, 32, 16)

            Array.Copy(ParaSet_HEM8400.ShutDown1_E, 0, ParaSet_HEM8400.EventAlarmStr_E, 0, 16)
            Array.Copy(ParaSet_HEM8400.ShutDown2_E, 0, ParaSet_HEM8400.EventAlarmStr_E, 16, 16)
            Array.Copy(ParaSet_HEM8400.ShutDown3_E, 0, ParaSet_HEM8400.EventAlarmStr_E, 32, 16)

            '读记录
            Common.ProgressBar.Value = 40
            If Not ReadWriteData(ModAddr, 3, &H6000, &H2) Then
                Return False
            End If
            Common.ProgressBar.Value = 60
            Dim previous As Int16 = InData(0)
            Dim start As Int16 = InData(1)
            ' A count of zero yields an empty EventRecord array and success.
            If previous = 0 Then
                ReDim EventRecord(-1)
                Return True
            End If
            ReDim EventRecord(previous - 1)
            If Not ReadWriteData(ModAddr, 3, &H6002, previous * 6) Then
                Return False
            End If
            Common.ProgressBar.Value = 85
            ' Register 0 of each record holds the type in its high byte and the table index in its
            ' low byte. Type 0 is looked up in the StartEvent tables and type 1 in the combined
            ' alarm tables; any other type is shown blank.
            For idx = 0 To previous * 6 - 1 Step 6
                bytType = InData(idx) >> 8
                If bytType = 0 Then
                    EventRecord(idx \ 6).EventType = Info(ParaSet_HEM8400.info_Text.开停机事件)
                    strItem = GetLanString(InData(idx) Mod 256, ParaSet_HEM8400.StartEvent_C, ParaSet_HEM8400.StartEvent_TW, ParaSet_HEM8400.StartEvent_E, "")
                ElseIf bytType = 1 Then
                    EventRecord(idx \ 6).EventType = Info(ParaSet_HEM8400.info_Text.停机报警事件)
                    strItem = GetLanString(InData(idx) Mod 256, ParaSet_HEM8400.EventAlarmStr_C, ParaSet_HEM8400.EventAlarmStr_TW, ParaSet_HEM8400.EventAlarmStr_E, "")
                Else
                    EventRecord(idx \ 6).EventType = " "
                    strItem = " "
                End If
                ' An empty lookup result ends decoding and leaves later EventRecord entries at
                ' their default values.
                If Len(strItem) = 0 Then
                    Exit For
                Else
                    EventRecord(idx \ 6).EventItem = strItem
                    ' Register 1 high and low bytes plus register 2 high byte form 20YY-MM-DD.
                    ' Register 2 low byte plus register 3 high and low bytes form HH:mm:ss.
                    ' Registers 4 and 5 are shown blank when zero.
                    EventRecord(idx \ 6).EventDate = "20" & Right(Format(InData(idx + 1) >> 8, "00"), 2) & "-" & Right(Format(InData(idx + 1) And 255, "00"), 2) & "-" & Right(Format(InData(idx + 2) >> 8, "00"), 2)
                    EventRecord(idx \ 6).EventTime = Format(InData(idx + 2) And 255, "00") & ":" & Format(InData(idx + 3) >> 8, "00") & ":" & Format(InData(idx + 3) And 255, "00")
                    EventRecord(idx \ 6).EventSPN = IIf(InData(idx + 4) = 0, "", InData(idx + 4))
                    EventRecord(idx \ 6).EventFMI = IIf(InData(idx + 5) = 0, "", InData(idx + 5))
                End If
            Next
            Common.ProgressBar.Value = 95
            ' Below 99 records the whole array is reversed. At 99 or more with a nonzero start,
            ' the records before start and those from start on are reversed separately: with 99
            ' records and start 30, indexes 0 to 29 and 30 to 98 are each reversed in place.
            If previous < 99 Then
                Array.Reverse(EventRecord)
            Else
                If start = 0 Then
                    Array.Reverse(EventRecord)
                ElseIf start <> 0 Then
                    Array.Reverse(EventRecord, 0, start)
                    Array.Reverse(EventRecord, start, previous - start)
                End If
            End If
            Return True
        Catch ex As Exception
            Return False
        Finally
            RaiseEvent ReadOverEvent()
        End Try
    End Function

    '清除事件记录
    Public Event Clear_Event()
    ''' <summary>
    ''' Writes 0 to registers &amp;H6000 and &amp;H6001 with function 6, whose length argument is
    ''' the value written. Clear_Event is raised only after both writes succeed.
    ''' </summary>
    Public Function ClearEvent() As Boolean
        If Not ReadWriteData(0, 6, &H6000, 0) Then
            Return False
        End If
        If Not ReadWriteData(0, 6, &H6001, 0) Then
            Return False
        End If
        RaiseEvent Clear_Event()
        Return True
    End Function

    ''' <summary>
    ''' Reads one register from the configuration block into ContrPassword. If it differs from
    ''' SoftPassword, the InPW dialog decides the result: OK counts as correct and any other answer
    ''' as wrong.
    ''' </summary>
    Public Function ReadModulePassword() As ReadPWResult
        If Not ReadWriteData(ModAddr, 3, Mod_Enum_HEM8400.Addr_Config_Module + 2, 1) Then
            Return ReadPWResult.通讯失败
        End If
        ContrPassword = InData(0)
        If ContrPassword <> SoftPassword Then
            Using inPwdlog As InPW = New InPW
                If inPwdlog.ShowDialog() = DialogResult.OK Then
                    Return ReadPWResult.密码正确
                Else
                    Return ReadPWResult.密码错误
                End If
            End Using
        Else
            Return ReadPWResult.密码正确
        End If
    End Function

    ''' <summary>
    ''' Uploads PicDefine.PicDataLine as a hex string of two digits per byte. It sends function 9
    ''' frames at &amp;H8004000 with lengths 0 and 1, waits 2 s, writes the data with function 10 in
    ''' 48-byte chunks, then sends a final function 9 frame at address 0 with length 2. Any failed
    ''' step returns False at once.
    ''' </summary>
    Public Function WritePicture(Optional ByVal startBar As Integer = -1, Optional ByVal stopBar As Integer = -1) As Boolean
        Common.ProgressBar.Value = 10


        Dim picdataline As String = ""
        Dim i As Int32
        For i = 0 To PicDefine.PicDataLine.Length - 1
            ' Right with a leading "0" pads one-digit values, so 10 becomes "0A".
            picdataline = picdataline & Right("0" & Hex(PicDefine.PicDataLine(i)), 2)


        Next
        If Not ReadWritePic(ModAddr, 9, &H8004000, 0) Then  '擦除
            Return False
        End If
        If Not ReadWritePic(ModAddr, 9, &H8004000, 1) Then  '擦除标志
            Return False
        End If

        ' Blocks the calling thread for 2 seconds between the two function 9 frames and the data
        ' write.
        System.Threading.Thread.Sleep(2000)

        If Not ReadWritePic(ModAddr, 10, &H8004000, Len(picdataline) / 2, picdataline, startBar, stopBar) Then  '写数据
            Return False
        End If
        If Not ReadWritePic(ModAddr, 9, &H0, 2) Then  '写校验
            Return False
        End If
        Common.ProgressBar.Value = 100
        Return True
    End Function
    ''' <summary>
    ''' Trims a text control's contents to at most MaxByte bytes in Encoding.Default, using
    ''' late-bound Text and SelectionStart. It scans prefix lengths from MaxByte / 2 upward and
    ''' keeps the first prefix that is exactly MaxByte bytes, or the one just before the first that
    ''' exceeds it. With MaxByte 20 and twelve two-byte characters, the 10-character prefix is 20
    ''' bytes and is kept.
    ''' </summary>
    Public Sub ChkTxtMaxByte(ByVal sender As Object, Optional ByVal MaxByte As Int32 = 20)
        Dim iPos As Int32, i As Int32, j As Int32
        If [Default].GetBytes(sender.Text).Length > MaxByte Then
            iPos = sender.SelectionStart
            For i = Int(MaxByte / 2) To MaxByte
                j = ([Default].GetBytes(Left(sender.Text, i))).Length
                If j = MaxByte Then
                    sender.Text = Left(sender.Text, i)
                    sender.SelectionStart = iPos
                    Exit For
                ElseIf j > MaxByte Then
                    sender.Text = Left(sender.Text, i - 1)
                    sender.SelectionStart = iPos
                    Exit For
                End If
            Next i

        End If
    End Sub

    '把界面中的汉字转换为在设置中的数据格式
    '传入的是字符串，对应的索引序列(一共有七个从中选择一个)
    Public Sub String_Conversion_Postion_A(ByVal tempStr As String, ByVal Index As UInt16)
        ' Encodes tempStr into the ten registers of BigConfig_String.ConfigList from Index onward.
        ' Characters in the single-byte range become one byte. Other characters become two bytes,
        ' &HFA00 + j - 1, where j is their 1-based position in StrAll, so StrAll's first character
        ' becomes FA 00; characters not in StrAll become two spaces. The result is padded with
        ' spaces to 20 bytes, and bytes past 20 are ignored.
        Dim i As Int32 = 0, idx As Int32 = 0, tmpstr1 As String = "", j As Int32 = 0, tmpstr As String = ""
        If Len(tempStr) > 0 Then
            For i = 1 To Len(tempStr) '找到
                tmpstr1 = Mid(tempStr, i, 1)
                If AscW(tmpstr1) >= 250 Or Asc(tmpstr1) < 0 Then
                    j = InStr(StrAll, tmpstr1)
                    If j = 0 Then
                        tmpstr = tmpstr & "2020"
                    Else
                        tmpstr = tmpstr & Right("00" & Hex(&HFA00 + j - 1), 4)
                    End If
                Else
                    tmpstr = tmpstr & Right("00" & Hex(Asc(tmpstr1)), 2)
                End If
            Next i
            For i = Len(tmpstr) / 2 To 19
                tmpstr = tmpstr & "20"
            Next i
            ' Bytes are packed low byte first, register k = byte 2k + byte 2k+1 * 256;
            ' Position_Conversion_String_A splits them back with And &HFF and >> 8.
            For idx = 0 To 9
                BigConfig_String.ConfigList(Index + idx).IndataValue = Val("&H" & Mid(tmpstr, idx * 2 * 2 + 1, 2)) + Val("&H" & Mid(tmpstr, (idx * 2 + 1) * 2 + 1, 2)) * 256
            Next
        Else
            ' Empty text fills all ten registers with &H2020, two spaces each.
            For idx = 0 To 9
                BigConfig_String.ConfigList(Index + idx).IndataValue = &H2020
            Next
        End If

    End Sub

    ''' <summary>
    ''' Writes the seven name slots at register offsets 0, 10, 20, 30, 40, 70 and 80 from
    ''' EditStringString; offsets 50 and 60 are not touched.
    ''' </summary>
    Public Sub String_Conversion_Postion()
        String_Conversion_Postion_A(EditStringString.输入口1字符串, 0)
        String_Conversion_Postion_A(EditStringString.输入口2字符串, 10)
        String_Conversion_Postion_A(EditStringString.输入口3字符串, 20)
        String_Conversion_Postion_A(EditStringString.输入口4字符串, 30)
        String_Conversion_Postion_A(EditStringString.输入口5字符串, 40)

        String_Conversion_Postion_A(EditStringString.传感器1字符串, 70)
        String_Conversion_Postion_A(EditStringString.传感器2字符串, 80)
    End Sub

    '转换
    Public Function Position_Conversion_String_A(ByVal N As Integer) As String
        ' Decodes the ten IndataValue registers from offset N back to text, reversing
        ' String_Conversion_Postion_A. A byte below &HFA is one character. A byte of &HFA or more
        ' starts a pair that indexes StrAll at (lead - &HFA) * 256 + next + 1, so FB 05 gives
        ' position 262. Padding spaces are trimmed.
        Dim strTmp As String = "", ValueByte(19) As Byte, i As Int32
        Try

            For i = 0 To 9
                ValueByte(2 * i) = BigConfig_String.ConfigList(N + i).IndataValue And &HFF
                ValueByte(2 * i + 1) = BigConfig_String.ConfigList(N + i).IndataValue >> 8
            Next
            i = 0
            Do
                If ValueByte(i) < &HFA Then
                    strTmp += ChrW(ValueByte(i))
                Else
                    ' A lead byte in the last position reads ValueByte(20), which throws; the
                    ' Catch shows the message and returns the text decoded so far.
                    strTmp += Mid(StrAll, ((ValueByte(i) - &HFA) * 256 + ValueByte(i + 1) + 1), 1)
                    i += 1
                End If
                i += 1
            Loop While (i <= 19)
            Position_Conversion_String_A = Trim(strTmp)
        Catch ex As Exception
            MsgBox(ex.ToString)
            Position_Conversion_String_A = Trim(strTmp)
        End Try
    End Function
    ''' <summary>
    ''' Same decoding as Position_Conversion_String_A, but from ModValue instead of IndataValue.
    ''' </summary>
    Public Function Position_Conversion_String_B(ByVal N As Integer) As String
        Dim strTmp As String = "", ValueByte(19) As Byte, i As Int32 = 0
        Try
            For i = 0 To 9
                ValueByte(2 * i) = BigConfig_String.ConfigList(N + i).ModValue And &HFF
                ValueByte(2 * i + 1) = BigConfig_String.ConfigList(N + i).ModValue >> 8
            Next

            i = 0
            Do
                If ValueByte(i) < &HFA Then
                    strTmp += ChrW(ValueByte(i))
                Else
                    strTmp += Mid(StrAll, ((ValueByte(i) - &HFA) * 256 + ValueByte(i + 1) + 1), 1)
                    i += 1
                End If
                i += 1
            Loop While (i <= 19)
            Position_Conversion_String_B = Trim(strTmp)
        Catch ex As Exception
            MsgBox(ex.ToString)
            Position_Conversion_String_B = Trim(strTmp)
        End Try
    End Function

    ''' <summary>
    ''' Fills the EditStringString names from IndataValue at the same seven offsets that
    ''' String_Conversion_Postion writes.
    ''' </summary>
    Public Sub Position_Conversion_String_EditString()

        EditStringString.输入口1字符串 = Position_Conversion_String_A(0)
        EditStringString.输入口2字符串 = Position_Conversion_String_A(10)
        EditStringString.输入口3字符串 = Position_Conversion_String_A(20)
        EditStringString.输入口4字符串 = Position_Conversion_String_A(30)
        EditStringString.输入口5字符串 = Position_Conversion_String_A(40)

        EditStringString.传感器1字符串 = Position_Conversion_String_A(70)
        EditStringString.传感器2字符串 = Position_Conversion_String_A(80)

    End Sub
    '将logic board的名称转换到监控的结构中。
    Public Sub Position_Conversion_String_MonitorString()
        '读监控时使用
        MonitorString.输入口1字符串 = Position_Conversion_String_B(0)
        MonitorString.输入口2字符串 = Position_Conversion_String_B(10)
        MonitorString.输入口3字符串 = Position_Conversion_String_B(20)
        MonitorString.输入口4字符串 = Position_Conversion_String_B(30)
        MonitorString.输入口5字符串 = Position_Conversion_String_B(40)

        MonitorString.传感器1字符串 = Position_Conversion_String_B(70)
        MonitorString.传感器2字符串 = Position_Conversion_String_B(80)

    End Sub

    ''' <summary>
    ''' Builds AlarmStr from the default tables, then replaces entries with names read from the
    ''' device. ShutDown1, Alarm1 and Alarm1_5 point at the default arrays. The tables that get
    ''' overwritten are cloned, so the defaults in ParaSet_HEM8400 stay unchanged. An empty name
    ''' leaves the default entries in place.
    ''' </summary>
    Public Sub GetShutDown_AlarmStr()
        AlarmStr.ShutDown1_C = ParaSet_HEM8400.ShutDown1_C
        AlarmStr.ShutDown1_TW = ParaSet_HEM8400.ShutDown1_TW
        AlarmStr.ShutDown1_E = ParaSet_HEM8400.ShutDown1_E

        AlarmStr.ShutDown2_C = ParaSet_HEM8400.ShutDown2_C.Clone
        AlarmStr.ShutDown2_TW = ParaSet_HEM8400.ShutDown2_TW.Clone
        AlarmStr.ShutDown2_E = ParaSet_HEM8400.ShutDown2_E.Clone

        AlarmStr.ShutDown3_C = ParaSet_HEM8400.ShutDown3_C.Clone
        AlarmStr.ShutDown3_TW = ParaSet_HEM8400.ShutDown3_TW.Clone
        AlarmStr.ShutDown3_E = ParaSet_HEM8400.ShutDown3_E.Clone

        AlarmStr.Alarm1_C = ParaSet_HEM8400.Alarm1_C
        AlarmStr.Alarm1_TW = ParaSet_HEM8400.Alarm1_TW
        AlarmStr.Alarm1_E = ParaSet_HEM8400.Alarm1_E

        AlarmStr.Alarm2_C = ParaSet_HEM8400.Alarm2_C.Clone
        AlarmStr.Alarm2_TW = ParaSet_HEM8400.Alarm2_TW.Clone
        AlarmStr.Alarm2_E = ParaSet_HEM8400.Alarm2_E.Clone

        AlarmStr.Alarm3_C = ParaSet_HEM8400.Alarm3_C.Clone
        AlarmStr.Alarm3_TW = ParaSet_HEM8400.Alarm3_TW.Clone
        AlarmStr.Alarm3_E = ParaSet_HEM8400.Alarm3_E.Clone

        AlarmStr.Alarm1_5_C = ParaSet_HEM8400.Alarm1_5_C
        AlarmStr.Alarm1_5_TW = ParaSet_HEM8400.Alarm1_5_TW
        AlarmStr.Alarm1_5_E = ParaSet_HEM8400.Alarm1_5_E

        '读到实际监控值的输入口名称，只要修改传感器1，2，与输入口1到5的名称就行了
        If MonitorString.传感器1字符串 <> "" Then
            ' Sensor 1 names ShutDown2 entries 0 and 1 and Alarm2 entries 0 to 2. Sensor 2 below
            ' names ShutDown2 entries 2 and 3 and Alarm2 entries 4 to 6, so Alarm2(3) keeps its
            ' default. The Chinese tables get Chinese suffixes and the English table an English
            ' one.
            AlarmStr.ShutDown2_C(0) = MonitorString.传感器1字符串 & "高停机"
            AlarmStr.ShutDown2_TW(0) = MonitorString.传感器1字符串 & "高停机"
            AlarmStr.ShutDown2_E(0) = MonitorString.传感器1字符串 & "High Shutdown"

            AlarmStr.ShutDown2_C(1) = MonitorString.传感器1字符串 & "低停机"
            AlarmStr.ShutDown2_TW(1) = MonitorString.传感器1字符串 & "低停机"
            AlarmStr.ShutDown2_E(1) = MonitorString.传感器1字符串 & "Low Shutdown"

            AlarmStr.Alarm2_C(0) = MonitorString.传感器1字符串 & "开路警告"
            AlarmStr.Alarm2_TW(0) = MonitorString.传感器1字符串 & "开路警告"
            AlarmStr.Alarm2_E(0) = MonitorString.传感器1字符串 & "Open Circuit"

            AlarmStr.Alarm2_C(1) = MonitorString.传感器1字符串 & "高警告"
            AlarmStr.Alarm2_TW(1) = MonitorString.传感器1字符串 & "高警告"
            AlarmStr.Alarm2_E(1) = MonitorString.传感器1字符串 & "High Warn"

            AlarmStr.Alarm2_C(2) = MonitorString.传感器1字符串 & "低警告"
            AlarmStr.Alarm2_TW(2) = MonitorString.传感器1字符串 & "低警告"
            AlarmStr.Alarm2_E(2) = MonitorString.传感器1字符串 & "Low Warn"
        End If
        If MonitorString.传感器2字符串 <> "" Then
            AlarmStr.ShutDown2_C(2) = MonitorString.传感器2字符串 & "高停机"
            AlarmStr.ShutDown2_TW(2) = MonitorString.传感器2字符串 & "高停机"
            AlarmStr.ShutDown2_E(2) = MonitorString.传感器2字符串 & "High Shutdown"

            AlarmStr.ShutDown2_C(3) = MonitorString.传感器2字符串 & "低停机"
            AlarmStr.ShutDown2_TW(3) = MonitorString.传感器2字符串 & "低停机"
            AlarmStr.ShutDown2_E(3) = MonitorString.传感器2字符串 & "Low Shutdown"

            AlarmStr.Alarm2_C(4) = MonitorString.传感器2字符串 & "开路警告"
            AlarmStr.Alarm2_TW(4) = MonitorString.传感器2字符串 & "开路警告"
            AlarmStr.Alarm2_E(4) = MonitorString.传感器2字符串 & "Open Circuit"

            AlarmStr.Alarm2_C(5) = MonitorString.传感器2字符串 & "高警告"
            AlarmStr.Alarm2_TW(5) = MonitorString.传感器2字符串 & "高警告"
            AlarmStr.Alarm2_E(5) = MonitorString.传感器2字符串 & "High Warn"

            AlarmStr.Alarm2_C(6) = MonitorString.传感器2字符串 & "低警告"
            AlarmStr.Alarm2_TW(6) = MonitorString.传感器2字符串 & "低警告"
            AlarmStr.Alarm2_E(6) = MonitorString.传感器2字符串 & "Low Warn"
        End If
        If MonitorString.输入口1字符串 <> "" Then
            ' Input names replace ShutDown3 and Alarm3 entries 0 to 4 in all three languages, with
            ' no suffix.
            AlarmStr.ShutDown3_C(0) = MonitorString.输入口1字符串
            AlarmStr.ShutDown3_TW(0) = MonitorString.输入口1字符串
            AlarmStr.ShutDown3_E(0) = MonitorString.输入口1字符串

            AlarmStr.Alarm3_C(0) = MonitorString.输入口1字符串
            AlarmStr.Alarm3_TW(0) = MonitorString.输入口1字符串
            AlarmStr.Alarm3_E(0) = MonitorString.输入口1字符串
        End If
        If MonitorString.输入口2字符串 <> "" Then
            AlarmStr.ShutDown3_C(1) = MonitorString.输入口2字符串
            AlarmStr.ShutDown3_TW(1) = MonitorString.输入口2字符串
            AlarmStr.ShutDown3_E(1) = MonitorString.输入口2字符串

            AlarmStr.Alarm3_C(1) = MonitorString.输入口2字符串
            AlarmStr.Alarm3_TW(1) = MonitorString.输入口2字符串
            AlarmStr.Alarm3_E(1) = MonitorString.输入口2字符串
        End If
        If MonitorString.输入口3字符串 <> "" Then
            AlarmStr.ShutDown3_C(2) = MonitorString.输入口3字符串
            AlarmStr.ShutDown3_TW(2) = MonitorString.输入口3字符串
            AlarmStr.ShutDown3_E(2) = MonitorString.输入口3字符串

            AlarmStr.Alarm3_C(2) = MonitorString.输入口3字符串
            AlarmStr.Alarm3_TW(2) = MonitorString.输入口3字符串
            AlarmStr.Alarm3_E(2) = MonitorString.输入口3字符串
        End If
        If MonitorString.输入口4字符串 <> "" Then
            AlarmStr.ShutDown3_C(3) = MonitorString.输入口4字符串
            AlarmStr.ShutDown3_TW(3) = MonitorString.输入口4字符串
            AlarmStr.ShutDown3_E(3) = MonitorString.输入口4字符串

            AlarmStr.Alarm3_C(3) = MonitorString.输入口4字符串
            AlarmStr.Alarm3_TW(3) = MonitorString.输入口4字符串
            AlarmStr.Alarm3_E(3) = MonitorString.输入口4字符串
        End If
        If MonitorString.输入口5字符串 <> "" Then
            AlarmStr.ShutDown3_C(4) = MonitorString.输入口5字符串
            AlarmStr.ShutDown3_TW(4) = MonitorString.输入口5字符串
            AlarmStr.ShutDown3_E(4) = MonitorString.输入口5字符串

            AlarmStr.Alarm3_C(4) = MonitorString.输入口5字符串
            AlarmStr.Alarm3_TW(4) = MonitorString.输入口5字符串
            AlarmStr.Alarm3_E(4) = MonitorString.输入口5字符串
        End If

    End Sub


    ''' <summary>
    ''' Appends msg to Log.txt in the all-users application data folder, and also to Error.txt when
    ''' exceptionFlag and debugException are both set. Log.txt is written only if it already exists,
    ''' so creating that file turns ordinary logging on. A file over 512 KiB is copied to its path
    ''' plus a yyyyMMddHHmmss stamp and ".txt", then emptied before appending. File errors are
    ''' swallowed.
    ''' </summary>
    Public Sub debugPrint(ByVal msg As String, Optional ByVal exceptionFlag As Boolean = False)
        Dim logPath As String = ""
        Dim errorPath As String = ""
        If exceptionFlag Or debugLogFile Then
            logPath = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Log.txt"
            errorPath = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Error.txt"
        End If

        If exceptionFlag And debugException Then
            Try
                If FileLen(errorPath) > 512 * 1024 Then
                    FileCopy(errorPath, errorPath & Format(Now, "yyyyMMddHHmmss") & ".txt") '日志超过512K拷贝下，重新记录
                    File.Create(errorPath).Dispose()
                End If
                File.AppendAllText(errorPath, msg & vbCrLf)
                If File.Exists(logPath) Then
                    If FileLen(logPath) > 512 * 1024 Then
                        FileCopy(logPath, logPath & Format(Now, "yyyyMMddHHmmss") & ".txt") '日志超过512K拷贝下，重新记录
                        File.Create(logPath).Dispose()
                    End If
                    File.AppendAllText(logPath, msg & vbCrLf)
                End If
            Catch ex As Exception
            End Try
        Else
            ' With exceptionFlag set but debugException False, the message arrives here and is
            ' treated as ordinary logging.
            If Not debugFlag Then Exit Sub
            If Not debugLogFile Then Exit Sub
            Try
                If File.Exists(logPath) Then
                    If FileLen(logPath) > 512 * 1024 Then
                        FileCopy(logPath, logPath & Format(Now, "yyyyMMddHHmmss") & ".txt") '日志超过512K拷贝下，重新记录
                        File.Create(logPath).Dispose()
                    End If
                    File.AppendAllText(logPath, msg & vbCrLf)
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Renders each byte as two uppercase hex digits preceded by a space, so {1, 171} gives " 01
    ''' AB"; Nothing or an empty array gives an empty string.
    ''' </summary>
    Public Function ByteArray2HexString(ByVal data() As Byte) As String
        Dim temp As Byte, str As String = "", ret As String = ""

        If data IsNot Nothing AndAlso data.Length > 0 Then
            For Each temp In data
                str = Hex(temp)
                If str.Length = 1 Then
                    str = "0" & str
                End If
                ret &= " " & str
            Next
        End If

        Return ret
    End Function
End Module
