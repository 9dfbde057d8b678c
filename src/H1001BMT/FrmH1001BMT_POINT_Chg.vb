Namespace H1001BMT
Public Class FrmH1001BMT_POINT_Chg

    Public CustomerNo As Long
    Public mintPoint_ChgType As Integer
    Public mstrpoint_Chg As String
    Public mdtbPoint As DataTable
    Public mblnOutFlag As Boolean
    Public mintNewPoint As Integer
    Public mintOldPoint As Integer

    ''' <summary>
    ''' Gates the recalculation in txtIn_LostFocus. The MouseEnter handlers of both buttons clear
    ''' it, so clicking a button that takes focus from txtIn does not first rerun the conversion or
    ''' raise its message box.
    ''' </summary>
    Private mblnChk As Boolean = True

    Private Sub FrmH1001BMT_POINT_Chg_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Me.Text = "H1001BMT_" & ModH1001BMT_Main.gstrPoint_Chg & "換算処理"
        Me.lblTitle.Text = "(" & ModH1001BMT_Main.gstrPoint_Chg & "換算処理) "
        Me.OldPointLabel.Text = "旧" & ModH1001BMT_Main.gstrPoint_Chg

        ' Type 1 puts the old value unchanged in both boxes. Type 2 shows the old value as input
        ' and its looked-up conversion as output. Any other type leaves both boxes as they are.
        Select Case ModH1001BMT_Main.gintPoint_ChgType
            Case 1
                Me.txtIn.Text = Format(Me.mintOldPoint, "0")
                Me.txtOut.Text = Format(Me.mintOldPoint, "0")
            Case 2
                Me.txtIn.Text = Format(Me.mintOldPoint, "0")
                Me.txtOut.Text = Format(FncChg_Point(Me.mintOldPoint), "0")
        End Select
        Me.txtIn.Focus()

    End Sub
    Private Sub txtIn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIn.LostFocus

        If Me.mblnChk = False Then
            Exit Sub
        End If


        Select Case ModH1001BMT_Main.gintPoint_ChgType
            Case 1
                ' Val reads the leading numeric part of the text, so "12abc" gives 12 and empty
                ' text gives 0. CInt then rounds half to even, so "2.5" becomes 2.
                Me.txtOut.Text = Format(CInt(Val(Me.txtIn.Text)), "0")
            Case 2
                Me.txtOut.Text = Format(Me.FncChg_Point(CInt(Val(Me.txtIn.Text))), "0")
        End Select
    End Sub

    ''' <summary>
    ''' Returns VALUE1 of the row whose key equals intInPoint. When no row matches, it returns the
    ''' input unchanged and shows a warning, except for 0. For example, 0 with no matching row
    ''' returns 0 silently.
    ''' </summary>
    Private Function FncChg_Point(ByVal intInPoint As Integer) As Integer

        Dim intOutPoint As Integer

        Dim ｽﾄﾘﾝｸﾞ As New Text.StringBuilder
        Dim dtrPoint As DataRow

        ｽﾄﾘﾝｸﾞ.Append("換算出来ません。旧＝新　とします。")
        ｽﾄﾘﾝｸﾞ.Append(vbCrLf)
        ｽﾄﾘﾝｸﾞ.Append(vbCrLf)

        intOutPoint = intInPoint

        ' Rows.Find needs gdtbPoint to have a one-column primary key, and it throws if the table
        ' has none.
        dtrPoint = ModH1001BMT_Main.gdtbPoint.Rows.Find(New Object() {intInPoint})

        If dtrPoint Is Nothing Then
            If intInPoint <> 0 Then
                MsgBox(ｽﾄﾘﾝｸﾞ.ToString)
            End If
        Else
            intOutPoint = CInt(dtrPoint.Item("VALUE1"))
        End If

        Return intOutPoint

    End Function

    Private Sub btn中止_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn中止.Click


        Dim ｽﾄﾘﾝｸﾞ1 As New Text.StringBuilder
        ｽﾄﾘﾝｸﾞ1.Append("新規顧客さまに、" & ModH1001BMT_Main.gstrPoint_Chg & " は行いません。")
        ｽﾄﾘﾝｸﾞ1.Append(vbCrLf)
        ｽﾄﾘﾝｸﾞ1.Append(vbCrLf)


        Dim ｽﾄﾘﾝｸﾞ2 As New Text.StringBuilder
        ｽﾄﾘﾝｸﾞ2.Append("訂正の場合は、顧客メンテナンスのその他タブにて変更してください。")
        ｽﾄﾘﾝｸﾞ2.Append(vbCrLf)
        ｽﾄﾘﾝｸﾞ2.Append(vbCrLf)

        MsgBox(ｽﾄﾘﾝｸﾞ1.ToString & ｽﾄﾘﾝｸﾞ2.ToString)
        ' After Close, the public fields carry the outcome: mblnOutFlag is False here, and it is
        ' True with mintNewPoint only after a confirmed Yes in btn確定.
        Me.mblnOutFlag = False
        Me.Close()
    End Sub

    Private Sub btn確定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn確定.Click

        ' The value is read from txtOut as it stands, so it reflects the last conversion shown,
        ' not a fresh one. It is stored before the Yes/No question.
        Me.mintNewPoint = CInt(Val(Me.txtOut.Text))

        Dim ｼｮﾘｺﾒﾝﾄ As String
        Dim ｼｮﾘﾀｲﾄﾙ As String
        Dim ｼｮﾘﾎﾞﾀﾝ As MessageBoxButtons

        ｼｮﾘﾀｲﾄﾙ = "確認"

        Dim ｽﾄﾘﾝｸﾞ1 As New Text.StringBuilder
        ｽﾄﾘﾝｸﾞ1.Append("新規顧客さまに、" & Format(Me.mintNewPoint, "0") & " ポイント付与いたします。")
        ｽﾄﾘﾝｸﾞ1.Append(vbCrLf)
        ｽﾄﾘﾝｸﾞ1.Append(vbCrLf)


        Dim ｽﾄﾘﾝｸﾞ2 As New Text.StringBuilder
        ｽﾄﾘﾝｸﾞ2.Append("訂正の場合は、顧客メンテナンスのその他タブにて変更してください。")
        ｽﾄﾘﾝｸﾞ2.Append(vbCrLf)
        ｽﾄﾘﾝｸﾞ2.Append(vbCrLf)


        ｼｮﾘﾎﾞﾀﾝ = System.Windows.Forms.MessageBoxButtons.YesNo
        ｼｮﾘｺﾒﾝﾄ = ｽﾄﾘﾝｸﾞ1.ToString & ｽﾄﾘﾝｸﾞ2.ToString
        Dim ret As DialogResult = MessageBox.Show(ｼｮﾘｺﾒﾝﾄ, ｼｮﾘﾀｲﾄﾙ, ｼｮﾘﾎﾞﾀﾝ)
        ' Answering No keeps the form open, with mintNewPoint already overwritten and mblnOutFlag
        ' unchanged.
        If ret = DialogResult.Yes Then
            Me.mblnOutFlag = True
            Me.Close()
        End If

    End Sub

    Private Sub btn確定_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn確定.MouseEnter
        ' While the pointer is over either button, leaving txtIn does not recalculate. MouseLeave
        ' turns the check back on.
        Me.mblnChk = False
    End Sub

    Private Sub btn確定_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn確定.MouseLeave
        Me.mblnChk = True
    End Sub
    Private Sub btn中止_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn中止.MouseEnter
        Me.mblnChk = False
    End Sub

    Private Sub btn中止_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn中止.MouseLeave
        Me.mblnChk = True
    End Sub
End Class
End Namespace
