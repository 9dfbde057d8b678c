''' <summary>
''' Checks how CustomerForm starts and closes: placement from the screen-definition items, enabling
''' by staff and terminal level, dropping tabs that have no items, and whether closing writes the
''' settings back and closes the shared connection. Each test opens a form through helpers, asserts
''' on controls found by name, and closes the form in Finally. The form reads module globals
''' (levels, gobjCommDB, glngOutSide_Kmf), so a test that changes them either re-runs sub初期処理 first
''' or restores them afterwards.
''' </summary>
Public Class CustomerFormStartTest

    <Fact>
    Public Sub 画面定義どおりに配置しレベルの低い項目を隠す()
        '加入店（項目 19）を属性タブの結婚（項目 29）の位置へ
        Dim frm = fnc顧客画面_定義変更(
            Sub(items)
                For Each strTag In {"mintPage", "mintLine", "mintPos1", "mintPos2"}
                    ' Item N sits at index N-1, so this copies 結婚's page and position onto 加入店.
                    items(18).Element(strTag).Value = items(28).Element(strTag).Value
                Next
                '備考2（項目 82）をレベル 1 にして隠す
                items(81).Element("mintLevel").Value = "1"
            End Sub)
        Try
            ' The page number alone decides the tab, so copying it moves the box onto the 属性 tab.
            Assert.Equal("tab属性", fncCtl(frm, "txt加入店").Parent.Name)
            '自動スケーリングの丸めで数ピクセルずれることがある
            Assert.InRange(fncCtl(frm, "txt加入店").Top - fncCtl(frm, "txt結婚").Top, -3, 3)
            Assert.InRange(fncCtl(frm, "txt加入店").Left - fncCtl(frm, "txt結婚").Left, -3, 3)
            Assert.InRange(fncCtl(frm, "lbl加入店").Left - fncCtl(frm, "lbl結婚").Left, -3, 3)
            Assert.Equal("基本情報", fncCtl(frm, "tabメイン").Text)
            Assert.Equal("顧客マスター メンテナンス", fncCtl(frm, "CntHP").Controls(0).Text)
            'PID（レベル 1）は端末レベル 3・担当レベル 2 のどちらにも届かない
            Assert.True(frm.mbln有効(C_累積ポイント))
            Assert.False(frm.mbln有効(C_PID))
            Assert.True(frm.mbln有効(C_親番号))
            '隠した備考2が登録日のフラグを倒さない
            Assert.False(frm.mbln有効(C_備考2))
            ' frm.mbln有効 and gobjKmf.mbln有効 are separate arrays. At index 60 the form's array is
            ' False (C_PID above), while this one must stay True.
            Assert.True(gobjKmf.mbln有効(60))
            Assert.True(fncCtl(frm, "txt顧客名").Visible)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub 担当レベルや端末レベルを変えると表示が変わる()
        ' A fresh start-up reloads the levels from the settings file, so only the override on the
        ' next line differs.
        ModH1001BMT_Main.sub初期処理(fnc設定_File())
        gintIni担当Level = 1
        Dim frm = fnc表示(New CustomerForm)
        Assert.True(frm.mbln有効(C_PID))
        frm.Close()

        ModH1001BMT_Main.sub初期処理(fnc設定_File())
        gintIni担当Level = 9
        gintIni端末Level = 9
        frm = fnc表示(New CustomerForm)
        Assert.False(frm.mbln有効(C_累積ポイント))
        Assert.False(fncCtl(frm, "txt顧客名").Visible)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 項目の無いタブは除く()
        '売掛タブ（ページ 3）の項目を画面から外す
        Dim frm = fnc顧客画面_定義変更(
            Sub(items)
                ' Page 0 matches no tab, so the 売掛 tab is left with no items.
                For Each item In items.Where(Function(x) x.Element("mintPage").Value = "3")
                    item.Element("mintPage").Value = "0"
                Next
            End Sub)
        Dim tab = CType(fncCtl(frm, "Tab顧客"), TabControl)
        Assert.Equal({"tabメイン", "tab属性", "tabその他"}, tab.TabPages.Cast(Of TabPage).Select(Function(x) x.Name))
        frm.Close()
    End Sub

    <Fact>
    Public Sub 閉じると設定ファイルへ書き戻し接続を閉じる()
        Dim str設定 = fnc設定_File()
        Dim frm = fnc顧客画面(str設定)
        Dim cnn = gobjCommDB.mcnnMate
        ' Changed after the form opened. The expected XML shows that closing copies these globals
        ' into the settings that psb共通終了 writes to the file.
        glngIni担当者 = 20
        gintIni担当Level = 4
        gstrIniCSV_WRITE_PATHLast = "/tmp/csv"
        '履歴コードを入れたまま閉じても、解放の後で名称を引きに行かない
        Dim lstErr As New List(Of Exception)
        Dim subErr As Threading.ThreadExceptionEventHandler = Sub(s, e) lstErr.Add(e.Exception)
        ' Typing while the box has focus leaves its leave handling still to run when Close moves
        ' focus away.
        fncCtl(frm, "txt履歴コード").Focus()
        fncCtl(frm, "txt履歴コード").Text = "1001"
        AddHandler Application.ThreadException, subErr
        frm.Close()
        RemoveHandler Application.ThreadException, subErr
        Assert.Empty(lstErr)

        Dim strXml = IO.File.ReadAllText(str設定)
        Assert.Contains("<Xml担当者>20</Xml担当者>", strXml)
        Assert.Contains("<Xml担当Level>4</Xml担当Level>", strXml)
        Assert.Contains("<XmlCSV_WRITE_PATHLast>/tmp/csv</XmlCSV_WRITE_PATHLast>", strXml)
        Assert.Equal(ConnectionState.Closed, cnn.State)
        Assert.Null(gobjCommDB)
    End Sub

    <Fact>
    Public Sub 呼出し元が開いた接続はそのまま残す()
        Dim frm = fnc顧客画面()
        Dim cnn = gobjCommDB.mcnnMate
        ' A nonzero OutsideKmf makes Close leave both the connection and gobjCommDB in place.
        frm.OutsideKmf = 1
        Try
            frm.Close()
            Assert.Equal(ConnectionState.Open, cnn.State)
            Assert.NotNull(gobjCommDB)
        Finally
            ' Restored by hand, because the form left the global and the connection as they were.
            glngOutSide_Kmf = 0
            cnn.Close()
        End Try
    End Sub

End Class
