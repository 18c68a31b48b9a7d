''' <summary>
''' Drives the monitor window against the controller shared by the "controller" collection. Each
''' test gets a fresh Frm_Monitor, built after the shared Common settings are reset, and Dispose
''' closes it. Remote buttons are judged by their effect on the controller's registers. Those are
''' read back with ControllerLink.Peek once Press has waited for the queued command to go out. The
''' other tests check where the panel sits after a resize and which captions the window picks when
''' it opens.
''' </summary>
<Collection("controller")>
Public Class Frm_MonitorTests
    Implements IDisposable

    Private ReadOnly Form As Frm_Monitor

    Public Sub New(ByVal link As ControllerLink)
        ' Common is shared with the other test classes on the same link, so the address, link
        ' type, pending remote command and language are all set before the window reads them.
        Common.ModAddr = 1
        Common.USB_Com = False
        Common.ComCmd.RemoteControl = 0
        Common.Language = Common._Language.Chinese_Simple
        Form = New Frm_Monitor()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        ' A theory below changes the language; restoring it keeps the next test starting in
        ' Chinese.
        Common.Language = Common._Language.Chinese_Simple
    End Sub

    ' Runs the window until the remote button has been sent.
    Private Sub Press(ByVal button As Button)
        button.PerformClick()
        Dim until = Now.AddSeconds(5)
        ' Pumps the message loop with 10 ms pauses until RemoteControl is back to 0 or five
        ' seconds pass; the assert after the loop turns a timeout into a failure instead of a
        ' hang.
        Do While Common.ComCmd.RemoteControl <> 0 And Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.Equal(0, CInt(Common.ComCmd.RemoteControl))
    End Sub

    <Fact>
    Public Sub TheButtonsStartAndStopTheEngineAndResetItsHours()
        Form.Show()
        ' The start count is read first, so the check below holds whatever earlier runs left in
        ' the controller.
        Dim starts = ControllerLink.Peek(Addr_JianKong + JianKong.累计开机次数)
        Press(Form.Button1)
        Assert.Equal(1US, ControllerLink.Peek(Addr_JianKong + JianKong.发动机状态))
        Assert.Equal(CUShort(starts + 1), ControllerLink.Peek(Addr_JianKong + JianKong.累计开机次数))

        Press(Form.Button3)
        Assert.Equal(0US, ControllerLink.Peek(Addr_JianKong + JianKong.发动机状态))

        ' A non-zero hour count makes the reset observable.
        ControllerLink.Poke(Addr_JianKong + JianKong.累计运行时间时, 12)
        Press(Form.Button2)
        Assert.Equal(0US, ControllerLink.Peek(Addr_JianKong + JianKong.累计运行时间时))
    End Sub

    <Fact>
    Public Sub ThePanelStaysCentredOrTenPixelsFromTheLeft()
        Form.Show()
        Form.Width = Form.Panel1.Width + 200
        ' The 200 spare pixels split evenly leave 100 on the left; with none spare, the test
        ' expects the 10-pixel floor rather than 0.
        Assert.Equal(100, Form.Panel1.Left)
        Form.Width = Form.Panel1.Width
        Assert.Equal(10, Form.Panel1.Left)
    End Sub

    ''' <summary>
    ''' Chi is an alias of Chinese_Simple. Tur is expected to keep the Chinese captions here,
    ''' although GetLanString would give it the English table.
    ''' </summary>
    <Theory>
    <InlineData(Common._Language.Chi, "发动机负载率", "起动")>
    <InlineData(Common._Language.English, "Percent Load", "Start")>
    <InlineData(Common._Language.Tur, "紧急停机", "起动")>
    Public Sub CaptionsFollowTheLanguageWhenTheWindowOpens(ByVal language As Common._Language, ByVal label72 As String, ByVal label68 As String)
        Common.Language = language
        Form.Show()
        Assert.Equal(label72, Form.Label72.Text)
        Assert.Equal(label68, Form.Label68.Text)
    End Sub
End Class
