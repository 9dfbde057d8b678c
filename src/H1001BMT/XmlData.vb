Namespace H1001BMT
''' <summary>
''' 画面定義ファイル（XML）の内容: 項目 1～83 の並び
''' </summary>
Public Class XmlData
    Public 項目Data() As 項目
End Class
End Namespace
