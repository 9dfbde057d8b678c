''' <summary>
''' Drives the function keys that open other screens: F11 settings behind a password, F5 era
''' conversion of the birth date, and F2 new-record point conversion. Before each key press, sub応答
''' receives pairs of a form class name and an action to run on that form when it appears, so the
''' modal screens are answered in turn while subFkey waits. The assertions then read values captured
''' inside those actions, along with the customer form's boxes.
''' </summary>
Public Class CustomerForm画面連携Test

    ''' <summary>
    ''' Returns the responder for the password form: type the text and click OK. Clicking OK stores
    ''' Val of the text in mintPassWord and closes that form.
    ''' </summary>
    Private Function fncパスワード(strPassWord As String) As (String, Action(Of Form))
        Return ("FrmPassWord", Sub(f)
                                   CType(f, FrmPassWord).txtPassWord.Text = strPassWord
                                   CType(f, FrmPassWord).btnOK.PerformClick()
                               End Sub)
    End Function

    <Fact>
    Public Sub F11設定は違うパスワードなら知らせて閉じ正しければ開いたままF1で閉じる()
        Dim frm = fnc顧客画面()
        Dim strMsg As String = Nothing, blnOpen As Boolean
        Try
            ' 999 is rejected: a message is shown and answered OK, and the settings form never
            ' opens.
            sub応答(fncパスワード("999"),
                    ("MessageBoxForm", Sub(f)
                                         strMsg = fncMsg(f)
                                         f.DialogResult = DialogResult.OK
                                     End Sub))
            subFkey(frm, 11)
            Assert.Equal("パスワードが違います。処理を終了します。", strMsg)
            Assert.Empty(Application.OpenForms.OfType(Of FrmH1001BMT_設定))

            ' 1234 is accepted: the settings form is visible when the action runs, and F1 on it
            ' closes it.
            sub応答(fncパスワード("1234"),
                    ("FrmH1001BMT_設定", Sub(f)
                                           blnOpen = f.Visible
                                           subFkey(f, 1)
                                       End Sub))
            subFkey(frm, 11)
            Assert.True(blnOpen)
            Assert.Empty(Application.OpenForms.OfType(Of FrmH1001BMT_設定))
        Finally
            frm.Close()
        End Try
    End Sub

    '元号変換画面の年を変えて日を離れ、ボタンを押す
    Private Sub sub年変更(f As Form, strYY As String, btn As Button)
        fncCtl(f, "txtYY").Focus()
        fncCtl(f, "txtYY").Text = strYY
        ' Moving focus to the day box makes the year box run its leave handling before the button
        ' is pressed.
        fncCtl(f, "txtDD").Focus()
        btn.Focus()
        btn.PerformClick()
    End Sub

    <Fact>
    Public Sub F5元号は生年月日を和暦で出し実行で書き戻しキャンセルでは変えない()
        Dim frm = fnc顧客画面()
        Dim str元号 As String = Nothing, strYY As String = Nothing
        Try
            fncCtl(frm, "txt生年月日").Text = "1985/06/10"
            '年を空にして日を離れても落ちず、キャンセルで元のまま
            sub応答(("Frm元号変換", Sub(f) sub年変更(f, "", CType(f, Frm元号変換).btnCancel)))
            subFkey(frm, 5)
            Assert.Equal("1985/06/10", fncCtl(frm, "txt生年月日").Text)

            sub応答(("Frm元号変換", Sub(f)
                                      ' Captured before the change: 1985 is shown as 昭和 60, since
                                      ' the 昭和 year equals the Gregorian year minus 1925.
                                      str元号 = CType(f, Frm元号変換).cboGengo.Text
                                      strYY = fncCtl(f, "txtYY").Text
                                      '昭和 62 年へ変えて日を離れ、実行
                                      sub年変更(f, "62", CType(f, Frm元号変換).btnOK)
                                  End Sub))
            subFkey(frm, 5)
            Assert.Equal("昭和", str元号)
            Assert.Equal("60", strYY)
            ' 昭和 62 converts back to 1925 + 62 = 1987, keeping the month and day.
            Assert.Equal("1987/06/10", fncCtl(frm, "txt生年月日").Text)
        Finally
            frm.Close()
        End Try
    End Sub

    '新規の F2 の後のポイント換算画面に旧ポイントを入れ、確定か中止を押す
    Private Function fnc換算(intType As Integer, strIn As String, blnKakutei As Boolean, ByRef strMsgs As List(Of String), Optional strOut As String = Nothing) As String
        Dim frm = fnc顧客画面()
        Dim lstMsg As New List(Of String)
        gintPoint_ChgType = intType
        Try
            fncCtl(frm, "txt顧客コード").Text = "1002"
            sub応答(("FrmH1001BMT_POINT_Chg", Sub(f)
                                                  fncCtl(f, "txtIn").Focus()
                                                  fncCtl(f, "txtIn").Text = strIn
                                                  fncCtl(f, "txtOut").Focus()
                                                  ' Lets txtIn's leave handling fill txtOut before the
                                                  ' caller's value optionally overwrites it.
                                                  Application.DoEvents()
                                                  If strOut IsNot Nothing Then fncCtl(f, "txtOut").Text = strOut
                                                  If blnKakutei Then
                                                      CType(f, FrmH1001BMT_POINT_Chg).btn確定.PerformClick()
                                                  Else
                                                      CType(f, FrmH1001BMT_POINT_Chg).btn中止.PerformClick()
                                                  End If
                                              End Sub),
                    ("MessageBoxForm", Sub(f)
                                         lstMsg.Add(fncMsg(f))
                                         ' Answered Yes when confirming and OK after 中止. A second
                                         ' box appears only in some cases, such as when the table
                                         ' has no entry.
                                         f.DialogResult = If(blnKakutei, DialogResult.Yes, DialogResult.OK)
                                     End Sub),
                    ("MessageBoxForm", Sub(f)
                                         lstMsg.Add(fncMsg(f))
                                         f.DialogResult = DialogResult.Yes
                                     End Sub))
            subFkey(frm, 2)
            strMsgs = lstMsg
            Return fncCtl(frm, "txt最終ﾎﾟｲﾝﾄ").Text
        Finally
            frm.Close()
        End Try
    End Function

    <Fact>
    Public Sub ポイント換算は換算表で新ポイントを入れる()
        Dim lstMsg As List(Of String) = Nothing
        ' Type 2 with old 100: the point_chg row gives 150, and only the grant message appears.
        Assert.Equal("150", fnc換算(2, "100", True, lstMsg))
        Assert.Single(lstMsg)
        Assert.StartsWith("新規顧客さまに、150 ポイント付与いたします。", lstMsg(0))
    End Sub

    <Fact>
    Public Sub ポイント換算は換算表に無ければ旧を新とする()
        Dim lstMsg As List(Of String) = Nothing
        ' 120 has no row in point_chg, so a warning comes before the grant and the old value is
        ' kept as the new one.
        Assert.Equal("120", fnc換算(2, "120", True, lstMsg))
        Assert.Equal({"換算出来ません。旧＝新　とします。", "新規顧客さまに、120 ポイント付与いたします。"}, lstMsg.Select(Function(x) x.Split(vbCr)(0)))
    End Sub

    <Fact>
    Public Sub ポイント換算は空の旧ポイントと新ポイントを0とする()
        Dim lstMsg As List(Of String) = Nothing
        ' With both boxes empty, the value is treated as 0 rather than as an error.
        Assert.Equal("0", fnc換算(2, "", True, lstMsg, ""))
        Assert.StartsWith("新規顧客さまに、0 ポイント付与いたします。", lstMsg(0))
    End Sub

    <Fact>
    Public Sub ポイント換算の中止は最終ポイントを変えない()
        Dim lstMsg As List(Of String) = Nothing
        ' 中止 leaves 最終ﾎﾟｲﾝﾄ at its new-record value of 0.
        Assert.Equal("0", fnc換算(2, "100", False, lstMsg))
        Assert.StartsWith("新規顧客さまに、ポイント は行いません。", lstMsg(0))
    End Sub

    <Fact>
    Public Sub ポイント換算の種類1は旧をそのまま新とする()
        Dim lstMsg As List(Of String) = Nothing
        ' Type 1 copies the old value to the new one without using the table.
        Assert.Equal("500", fnc換算(1, "500", True, lstMsg))
    End Sub

End Class
