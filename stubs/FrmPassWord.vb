'------------------------------------------------------------------------------
' 代替品（スタブ）: メーカー共通ライブラリのパスワード入力画面の代わり。
' 入力された数字を mintPassWord に持つ。
'------------------------------------------------------------------------------
Public Class FrmPassWord
    Inherits Form

    Public mintPassWord As Integer
    Public txtPassWord As New TextBox
    Public btnOK As New Button

    Public Sub New()
        Me.Text = "パスワード"
        Me.ClientSize = New Size(240, 80)
        Me.StartPosition = FormStartPosition.CenterScreen
        txtPassWord.SetBounds(10, 10, 220, 24)
        txtPassWord.PasswordChar = "*"c
        btnOK.SetBounds(150, 44, 80, 28)
        btnOK.Text = "OK"
        Me.AcceptButton = btnOK
        Me.Controls.Add(txtPassWord)
        Me.Controls.Add(btnOK)
        AddHandler btnOK.Click, AddressOf btnOK_Click
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs)
        mintPassWord = Val(txtPassWord.Text)
        txtPassWord.Text = ""
        Me.Close()
    End Sub

End Class
