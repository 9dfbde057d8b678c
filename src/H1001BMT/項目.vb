Namespace H1001BMT
''' <summary>
''' 画面定義の１項目（表示ページ・レベル・位置・タブ順・ガイダンス・新規時の初期値）
''' </summary>
Public Structure 項目
    Public mstrName As String       '項目名（見出し）
    Public mintPage As Integer      'ページ（1:メイン 2:属性 3:売掛 4:その他）
    Public mintLevel As Integer     '表示レベル
    Public mintLine As Integer      '行位置（Top）
    Public mintPos1 As Integer      '見出し位置（Left）
    Public mintPos2 As Integer      '入力位置（Left）
    Public mintPos3 As Integer      '名称・コメント位置（Left）
    Public mintIndex As Integer     'タブ順
    Public mintTabStop As Integer   'タブストップ（0:止まらない）
    Public mstrMemo1 As String      'ガイダンス
    Public mstrMemo2 As String      'タブ見出し
    Public mstrNewSet As String     '新規時の初期値
End Structure
End Namespace
