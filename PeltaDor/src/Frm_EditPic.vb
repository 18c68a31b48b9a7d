' Edits a 272×480 black-and-white picture as a grid of 2-pixel cells. PointArr holds the picture,
' and every drawing path writes cells into it and paints them onto BMP, which the picture box
' shows. Load fills PointArr from PicDefine.selectPic and must create BMP before DrawPic runs. OK
' writes the grid back to PicDefine.selectPic as black and white pixels, and another button saves
' it as a .bmp file. Each mouse press picks the brush in SBColor for DrawRec, and changing presses
' and shifts store snapshots in TempArrList, which undo and redo walk through with CurrIndex.
Option Explicit On
Public Class Frm_EditPic


    ''' <summary>
    ''' Side of one cell in screen pixels; hit testing, drawing and the grid lines all multiply or
    ''' divide by it.
    ''' </summary>
    Dim CellSize As Integer = 2
    ''' <summary>
    ''' True marks a black cell, indexed (x, y) with x in 0..271 and y in 0..479.
    ''' </summary>
    Dim PointArr(271, 479) As Boolean
    ''' <summary>
    ''' -1 means the live picture is not in the history; 0 or more is the index in TempArrList of
    ''' the snapshot shown after undo or redo.
    ''' </summary>
    Dim CurrIndex As Integer = -1
    Dim PicWidthCell As Integer = 272 * CellSize
    Dim PicHeightCell As Integer = 480 * CellSize
    ''' <summary>
    ''' Brush color for DrawRec, set by each mouse press; DrawPic also overwrites it with the color
    ''' of the last cell it paints.
    ''' </summary>
    Dim SBColor As Color
    ''' <summary>
    ''' Stays true from press to release, so only a held button paints on mouse moves.
    ''' </summary>
    Dim IfDraw As Boolean = False
    Dim BMP As Bitmap
    Dim TempArrList As New List(Of Boolean(,))
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' The 544×960 box is 272×480 cells of 2 pixels each. A larger font scales the box past
        ' that, and a press on the part past the cells paints nothing.
        Dim x As Integer = e.X \ CellSize
        Dim y As Integer = e.Y \ CellSize
        If x > 271 Or y > 479 Then Return

        If e.Button = Windows.Forms.MouseButtons.Left Then
            SBColor = Color.Black
            ' A snapshot is taken only when the pressed cell would change, so pressing an already
            ' black cell records nothing.
            If PointArr(x, y) = False Then
                AddRecord()
                ' The live picture is no longer any stored snapshot, so undo must store it again
                ' before stepping back.
                CurrIndex = -1
                Button8.Enabled = True
                Button9.Enabled = False

            End If
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            SBColor = PictureBox1.BackColor
            If PointArr(x, y) = True Then
                AddRecord()
                CurrIndex = -1
                Button8.Enabled = True
                Button9.Enabled = False
            End If
        End If
        ' Set even when nothing was recorded, so the drag still paints.
        IfDraw = True

    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        IfDraw = False
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If IfDraw = False Then Return

        DrawRec(e.X, e.Y)


    End Sub

    Private Sub PictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick


        ' A press and release without a move is painted here, since MouseDown only chooses the
        ' brush.
        DrawRec(e.X, e.Y)

    End Sub

    Private Sub DrawRec(ByVal X As Integer, ByVal y As Integer)
        ' A drag that leaves the box to the left or top gives negative coordinates; without this
        ' check -1 \ 2 would truncate to 0 and paint the edge cell.
        If X < 0 Or y < 0 Then Return

        Dim m As Integer = X \ CellSize
        Dim n As Integer = y \ CellSize
        ' Coordinates past 543 or 959, from a drag beyond the right or bottom edge or an enlarged
        ' box, fall outside the grid.
        If m > 271 Or n > 479 Then
            Exit Sub
        Else
            Using G As Graphics = Graphics.FromImage(BMP), SBrush As New SolidBrush(SBColor)
                G.FillRectangle(SBrush, CellSize * m, CellSize * n, CellSize, CellSize)
            End Using
            PictureBox1.Image = BMP
        End If
        ' The cell state follows the brush: black sets it, and the background color of a right
        ' press clears it.
        If SBColor = Color.Black Then
            PointArr(m, n) = True
        Else
            PointArr(m, n) = False
        End If
    End Sub
    Private Sub DrawPic()
        Using G As Graphics = Graphics.FromImage(BMP), SBrush As New SolidBrush(SBColor)
            ' Repaints all 130,560 cells from PointArr, choosing black or background for each.
            For i = 0 To 271
                For j = 0 To 479
                    If PointArr(i, j) = True Then
                        SBColor = Color.Black
                    Else
                        SBColor = PictureBox1.BackColor
                    End If
                    SBrush.Color = SBColor
                    G.FillRectangle(SBrush, CellSize * i, CellSize * j, CellSize, CellSize)
                Next

            Next
        End Using

        PictureBox1.Image = BMP
    End Sub
    Private Sub DrawTable()
        Dim G As Graphics = Graphics.FromImage(BMP)
        Dim p As New Pen(Color.Black)
        p.DashStyle = Drawing2D.DashStyle.Dot
        ' Dotted lines at every multiple of the cell size, up to 960 down the height and 544
        ' across the width, one per cell boundary.
        For i = CellSize To PicHeightCell Step CellSize
            G.DrawLine(p, 1, i, PicWidthCell, i)
        Next

        For j = CellSize To PicWidthCell Step CellSize
            G.DrawLine(p, j, 1, j, PicHeightCell)
        Next
        PictureBox1.Image = BMP
    End Sub
    Private Sub Frm_EditPic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        If PicDefine.selectPic IsNot Nothing Then
            ' Reads pixel (i, j) for every cell, so the picture must be at least 272 by 480; only
            ' an exact ARGB match with black counts as set.
            For i = 0 To PointArr.GetLength(0) - 1
                For j = 0 To PointArr.GetLength(1) - 1
                    Dim c As Color = PicDefine.selectPic.GetPixel(i, j)
                    If c.ToArgb = Color.Black.ToArgb Then
                        PointArr(i, j) = True
                    Else
                        PointArr(i, j) = False
                    End If
                Next
            Next
        Else
            ' Gives a fresh all-False grid, a blank picture.
            ReDim PointArr(271, 479)
        End If

        ' Sized to the picture box rather than the grid, and created before DrawPic, which draws
        ' into it.
        BMP = New Bitmap(PictureBox1.Width, PictureBox1.Height)


        DrawPic()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes without writing PicDefine.selectPic, so the edits are dropped.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' One pixel per cell; clear cells become white whatever the box background is.
        Dim NewBit As New Bitmap(PointArr.GetLength(0), PointArr.GetLength(1))
        For i = 0 To PointArr.GetLength(0) - 1
            For j = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) = True Then
                    NewBit.SetPixel(i, j, Color.Black)
                Else
                    NewBit.SetPixel(i, j, Color.White)
                End If
            Next

        Next
        ' Load reads this same field, so the next opening of the form starts from this picture.
        PicDefine.selectPic = NewBit
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Enum Direction
        top
        bottom
        left
        right
    End Enum
    Private Sub MovePic(ByVal direc As Direction)
        ' The snapshot comes before the shift so undo restores the unshifted picture.
        AddRecord()
        CurrIndex = -1
        Button8.Enabled = True
        Button9.Enabled = False
        If direc = Direction.top Then
            ' Rows are copied upward in ascending order, so each row is read before it is
            ' overwritten; row 0 is lost and row 479 cleared.
            For i = 0 To 271
                For j = 1 To 479
                    PointArr(i, j - 1) = PointArr(i, j)
                Next
            Next
            For i = 0 To 271
                PointArr(i, 479) = False
            Next
            DrawPic()
        ElseIf direc = Direction.bottom Then
            ' Descending copy: j = 1 copies row 478 into 479 and j = 479 copies row 0 into 1, so
            ' no source row is overwritten before it is read.
            For i = 0 To 271
                For j = 1 To 479
                    PointArr(271 - i, 479 - j + 1) = PointArr(271 - i, 479 - j)
                Next

            Next
            For i = 0 To 271
                PointArr(i, 0) = False
            Next
            DrawPic()
        ElseIf direc = Direction.left Then
            ' Columns shift left in ascending order; column 0 is lost and column 271 cleared.
            For i = 1 To 271

                For j = 0 To 479
                    PointArr(i - 1, j) = PointArr(i, j)
                Next
            Next
            For i = 0 To 479
                PointArr(271, i) = False
            Next
            DrawPic()
        ElseIf direc = Direction.right Then

            ' Column 270 goes into 271 first and column 0 into 1 last; the reversed row order
            ' inside makes no difference.
            For i = 1 To 271

                For j = 0 To 479
                    PointArr(271 - i + 1, 479 - j) = PointArr(271 - i, 479 - j)
                Next
            Next
            For i = 0 To 479
                PointArr(0, i) = False
            Next
            DrawPic()
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MovePic(Direction.top)

    End Sub
    ''' <summary>
    ''' Copies element by element into the existing Target, so PointArr never becomes the same array
    ''' as a stored snapshot and later edits leave the history unchanged.
    ''' </summary>
    Private Sub CopyArr(ByRef Source(,) As Boolean, ByRef Target(,) As Boolean)
        For i = 0 To UBound(Source, 1)
            For j = 0 To UBound(Source, 2)
                Target(i, j) = Source(i, j)
            Next

        Next
    End Sub
    ''' <summary>
    ''' Index 0 holds the newest snapshot; once 50 are held, the oldest at the end is dropped.
    ''' The snapshots in front of the undo position were undone and are dropped; the picture shown
    ''' is then the newest snapshot and is not stored twice.
    ''' </summary>
    Private Sub AddRecord()
        ' Example: showing index 2 of [C, B, A], removing the first two leaves [A], and A, the
        ' picture shown, is now at index 0.
        If CurrIndex > 0 Then TempArrList.RemoveRange(0, CurrIndex)
        ' With the shown picture already at index 0, nothing is added; the callers then set
        ' CurrIndex to -1.
        If CurrIndex >= 0 Then Exit Sub
        If TempArrList.Count < 50 Then
            ' Clone copies the Boolean values, so the snapshot does not change with later edits.
            TempArrList.Insert(0, PointArr.Clone)
        Else
            TempArrList.RemoveAt(TempArrList.Count - 1)
            TempArrList.Insert(0, PointArr.Clone)
        End If


    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MovePic(Direction.bottom)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MovePic(Direction.left)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MovePic(Direction.right)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Undo moves one snapshot further back and is disabled once the oldest one is reached.
        ' The first undo stores the live picture first, so that redo can bring it back.
        If CurrIndex = -1 Then
            AddRecord()
            CurrIndex = 0
        End If
        ' Example: edits took snapshots A then B, giving [B, A] with C live; the first undo stores
        ' C for [C, B, A] and shows B at index 1, the next shows A at index 2 and disables undo.
        CurrIndex += 1
        CopyArr(TempArrList(CurrIndex), PointArr)
        DrawPic()
        If CurrIndex > 0 Then
            Button9.Enabled = True
        End If
        If CurrIndex = TempArrList.Count - 1 Then
            Button8.Enabled = False
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Redo moves toward index 0, the picture before the first undo, and stops there.
        CurrIndex -= 1
        ' From index 1 this shows index 0, the picture stored by the first undo.
        CopyArr(TempArrList(CurrIndex), PointArr)
        DrawPic()
        Button8.Enabled = True
        If CurrIndex = 0 Then
            Button9.Enabled = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim NewBit As New Bitmap(PointArr.GetLength(0), PointArr.GetLength(0))
        For i = 0 To PointArr.GetLength(0) - 1
            For j = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) = True Then
                    NewBit.SetPixel(i, j, Color.Black)
                Else
                    NewBit.SetPixel(i, j, Color.White)
                End If
            Next

        Next

    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        For i = 0 To PointArr.GetLength(0) - 1
            For j = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) = True Then
                    PointArr(i, j) = False
                Else
                    PointArr(i, j) = True
                End If
            Next

        Next
        DrawPic()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dic As New SaveFileDialog
        dic.Filter = "bmp files (*.bmp)|*.bmp"

        dic.RestoreDirectory = True
        ' The bitmap is built before the dialog opens and is disposed whether or not a file was
        ' chosen.
        Dim oldBMP As New Bitmap(PointArr.GetLength(0), PointArr.GetLength(1))
        For i = 0 To PointArr.GetLength(0) - 1
            For j = 0 To PointArr.GetLength(1) - 1
                If PointArr(i, j) = True Then
                    oldBMP.SetPixel(i, j, Color.Black)
                Else
                    oldBMP.SetPixel(i, j, Color.White)
                End If
            Next
        Next
        If dic.ShowDialog = Windows.Forms.DialogResult.OK Then
            oldBMP.Save(dic.FileName, Imaging.ImageFormat.Bmp)
        End If
        oldBMP.Dispose()
        dic.Dispose()

    End Sub
    Public Sub Linguister()
        ' Sets the caption and button texts in simplified Chinese, traditional Chinese, or English
        ' for any other language setting.
        If Common.Language = Common._Language.简体中文 Then
            Me.Text = "编辑图片"
            Button10.Text = "颜色翻转"
            Button3.Text = "保存液晶图片"
            Button2.Text = "确定"
            Button1.Text = "取消"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Me.Text = "編輯圖片"
            Button10.Text = "顔色翻轉"
            Button3.Text = "保存液晶圖片"
            Button2.Text = "確定"
            Button1.Text = "取消"
        Else
            Me.Text = "Edit Picture"
            Button10.Text = "Color Invert"
            Button3.Text = "Save Picture"
            Button2.Text = "Ok"
            Button1.Text = "Cancel"
        End If

    End Sub
End Class
