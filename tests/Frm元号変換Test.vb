Public Class Frm元号変換Test

    '呼び出し側の役目: 元号表（新しい順）とコンボの名称を同じ順に入れる
    Private Function fnc元号画面(intYYYYMMDD As Integer) As Frm元号変換
        Dim frm As New Frm元号変換
        frm.mdtbGENGO.Columns.Add("NAME", GetType(String))
        frm.mdtbGENGO.Columns.Add("VALUE1", GetType(Integer))
        frm.mdtbGENGO.Columns.Add("VALUE2", GetType(Integer))
        frm.mdtbGENGO.Rows.Add("令和", 20190501, 99)
        frm.mdtbGENGO.Rows.Add("平成", 19890108, 31)
        frm.mdtbGENGO.Rows.Add("昭和", 19261225, 64)
        For Each dr As DataRow In frm.mdtbGENGO.Rows
            frm.cboGengo.Items.Add(dr("NAME"))
        Next
        frm.mintInYYYYMMDD = intYYYYMMDD
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    <Fact>
    Public Sub 西暦から和暦へ_年を変えて西暦へ戻し実行で返す()
        Dim frm = fnc元号画面(20031225)
        Assert.Equal("平成", frm.cboGengo.Text)
        Assert.Equal("15", fncCtl(frm, "txtYY").Text)
        Assert.Equal("12", frm.txtMM.Text)
        Assert.Equal("25", frm.txtDD.Text)

        fncCtl(frm, "txtYY").Focus()
        fncCtl(frm, "txtYY").Text = "16"
        frm.txtDD.Focus()
        frm.btnOK.Focus()
        Application.DoEvents()
        Assert.Equal("2004/12/25", frm.txtYYYYMMDD.Text)

        frm.btnOK.PerformClick()
        Assert.True(frm.mblnOutFlag)
        Assert.Equal(20041225, frm.mintOutYYYYMMDD)
    End Sub

    <Fact>
    Public Sub キャンセルは実行フラグを立てない()
        Dim frm = fnc元号画面(19700101)
        Assert.Equal("昭和", frm.cboGengo.Text)
        Assert.Equal("45", fncCtl(frm, "txtYY").Text)
        frm.btnCancel.PerformClick()
        Assert.False(frm.mblnOutFlag)
    End Sub

End Class
