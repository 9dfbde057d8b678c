'------------------------------------------------------------------------------
' 代替品（スタブ）: メーカー共通ライブラリのその他名クラスの代わり。
' mudtSNAME(0) のキー（会社・メイン・サブ）で その他名（sname 表）を読む。
'------------------------------------------------------------------------------
Public Class clsSname

    Public Structure udtSNAME
        Public mintKAISYA As Integer
        Public mintMAIN As Integer
        Public mlngSUB As Long
        Public mstrNAME As String
        Public mdecVALUE1 As Decimal
    End Structure

    Public mudtSNAME() As udtSNAME

    Private mcnnMate As Npgsql.NpgsqlConnection

    Public Sub New(ByVal cnn As Npgsql.NpgsqlConnection)
        mcnnMate = cnn
        subその他名_Clear_All()
    End Sub

    Public Sub subその他名_Clear_All()
        ReDim mudtSNAME(0)
    End Sub

    '見つかった時 True
    Public Function fncその他名_get() As Boolean
        Using cmd As New Npgsql.NpgsqlCommand("SELECT name, value1 FROM sname WHERE kaisya = @kaisya AND main = @main AND sub = @sub", mcnnMate)
            cmd.Parameters.AddWithValue("kaisya", mudtSNAME(0).mintKAISYA)
            cmd.Parameters.AddWithValue("main", mudtSNAME(0).mintMAIN)
            cmd.Parameters.AddWithValue("sub", mudtSNAME(0).mlngSUB)
            Using dr = cmd.ExecuteReader()
                If Not dr.Read() Then Return False
                mudtSNAME(0).mstrNAME = dr("name")
                mudtSNAME(0).mdecVALUE1 = dr("value1")
            End Using
        End Using
        Return True
    End Function

End Class
