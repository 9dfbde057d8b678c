'------------------------------------------------------------------------------
' 代替品（スタブ）: メーカー共通ライブラリの顧客・店舗・担当者マスタークラスの代わり。
' 会社とコードで名称を読む（表 kmf, tenpo, tanto）。
'------------------------------------------------------------------------------
Public Class clsMaster

    Private mcnnMate As Npgsql.NpgsqlConnection
    Private mstrTable As String

    Public Sub New(ByVal cnn As Npgsql.NpgsqlConnection, ByVal strTable As String)
        mcnnMate = cnn
        mstrTable = strTable
    End Sub

    '名称（無い時 Nothing）
    Public Function fnc名称_get(ByVal intKAISYA As Integer, ByVal lngCODE As Long) As String
        Using cmd As New Npgsql.NpgsqlCommand("SELECT name FROM " & mstrTable & " WHERE kaisya = @kaisya AND code = @code", mcnnMate)
            cmd.Parameters.AddWithValue("kaisya", intKAISYA)
            cmd.Parameters.AddWithValue("code", lngCODE)
            Return cmd.ExecuteScalar()
        End Using
    End Function

End Class

'顧客マスター（項目の有効フラグを持つ）
Public Class clsKmf
    Inherits clsMaster

    Public mbln有効() As Boolean

    Public Sub New(ByVal cnn As Npgsql.NpgsqlConnection)
        MyBase.New(cnn, "kmf")
    End Sub

End Class
