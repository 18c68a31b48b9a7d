<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Frm_EditPic on screen. The 272 × 480 picture is drawn at two pixels per cell, so cell (x,
''' y) is pointed at and read through pixel (2x, 2y) of PictureBox1. The picture comes in and goes
''' out through PicDefine.selectPic, which the constructor clears so each test starts blank unless
''' it loads one.
''' </summary>
Public Class Frm_EditPicTests
    Implements IDisposable

    Private Form As Frm_EditPic

    Public Sub New()
        Common.Language = Common._Language.Chinese_Simple
        PicDefine.selectPic = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Dispose()
    End Sub

    Private Function Open() As Frm_EditPic
        Form = New Frm_EditPic()
        Form.Show()
        ' Lets pending messages run, so the form is laid out and drawn before the test acts on it.
        Application.DoEvents()
        Return Form
    End Function

    ' The picture box raises its mouse events as a real pointer would.
    Private Sub Mouse(ByVal kind As String, ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        Dim args As New MouseEventArgs(button, 1, x, y, 0)
        ' OnMouseDown, OnMouseMove and OnMouseUp are protected on Control; calling them by
        ' reflection raises the box's events with the given button and position.
        GetType(Control).GetMethod("On" & kind, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(Form.PictureBox1, New Object() {args})
    End Sub

    ' Press on cell (x1, y), drag over each cell to (x2, y), release.
    Private Sub Drag(ByVal button As MouseButtons, ByVal x1 As Integer, ByVal x2 As Integer, ByVal y As Integer)
        ' Cell coordinates are doubled to give box pixels.
        Mouse("MouseDown", button, x1 * 2, y * 2)
        For x = x1 To x2
            Mouse("MouseMove", button, x * 2, y * 2)
        Next
        Mouse("MouseUp", button, x2 * 2, y * 2)
    End Sub

    ' A cell is set when the box shows it black.
    Private Function Shown(ByVal x As Integer, ByVal y As Integer) As Boolean
        Return CType(Form.PictureBox1.Image, Bitmap).GetPixel(x * 2, y * 2).ToArgb = Color.Black.ToArgb
    End Function

    Private Shared Function Picture(ByVal ParamArray cells() As Point) As Bitmap
        Dim bmp As New Bitmap(272, 480)
        Using g = Graphics.FromImage(bmp)
            g.Clear(Color.White)
        End Using
        For Each c In cells
            bmp.SetPixel(c.X, c.Y, Color.Black)
        Next
        Return bmp
    End Function

    <Fact>
    Public Sub EditsTheLoadedPictureAndHandsItBackOnOk()
        ' Three black cells: two opposite corners and (5, 5).
        PicDefine.selectPic = Picture(New Point(0, 0), New Point(271, 479), New Point(5, 5))
        Open()
        Assert.True(Shown(0, 0))
        Drag(MouseButtons.Left, 10, 12, 10)
        Drag(MouseButtons.Right, 5, 5, 5)
        ' The left drag blackens (10..12, 10) and the right drag whitens (5, 5). Shifting down
        ' moves them to rows 11 and 6, pushes (271, 479) out and brings a white row in at 0.
        ' Inverting then makes (10, 11), (12, 11) and (0, 1) white, and (5, 6), (10, 10), (271,
        ' 479) and (0, 0) black.
        Form.Button7.PerformClick() ' ↓
        Form.Button10.PerformClick() ' Color Invert
        Form.Button2.PerformClick() ' OK

        Assert.Equal(DialogResult.OK, Form.DialogResult)
        Dim pic = PicDefine.selectPic
        Assert.Equal(New Size(272, 480), pic.Size)
        Dim black = Function(x As Integer, y As Integer) pic.GetPixel(x, y).ToArgb = Color.Black.ToArgb
        Assert.False(black(10, 11))
        Assert.False(black(12, 11))
        Assert.False(black(0, 1))
        Assert.True(black(5, 6))
        Assert.True(black(10, 10))
        Assert.True(black(271, 479))
        Assert.True(black(0, 0))
    End Sub

    <Fact>
    Public Sub CancelLeavesThePictureAlone()
        Dim before = Picture(New Point(1, 1))
        PicDefine.selectPic = before
        Open()
        Drag(MouseButtons.Left, 3, 3, 3)
        Form.Button1.PerformClick()
        Assert.False(Form.Visible)
        ' Same object: Cancel neither replaces nor copies the picture.
        Assert.Same(before, PicDefine.selectPic)
    End Sub

    <Theory>
    <InlineData("Button4", 0, -1)>
    <InlineData("Button7", 0, 1)>
    <InlineData("Button6", -1, 0)>
    <InlineData("Button5", 1, 0)>
    Public Sub ArrowsShiftOneCellAndClearTheEdgeShiftedIn(ByVal arrow As String, ByVal dx As Integer, ByVal dy As Integer)
        ' A cell in the middle and one on each edge.
        PicDefine.selectPic = Picture(New Point(100, 100), New Point(0, 200), New Point(271, 200),
                                      New Point(100, 0), New Point(100, 479))
        Open()
        ' Find with True searches nested controls by name.
        CType(Form.Controls.Find(arrow, True)(0), Button).PerformClick()
        Assert.True(Shown(100 + dx, 100 + dy))
        Assert.False(Shown(100, 100))
        ' The edge that was shifted in is clear; the cell on the far edge went out.
        Dim count = 0
        For x = 0 To 271
            For y = 0 To 479
                If Shown(x, y) Then count += 1
            Next
        Next
        ' Example for Button7: (100, 479) leaves, (100, 0) moves to row 1, and (0, 200) and (271,
        ' 200) move down along their edges.
        Assert.Equal(4, count)
        ' A shift can be undone.
        Assert.True(Form.Button8.Enabled)
    End Sub

    <Fact>
    Public Sub UndoAndRedoStepThroughTheSnapshots()
        Open()
        ' Button8 is undo and Button9 is redo; both start disabled.
        Assert.False(Form.Button8.Enabled)
        Assert.False(Form.Button9.Enabled)
        For i = 0 To 2
            ' Three single-cell edits, at (0, 0), (10, 0) and (20, 0).
            Drag(MouseButtons.Left, i * 10, i * 10, 0)
        Next
        Assert.True(Form.Button8.Enabled)
        Assert.False(Form.Button9.Enabled)

        Form.Button8.PerformClick() ' back to before the third edit
        Assert.False(Shown(20, 0))
        Assert.True(Shown(10, 0))
        Assert.True(Form.Button9.Enabled)
        Form.Button9.PerformClick() ' redo brings the third edit back
        Assert.True(Shown(20, 0))
        Assert.False(Form.Button9.Enabled)
        Form.Button8.PerformClick()
        Form.Button8.PerformClick()
        Assert.False(Shown(10, 0))
        Assert.True(Shown(0, 0))
        Form.Button8.PerformClick() ' the oldest snapshot: blank
        Assert.False(Shown(0, 0))
        ' At the oldest snapshot undo disables itself, and redo enables it again.
        Assert.False(Form.Button8.Enabled)
        Form.Button9.PerformClick()
        Assert.True(Shown(0, 0))
        Assert.True(Form.Button8.Enabled)

        ' A new edit drops the undone pictures: undo and redo step only through what is left.
        Drag(MouseButtons.Left, 30, 30, 0)
        Assert.False(Form.Button9.Enabled)
        Form.Button8.PerformClick()
        Assert.False(Shown(30, 0))
        Assert.True(Shown(0, 0))
        Form.Button8.PerformClick()
        ' The pictures holding (10, 0) and (20, 0) are gone, so two undos reach the blank picture.
        Assert.False(Shown(0, 0))
        Assert.False(Form.Button8.Enabled)
        Form.Button9.PerformClick()
        Form.Button9.PerformClick()
        Assert.True(Shown(30, 0))
        ' Redo lands on the (30, 0) edit, not on the dropped (10, 0) one.
        Assert.False(Shown(10, 0))
        Assert.False(Form.Button9.Enabled)

        ' Pressing on a cell that is already black takes no snapshot.
        Drag(MouseButtons.Left, 30, 30, 0)
        Form.Button8.PerformClick()
        ' The undo skips the second press on (30, 0) and goes straight to the picture before the
        ' first.
        Assert.False(Shown(30, 0))
    End Sub

    <Fact>
    Public Sub UndoKeepsOnlyTheLastFiftySnapshots()
        Open()
        ' 55 edits on fresh white cells, x = 0 to 54, each taking a snapshot.
        For i = 0 To 54
            Drag(MouseButtons.Left, i, i, 0)
        Next
        Dim undos = 0
        Do While Form.Button8.Enabled
            Form.Button8.PerformClick()
            undos += 1
        Loop
        ' The first undo stores the picture it leaves, so the oldest kept snapshot was taken before
        ' the seventh edit.
        Assert.Equal(49, undos)
        ' Cells 0 to 5 remain, which is the picture after the sixth edit.
        Assert.True(Shown(5, 0))
        Assert.False(Shown(6, 0))
    End Sub

    <Fact>
    Public Sub ADragThatLeavesTheBoxPaintsNothingOutsideIt()
        Open()
        Mouse("MouseDown", MouseButtons.Left, 20, 20)
        ' With the button held, the pointer leaves the box on every side: left, top, right past
        ' 544 and below 960.
        Mouse("MouseMove", MouseButtons.Left, -1, 20)
        Mouse("MouseMove", MouseButtons.Left, 20, -1)
        Mouse("MouseMove", MouseButtons.Left, 600, 20)
        Mouse("MouseMove", MouseButtons.Left, 20, 1000)
        Mouse("MouseUp", MouseButtons.Left, 20, 1000)
        ' Mono's font scales the box past the 544 × 960 cells: a press on its far corner.
        Mouse("MouseDown", MouseButtons.Left, Form.PictureBox1.Width - 1, Form.PictureBox1.Height - 1)
        ' The cells on the edges nearest the exits are expected to stay white.
        Assert.False(Shown(0, 10))
        Assert.False(Shown(10, 0))
        Form.Button2.PerformClick()
        For x = 0 To 271
            For y = 0 To 479
                ' No cell may be black in the picture handed back.
                Assert.NotEqual(Color.Black.ToArgb, PicDefine.selectPic.GetPixel(x, y).ToArgb)
            Next
        Next
    End Sub

    ''' <summary>
    ''' The Chinese aliases select the same captions as Chinese_Simple and Chinese_Tradition, and
    ''' Tur gets the English captions in this window.
    ''' </summary>
    <Theory>
    <InlineData(Common._Language.简体中文, "编辑图片", "颜色翻转", "确定")>
    <InlineData(Common._Language.繁体中文, "編輯圖片", "顔色翻轉", "確定")>
    <InlineData(Common._Language.English, "Edit Picture", "Color Invert", "Ok")>
    <InlineData(Common._Language.Tur, "Edit Picture", "Color Invert", "Ok")>
    Public Sub CaptionsFollowTheLanguage(ByVal language As Common._Language, ByVal title As String, ByVal invert As String, ByVal ok As String)
        Common.Language = language
        Open()
        Assert.Equal(title, Form.Text)
        Assert.Equal(invert, Form.Button10.Text)
        Assert.Equal(ok, Form.Button2.Text)
    End Sub
End Class
