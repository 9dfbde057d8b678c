'------------------------------------------------------------------------------
' 代替品（スタブ）: メーカー共通ライブラリのタイトル帯 cntHeadPanel の代わり。
' mcntHP_NAME(0) に入れた名称を mcntHP_Disp で表示するだけ。
'------------------------------------------------------------------------------
Namespace cntHaedPanel
    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(4) As String
        Private mlblName As New Label

        Public Sub New()
            mlblName.Dock = DockStyle.Fill
            mlblName.TextAlign = ContentAlignment.MiddleCenter
            mlblName.Font = New Font(Me.Font.FontFamily, 18.0!, FontStyle.Bold)
            Me.BackColor = Color.SteelBlue
            mlblName.ForeColor = Color.White
            Me.Controls.Add(mlblName)
        End Sub

        Public Sub mcntHP_Init()
            ReDim mcntHP_NAME(4)
            mlblName.Text = ""
        End Sub

        Public Sub mcntHP_Disp()
            mlblName.Text = mcntHP_NAME(0)
        End Sub
    End Class
End Namespace

Namespace cntHaedPanel86
    Public Class cntHeadPanel86
        Inherits cntHaedPanel.cntHeadPanel
    End Class
End Namespace
