''' <summary>
''' Runs ReadModulePassword against passwords stored in the controller, with a timer playing the
''' user in the InPW dialog. The timer is a Forms timer, so its ticks run inside the dialog's modal
''' message loop while ReadModulePassword waits. Each tick records the dialog's error label in Seen,
''' then types the next answer or cancels.
''' </summary>
<Collection("controller")>
Public Class PasswordTests
    Implements IDisposable

    ''' <summary>
    ''' Ticks every 50 ms; Ask runs it only for the span of one password check.
    ''' </summary>
    Private ReadOnly Typist As New Timer With {.Interval = 50}
    Private Answers As Queue(Of String)
    Public Seen As New List(Of String)

    Public Sub New(ByVal link As ControllerLink)
        Common.ModAddr = 1
        Common.USB_Com = False
        Common.Language = Common._Language.English
        AddHandler Typist.Tick, AddressOf TypeIntoTheDialog
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Typist.Dispose()
        ' Puts 318 back, so the tests sharing the controller find the value that passes without a
        ' dialog.
        ControllerLink.Poke(Addr_Config_Module + 2, 318)
    End Sub

    ' Answers the password dialog as a user would: types the next answer and presses OK, or
    ' presses Cancel when none is left.
    Private Sub TypeIntoTheDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim dialog = Application.OpenForms.OfType(Of InPW)().FirstOrDefault()
        ' Ticks before the dialog is up, or after it has closed, do nothing.
        If dialog Is Nothing OrElse Not dialog.Visible Then Return
        Seen.Add(dialog.Label2.Text)
        If Answers.Count = 0 Then
            dialog.Button2.PerformClick()
        Else
            dialog.TextBox1.Text = Answers.Dequeue()
            ' InPW closes only on a match; a wrong number leaves it open with the error text,
            ' which the next tick records.
            dialog.Button1.PerformClick()
        End If
    End Sub

    Private Function Ask(ByVal ParamArray typed() As String) As ReadPWResult
        Answers = New Queue(Of String)(typed)
        Typist.Start()
        Try
            Return ReadModulePassword()
        Finally
            ' Stopping the timer in Finally keeps stray ticks out of later tests.
            Typist.Stop()
        End Try
    End Function

    <Fact>
    Public Sub TheDefaultPasswordPassesWithoutADialog()
        ControllerLink.Poke(Addr_Config_Module + 2, 318)
        Assert.Equal(ReadPWResult.密码正确, Ask())
        Assert.Empty(Seen)
    End Sub

    <Fact>
    Public Sub AnotherPasswordIsAskedForUntilTypedOrCancelled()
        ControllerLink.Poke(Addr_Config_Module + 2, 4321)
        Assert.Equal(ReadPWResult.密码正确, Ask("318", "4321"))
        ' The first tick sees the empty label, types 318 and gets the error; the second tick
        ' records that error and types 4321.
        Assert.Equal({"", "Wrong password"}, Seen)
        Assert.Equal(4321US, ContrPassword)
        Seen.Clear()
        ' "abc" is not numeric, so it is refused, and with no answers left the next tick cancels.
        Assert.Equal(ReadPWResult.密码错误, Ask("abc"))
        Assert.Equal({"", "Wrong password"}, Seen)
    End Sub

    <Fact>
    Public Sub NoLinkIsACommunicationFailure()
        Common.COM.Close()
        Try
            Assert.Equal(ReadPWResult.通讯失败, Ask())
            Assert.Empty(Seen)
        Finally
            ' Reopening the port keeps the shared link usable for the tests that follow.
            Common.COM.Open()
        End Try
    End Sub
End Class
