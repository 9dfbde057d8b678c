Namespace H1001BMT
Partial Class CustomerForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerForm))
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.Tab顧客 = New System.Windows.Forms.TabControl()
        Me.tabメイン = New System.Windows.Forms.TabPage()
        Me.lbl携帯区分_コメント = New System.Windows.Forms.Label()
        Me.txtKEITAI_TYPE = New NnsTextBox.NnsTextBox()
        Me.lbl携帯区分 = New System.Windows.Forms.Label()
        Me.txt備考2 = New NnsTextBox.NnsTextBox()
        Me.lbl備考2 = New System.Windows.Forms.Label()
        Me.lbl顧客区分名 = New System.Windows.Forms.Label()
        Me.lblKEI_REN_ｺﾒﾝﾄ = New System.Windows.Forms.Label()
        Me.TxtKEI_REN = New NnsTextBox.NnsTextBox()
        Me.lblTel_REN_ｺﾒﾝﾄ = New System.Windows.Forms.Label()
        Me.TxtTEL_REN = New NnsTextBox.NnsTextBox()
        Me.lblKEI_REN = New System.Windows.Forms.Label()
        Me.lblTEL_REN = New System.Windows.Forms.Label()
        Me.txtNBRITU = New NnsTextBox.NnsTextBox()
        Me.lblNBRITU = New System.Windows.Forms.Label()
        Me.txtKFLG = New NnsTextBox.NnsTextBox()
        Me.lblKFLG = New System.Windows.Forms.Label()
        Me.lbl履歴名前 = New System.Windows.Forms.Label()
        Me.lblDMコメント = New System.Windows.Forms.Label()
        Me.txtDM = New NnsTextBox.NnsTextBox()
        Me.lblDM = New System.Windows.Forms.Label()
        Me.lbl性別コメント = New System.Windows.Forms.Label()
        Me.txt性別 = New NnsTextBox.NnsTextBox()
        Me.txt生年月日 = New NnsTextBox.NnsTextBox()
        Me.lbl性別 = New System.Windows.Forms.Label()
        Me.lbl生年月日 = New System.Windows.Forms.Label()
        Me.txt備考 = New NnsTextBox.NnsTextBox()
        Me.lbl備考 = New System.Windows.Forms.Label()
        Me.txt有効日 = New NnsTextBox.NnsTextBox()
        Me.lbl有効日 = New System.Windows.Forms.Label()
        Me.lbl加入店名 = New System.Windows.Forms.Label()
        Me.chkメール送付 = New System.Windows.Forms.CheckBox()
        Me.chk買上履歴集計 = New System.Windows.Forms.CheckBox()
        Me.lbl住所３ = New System.Windows.Forms.Label()
        Me.txt住所３ = New NnsTextBox.NnsTextBox()
        Me.lbl住所２ = New System.Windows.Forms.Label()
        Me.txt入会日 = New NnsTextBox.NnsTextBox()
        Me.txt加入店 = New NnsTextBox.NnsTextBox()
        Me.txt住所２ = New NnsTextBox.NnsTextBox()
        Me.txt住所１ = New NnsTextBox.NnsTextBox()
        Me.txt郵便番号 = New NnsTextBox.NnsTextBox()
        Me.txt携帯番号 = New NnsTextBox.NnsTextBox()
        Me.txt電話番号 = New NnsTextBox.NnsTextBox()
        Me.txtカナ名 = New NnsTextBox.NnsTextBox()
        Me.txt顧客名2 = New NnsTextBox.NnsTextBox()
        Me.txt顧客名 = New NnsTextBox.NnsTextBox()
        Me.txt履歴コード = New NnsTextBox.NnsTextBox()
        Me.lbl入会日 = New System.Windows.Forms.Label()
        Me.lbl加入店 = New System.Windows.Forms.Label()
        Me.lbl郵便番号 = New System.Windows.Forms.Label()
        Me.lbl住所１ = New System.Windows.Forms.Label()
        Me.lbl携帯番号 = New System.Windows.Forms.Label()
        Me.lbl電話番号 = New System.Windows.Forms.Label()
        Me.lbl顧客名2 = New System.Windows.Forms.Label()
        Me.lblカナ名 = New System.Windows.Forms.Label()
        Me.lbl顧客名 = New System.Windows.Forms.Label()
        Me.lbl履歴コード = New System.Windows.Forms.Label()
        Me.tab属性 = New System.Windows.Forms.TabPage()
        Me.txtポイントランク = New NnsTextBox.NnsTextBox()
        Me.lblポイントランク = New System.Windows.Forms.Label()
        Me.lbl職業名 = New System.Windows.Forms.Label()
        Me.txt職業 = New NnsTextBox.NnsTextBox()
        Me.lbl職業 = New System.Windows.Forms.Label()
        Me.lbl自由名６ = New System.Windows.Forms.Label()
        Me.lbl自由名５ = New System.Windows.Forms.Label()
        Me.lbl自由名４ = New System.Windows.Forms.Label()
        Me.lbl自由名３ = New System.Windows.Forms.Label()
        Me.lbl自由名２ = New System.Windows.Forms.Label()
        Me.lbl自由名１ = New System.Windows.Forms.Label()
        Me.lbl地区名 = New System.Windows.Forms.Label()
        Me.lbl結婚コメント = New System.Windows.Forms.Label()
        Me.FreeTextBox6 = New NnsTextBox.NnsTextBox()
        Me.FreeLabel6 = New System.Windows.Forms.Label()
        Me.FreeTextBox5 = New NnsTextBox.NnsTextBox()
        Me.FreeLabel5 = New System.Windows.Forms.Label()
        Me.FreeTextBox4 = New NnsTextBox.NnsTextBox()
        Me.FreeLabel4 = New System.Windows.Forms.Label()
        Me.FreeTextBox3 = New NnsTextBox.NnsTextBox()
        Me.lbl自由３ = New System.Windows.Forms.Label()
        Me.txt自由２ = New NnsTextBox.NnsTextBox()
        Me.lbl自由２ = New System.Windows.Forms.Label()
        Me.txt顧客名属性 = New NnsTextBox.NnsTextBox()
        Me.txt自由１ = New NnsTextBox.NnsTextBox()
        Me.txtランク = New NnsTextBox.NnsTextBox()
        Me.txt地区 = New NnsTextBox.NnsTextBox()
        Me.txt結婚 = New NnsTextBox.NnsTextBox()
        Me.lbl自由１ = New System.Windows.Forms.Label()
        Me.lblランク = New System.Windows.Forms.Label()
        Me.lbl地区 = New System.Windows.Forms.Label()
        Me.lbl結婚 = New System.Windows.Forms.Label()
        Me.lbl顧客名属性 = New System.Windows.Forms.Label()
        Me.tab売掛 = New System.Windows.Forms.TabPage()
        Me.TXTULASTDATE = New NnsTextBox.NnsTextBox()
        Me.lblULASTDATE = New System.Windows.Forms.Label()
        Me.TxtUTORICD = New NnsTextBox.NnsTextBox()
        Me.lblUTORICD = New System.Windows.Forms.Label()
        Me.txtUTENNM = New NnsTextBox.NnsTextBox()
        Me.lblUTENNM = New System.Windows.Forms.Label()
        Me.TxtUTENCD = New NnsTextBox.NnsTextBox()
        Me.lblUTENCD = New System.Windows.Forms.Label()
        Me.txtUKAINM = New NnsTextBox.NnsTextBox()
        Me.lblUKAINM = New System.Windows.Forms.Label()
        Me.TxtUKAICD = New NnsTextBox.NnsTextBox()
        Me.lblUKAICD = New System.Windows.Forms.Label()
        Me.lbl消費計算コメント = New System.Windows.Forms.Label()
        Me.txt消費計算 = New NnsTextBox.NnsTextBox()
        Me.lbl消費計算 = New System.Windows.Forms.Label()
        Me.lbl消費区分コメント = New System.Windows.Forms.Label()
        Me.txt消費区分 = New NnsTextBox.NnsTextBox()
        Me.lbl消費区分 = New System.Windows.Forms.Label()
        Me.lbl売掛親名 = New System.Windows.Forms.Label()
        Me.SiteTextBox4 = New NnsTextBox.NnsTextBox()
        Me.SiteTextBox3 = New NnsTextBox.NnsTextBox()
        Me.SiteTextBox2 = New NnsTextBox.NnsTextBox()
        Me.ClosingDayTextBox4 = New NnsTextBox.NnsTextBox()
        Me.ClosingDayTextBox3 = New NnsTextBox.NnsTextBox()
        Me.ClosingDayTextBox2 = New NnsTextBox.NnsTextBox()
        Me.TitleLabel42 = New System.Windows.Forms.Label()
        Me.TitleLabel32 = New System.Windows.Forms.Label()
        Me.TitleLabel22 = New System.Windows.Forms.Label()
        Me.TitleLabel12 = New System.Windows.Forms.Label()
        Me.TitleLabel02 = New System.Windows.Forms.Label()
        Me.SiteTextBox1 = New NnsTextBox.NnsTextBox()
        Me.lblサイト = New System.Windows.Forms.Label()
        Me.ClosingDayTextBox1 = New NnsTextBox.NnsTextBox()
        Me.lbl締日 = New System.Windows.Forms.Label()
        Me.txt限度額 = New NnsTextBox.NnsTextBox()
        Me.lbl限度額 = New System.Windows.Forms.Label()
        Me.txt得意先 = New NnsTextBox.NnsTextBox()
        Me.lbl得意先 = New System.Windows.Forms.Label()
        Me.txt売掛親コード = New NnsTextBox.NnsTextBox()
        Me.lbl売掛親コード = New System.Windows.Forms.Label()
        Me.chk売掛 = New System.Windows.Forms.CheckBox()
        Me.txt顧客名売掛 = New NnsTextBox.NnsTextBox()
        Me.lbl顧客名売掛 = New System.Windows.Forms.Label()
        Me.tabその他 = New System.Windows.Forms.TabPage()
        Me.lbl口座区分_s = New System.Windows.Forms.Label()
        Me.txt口座名義氏名 = New NnsTextBox.NnsTextBox()
        Me.lbl口座名義氏名 = New System.Windows.Forms.Label()
        Me.txt口座番号 = New NnsTextBox.NnsTextBox()
        Me.lbl口座番号 = New System.Windows.Forms.Label()
        Me.txt口座区分 = New NnsTextBox.NnsTextBox()
        Me.lbl口座区分 = New System.Windows.Forms.Label()
        Me.txt支店コード = New NnsTextBox.NnsTextBox()
        Me.lbl支店コード = New System.Windows.Forms.Label()
        Me.txt銀行コード = New NnsTextBox.NnsTextBox()
        Me.lbl銀行コード = New System.Windows.Forms.Label()
        Me.txt前回ポイント = New NnsTextBox.NnsTextBox()
        Me.lbl前回ポイント = New System.Windows.Forms.Label()
        Me.txt累計ﾎﾟｲﾝﾄ = New NnsTextBox.NnsTextBox()
        Me.lbl累計ﾎﾟｲﾝﾄ = New System.Windows.Forms.Label()
        Me.TxtPassword = New NnsTextBox.NnsTextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.TxtPID = New NnsTextBox.NnsTextBox()
        Me.lblPID = New System.Windows.Forms.Label()
        Me.lbl紹介者名 = New System.Windows.Forms.Label()
        Me.lbl担当者名 = New System.Windows.Forms.Label()
        Me.lbl売価区分名 = New System.Windows.Forms.Label()
        Me.lbl親番号名 = New System.Windows.Forms.Label()
        Me.txt担当者 = New NnsTextBox.NnsTextBox()
        Me.lbl担当者 = New System.Windows.Forms.Label()
        Me.txt紹介者 = New NnsTextBox.NnsTextBox()
        Me.txt親番号 = New NnsTextBox.NnsTextBox()
        Me.lbl紹介者 = New System.Windows.Forms.Label()
        Me.lbl親番号 = New System.Windows.Forms.Label()
        Me.txtメールアドレス１ = New NnsTextBox.NnsTextBox()
        Me.lblメールアドレス１ = New System.Windows.Forms.Label()
        Me.txtメールアドレス = New NnsTextBox.NnsTextBox()
        Me.lblメールアドレス = New System.Windows.Forms.Label()
        Me.txtFAX番号 = New NnsTextBox.NnsTextBox()
        Me.lblFAX番号 = New System.Windows.Forms.Label()
        Me.txt最終ポイント時間 = New NnsTextBox.NnsTextBox()
        Me.lbl最終ポイント時間 = New System.Windows.Forms.Label()
        Me.txt顧客名その他 = New NnsTextBox.NnsTextBox()
        Me.txt最終ﾎﾟｲﾝﾄ = New NnsTextBox.NnsTextBox()
        Me.txt最終ﾎﾟｲﾝﾄ更新日 = New NnsTextBox.NnsTextBox()
        Me.txt売価区分 = New NnsTextBox.NnsTextBox()
        Me.lbl最終ﾎﾟｲﾝﾄ = New System.Windows.Forms.Label()
        Me.lbl最終ポイント更新日 = New System.Windows.Forms.Label()
        Me.lbl売価区分 = New System.Windows.Forms.Label()
        Me.lbl顧客名その他 = New System.Windows.Forms.Label()
        Me.FrmKey = New System.Windows.Forms.GroupBox()
        Me.lbl削除日 = New System.Windows.Forms.Label()
        Me.lbl最終買上日 = New System.Windows.Forms.Label()
        Me.lbl登録日 = New System.Windows.Forms.Label()
        Me.txt削除日 = New NnsTextBox.NnsTextBox()
        Me.txt最終買上日 = New NnsTextBox.NnsTextBox()
        Me.txt登録日 = New NnsTextBox.NnsTextBox()
        Me.txt顧客コード = New NnsTextBox.NnsTextBox()
        Me.lbl顧客コード = New System.Windows.Forms.Label()
        Me.lbl処理区分 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NnsTextBox1 = New NnsTextBox.NnsTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NnsTextBox2 = New NnsTextBox.NnsTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NnsTextBox3 = New NnsTextBox.NnsTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NnsTextBox4 = New NnsTextBox.NnsTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NnsTextBox5 = New NnsTextBox.NnsTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NnsTextBox6 = New NnsTextBox.NnsTextBox()
        Me.NnsTextBox7 = New NnsTextBox.NnsTextBox()
        Me.NnsTextBox8 = New NnsTextBox.NnsTextBox()
        Me.NnsTextBox9 = New NnsTextBox.NnsTextBox()
        Me.NnsTextBox10 = New NnsTextBox.NnsTextBox()
        Me.NnsTextBox11 = New NnsTextBox.NnsTextBox()
        Me.NnsTextBox12 = New NnsTextBox.NnsTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblMemo1 = New System.Windows.Forms.Label()
        Me.Tab顧客.SuspendLayout()
        Me.tabメイン.SuspendLayout()
        Me.tab属性.SuspendLayout()
        Me.tab売掛.SuspendLayout()
        Me.tabその他.SuspendLayout()
        Me.FrmKey.SuspendLayout()
        Me.SuspendLayout()
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'Tab顧客
        '
        Me.Tab顧客.Controls.Add(Me.tabメイン)
        Me.Tab顧客.Controls.Add(Me.tab属性)
        Me.Tab顧客.Controls.Add(Me.tab売掛)
        Me.Tab顧客.Controls.Add(Me.tabその他)
        Me.Tab顧客.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab顧客.ItemSize = New System.Drawing.Size(252, 24)
        Me.Tab顧客.Location = New System.Drawing.Point(0, 168)
        Me.Tab顧客.Name = "Tab顧客"
        Me.Tab顧客.SelectedIndex = 0
        Me.Tab顧客.Size = New System.Drawing.Size(1012, 452)
        Me.Tab顧客.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab顧客.TabIndex = 0
        Me.Tab顧客.TabStop = False
        '
        'tabメイン
        '
        Me.tabメイン.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabメイン.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabメイン.Controls.Add(Me.lbl携帯区分_コメント)
        Me.tabメイン.Controls.Add(Me.txtKEITAI_TYPE)
        Me.tabメイン.Controls.Add(Me.lbl携帯区分)
        Me.tabメイン.Controls.Add(Me.txt備考2)
        Me.tabメイン.Controls.Add(Me.lbl備考2)
        Me.tabメイン.Controls.Add(Me.lbl顧客区分名)
        Me.tabメイン.Controls.Add(Me.lblKEI_REN_ｺﾒﾝﾄ)
        Me.tabメイン.Controls.Add(Me.TxtKEI_REN)
        Me.tabメイン.Controls.Add(Me.lblTel_REN_ｺﾒﾝﾄ)
        Me.tabメイン.Controls.Add(Me.TxtTEL_REN)
        Me.tabメイン.Controls.Add(Me.lblKEI_REN)
        Me.tabメイン.Controls.Add(Me.lblTEL_REN)
        Me.tabメイン.Controls.Add(Me.txtNBRITU)
        Me.tabメイン.Controls.Add(Me.lblNBRITU)
        Me.tabメイン.Controls.Add(Me.txtKFLG)
        Me.tabメイン.Controls.Add(Me.lblKFLG)
        Me.tabメイン.Controls.Add(Me.lbl履歴名前)
        Me.tabメイン.Controls.Add(Me.lblDMコメント)
        Me.tabメイン.Controls.Add(Me.txtDM)
        Me.tabメイン.Controls.Add(Me.lblDM)
        Me.tabメイン.Controls.Add(Me.lbl性別コメント)
        Me.tabメイン.Controls.Add(Me.txt性別)
        Me.tabメイン.Controls.Add(Me.txt生年月日)
        Me.tabメイン.Controls.Add(Me.lbl性別)
        Me.tabメイン.Controls.Add(Me.lbl生年月日)
        Me.tabメイン.Controls.Add(Me.txt備考)
        Me.tabメイン.Controls.Add(Me.lbl備考)
        Me.tabメイン.Controls.Add(Me.txt有効日)
        Me.tabメイン.Controls.Add(Me.lbl有効日)
        Me.tabメイン.Controls.Add(Me.lbl加入店名)
        Me.tabメイン.Controls.Add(Me.chkメール送付)
        Me.tabメイン.Controls.Add(Me.chk買上履歴集計)
        Me.tabメイン.Controls.Add(Me.lbl住所３)
        Me.tabメイン.Controls.Add(Me.txt住所３)
        Me.tabメイン.Controls.Add(Me.lbl住所２)
        Me.tabメイン.Controls.Add(Me.txt入会日)
        Me.tabメイン.Controls.Add(Me.txt加入店)
        Me.tabメイン.Controls.Add(Me.txt住所２)
        Me.tabメイン.Controls.Add(Me.txt住所１)
        Me.tabメイン.Controls.Add(Me.txt郵便番号)
        Me.tabメイン.Controls.Add(Me.txt携帯番号)
        Me.tabメイン.Controls.Add(Me.txt電話番号)
        Me.tabメイン.Controls.Add(Me.txtカナ名)
        Me.tabメイン.Controls.Add(Me.txt顧客名2)
        Me.tabメイン.Controls.Add(Me.txt顧客名)
        Me.tabメイン.Controls.Add(Me.txt履歴コード)
        Me.tabメイン.Controls.Add(Me.lbl入会日)
        Me.tabメイン.Controls.Add(Me.lbl加入店)
        Me.tabメイン.Controls.Add(Me.lbl郵便番号)
        Me.tabメイン.Controls.Add(Me.lbl住所１)
        Me.tabメイン.Controls.Add(Me.lbl携帯番号)
        Me.tabメイン.Controls.Add(Me.lbl電話番号)
        Me.tabメイン.Controls.Add(Me.lbl顧客名2)
        Me.tabメイン.Controls.Add(Me.lblカナ名)
        Me.tabメイン.Controls.Add(Me.lbl顧客名)
        Me.tabメイン.Controls.Add(Me.lbl履歴コード)
        Me.tabメイン.Location = New System.Drawing.Point(4, 28)
        Me.tabメイン.Name = "tabメイン"
        Me.tabメイン.Padding = New System.Windows.Forms.Padding(3)
        Me.tabメイン.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tabメイン.Size = New System.Drawing.Size(1004, 420)
        Me.tabメイン.TabIndex = 0
        Me.tabメイン.Tag = ""
        Me.tabメイン.Text = "　"
        Me.tabメイン.UseVisualStyleBackColor = True
        '
        'lbl携帯区分_コメント
        '
        Me.lbl携帯区分_コメント.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl携帯区分_コメント.ForeColor = System.Drawing.Color.Blue
        Me.lbl携帯区分_コメント.Location = New System.Drawing.Point(197, 264)
        Me.lbl携帯区分_コメント.Name = "lbl携帯区分_コメント"
        Me.lbl携帯区分_コメント.Size = New System.Drawing.Size(150, 20)
        Me.lbl携帯区分_コメント.TabIndex = 123
        Me.lbl携帯区分_コメント.Text = "0:スマホ　1:ガラケー"
        Me.lbl携帯区分_コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl携帯区分_コメント.Visible = False
        '
        'txtKEITAI_TYPE
        '
        Me.txtKEITAI_TYPE.AcceptsReturn = True
        Me.txtKEITAI_TYPE.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtKEITAI_TYPE.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKEITAI_TYPE.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKEITAI_TYPE.Location = New System.Drawing.Point(170, 263)
        Me.txtKEITAI_TYPE.MaxLength = 1
        Me.txtKEITAI_TYPE.Name = "txtKEITAI_TYPE"
        Me.txtKEITAI_TYPE.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txtKEITAI_TYPE.NnsDecimal = 0
        Me.txtKEITAI_TYPE.NnsDefault = ""
        Me.txtKEITAI_TYPE.NnsErrValue = False
        Me.txtKEITAI_TYPE.NnsExitCheck = True
        Me.txtKEITAI_TYPE.NnsFormat = "0"
        Me.txtKEITAI_TYPE.NnsMaxByte = 1
        Me.txtKEITAI_TYPE.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtKEITAI_TYPE.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKEITAI_TYPE.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtKEITAI_TYPE.NnsMsg = "入力は 0:スマホ　1:ガラケー　です。"
        Me.txtKEITAI_TYPE.NnsNextFocus = False
        Me.txtKEITAI_TYPE.NnsOnlyChar = ""
        Me.txtKEITAI_TYPE.NnsSelAll = True
        Me.txtKEITAI_TYPE.Nnsﾏｲﾅｽ = False
        Me.txtKEITAI_TYPE.Size = New System.Drawing.Size(21, 22)
        Me.txtKEITAI_TYPE.TabIndex = 122
        Me.txtKEITAI_TYPE.Tag = "28"
        Me.txtKEITAI_TYPE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKEITAI_TYPE.Visible = False
        '
        'lbl携帯区分
        '
        Me.lbl携帯区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl携帯区分.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl携帯区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl携帯区分.Location = New System.Drawing.Point(10, 263)
        Me.lbl携帯区分.Name = "lbl携帯区分"
        Me.lbl携帯区分.Size = New System.Drawing.Size(160, 22)
        Me.lbl携帯区分.TabIndex = 121
        Me.lbl携帯区分.Text = "携帯区分 :"
        Me.lbl携帯区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl携帯区分.Visible = False
        '
        'txt備考2
        '
        Me.txt備考2.AcceptsReturn = True
        Me.txt備考2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt備考2.HideSelection = False
        Me.txt備考2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt備考2.Location = New System.Drawing.Point(170, 316)
        Me.txt備考2.MaxLength = 220
        Me.txt備考2.Multiline = True
        Me.txt備考2.Name = "txt備考2"
        Me.txt備考2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txt備考2.NnsDecimal = 0
        Me.txt備考2.NnsDefault = ""
        Me.txt備考2.NnsErrValue = False
        Me.txt備考2.NnsExitCheck = True
        Me.txt備考2.NnsFormat = ""
        Me.txt備考2.NnsMaxByte = 220
        Me.txt備考2.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt備考2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt備考2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.POSCHAR
        Me.txt備考2.NnsMsg = "入力は半角220文字以内です。"
        Me.txt備考2.NnsNextFocus = False
        Me.txt備考2.NnsOnlyChar = ""
        Me.txt備考2.NnsSelAll = True
        Me.txt備考2.Nnsﾏｲﾅｽ = False
        Me.txt備考2.Size = New System.Drawing.Size(812, 56)
        Me.txt備考2.TabIndex = 120
        Me.txt備考2.Tag = "56"
        Me.txt備考2.Text = resources.GetString("txt備考2.Text")
        Me.txt備考2.Visible = False
        '
        'lbl備考2
        '
        Me.lbl備考2.BackColor = System.Drawing.Color.Transparent
        Me.lbl備考2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl備考2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl備考2.Location = New System.Drawing.Point(10, 316)
        Me.lbl備考2.Name = "lbl備考2"
        Me.lbl備考2.Size = New System.Drawing.Size(160, 22)
        Me.lbl備考2.TabIndex = 119
        Me.lbl備考2.Text = "備考 :"
        Me.lbl備考2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl備考2.Visible = False
        '
        'lbl顧客区分名
        '
        Me.lbl顧客区分名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl顧客区分名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客区分名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客区分名.Location = New System.Drawing.Point(765, 216)
        Me.lbl顧客区分名.Name = "lbl顧客区分名"
        Me.lbl顧客区分名.Size = New System.Drawing.Size(144, 20)
        Me.lbl顧客区分名.TabIndex = 118
        Me.lbl顧客区分名.Text = "顧客区分名"
        Me.lbl顧客区分名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl顧客区分名.Visible = False
        '
        'lblKEI_REN_ｺﾒﾝﾄ
        '
        Me.lblKEI_REN_ｺﾒﾝﾄ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKEI_REN_ｺﾒﾝﾄ.ForeColor = System.Drawing.Color.Blue
        Me.lblKEI_REN_ｺﾒﾝﾄ.Location = New System.Drawing.Point(376, 134)
        Me.lblKEI_REN_ｺﾒﾝﾄ.Name = "lblKEI_REN_ｺﾒﾝﾄ"
        Me.lblKEI_REN_ｺﾒﾝﾄ.Size = New System.Drawing.Size(150, 20)
        Me.lblKEI_REN_ｺﾒﾝﾄ.TabIndex = 117
        Me.lblKEI_REN_ｺﾒﾝﾄ.Text = "0:可　1:不可　9:不明"
        Me.lblKEI_REN_ｺﾒﾝﾄ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKEI_REN_ｺﾒﾝﾄ.Visible = False
        '
        'TxtKEI_REN
        '
        Me.TxtKEI_REN.AcceptsReturn = True
        Me.TxtKEI_REN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEI_REN.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEI_REN.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEI_REN.Location = New System.Drawing.Point(347, 133)
        Me.TxtKEI_REN.MaxLength = 1
        Me.TxtKEI_REN.Name = "TxtKEI_REN"
        Me.TxtKEI_REN.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.TxtKEI_REN.NnsDecimal = 0
        Me.TxtKEI_REN.NnsDefault = ""
        Me.TxtKEI_REN.NnsErrValue = False
        Me.TxtKEI_REN.NnsExitCheck = True
        Me.TxtKEI_REN.NnsFormat = "0"
        Me.TxtKEI_REN.NnsMaxByte = 1
        Me.TxtKEI_REN.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEI_REN.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEI_REN.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.TxtKEI_REN.NnsMsg = "入力は 0:可　1:不可　9:不明　です。"
        Me.TxtKEI_REN.NnsNextFocus = False
        Me.TxtKEI_REN.NnsOnlyChar = ""
        Me.TxtKEI_REN.NnsSelAll = True
        Me.TxtKEI_REN.Nnsﾏｲﾅｽ = False
        Me.TxtKEI_REN.Size = New System.Drawing.Size(21, 22)
        Me.TxtKEI_REN.TabIndex = 116
        Me.TxtKEI_REN.Tag = "28"
        Me.TxtKEI_REN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKEI_REN.Visible = False
        '
        'lblTel_REN_ｺﾒﾝﾄ
        '
        Me.lblTel_REN_ｺﾒﾝﾄ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTel_REN_ｺﾒﾝﾄ.ForeColor = System.Drawing.Color.Blue
        Me.lblTel_REN_ｺﾒﾝﾄ.Location = New System.Drawing.Point(376, 112)
        Me.lblTel_REN_ｺﾒﾝﾄ.Name = "lblTel_REN_ｺﾒﾝﾄ"
        Me.lblTel_REN_ｺﾒﾝﾄ.Size = New System.Drawing.Size(150, 20)
        Me.lblTel_REN_ｺﾒﾝﾄ.TabIndex = 115
        Me.lblTel_REN_ｺﾒﾝﾄ.Text = "0:可　1:不可　9:不明"
        Me.lblTel_REN_ｺﾒﾝﾄ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTel_REN_ｺﾒﾝﾄ.Visible = False
        '
        'TxtTEL_REN
        '
        Me.TxtTEL_REN.AcceptsReturn = True
        Me.TxtTEL_REN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtTEL_REN.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtTEL_REN.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtTEL_REN.Location = New System.Drawing.Point(347, 111)
        Me.TxtTEL_REN.MaxLength = 1
        Me.TxtTEL_REN.Name = "TxtTEL_REN"
        Me.TxtTEL_REN.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.TxtTEL_REN.NnsDecimal = 0
        Me.TxtTEL_REN.NnsDefault = ""
        Me.TxtTEL_REN.NnsErrValue = False
        Me.TxtTEL_REN.NnsExitCheck = True
        Me.TxtTEL_REN.NnsFormat = "0"
        Me.TxtTEL_REN.NnsMaxByte = 1
        Me.TxtTEL_REN.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtTEL_REN.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtTEL_REN.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.TxtTEL_REN.NnsMsg = "入力は 0:可　1:不可　9:不明　です。"
        Me.TxtTEL_REN.NnsNextFocus = False
        Me.TxtTEL_REN.NnsOnlyChar = ""
        Me.TxtTEL_REN.NnsSelAll = True
        Me.TxtTEL_REN.Nnsﾏｲﾅｽ = False
        Me.TxtTEL_REN.Size = New System.Drawing.Size(21, 22)
        Me.TxtTEL_REN.TabIndex = 114
        Me.TxtTEL_REN.Tag = "28"
        Me.TxtTEL_REN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtTEL_REN.Visible = False
        '
        'lblKEI_REN
        '
        Me.lblKEI_REN.BackColor = System.Drawing.Color.Transparent
        Me.lblKEI_REN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKEI_REN.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKEI_REN.Location = New System.Drawing.Point(296, 134)
        Me.lblKEI_REN.Name = "lblKEI_REN"
        Me.lblKEI_REN.Size = New System.Drawing.Size(57, 22)
        Me.lblKEI_REN.TabIndex = 113
        Me.lblKEI_REN.Text = "携帯番号 :"
        Me.lblKEI_REN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKEI_REN.Visible = False
        '
        'lblTEL_REN
        '
        Me.lblTEL_REN.BackColor = System.Drawing.Color.Transparent
        Me.lblTEL_REN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTEL_REN.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTEL_REN.Location = New System.Drawing.Point(296, 112)
        Me.lblTEL_REN.Name = "lblTEL_REN"
        Me.lblTEL_REN.Size = New System.Drawing.Size(57, 22)
        Me.lblTEL_REN.TabIndex = 112
        Me.lblTEL_REN.Text = "電話番号 :"
        Me.lblTEL_REN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTEL_REN.Visible = False
        '
        'txtNBRITU
        '
        Me.txtNBRITU.AcceptsReturn = True
        Me.txtNBRITU.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtNBRITU.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNBRITU.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNBRITU.Location = New System.Drawing.Point(738, 237)
        Me.txtNBRITU.MaxLength = 3
        Me.txtNBRITU.Name = "txtNBRITU"
        Me.txtNBRITU.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txtNBRITU.NnsDecimal = 0
        Me.txtNBRITU.NnsDefault = ""
        Me.txtNBRITU.NnsErrValue = False
        Me.txtNBRITU.NnsExitCheck = True
        Me.txtNBRITU.NnsFormat = "0"
        Me.txtNBRITU.NnsMaxByte = 3
        Me.txtNBRITU.NnsMaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtNBRITU.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNBRITU.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtNBRITU.NnsMsg = "入力は 0-100です。"
        Me.txtNBRITU.NnsNextFocus = False
        Me.txtNBRITU.NnsOnlyChar = ""
        Me.txtNBRITU.NnsSelAll = True
        Me.txtNBRITU.Nnsﾏｲﾅｽ = False
        Me.txtNBRITU.Size = New System.Drawing.Size(34, 22)
        Me.txtNBRITU.TabIndex = 110
        Me.txtNBRITU.Tag = "64"
        Me.txtNBRITU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNBRITU.Visible = False
        '
        'lblNBRITU
        '
        Me.lblNBRITU.BackColor = System.Drawing.Color.Transparent
        Me.lblNBRITU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNBRITU.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNBRITU.Location = New System.Drawing.Point(580, 238)
        Me.lblNBRITU.Name = "lblNBRITU"
        Me.lblNBRITU.Size = New System.Drawing.Size(160, 22)
        Me.lblNBRITU.TabIndex = 111
        Me.lblNBRITU.Text = "売上値引率 :"
        Me.lblNBRITU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNBRITU.Visible = False
        '
        'txtKFLG
        '
        Me.txtKFLG.AcceptsReturn = True
        Me.txtKFLG.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtKFLG.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKFLG.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKFLG.Location = New System.Drawing.Point(738, 215)
        Me.txtKFLG.MaxLength = 1
        Me.txtKFLG.Name = "txtKFLG"
        Me.txtKFLG.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txtKFLG.NnsDecimal = 0
        Me.txtKFLG.NnsDefault = ""
        Me.txtKFLG.NnsErrValue = False
        Me.txtKFLG.NnsExitCheck = True
        Me.txtKFLG.NnsFormat = "0"
        Me.txtKFLG.NnsMaxByte = 1
        Me.txtKFLG.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtKFLG.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKFLG.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtKFLG.NnsMsg = "入力は 0-9です。"
        Me.txtKFLG.NnsNextFocus = False
        Me.txtKFLG.NnsOnlyChar = ""
        Me.txtKFLG.NnsSelAll = True
        Me.txtKFLG.Nnsﾏｲﾅｽ = False
        Me.txtKFLG.Size = New System.Drawing.Size(21, 22)
        Me.txtKFLG.TabIndex = 108
        Me.txtKFLG.Tag = "63"
        Me.txtKFLG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKFLG.Visible = False
        '
        'lblKFLG
        '
        Me.lblKFLG.BackColor = System.Drawing.Color.Transparent
        Me.lblKFLG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKFLG.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKFLG.Location = New System.Drawing.Point(580, 216)
        Me.lblKFLG.Name = "lblKFLG"
        Me.lblKFLG.Size = New System.Drawing.Size(160, 22)
        Me.lblKFLG.TabIndex = 109
        Me.lblKFLG.Text = "顧客区分 :"
        Me.lblKFLG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKFLG.Visible = False
        '
        'lbl履歴名前
        '
        Me.lbl履歴名前.AutoEllipsis = True
        Me.lbl履歴名前.BackColor = System.Drawing.Color.Transparent
        Me.lbl履歴名前.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl履歴名前.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl履歴名前.Location = New System.Drawing.Point(290, 10)
        Me.lbl履歴名前.Name = "lbl履歴名前"
        Me.lbl履歴名前.Size = New System.Drawing.Size(280, 22)
        Me.lbl履歴名前.TabIndex = 107
        Me.lbl履歴名前.Text = "履歴名前"
        Me.lbl履歴名前.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl履歴名前.Visible = False
        '
        'lblDMコメント
        '
        Me.lblDMコメント.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDMコメント.ForeColor = System.Drawing.Color.Blue
        Me.lblDMコメント.Location = New System.Drawing.Point(770, 194)
        Me.lblDMコメント.Name = "lblDMコメント"
        Me.lblDMコメント.Size = New System.Drawing.Size(171, 20)
        Me.lblDMコメント.TabIndex = 106
        Me.lblDMコメント.Text = "0:送付,1:しない,2:エラー"
        Me.lblDMコメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDMコメント.Visible = False
        '
        'txtDM
        '
        Me.txtDM.AcceptsReturn = True
        Me.txtDM.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtDM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDM.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtDM.Location = New System.Drawing.Point(738, 193)
        Me.txtDM.MaxLength = 1
        Me.txtDM.Name = "txtDM"
        Me.txtDM.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txtDM.NnsDecimal = 0
        Me.txtDM.NnsDefault = ""
        Me.txtDM.NnsErrValue = False
        Me.txtDM.NnsExitCheck = True
        Me.txtDM.NnsFormat = "0"
        Me.txtDM.NnsMaxByte = 1
        Me.txtDM.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtDM.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDM.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtDM.NnsMsg = "入力は 0:送付,1:しない,2:エラー  です。"
        Me.txtDM.NnsNextFocus = False
        Me.txtDM.NnsOnlyChar = ""
        Me.txtDM.NnsSelAll = True
        Me.txtDM.Nnsﾏｲﾅｽ = False
        Me.txtDM.Size = New System.Drawing.Size(21, 22)
        Me.txtDM.TabIndex = 104
        Me.txtDM.Tag = "24"
        Me.txtDM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDM.Visible = False
        '
        'lblDM
        '
        Me.lblDM.BackColor = System.Drawing.Color.Transparent
        Me.lblDM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDM.Location = New System.Drawing.Point(580, 194)
        Me.lblDM.Name = "lblDM"
        Me.lblDM.Size = New System.Drawing.Size(160, 22)
        Me.lblDM.TabIndex = 105
        Me.lblDM.Text = "ＤＭフラグ :"
        Me.lblDM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDM.Visible = False
        '
        'lbl性別コメント
        '
        Me.lbl性別コメント.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl性別コメント.ForeColor = System.Drawing.Color.Blue
        Me.lbl性別コメント.Location = New System.Drawing.Point(770, 172)
        Me.lbl性別コメント.Name = "lbl性別コメント"
        Me.lbl性別コメント.Size = New System.Drawing.Size(171, 20)
        Me.lbl性別コメント.TabIndex = 103
        Me.lbl性別コメント.Text = "0:不明,1:女性,2:男性"
        Me.lbl性別コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl性別コメント.Visible = False
        '
        'txt性別
        '
        Me.txt性別.AcceptsReturn = True
        Me.txt性別.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt性別.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt性別.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt性別.Location = New System.Drawing.Point(738, 171)
        Me.txt性別.MaxLength = 1
        Me.txt性別.Name = "txt性別"
        Me.txt性別.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txt性別.NnsDecimal = 0
        Me.txt性別.NnsDefault = ""
        Me.txt性別.NnsErrValue = False
        Me.txt性別.NnsExitCheck = True
        Me.txt性別.NnsFormat = "0"
        Me.txt性別.NnsMaxByte = 1
        Me.txt性別.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txt性別.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt性別.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txt性別.NnsMsg = "入力は 0:不明 1:女性 2:男性 です。"
        Me.txt性別.NnsNextFocus = False
        Me.txt性別.NnsOnlyChar = ""
        Me.txt性別.NnsSelAll = True
        Me.txt性別.Nnsﾏｲﾅｽ = False
        Me.txt性別.Size = New System.Drawing.Size(21, 22)
        Me.txt性別.TabIndex = 100
        Me.txt性別.Tag = "28"
        Me.txt性別.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt性別.Visible = False
        '
        'txt生年月日
        '
        Me.txt生年月日.AcceptsReturn = True
        Me.txt生年月日.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt生年月日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt生年月日.HideSelection = False
        Me.txt生年月日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt生年月日.Location = New System.Drawing.Point(738, 149)
        Me.txt生年月日.MaxLength = 10
        Me.txt生年月日.Name = "txt生年月日"
        Me.txt生年月日.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txt生年月日.NnsDecimal = 0
        Me.txt生年月日.NnsDefault = ""
        Me.txt生年月日.NnsErrValue = False
        Me.txt生年月日.NnsExitCheck = True
        Me.txt生年月日.NnsFormat = "0000/00/00"
        Me.txt生年月日.NnsMaxByte = 10
        Me.txt生年月日.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt生年月日.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt生年月日.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DATE
        Me.txt生年月日.NnsMsg = "入力は日付です。"
        Me.txt生年月日.NnsNextFocus = False
        Me.txt生年月日.NnsOnlyChar = ""
        Me.txt生年月日.NnsSelAll = True
        Me.txt生年月日.Nnsﾏｲﾅｽ = False
        Me.txt生年月日.Size = New System.Drawing.Size(90, 22)
        Me.txt生年月日.TabIndex = 99
        Me.txt生年月日.Tag = "27"
        Me.txt生年月日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt生年月日.Visible = False
        '
        'lbl性別
        '
        Me.lbl性別.BackColor = System.Drawing.Color.Transparent
        Me.lbl性別.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl性別.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl性別.Location = New System.Drawing.Point(580, 172)
        Me.lbl性別.Name = "lbl性別"
        Me.lbl性別.Size = New System.Drawing.Size(160, 22)
        Me.lbl性別.TabIndex = 102
        Me.lbl性別.Text = "性別 :"
        Me.lbl性別.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl性別.Visible = False
        '
        'lbl生年月日
        '
        Me.lbl生年月日.BackColor = System.Drawing.Color.Transparent
        Me.lbl生年月日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl生年月日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl生年月日.Location = New System.Drawing.Point(580, 150)
        Me.lbl生年月日.Name = "lbl生年月日"
        Me.lbl生年月日.Size = New System.Drawing.Size(160, 22)
        Me.lbl生年月日.TabIndex = 101
        Me.lbl生年月日.Text = "生年月日 :"
        Me.lbl生年月日.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl生年月日.Visible = False
        '
        'txt備考
        '
        Me.txt備考.AcceptsReturn = True
        Me.txt備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt備考.HideSelection = False
        Me.txt備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt備考.Location = New System.Drawing.Point(170, 288)
        Me.txt備考.MaxLength = 60
        Me.txt備考.Name = "txt備考"
        Me.txt備考.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txt備考.NnsDecimal = 0
        Me.txt備考.NnsDefault = ""
        Me.txt備考.NnsErrValue = False
        Me.txt備考.NnsExitCheck = True
        Me.txt備考.NnsFormat = ""
        Me.txt備考.NnsMaxByte = 60
        Me.txt備考.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt備考.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt備考.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.POSCHAR
        Me.txt備考.NnsMsg = "入力は半角60文字以内です。"
        Me.txt備考.NnsNextFocus = False
        Me.txt備考.NnsOnlyChar = ""
        Me.txt備考.NnsSelAll = True
        Me.txt備考.Nnsﾏｲﾅｽ = False
        Me.txt備考.Size = New System.Drawing.Size(500, 22)
        Me.txt備考.TabIndex = 98
        Me.txt備考.Tag = "56"
        Me.txt備考.Visible = False
        '
        'lbl備考
        '
        Me.lbl備考.BackColor = System.Drawing.Color.Transparent
        Me.lbl備考.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl備考.Location = New System.Drawing.Point(10, 288)
        Me.lbl備考.Name = "lbl備考"
        Me.lbl備考.Size = New System.Drawing.Size(160, 22)
        Me.lbl備考.TabIndex = 97
        Me.lbl備考.Text = "備考 :"
        Me.lbl備考.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl備考.Visible = False
        '
        'txt有効日
        '
        Me.txt有効日.AcceptsReturn = True
        Me.txt有効日.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt有効日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt有効日.HideSelection = False
        Me.txt有効日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt有効日.Location = New System.Drawing.Point(738, 53)
        Me.txt有効日.MaxLength = 10
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class

End Namespace
