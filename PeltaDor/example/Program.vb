''' <summary>
''' Opens the LCD boot-picture editor as a program that uses PeltaDor would.
''' Arguments: the .bmp to save on OK, then optionally a language (a Common._Language name) and a
''' 272×480 .bmp to start from.
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        If args.Length > 1 Then Common.Language = [Enum].Parse(GetType(Common._Language), args(1))
        If args.Length > 2 Then PicDefine.selectPic = New Bitmap(args(2))
        If New Frm_EditPic().ShowDialog() = DialogResult.OK AndAlso args.Length > 0 Then
            PicDefine.selectPic.Save(args(0), Imaging.ImageFormat.Bmp)
        End If
    End Sub
End Module
