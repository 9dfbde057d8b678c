''' <summary>
''' Exercises F2 new-record mode and the checks that run when a box loses focus: default values and
''' looked-up names, unregistered codes that keep focus, and deriving 有効日 from 入会日. sub入力 imitates
''' real typing: it selects the tab, focuses the box, sets its text and moves focus on. DoEvents
''' lets the leave handlers run before the assertions.
''' </summary>
Public Class CustomerForm新規Test

    <Fact>
    Public Sub F2新規は初期値と名称と有効日を入れる()
        Dim frm = fnc顧客画面()
        ' Set to 0 because this test answers no point-conversion screen after F2. fnc換算, by
        ' contrast, sets 1 or 2 and answers that screen.
        gintPoint_ChgType = 0
        Try
            fncCtl(frm, "txt顧客コード").Text = "1002"
            ' F2 copies the customer code into 履歴コード and fills the new-record defaults together
            ' with their names.
            subFkey(frm, 2)
            Assert.Equal("新規", fncCtl(frm, "lbl処理区分").Text)
            Assert.Equal("1002", fncCtl(frm, "txt履歴コード").Text)
            Assert.Equal("本店", fncCtl(frm, "lbl加入店名").Text)
            Assert.Equal("田中 一郎", fncCtl(frm, "lbl担当者名").Text)
            Assert.Equal("通常売価", fncCtl(frm, "lbl売価区分名").Text)
            Assert.Equal("一般", fncCtl(frm, "lbl顧客区分名").Text)
            '文字の初期値は空でもそのまま、数の初期値は前に空白を付けずに入る
            Assert.Equal("", fncCtl(frm, "txt口座名義氏名").Text)
            Assert.Equal("1", fncCtl(frm, "txtKFLG").Text)
            Assert.Equal("東地区", fncCtl(frm, "lbl地区名").Text)
            Dim dtm入会日 = Today
            Assert.Equal(Format(dtm入会日, "yyyy/MM/dd"), fncCtl(frm, "txt入会日").Text)
            ' 有効日 is 入会日 plus two years, e.g. 2025/04/01 gives 2027/04/01.
            Assert.Equal(Format(dtm入会日.AddYears(2), "yyyy/MM/dd"), fncCtl(frm, "txt有効日").Text)
        Finally
            frm.Close()
        End Try
    End Sub

    'タブを選び、ボックスに入って値を入れ、次のボックスへ移る（LostFocus が走る）
    Private Sub sub入力(frm As CustomerForm, strTab As String, strBox As String, strText As String, strNext As String)
        ' Selecting the tab first makes its boxes visible, so Focus can move into them.
        CType(fncCtl(frm, "Tab顧客"), TabControl).SelectedTab = fncCtl(frm, strTab)
        ' DoEvents processes the pending focus messages, so Leave and LostFocus run before the
        ' caller asserts.
        Application.DoEvents()
        fncCtl(frm, strBox).Focus()
        fncCtl(frm, strBox).Text = strText
        fncCtl(frm, strNext).Focus()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub 売価区分は名称を出し未登録ならフォーカスを残す()
        Dim frm = fnc顧客画面()
        Try
            sub入力(frm, "tabその他", "txt売価区分", "2", "txt最終ポイント時間")
            Assert.Equal("会員売価", fncCtl(frm, "lbl売価区分名").Text)

            ' Code 9 has no name. The label shows the unregistered text and focus returns to the
            ' box, so ActiveControl is still txt売価区分.
            sub入力(frm, "tabその他", "txt売価区分", "9", "txt最終ポイント時間")
            Assert.Equal("売価区分未登録", fncCtl(frm, "lbl売価区分名").Text)
            Assert.Same(fncCtl(frm, "txt売価区分"), frm.ActiveControl)

            ' An empty code is accepted and just clears the label.
            sub入力(frm, "tabその他", "txt売価区分", "", "txt最終ポイント時間")
            Assert.Equal("", fncCtl(frm, "lbl売価区分名").Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub 顧客区分も未登録ならフォーカスを残す()
        Dim frm = fnc顧客画面()
        Try
            sub入力(frm, "tabメイン", "txtKFLG", "8", "txtNBRITU")
            Assert.Equal("顧客区分未登録", fncCtl(frm, "lbl顧客区分名").Text)
            Assert.Same(fncCtl(frm, "txtKFLG"), frm.ActiveControl)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub 履歴コードと売掛親コードから顧客名を出す()
        Dim frm = fnc顧客画面()
        Try
            sub入力(frm, "tabメイン", "txt履歴コード", "1001", "txt顧客名")
            Assert.Equal("山田 太郎", fncCtl(frm, "lbl履歴名前").Text)
            sub入力(frm, "tab売掛", "txt売掛親コード", "1003", "txt得意先")
            Assert.Equal("佐藤 商店", fncCtl(frm, "lbl売掛親名").Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub 入会日から有効日を出すのは新規の時だけ()
        Dim frm = fnc顧客画面()
        Try
            ' The form is not in new mode yet, so 有効日 is not derived.
            sub入力(frm, "tabメイン", "txt入会日", "2020/04/01", "txt有効日")
            Assert.Equal("", fncCtl(frm, "txt有効日").Text)

            gintPoint_ChgType = 0
            subFkey(frm, 2)
            ' Typed without slashes. The box's leave handling formats it as 2025/04/01 before 有効日
            ' is derived from it.
            sub入力(frm, "tabメイン", "txt入会日", "20250401", "txt有効日")
            Assert.Equal("2025/04/01", fncCtl(frm, "txt入会日").Text)
            Assert.Equal("2027/04/01", fncCtl(frm, "txt有効日").Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub タブストップでない項目は飛ばしガイダンスを出す()
        Dim frm = fnc顧客画面()
        Try
            ' 登録日 is not a tab stop, so focus passes on to another control.
            fncCtl(frm, "txt登録日").Focus()
            Application.DoEvents()
            Assert.NotSame(fncCtl(frm, "txt登録日"), frm.ActiveControl)

            fncCtl(frm, "txt顧客名").Focus()
            Application.DoEvents()
            ' Entering a box shows that item's guidance in lblMemo1.
            Assert.Equal("顧客名を入力してください。", fncCtl(frm, "lblMemo1").Text)
            Assert.Equal("1:普通,2:当座", fncCtl(frm, "lbl口座区分_s").Text)
        Finally
            frm.Close()
        End Try
    End Sub

End Class
