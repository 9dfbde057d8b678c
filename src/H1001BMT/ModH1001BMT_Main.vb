Namespace H1001BMT
''' <summary>
''' 顧客マスター メンテナンス: グローバル変数、項目番号、Sub Main
''' </summary>
Module ModH1001BMT_Main

#Region "グローバル変数定義"

    '共通クラス
    Public gobjCommDB As clsCommDB          '共通DB（設定ファイル・接続）
    ''' <summary>
    ''' gobjSname, gobjKmf, gobjTenpo and gobjTanto are built in sub初期処理 on the single connection
    ''' gobjCommDB.mcnnMate. They stay Nothing until that routine has run.
    ''' </summary>
    Public gobjSname As clsSname            'その他名
    Public gobjKmf As clsKmf                '顧客マスター
    Public gobjTenpo As clsMaster           '店舗
    Public gobjTanto As clsMaster           '担当者
    Public gobjPassWord As FrmPassWord      'パスワード入力
    Public gobjSKmf As Object
    Public gobjZipmf As Object

    '設定ファイルの値
    Public glngIni担当者 As Long
    ''' <summary>
    ''' The customer form compares these two levels with each item's display level. In the tests,
    ''' PID (level 1) is enabled only after the staff level is lowered to 1, and level 9 for both
    ''' disables even 累積ポイント.
    ''' </summary>
    Public gintIni担当Level As Integer
    Public gintIni端末Level As Integer
    Public gintIni店舗 As Integer
    Public gintIni会社 As Integer
    ''' <summary>
    ''' Filled through Val, so a missing or non-numeric setting gives 0. The same holds for every
    ''' numeric setting read in sub初期処理.
    ''' </summary>
    Public gintIniSuperPassWord As Integer
    Public gstrIniCSV_WRITE_PATHLast As String
    ''' <summary>
    ''' sub初期処理 loads the six free-category captions from その他名 only when this is 1. Otherwise
    ''' gstrFreeLabel keeps its initial Nothing entries.
    ''' </summary>
    Public gintUseSname4KyakuKubnFlag As Integer
    ''' <summary>
    ''' Upper bound 5 gives six slots, 0 to 5, filled from その他名 main codes 91 to 96 in that order.
    ''' </summary>
    Public gstrFreeLabel(5) As String       '自由区分１～６の見出し
    Public gstrPoint_Chg As String          'ポイント換算の名称
    Public gintPoint_ChgType As Integer     'ポイント換算の種類（1:旧＝新 2:換算表）
    ''' <summary>
    ''' old_point is made the primary key after loading, so a row can be found by old point with
    ''' Rows.Find.
    ''' </summary>
    Public gdtbPoint As DataTable           'ポイント換算表（主キー 旧ポイント、VALUE1 新ポイント）

    '呼出し元画面がデータベースを開いている時 0 以外
    Public glngOutSide_Kmf As Long

#End Region

#Region "項目番号（mudt項目Data の添字）"
    ''' <summary>
    ''' Item N sits at 0-based position N-1 in the screen-definition item list (the tests move 加入店,
    ''' number 19, through items(18)). Renumbering a constant means reordering that list as well.
    ''' </summary>
    Public Const C_会社 As Integer = 1
    Public Const C_顧客 As Integer = 2
    Public Const C_登録日 As Integer = 3
    Public Const C_最終買上日 As Integer = 4
    Public Const C_削除日 As Integer = 5
    Public Const C_履歴 As Integer = 6
    Public Const C_顧客名 As Integer = 7
    Public Const C_カナ As Integer = 8
    Public Const C_電話番号 As Integer = 9
    Public Const C_FAX番号 As Integer = 10
    Public Const C_携帯番号 As Integer = 11
    Public Const C_メール As Integer = 12
    Public Const C_メール1 As Integer = 13
    Public Const C_郵便番号 As Integer = 14
    Public Const C_住所1 As Integer = 15
    Public Const C_住所2 As Integer = 16
    Public Const C_住所3 As Integer = 17
    Public Const C_親番号 As Integer = 18
    Public Const C_加入店 As Integer = 19
    Public Const C_担当者 As Integer = 20
    Public Const C_入会日 As Integer = 21
    Public Const C_紹介者 As Integer = 22
    Public Const C_買上集計 As Integer = 23
    Public Const C_DM送付 As Integer = 24
    Public Const C_メール送付 As Integer = 25
    Public Const C_顧客名属性 As Integer = 26
    Public Const C_生年月日 As Integer = 27
    Public Const C_性別 As Integer = 28
    Public Const C_結婚 As Integer = 29
    Public Const C_職業 As Integer = 30
    Public Const C_地区 As Integer = 31
    Public Const C_ランク As Integer = 32
    Public Const C_自由1 As Integer = 33
    Public Const C_自由2 As Integer = 34
    Public Const C_自由3 As Integer = 35
    Public Const C_自由4 As Integer = 36
    Public Const C_自由5 As Integer = 37
    Public Const C_自由6 As Integer = 38
    Public Const C_顧客名売掛 As Integer = 39
    Public Const C_売掛 As Integer = 40
    Public Const C_売掛親コード As Integer = 41
    Public Const C_得意先 As Integer = 42
    Public Const C_限度額 As Integer = 43
    Public Const C_締日1 As Integer = 44
    Public Const C_サイト1 As Integer = 45
    Public Const C_締日2 As Integer = 46
    Public Const C_サイト2 As Integer = 47
    Public Const C_締日3 As Integer = 48
    Public Const C_サイト3 As Integer = 49
    Public Const C_締日4 As Integer = 50
    Public Const C_サイト4 As Integer = 51
    Public Const C_顧客名その他 As Integer = 52
    Public Const C_売価区分 As Integer = 53
    Public Const C_最終ポイント日 As Integer = 54
    Public Const C_最終ポイント As Integer = 55
    Public Const C_備考 As Integer = 56
    Public Const C_ポイントランク As Integer = 57
    Public Const C_最終ポイント時 As Integer = 58
    Public Const C_有効日 As Integer = 59
    Public Const C_PID As Integer = 60
    Public Const C_PASSWORD As Integer = 61
    Public Const C_累積ポイント As Integer = 62
    Public Const C_KFLG As Integer = 63
    Public Const C_NBRITU As Integer = 64
    Public Const C_前回ポイント As Integer = 65
    Public Const C_銀行コード As Integer = 66
    Public Const C_支店コード As Integer = 67
    Public Const C_口座区分 As Integer = 68
    Public Const C_口座番号 As Integer = 69
    Public Const C_口座名義氏名 As Integer = 70
    Public Const C_NM2 As Integer = 71
    Public Const C_電話連絡 As Integer = 72
    Public Const C_携帯連絡 As Integer = 73
    Public Const C_消費税区分 As Integer = 74
    Public Const C_消費税計算 As Integer = 75
    Public Const C_売掛会社CD As Integer = 76
    Public Const C_売掛店CD As Integer = 77
    Public Const C_売掛取引CD As Integer = 78
    Public Const C_売掛会社NM As Integer = 79
    Public Const C_売掛店NM As Integer = 80
    Public Const C_売掛最終繰越 As Integer = 81
    Public Const C_備考2 As Integer = 82
#End Region

    ''' <summary>
    ''' When args(0) is given, it replaces the default settings file path; any further arguments are
    ''' ignored.
    ''' </summary>
    Public Sub Main(ByVal args() As String)
        Dim str設定_File As String

        '設定ファイル（引数で別のファイルを指定できる）
        If args.Length > 0 Then
            str設定_File = args(0)
        Else
            str設定_File = IO.Path.Combine(Application.StartupPath, "H1001BMT初期設定.xml")
        End If
        ' Must run before the form is constructed, because it creates the shared objects and the
        ' settings globals that the form reads.
        Call sub初期処理(str設定_File)
        ' Blocks until the form closes; Main then returns.
        Application.Run(New CustomerForm)
    End Sub

    '設定ファイルを読み、データベースを開き、共通クラスとグローバル変数を用意する
    Public Sub sub初期処理(ByVal str設定_File As String)
        gobjCommDB = New clsCommDB
        ' Reads the XML settings and opens mcnnMate. Every object created below takes that
        ' connection, so this call has to come first.
        gobjCommDB.psb共通開始(str設定_File)

        gobjSname = New clsSname(gobjCommDB.mcnnMate)
        gobjKmf = New clsKmf(gobjCommDB.mcnnMate)
        gobjTenpo = New clsMaster(gobjCommDB.mcnnMate, "tenpo")
        gobjTanto = New clsMaster(gobjCommDB.mcnnMate, "tanto")
        gobjPassWord = New FrmPassWord

        ' Val converts the string settings, e.g. "3" gives 3 and "12a" gives 12. The Double result
        ' is then narrowed into the Long or Integer globals.
        With gobjCommDB.Xml初期設定
            glngIni担当者 = Val(.Xml担当者)
            gintIni担当Level = Val(.Xml担当Level)
            gintIni端末Level = Val(.Xml端末Level)
            gintIni店舗 = Val(.Xml店舗)
            gintIni会社 = Val(.Xml会社)
            gintIniSuperPassWord = Val(.XmlSuperPassWord)
            gstrIniCSV_WRITE_PATHLast = .XmlCSV_WRITE_PATHLast
            gintUseSname4KyakuKubnFlag = Val(.XmlUseSname4KyakuKubnFlag)
            gintPoint_ChgType = Val(.XmlPoint_ChgType)
            gstrPoint_Chg = .XmlPoint_Chg
        End With

        '自由区分の見出し（その他名 91～96 のサブ 0）
        If gintUseSname4KyakuKubnFlag = 1 Then
            For intI As Integer = 0 To 5
                With gobjSname
                    ' Resets mudtSNAME to one fresh element, so a name found for an earlier main
                    ' code cannot survive into a later lookup that fails.
                    Call .subその他名_Clear_All()
                    .mudtSNAME(0).mintKAISYA = gintIni会社
                    ' intI 0..5 maps to main codes 91..96. For intI = 2 the key is (会社, 93, 0),
                    ' and the name found goes to gstrFreeLabel(2).
                    .mudtSNAME(0).mintMAIN = 91 + intI
                    .mudtSNAME(0).mlngSUB = 0
                    ' Set before the lookup, so a caption with no その他名 row ends up as an empty
                    ' string rather than Nothing.
                    gstrFreeLabel(intI) = ""
                    If .fncその他名_get() Then
                        gstrFreeLabel(intI) = .mudtSNAME(0).mstrNAME
                    End If
                End With
            Next
        End If

        'ポイント換算表
        gdtbPoint = New DataTable
        ' value1 is aliased as a quoted "VALUE1" so the DataTable column keeps that upper-case
        ' name. PostgreSQL would fold an unquoted alias to lower case.
        Using da As New Npgsql.NpgsqlDataAdapter("SELECT old_point, value1 AS ""VALUE1"" FROM point_chg", gobjCommDB.mcnnMate)
            da.Fill(gdtbPoint)
        End Using
        ' Setting the key throws if point_chg holds duplicate old_point values. An empty table is
        ' accepted and simply finds nothing.
        gdtbPoint.PrimaryKey = New DataColumn() {gdtbPoint.Columns("old_point")}
    End Sub

End Module
End Namespace
