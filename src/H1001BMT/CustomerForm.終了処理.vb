Namespace H1001BMT
Partial Public Class CustomerForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses elsewhere in the class can bind to the events of
    ''' these input boxes.
    ''' </summary>
    Private WithEvents txt口座区分 As NnsTextBox.NnsTextBox
    Private WithEvents txt支店コード As NnsTextBox.NnsTextBox
    Private WithEvents txt銀行コード As NnsTextBox.NnsTextBox
    Private WithEvents txt顧客名2 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEI_REN As NnsTextBox.NnsTextBox
    Private WithEvents TxtTEL_REN As NnsTextBox.NnsTextBox
    Private WithEvents txt消費計算 As NnsTextBox.NnsTextBox
    Private WithEvents lbl消費計算 As System.Windows.Forms.Label
    Private WithEvents txt消費区分 As NnsTextBox.NnsTextBox
    Private WithEvents lbl消費区分 As System.Windows.Forms.Label
    Private WithEvents TxtUKAICD As NnsTextBox.NnsTextBox
    Private WithEvents txtUKAINM As NnsTextBox.NnsTextBox
    Private WithEvents TXTULASTDATE As NnsTextBox.NnsTextBox
    Private WithEvents TxtUTORICD As NnsTextBox.NnsTextBox
    Private WithEvents txtUTENNM As NnsTextBox.NnsTextBox
    Private WithEvents TxtUTENCD As NnsTextBox.NnsTextBox
    Private WithEvents txtKEITAI_TYPE As NnsTextBox.NnsTextBox

#Region "フォームクロース処理"
    ''' <summary>
    ''' フォームをクロースします。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub mFrmH1001BMT_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs)
        '入力中のボックスからフォーカスを先に外す（解放の後で名称を引きに行かないよう、コードの確認は取り消す）
        mblnChk_Cancel = True
        ' The cancel flag must be set before this Focus call, because moving focus away fires the
        ' leaving box's events while the global objects still exist.
        Tab顧客.Focus()
        '------------------------------------
        'ADD 2009.09.11
        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "#0")
        ' Both formats always give at least one digit, so a value of 0 is written as "0" and 12 as
        ' "12".
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")
        ' These settings are written before psb共通終了 runs, so that routine sees the current values.
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast
        'ページ制御クラス共通終了処理
        gobjCommDB.psb共通終了()
        '2009/09/15 ---------------------------------------------------------------------------------↑
        If glngOutSide_Kmf = 0 Then
            'データベースを閉じる
            gobjCommDB.mcnnMate.Close()

            'クラス変数を解放する
            gobjCommDB = Nothing
            ' The same zero check as the connection close applies here; when glngOutSide_Kmf is
            ' nonzero, the connection stays open and every one of these references is kept.
            gobjTenpo = Nothing
            gobjKmf = Nothing
            gobjSKmf = Nothing
            gobjZipmf = Nothing
            gobjSname = Nothing
            gobjTanto = Nothing
        End If

    End Sub
#End Region

End Class
End Namespace
