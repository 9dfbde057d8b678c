'テスト用: フォームのコントロールを名前で取り出す（Private のコントロールも読めるように）
Friend Module TestHelper
    Friend Function fncCtl(frm As Form, strName As String) As Control
        Return frm.Controls.Find(strName, True)(0)
    End Function
End Module
