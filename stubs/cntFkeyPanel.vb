'------------------------------------------------------------------------------
' 代替品（スタブ）: メーカー共通ライブラリのファンクションキー帯 cntFkeyPanel の代わり。
' F1～F12 のボタンを設定どおりに描き、押されたキーを cntFkey_Down で知らせる。
'------------------------------------------------------------------------------
Namespace cntFkeyPanel
    Public Class cntFkeyPanel
        Inherits UserControl

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color

        Public Event cntFkey_Down(ByVal index As Integer)

        Private mbtnKey(12) As Button

        Public Sub New()
            For intI As Integer = 1 To 12
                mbtnKey(intI) = New Button
                mbtnKey(intI).Tag = intI
                AddHandler mbtnKey(intI).Click, AddressOf subButton_Click
                Me.Controls.Add(mbtnKey(intI))
            Next
        End Sub

        Public Sub mcntFP_Init()
            ReDim mcntFPintF_FUNC(24)
            ReDim mcntFPstrL_NAME(24)
            ReDim mcntFPstrB_NAME(24)
            ReDim mcntFPcolBColor(24)
            ReDim mcntFPcolFColor(24)
        End Sub

        'F1～F12 の設定を描く（呼び出しは page 1 だけ）
        Public Sub cntsubFP_Disp(ByVal page As Integer)
            Dim intW As Integer = Me.Width \ 12
            For intN As Integer = 1 To 12
                With mbtnKey(intN)
                    .SetBounds((intN - 1) * intW, 4, intW - 2, Me.Height - 8)
                    .Text = mcntFPstrL_NAME(intN) & vbCrLf & mcntFPstrB_NAME(intN)
                    .BackColor = If(mcntFPcolBColor(intN).IsEmpty, SystemColors.Control, mcntFPcolBColor(intN))
                    .ForeColor = If(mcntFPcolFColor(intN).IsEmpty, SystemColors.ControlText, mcntFPcolFColor(intN))
                    .Enabled = mcntFPintF_FUNC(intN)
                    .TabStop = False
                End With
            Next
        End Sub

        'キー n が使える時だけ cntFkey_Down を起こす
        Public Sub cntFkey_Down_Chk(ByVal n As Integer)
            If mcntFPintF_FUNC(n) Then
                RaiseEvent cntFkey_Down(n)
            End If
        End Sub

        Private Sub subButton_Click(sender As Object, e As EventArgs)
            RaiseEvent cntFkey_Down(CInt(CType(sender, Button).Tag))
        End Sub
    End Class
End Namespace

Namespace cntFkeyPanel86
    Public Class cntFkeyPanel86
        Inherits cntFkeyPanel.cntFkeyPanel
    End Class
End Namespace
