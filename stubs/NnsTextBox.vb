'------------------------------------------------------------------------------
' 代替品（スタブ）: メーカー共通ライブラリの入力ボックス NnsTextBox の代わり。
' デザイナーが設定するプロパティと、プログラムが読む振る舞い（値の範囲・日付の検査、
' 離れる時の NnsFormat での表示、Enter での移動、入った時の全選択）だけを持つ。
'------------------------------------------------------------------------------
Namespace NnsTextBox
    Public Class NnsTextBox
        Inherits TextBox

        Public Enum USE_MODE
            KOTEI = 0
            NUMBER = 1
            日付 = 2
            POSCHAR = 3
            時間 = 4
            全角 = 5
            半角数字 = 6
            数字のみ = 7
            [DATE] = 8
            KANJI_ZENKAKU = 9
            ひらがな = 10
            全角入力 = 11
            変換あり = 12
            ﾈｽﾃｨｯﾄﾞBox = 13
        End Enum

        Public Enum CHAR_MODE
            NONE = 0
            指定なし = 1
            半角 = 2
            全角英数漢字 = 3
            HANKANA_OK = 4
            文字制限無し = 5
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then Me.SelectAll()
        End Sub

        '離れる時に数値を NnsFormat で表し（フォームの LostFocus より先）、値を検査して NnsErrValue を立てる
        Protected Overrides Sub OnLeave(e As EventArgs)
            Dim decValue As Decimal
            If NnsFormat <> "" AndAlso Decimal.TryParse(Replace(Replace(Replace(Me.Text, "/", ""), ":", ""), ",", ""), decValue) Then
                Me.Text = Format(decValue, NnsFormat)
            End If
            Select Case NnsMode
                Case USE_MODE.NUMBER, USE_MODE.半角数字, USE_MODE.数字のみ
                    NnsErrValue = Decimal.TryParse(Replace(Me.Text, ",", ""), decValue) AndAlso
                        (decValue < NnsMinValue Or decValue > NnsMaxValue)
                Case USE_MODE.日付, USE_MODE.DATE
                    NnsErrValue = Me.Text.Trim <> "" AndAlso Not IsDate(Me.Text)
                Case Else
                    NnsErrValue = False
            End Select
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso NnsNextFocus Then
                e.Handled = True
                Me.FindForm.SelectNextControl(Me, True, True, True, True)
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class
End Namespace
