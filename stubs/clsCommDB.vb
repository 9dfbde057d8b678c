'------------------------------------------------------------------------------
' 代替品（スタブ）: メーカー共通ライブラリの共通 DB クラスの代わり。
' 設定ファイル（XML）を Xml初期設定 に読み、mcnnMate（PostgreSQL, Npgsql）を開く。
' psb共通終了 で Xml初期設定 を設定ファイルへ書き戻す。
'------------------------------------------------------------------------------
Public Class clsCommDB

    Public Xml初期設定 As clsXml初期設定
    Public mcnnMate As Npgsql.NpgsqlConnection
    Public mintSYSDATE As Integer               'システム日付（yyyymmdd）

    Private mstr設定_File As String

    '共通開始処理
    Public Sub psb共通開始(ByVal str設定_File As String)
        Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(clsXml初期設定))

        mstr設定_File = str設定_File
        Using sr As New IO.StreamReader(mstr設定_File)
            Xml初期設定 = serializer.Deserialize(sr)
        End Using
        mintSYSDATE = CInt(Format(Now, "yyyyMMdd"))
        mcnnMate = New Npgsql.NpgsqlConnection(Xml初期設定.XmlConnectionString)
        mcnnMate.Open()
    End Sub

    '共通終了処理
    Public Sub psb共通終了()
        Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(clsXml初期設定))

        Using sw As New IO.StreamWriter(mstr設定_File)
            serializer.Serialize(sw, Xml初期設定)
        End Using
    End Sub

End Class

'設定ファイルの内容
<System.Xml.Serialization.XmlRoot("初期設定")>
Public Class clsXml初期設定
    Public Xml担当者 As String
    Public Xml担当Level As String
    Public Xml端末Level As String
    Public Xml店舗 As String
    Public Xml会社 As String
    Public XmlSuperPassWord As String
    Public XmlCSV_WRITE_PATHLast As String
    Public XmlUseSname4KyakuKubnFlag As String
    Public XmlPoint_ChgType As String
    Public XmlPoint_Chg As String
    Public XmlConnectionString As String
End Class
