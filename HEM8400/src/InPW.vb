''' <summary>
''' Asks for the module's password: OK closes with DialogResult.OK only when the number typed equals
''' ContrPassword; otherwise it says the password is wrong and stays open.
''' </summary>
Public Class InPW
    Private Sub InPW_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Common.Language = Common._Language.Chinese_Tradition Then
            Me.Text = "密碼"
            Label1.Text = "請輸入密碼"
            Button1.Text = "確定"
        ElseIf Common.Language <> Common._Language.Chinese_Simple Then
            Me.Text = "Password"
            Label1.Text = "Enter the password"
            Button1.Text = "OK"
            Button2.Text = "Cancel"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If IsNumeric(TextBox1.Text) AndAlso Val(TextBox1.Text) = ContrPassword Then
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            Label2.Text = Common.GetLanString(0, {"密码错误"}, {"密碼錯誤"}, {"Wrong password"}, "")
        End If
    End Sub
End Class
