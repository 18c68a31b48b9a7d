Public Class PicDefine
    Public Const picWidth As Integer = 272
    Public Const picHeight As Integer = 480
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 60 rows by 272 columns, 16320 bytes in all.
    ''' </summary>
    Public Shared PicData(59, 271) As Byte
    ''' <summary>
    ''' Upper bound 16319 gives 16320 elements, the same count as PicData's cells.
    ''' </summary>
    Public Shared PicDataLine(16319) As Byte

    Public Shared isLoadPicture As Boolean
    Public Shared selectPic As Bitmap
    Public Shared Font1 As Font
    Public Shared Font2 As Font
    Public Shared Font3 As Font
    Public Shared Font4 As Font
    Public Shared Font5 As Font
    Public Shared warnFrmShow As Boolean
    Public Shared warnFrm As System.Windows.Forms.Form
    Public Shared userPagePic As Bitmap
End Class
