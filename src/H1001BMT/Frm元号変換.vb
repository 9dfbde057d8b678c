Namespace H1001BMT
Public Class Frm元号変換
    ''' <summary>
    ''' Input date as a yyyymmdd integer, set by the caller before the form is shown.
    ''' </summary>
    Public mintInYYYYMMDD As Integer          '【入】対象年月日
    Public mintOutYYYYMMDD As Integer         '【出】処理年月日（西暦）
    Public mblnOutFlag As Boolean             '【出】実行ボタン押下時 True
    ''' <summary>
    ''' Rows are scanned in order, and the first row whose VALUE1 start date (yyyymmdd) is on or
    ''' before the input date wins, so newer eras must come first. VALUE2 is the era's maximum year,
    ''' and row indexes must match the cboGengo items.
    ''' </summary>
    Public mdtbGENGO As New DataTable  '元号マスターのデータを持つデータテーブル


    Private Sub Frm元号変換_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.txtYYYYMMDD.Text = Format(mintInYYYYMMDD, "0000/00/00")
        Call Sub西暦_To_和暦(mintInYYYYMMDD)

        Me.txtYYYYMMDD.Focus()      '２００３／８／５
        Me.txtYYYYMMDD.SelectAll()  '２００３／８／６
    End Sub

    Private Sub txtYYYYMMDD_LostFocus(sender As Object, e As EventArgs) Handles txtYYYYMMDD.LostFocus
        ' Val stops at the first non-digit, so partially typed text converts only its leading
        ' digits.
        Call Sub西暦_To_和暦(CInt(Val(Replace(txtYYYYMMDD.Text, "/", ""))))
    End Sub


    Private Sub Sub西暦_To_和暦(intYYYYMMDD As Integer)
        '2003/07/25 「西暦⇔和暦変換ルール.xls」参照
        Dim intMM As Integer
        Dim intDD As Integer

        Dim intYYYY As Integer
        Dim intYYYYMMDD_FROM As Integer
        Dim intI As Integer
        Dim dtRECORD As DataRow

        intYYYY = Int(intYYYYMMDD / 10000)
        ' For 20030725, Mod gives 725 and 725 / 100 is 7.25, which the Integer assignment rounds
        ' to 7. Day values never push the fraction past .31, so it never rounds up.
        intMM = Int(intYYYYMMDD Mod 10000) / 100
        intDD = intYYYYMMDD Mod 100

        txtMM.Text = Format(intMM, "#0")
        txtDD.Text = Format(intDD, "#0")

        '元号をデフォルト表示にする 2003/07/24
        Me.cboGengo.SelectedIndex = 0
        txtYY.Text = "0"

        '修正 2003/07/26
        '指定年月日が該当する元号を調べる
        For intI = 0 To Me.mdtbGENGO.Rows.Count - 1
            dtRECORD = Me.mdtbGENGO.Rows(intI)

            intYYYYMMDD_FROM = dtRECORD("VALUE1")
            If intYYYYMMDD >= intYYYYMMDD_FROM Then
                ' The era year counts from 1 at the start year. With a start of 19890108,
                ' CInt(1989.0108) gives 1989, and 2003 - 1989 + 1 = 15.
                Me.txtYY.Text = Format(intYYYY - CInt(intYYYYMMDD_FROM / 10000) + 1, "#0")
                Me.cboGengo.SelectedIndex = intI               '修正・２００３／８／６
                ' Limits are set here too, because SelectedIndexChanged does not fire when the
                ' index is unchanged.
                Me.txtYY.NnsMinValue = 1
                Me.txtYY.NnsMaxValue = CInt(dtRECORD("VALUE2"))

                Exit For
            End If
        Next
        '修正 e-o
        Me.btnOK.Select() '２００３／８／６
    End Sub


    Private Sub cboGengo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboGengo.SelectedIndexChanged
        Dim dtRECORD As DataRow

        dtRECORD = Me.mdtbGENGO.Rows(Me.cboGengo.SelectedIndex)
        Me.txtYY.NnsMinValue = 1
        Me.txtYY.NnsMaxValue = CInt(dtRECORD("VALUE2"))

        Me.txtYY.Focus()
        Me.txtYY.SelectAll()
    End Sub


    Private Sub txtDD_Validated(sender As Object, e As EventArgs) Handles txtDD.Validated
        Dim intYYYY As Integer
        Dim intYY As Integer
        Dim intMM As Integer
        Dim intDD As Integer
        Dim intYYYYMMDD As Integer

        Dim dtRECORD As DataRow

        intYYYY = 0
        intYY = CInt(Val(Me.txtYY.Text))
        intMM = CInt(Val(Me.txtMM.Text))
        intDD = CInt(Val(Me.txtDD.Text))

        dtRECORD = Me.mdtbGENGO.Rows(Me.cboGengo.SelectedIndex)
        intYYYY = intYY + CInt(CInt(dtRECORD("VALUE1")) / 10000) - 1
        intYYYYMMDD = intYYYY * 10000 + intMM * 100 + intDD

        ' IsDate rejects impossible dates such as month 13 or February 30, and focus then returns
        ' to the era year.
        If IsDate(Format(intYYYYMMDD, "0000/00/00")) Then
            '２００３／７／２９［条件変更］
            Me.txtYYYYMMDD.Text = Format(intYYYYMMDD, "0000/00/00")
            Me.txtYYYYMMDD.Focus()      '２００３／８／５
            Me.txtYYYYMMDD.SelectAll()  '２００３／８／５
            '２００３／７／２９［条件変更］
        Else
            Me.txtYY.Focus()            '２００３／８／５
            Me.txtYY.SelectAll()        '２００３／８／６
        End If
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.mblnOutFlag = False
        Me.Close()
    End Sub


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.mintOutYYYYMMDD = CInt(Val(Replace(Me.txtYYYYMMDD.Text, "/", "")))
        ' The caller should read mintOutYYYYMMDD only when this flag is True.
        Me.mblnOutFlag = True
        Me.Close()
    End Sub

End Class
End Namespace
