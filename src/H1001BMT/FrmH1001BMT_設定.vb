Namespace H1001BMT
Public Class FrmH1001BMT_設定


    ''' <summary>
    ''' Indexes 0 to 24. Slots 1 to 24 receive a copy of CntFP's enabled flag for each function key
    ''' in the loop in the Shown handler.
    ''' </summary>
    Private Fkey(24) As Boolean
    ''' <summary>
    ''' These constants are function-key numbers. They serve both as indexes into the CntFP arrays
    ''' and as the values matched in CntFP_cntFkey_Down.
    ''' </summary>
    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const F実行 As Integer = 12


    Private Sub FrmH1001BMT_設定_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        '---初期表示
        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()
        Me.CntHP.mcntHP_NAME(0) = "顧客マスター メンテナンス　設定"
        CntHP.mcntHP_Disp()

        '--ファンクションキー
        CntFP.mcntFPintF_FUNC(0) = True
        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F終了) = Color.Black
        CntFP.mcntFPcolFColor(F中止) = Color.Red
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen
        For I As Integer = 1 To 24
            Fkey(I) = CntFP.mcntFPintF_FUNC(I)
        Next I
        CntFP.cntsubFP_Disp(1)

        ' The password check runs from Shown, so the header and function bar are already drawn
        ' before the dialog appears.
        sub処理開始()

    End Sub

#Region "フォームキー処理"
    Private Sub FrmH1001BMT_設定_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            ' Keys.F1 through Keys.F12 are consecutive values, so F3 maps to 3 - 1 + 1 = 3. Keys
            ' outside this range are ignored.
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        End If

    End Sub

    Private Sub FrmH1001BMT_設定_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    End Sub

    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        ' Only F1 acts here by closing the form. The F3 and F12 cases do nothing.
        Select Case e
            Case F終了
                Me.Close()
            Case F中止
            Case F実行
                '-実行
        End Select
    End Sub
#End Region

    Private Sub sub処理開始()

        ' ShowDialog blocks until the password form closes. Its mintPassWord is then compared with
        ' gintIniSuperPassWord, and any mismatch closes this form.
        gobjPassWord.ShowDialog()

        If gobjPassWord.mintPassWord <> ModH1001BMT_Main.gintIniSuperPassWord Then
            MsgBox("パスワードが違います。処理を終了します。")
            Me.Close()
        End If

    End Sub

End Class
End Namespace
