'テスト用の道具
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module TestHelper

    'フォームのコントロールを名前で取り出す（Private のコントロールも読めるように）
    Friend Function fncCtl(frm As Form, strName As String) As Control
        ' Find searches nested containers as well, and the first match is returned, so a missing
        ' name throws at the (0) index.
        Return frm.Controls.Find(strName, True)(0)
    End Function

    '同梱の設定ファイルの写しを作る（閉じる時の書き戻しで同梱のものを変えないように）
    Friend Function fnc設定_File() As String
        ' GetTempFileName already creates the empty file, which is why the copy below must be
        ' allowed to overwrite.
        Dim strFile As String = IO.Path.GetTempFileName()
        IO.File.Copy(IO.Path.Combine(Application.StartupPath, "H1001BMT初期設定.xml"), strFile, True)
        Return strFile
    End Function

    'Sub Main と同じ初期処理をしてから顧客フォームを表示する
    Friend Function fnc顧客画面(Optional str設定_File As String = Nothing) As CustomerForm
        ' A fresh copy is made only when the caller passes no file, so a test can reuse its own
        ' copy.
        ModH1001BMT_Main.sub初期処理(If(str設定_File, fnc設定_File()))
        Return fnc表示(New CustomerForm)
    End Function

    Friend Function fnc表示(frm As CustomerForm) As CustomerForm
        frm.Show()
        ' Pumping messages once lets the form's load and show handlers finish before the test
        ' starts working with it.
        Application.DoEvents()
        Return frm
    End Function

    '画面定義ファイルを変えて顧客フォームを表示し、定義を元に戻す
    Friend Function fnc顧客画面_定義変更(sub変更 As Action(Of List(Of Xml.Linq.XElement))) As CustomerForm
        Dim str定義 = IO.Path.Combine(Application.StartupPath, "H1001BMT画面定義.xml")
        Dim str元 = IO.File.ReadAllText(str定義)
        Dim doc = Xml.Linq.XDocument.Parse(str元)
        ' The listed elements are live nodes of doc, so the edits show up in the saved document.
        sub変更(doc.Root.Element("項目Data").Elements("項目").ToList)
        Try
            doc.Save(str定義)
            Return fnc顧客画面()
        Finally
            ' The original text is written back whether the form opened or threw, so later tests
            ' read the unchanged definition.
            IO.File.WriteAllText(str定義, str元)
        End Try
    End Function

    'モーダルの画面に順に答える（モーダルの間も動くタイマーで、型名が合う画面が開いたら答える）
    '（前のテストの答え残りが次のテストの画面に答えないよう、新しい答えを置く時に前のタイマーを止める）
    Private mtmr応答 As Timer

    Friend Sub sub応答(ParamArray 応答() As (strType As String, subAction As Action(Of Form)))
        Dim queue As New Queue(Of (strType As String, subAction As Action(Of Form)))(応答)
        ' Each form instance is answered at most once, even if it stays visible over later ticks.
        Dim done As New HashSet(Of Form)
        If mtmr応答 IsNot Nothing Then mtmr応答.Dispose()
        mtmr応答 = New Timer With {.Interval = 50}
        Dim tmr = mtmr応答
        AddHandler tmr.Tick,
            Sub()
                If queue.Count = 0 Then
                    tmr.Stop()
                    Return
                End If
                For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
                    ' Only the head of the queue is tried, so answers are matched strictly in the
                    ' order given.
                    If frm.Visible AndAlso Not done.Contains(frm) AndAlso frm.GetType.Name = queue.Peek.strType Then
                        done.Add(frm)
                        '答えの中で次のモーダルが開いてもタイマーが止まらないよう、後で走らせる
                        Dim subAction = queue.Dequeue.subAction
                        frm.BeginInvoke(Sub()
                                            Application.DoEvents()
                                            subAction(frm)
                                        End Sub)
                        ' At most one form is answered per 50 ms tick.
                        Exit For
                    End If
                Next
            End Sub
        tmr.Start()
    End Sub

    'メッセージ ボックスの本文（Mono の MessageBoxForm）
    Friend Function fncMsg(frm As Form) As String
        ' Reading the field by reflection fails if this form type has no such field.
        Return frm.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm)
    End Function

    'F キー帯から処理を起こす（キーを押した時と同じ道筋）
    Friend Sub subFkey(frm As Form, intKey As Integer)
        ' This needs a control named CntFP of this panel type on the form.
        CType(fncCtl(frm, "CntFP"), cntFkeyPanel.cntFkeyPanel).cntFkey_Down_Chk(intKey)
        Application.DoEvents()
    End Sub

End Module
