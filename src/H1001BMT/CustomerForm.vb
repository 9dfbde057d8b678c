Namespace H1001BMT
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CustomerForm
    Inherits System.Windows.Forms.Form

    'ウィンドウ フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl自由３ As System.Windows.Forms.Label
    Friend WithEvents txt自由２ As NnsTextBox.NnsTextBox
    Friend WithEvents lbl自由２ As System.Windows.Forms.Label
    Friend WithEvents txt自由１ As NnsTextBox.NnsTextBox
    Friend WithEvents lbl自由１ As System.Windows.Forms.Label
    Friend WithEvents lbl自由名６ As System.Windows.Forms.Label
    Friend WithEvents txtメールアドレス１ As nnsTextBox.NnsTextBox
    Friend WithEvents lblメールアドレス１ As System.Windows.Forms.Label
    Friend WithEvents txtDM As nnsTextBox.NnsTextBox
    Friend WithEvents lblDM As System.Windows.Forms.Label
    Friend WithEvents txt累計ﾎﾟｲﾝﾄ As nnsTextBox.NnsTextBox
    Friend WithEvents lbl累計ﾎﾟｲﾝﾄ As System.Windows.Forms.Label
    Friend WithEvents txtKFLG As nnsTextBox.NnsTextBox
    Friend WithEvents lblKFLG As System.Windows.Forms.Label
    Friend WithEvents lbl口座番号 As System.Windows.Forms.Label
    Friend WithEvents lbl口座区分 As System.Windows.Forms.Label
    Friend WithEvents lbl支店コード As System.Windows.Forms.Label
    Friend WithEvents lbl銀行コード As System.Windows.Forms.Label
    Friend WithEvents lbl顧客名2 As System.Windows.Forms.Label
    Friend WithEvents lbl売価区分名 As System.Windows.Forms.Label
    Friend WithEvents lblKEI_REN_ｺﾒﾝﾄ As System.Windows.Forms.Label
    Friend WithEvents lblTel_REN_ｺﾒﾝﾄ As System.Windows.Forms.Label
    Friend WithEvents lblKEI_REN As System.Windows.Forms.Label
    Friend WithEvents lblTEL_REN As System.Windows.Forms.Label
    Friend WithEvents lbl消費計算コメント As System.Windows.Forms.Label
    Friend WithEvents lbl消費区分コメント As System.Windows.Forms.Label
    Friend WithEvents lblUKAICD As System.Windows.Forms.Label
    Friend WithEvents lblUKAINM As System.Windows.Forms.Label
    Friend WithEvents lblULASTDATE As System.Windows.Forms.Label
    Friend WithEvents lblUTORICD As System.Windows.Forms.Label
    Friend WithEvents lblUTENNM As System.Windows.Forms.Label
    Friend WithEvents lblUTENCD As System.Windows.Forms.Label
    Friend WithEvents lbl顧客区分名 As System.Windows.Forms.Label
    Friend WithEvents lbl備考2 As System.Windows.Forms.Label
    Friend WithEvents txt備考2 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl携帯区分 As System.Windows.Forms.Label
    Friend WithEvents lbl携帯区分_コメント As System.Windows.Forms.Label
    Friend WithEvents lbl口座区分_s As System.Windows.Forms.Label

#Region "モジュール内クラス定義"

    '処理区分
    Const フリー As Integer = 0
    ''' <summary>
    ''' Processing-mode values; only 新規 is assigned in the code shown, by the F2 handler into
    ''' mint処理区分.
    ''' </summary>
    Const 新規 As Integer = 1
    Const 変更 As Integer = 2
    Const 削除 As Integer = 3
    Const 出力 As Integer = 4
    Const 印字 As Integer = 5
    Const 設定 As Integer = 6
    Const 消去 As Integer = 7

#End Region

#Region "モジュール内部変数定義"

    ''' <summary>
    ''' Current processing mode, one of the constants above; F2 sets it to 新規.
    ''' </summary>
    Private mint処理区分 As Integer

    ''' <summary>
    ''' Highest item index, fixed at 83 in Load; the item arrays run from 0 to this value and slot 0
    ''' is left unused.
    ''' </summary>
    Private mintMax_項目 As Integer

    '【項目Ｄａｔａ】
    Private mudt項目Data() As 項目
    ''' <summary>
    ''' Indexed in parallel with mudt項目Data, so both arrays are ReDim'd to the same upper bound in
    ''' Load.
    ''' </summary>
    Public mbln有効() As Boolean

    Dim mstr画面定義_File As String   '画面定義ファイル
    Dim mstrXml画面定義_File As String
    Dim Shift_JIS As System.Text.Encoding

    ''' <summary>
    ''' Screen definition deserialized from XML in Load; its 項目Data entries are copied into
    ''' mudt項目Data starting at index 1.
    ''' </summary>
    Public mXml画面定義 As XmlData
    Dim serializer As System.Xml.Serialization.XmlSerializer

#End Region

#Region "フォーム内部変数定義"

    '------------------------------------------------------------
    '   フォーム内部配列（TextBox, Keyのコントロールｸﾞﾙｰﾌﾟ）
    '------------------------------------------------------------
    Private cntTextBox() As TextBox
    ''' <summary>
    ''' Snapshot of which function keys are enabled, indexes 1 to 24, copied from CntFP after setup
    ''' in Load.
    ''' </summary>
    Private Fkey() As Boolean
    Private mblnChk_Cancel As Boolean   'CancelButtonがクリックされた時にTrue

    '------------------------------------------------------------
    '   ErrOnフラグ
    '------------------------------------------------------------
    Private mblnERR_On As Boolean
    Private mblnFButton_On As Boolean

    Private mblnEnd As Boolean      ' 再表示条件

    Private mconCONTROL As Control
    Private mlbl処理区分 As Label

    Private mintLastFieldOfMain As Integer
    Private mintLastFieldOfAttr As Integer
    Private mintLastFieldOfKake As Integer
    Private mintLastFieldOfEtc As Integer

#End Region

#Region "フォーム初期処理"

    ''' <summary>
    ''' Function-key indexes into the CntFP arrays; they match the key number because KeyDown maps
    ''' F1 to 1 and F11 to 11.
    ''' </summary>
    Private Const F終了 As Integer = 1
    Private Const F新規 As Integer = 2
    Private Const F元号 As Integer = 5
    Private Const F設定 As Integer = 11

    ''' <summary>
    ''' Sets up the header and function keys, loads the XML screen definition, hooks events on item
    ''' text boxes, then lays out the fields; the text boxes must be found before the handlers can
    ''' be attached.
    ''' </summary>
    Private Sub CustomerForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim lstTextBox As New List(Of TextBox)

        '---初期表示
        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()
        Me.CntHP.mcntHP_NAME(0) = "顧客マスター メンテナンス"
        CntHP.mcntHP_Disp()

        '--ファンクションキー
        CntFP.mcntFPintF_FUNC(0) = True
        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPintF_FUNC(F新規) = True
        CntFP.mcntFPintF_FUNC(F元号) = True
        CntFP.mcntFPintF_FUNC(F設定) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrL_NAME(F新規) = "F2"
        CntFP.mcntFPstrL_NAME(F元号) = "F5"
        CntFP.mcntFPstrL_NAME(F設定) = "F11"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPstrB_NAME(F新規) = "新規"
        CntFP.mcntFPstrB_NAME(F元号) = "元号"
        CntFP.mcntFPstrB_NAME(F設定) = "設定"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolBColor(F新規) = Color.LightGreen
        CntFP.mcntFPcolBColor(F元号) = Color.WhiteSmoke
        CntFP.mcntFPcolBColor(F設定) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F終了) = Color.Black
        CntFP.mcntFPcolFColor(F新規) = Color.Black
        CntFP.mcntFPcolFColor(F元号) = Color.Black
        CntFP.mcntFPcolFColor(F設定) = Color.Black
        ' Gives indexes 0 to 24; the loop starts at 1, so Fkey(0) stays False even though function
        ' 0 was enabled above.
        ReDim Fkey(24)
        For I As Integer = 1 To 24
            Fkey(I) = CntFP.mcntFPintF_FUNC(I)
        Next I
        CntFP.cntsubFP_Disp(1)

        mlbl処理区分 = Me.lbl処理区分

        '--画面定義の読込
        mstrXml画面定義_File = IO.Path.Combine(Application.StartupPath, "H1001BMT画面定義.xml")
        serializer = New System.Xml.Serialization.XmlSerializer(GetType(XmlData))
        Using sr As New IO.StreamReader(mstrXml画面定義_File)
            mXml画面定義 = serializer.Deserialize(sr)
        End Using
        ' Example: 83 gives indexes 0 to 83, so 83 usable items at 1 to 83.
        mintMax_項目 = 83
        ReDim mudt項目Data(mintMax_項目)
        ' The XML's first item lands in slot 1, keeping item numbers 1-based; more than 83 items
        ' makes CopyTo throw, and fewer leaves the trailing slots at their defaults.
        mXml画面定義.項目Data.CopyTo(mudt項目Data, 1)
        ReDim mbln有効(mintMax_項目)

        '--項目番号を Tag に持つテキストボックスにイベントを関連付ける
        Call subTextBox_Find(Me, lstTextBox)
        ' Holds every numerically tagged TextBox found at any nesting depth under the form,
        ' including inside panels or tabs.
        cntTextBox = lstTextBox.ToArray
        For Each txt As TextBox In cntTextBox
            AddHandler txt.GotFocus, AddressOf subTextBox_GotFocus
            AddHandler txt.Leave, AddressOf subTextBox_Leave
            AddHandler txt.MouseClick, AddressOf subTextBox_MouseClick
        Next
        AddHandler Me.FormClosed, AddressOf mFrmH1001BMT_FormClosed

        Call sub画面項目セット処理()
        '配置中に立てた取消フラグを戻し、最初の入力からコードを確かめる
        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Depth-first walk adding each TextBox whose Tag is numeric; it recurses into every child, so
    ''' nested containers are searched too.
    ''' </summary>
    Private Sub subTextBox_Find(ByVal ctlParent As Control, ByVal lstTextBox As List(Of TextBox))
        For Each ctl As Control In ctlParent.Controls
            If TypeOf ctl Is TextBox AndAlso IsNumeric(ctl.Tag) Then
                lstTextBox.Add(ctl)
            End If
            Call subTextBox_Find(ctl, lstTextBox)
        Next
    End Sub

#End Region

#Region "フォームキー処理"

    ''' <summary>
    ''' Turns F1 to F12 into 1 to 12; example: F11 - F1 + 1 = 11, which is F設定. Other keys are
    ''' ignored.
    ''' </summary>
    Private Sub CustomerForm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'F1～F12
        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        End If
    End Sub

    ''' <summary>
    ''' Receives the key index raised by CntFP; indexes with no Case here do nothing.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case F終了
                Me.Close()
            Case F新規
                ' A new record sets the mode and label first, then loads defaults, so the point
                ' conversion below sees the default point value.
                mint処理区分 = 新規
                mlbl処理区分.Text = "新規"
                Call subSetDefault()
                'ポイント換算
                If gintPoint_ChgType = 1 Or gintPoint_ChgType = 2 Then
                    Call subPoint換算()
                End If
            Case F元号
                Call sub元号変換()
            Case F設定
                Using frm設定 As New FrmH1001BMT_設定
                    frm設定.ShowDialog()
                End Using
        End Select
    End Sub

    '生年月日を元号変換画面で和暦から入れる
    Private Sub sub元号変換()
        Using frm元号 As New Frm元号変換
            ' Slashes are stripped before Val; example: "1990/04/01" gives 19900401, and empty
            ' text gives 0.
            frm元号.mintInYYYYMMDD = CInt(Val(Replace(txt生年月日.Text, "/", "")))
            ' Column aliases are quoted in upper case because PostgreSQL folds unquoted names to
            ' lower case, and the rows are read as "NAME" below. Rows are ordered by value1
            ' descending, and the combo is filled in that same order.
            Using da As New Npgsql.NpgsqlDataAdapter("SELECT name AS ""NAME"", value1 AS ""VALUE1"", value2 AS ""VALUE2"" FROM gengo ORDER BY value1 DESC", gobjCommDB.mcnnMate)
                da.Fill(frm元号.mdtbGENGO)
            End Using
            For Each dr As DataRow In frm元号.mdtbGENGO.Rows
                frm元号.cboGengo.Items.Add(dr("NAME"))
            Next
            frm元号.ShowDialog()
            If frm元号.mblnOutFlag Then
                ' The date is written back only when the dialog reports output; example: 19900401
                ' formats to "1990/04/01".
                txt生年月日.Text = Format(frm元号.mintOutYYYYMMDD, "0000/00/00")
            End If
        End Using
    End Sub

    '新規顧客の旧ポイントを換算して最終ポイントへ入れる
    Private Sub subPoint換算()
        Using frmPoint As New FrmH1001BMT_POINT_Chg
            ' Thousands separators are removed before Val; example: "1,234" gives 1234.
            frmPoint.mintOldPoint = CInt(Val(Replace(txt最終ﾎﾟｲﾝﾄ.Text, ",", "")))
            ' Val of empty or non-numeric code text gives 0.
            frmPoint.CustomerNo = Val(txt顧客コード.Text)
            frmPoint.ShowDialog()
            If frmPoint.mblnOutFlag Then
                ' The result is written back only on output; example: 12345 becomes "12,345", and
                ' 0 becomes "0".
                txt最終ﾎﾟｲﾝﾄ.Text = Format(frmPoint.mintNewPoint, "###,##0")
            End If
        End Using
    End Sub

#End Region

#Region "名称取得"

    'その他名（無い時 Nothing）
    Private Function fncGetSName(ByVal intMain As Integer, ByVal lngSub As Long) As String
        ' Uses the shared gobjSname: it clears all entries, fills slot 0 with company, main and
        ' sub codes, and reads the name from that same slot. Each call overwrites the previous
        ' lookup, and the function returns Nothing when fncその他名_get fails.
        With gobjSname
            Call .subその他名_Clear_All()
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = intMain
            .mudtSNAME(0).mlngSUB = lngSub
            '名称共通呼出
            If .fncその他名_get() Then
                Return .mudtSNAME(0).mstrNAME
            End If
        End With
        Return Nothing
    End Function

    ''' <summary>
    ''' Looks up the name for the configured company gintIni会社; the store and tanto lookups below
    ''' follow the same pattern.
    ''' </summary>
    Private Function fncGet顧客名(ByVal lngCode As Long) As String
        Return gobjKmf.fnc名称_get(gintIni会社, lngCode)
    End Function

    Private Function fncGetTenpoName(ByVal lngCode As Long) As String
        Return gobjTenpo.fnc名称_get(gintIni会社, lngCode)
    End Function

    Private Function fncGetTantoName(ByVal lngCode As Long) As String
        Return gobjTanto.fnc名称_get(gintIni会社, lngCode)
    End Function

    '口座区分のコメント
    Private Sub Sub口座区分_Syori_Main()
        ' Fixed hint text for the account type field: 1 is ordinary, 2 is current.
        lbl口座区分_s.Text = "1:普通,2:当座"
    End Sub

#End Region

End Class
End Namespace
