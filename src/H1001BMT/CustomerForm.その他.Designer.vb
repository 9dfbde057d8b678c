Namespace H1001BMT
Partial Class CustomerForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'lbl口座区分
        '
        Me.lbl口座区分.Location = New System.Drawing.Point(550, 234)
        Me.lbl口座区分.Name = "lbl口座区分"
        Me.lbl口座区分.Size = New System.Drawing.Size(160, 22)
        Me.lbl口座区分.TabIndex = 122
        Me.lbl口座区分.Text = "sitenn "
        Me.lbl口座区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl口座区分.Visible = False
        '
        'txt支店コード
        '
        Me.txt支店コード.AcceptsReturn = True
        Me.txt支店コード.AcceptsTab = True
        Me.txt支店コード.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt支店コード.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt支店コード.HideSelection = False
        Me.txt支店コード.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt支店コード.Location = New System.Drawing.Point(710, 212)
        Me.txt支店コード.MaxLength = 5
        Me.txt支店コード.Name = "txt支店コード"
        Me.txt支店コード.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt支店コード.NnsDecimal = 0
        Me.txt支店コード.NnsDefault = ""
        Me.txt支店コード.NnsErrValue = False
        Me.txt支店コード.NnsExitCheck = True
        Me.txt支店コード.NnsFormat = "0"
        Me.txt支店コード.NnsMaxByte = 5
        Me.txt支店コード.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt支店コード.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt支店コード.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt支店コード.NnsMsg = ""
        Me.txt支店コード.NnsNextFocus = False
        Me.txt支店コード.NnsOnlyChar = ""
        Me.txt支店コード.NnsSelAll = True
        Me.txt支店コード.Nnsﾏｲﾅｽ = False
        Me.txt支店コード.Size = New System.Drawing.Size(52, 22)
        Me.txt支店コード.TabIndex = 121
        Me.txt支店コード.Tag = "67"
        Me.txt支店コード.Text = " "
        Me.txt支店コード.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt支店コード.Visible = False
        '
        'lbl支店コード
        '
        Me.lbl支店コード.BackColor = System.Drawing.Color.Transparent
        Me.lbl支店コード.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl支店コード.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl支店コード.Location = New System.Drawing.Point(550, 212)
        Me.lbl支店コード.Name = "lbl支店コード"
        Me.lbl支店コード.Size = New System.Drawing.Size(160, 22)
        Me.lbl支店コード.TabIndex = 120
        Me.lbl支店コード.Text = "sitenn "
        Me.lbl支店コード.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl支店コード.Visible = False
        '
        'txt銀行コード
        '
        Me.txt銀行コード.AcceptsReturn = True
        Me.txt銀行コード.AcceptsTab = True
        Me.txt銀行コード.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt銀行コード.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt銀行コード.HideSelection = False
        Me.txt銀行コード.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt銀行コード.Location = New System.Drawing.Point(710, 190)
        Me.txt銀行コード.MaxLength = 5
        Me.txt銀行コード.Name = "txt銀行コード"
        Me.txt銀行コード.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt銀行コード.NnsDecimal = 0
        Me.txt銀行コード.NnsDefault = ""
        Me.txt銀行コード.NnsErrValue = False
        Me.txt銀行コード.NnsExitCheck = True
        Me.txt銀行コード.NnsFormat = "0"
        Me.txt銀行コード.NnsMaxByte = 5
        Me.txt銀行コード.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt銀行コード.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt銀行コード.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt銀行コード.NnsMsg = ""
        Me.txt銀行コード.NnsNextFocus = False
        Me.txt銀行コード.NnsOnlyChar = ""
        Me.txt銀行コード.NnsSelAll = True
        Me.txt銀行コード.Nnsﾏｲﾅｽ = False
        Me.txt銀行コード.Size = New System.Drawing.Size(52, 22)
        Me.txt銀行コード.TabIndex = 119
        Me.txt銀行コード.Tag = "66"
        Me.txt銀行コード.Text = " "
        Me.txt銀行コード.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt銀行コード.Visible = False
        '
        'lbl銀行コード
        '
        Me.lbl銀行コード.BackColor = System.Drawing.Color.Transparent
        Me.lbl銀行コード.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl銀行コード.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl銀行コード.Location = New System.Drawing.Point(550, 190)
        Me.lbl銀行コード.Name = "lbl銀行コード"
        Me.lbl銀行コード.Size = New System.Drawing.Size(160, 22)
        Me.lbl銀行コード.TabIndex = 118
        Me.lbl銀行コード.Text = "銀行"
        Me.lbl銀行コード.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl銀行コード.Visible = False
        '
        'txt前回ポイント
        '
        Me.txt前回ポイント.AcceptsReturn = True
        Me.txt前回ポイント.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt前回ポイント.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt前回ポイント.HideSelection = False
        Me.txt前回ポイント.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt前回ポイント.Location = New System.Drawing.Point(190, 160)
        Me.txt前回ポイント.MaxLength = 11
        Me.txt前回ポイント.Name = "txt前回ポイント"
        Me.txt前回ポイント.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt前回ポイント.NnsDecimal = 0
        Me.txt前回ポイント.NnsDefault = ""
        Me.txt前回ポイント.NnsErrValue = False
        Me.txt前回ポイント.NnsExitCheck = True
        Me.txt前回ポイント.NnsFormat = "#,##0"
        Me.txt前回ポイント.NnsMaxByte = 11
        Me.txt前回ポイント.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt前回ポイント.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt前回ポイント.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt前回ポイント.NnsMsg = "入力は 0-999999999 です。"
        Me.txt前回ポイント.NnsNextFocus = False
        Me.txt前回ポイント.NnsOnlyChar = ""
        Me.txt前回ポイント.NnsSelAll = True
        Me.txt前回ポイント.Nnsﾏｲﾅｽ = False
        Me.txt前回ポイント.Size = New System.Drawing.Size(100, 22)
        Me.txt前回ポイント.TabIndex = 117
        Me.txt前回ポイント.Tag = "65"
        Me.txt前回ポイント.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt前回ポイント.Visible = False
        '
        'lbl前回ポイント
        '
        Me.lbl前回ポイント.BackColor = System.Drawing.Color.Transparent
        Me.lbl前回ポイント.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl前回ポイント.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl前回ポイント.Location = New System.Drawing.Point(30, 160)
        Me.lbl前回ポイント.Name = "lbl前回ポイント"
        Me.lbl前回ポイント.Size = New System.Drawing.Size(160, 22)
        Me.lbl前回ポイント.TabIndex = 116
        Me.lbl前回ポイント.Text = "前回 :"
        Me.lbl前回ポイント.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl前回ポイント.Visible = False
        '
        'txt累計ﾎﾟｲﾝﾄ
        '
        Me.txt累計ﾎﾟｲﾝﾄ.AcceptsReturn = True
        Me.txt累計ﾎﾟｲﾝﾄ.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt累計ﾎﾟｲﾝﾄ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt累計ﾎﾟｲﾝﾄ.HideSelection = False
        Me.txt累計ﾎﾟｲﾝﾄ.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt累計ﾎﾟｲﾝﾄ.Location = New System.Drawing.Point(190, 138)
        Me.txt累計ﾎﾟｲﾝﾄ.MaxLength = 11
        Me.txt累計ﾎﾟｲﾝﾄ.Name = "txt累計ﾎﾟｲﾝﾄ"
        Me.txt累計ﾎﾟｲﾝﾄ.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt累計ﾎﾟｲﾝﾄ.NnsDecimal = 0
        Me.txt累計ﾎﾟｲﾝﾄ.NnsDefault = ""
        Me.txt累計ﾎﾟｲﾝﾄ.NnsErrValue = False
        Me.txt累計ﾎﾟｲﾝﾄ.NnsExitCheck = True
        Me.txt累計ﾎﾟｲﾝﾄ.NnsFormat = "#,##0"
        Me.txt累計ﾎﾟｲﾝﾄ.NnsMaxByte = 11
        Me.txt累計ﾎﾟｲﾝﾄ.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt累計ﾎﾟｲﾝﾄ.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt累計ﾎﾟｲﾝﾄ.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt累計ﾎﾟｲﾝﾄ.NnsMsg = "入力は 0-999999999 です。"
        Me.txt累計ﾎﾟｲﾝﾄ.NnsNextFocus = False
        Me.txt累計ﾎﾟｲﾝﾄ.NnsOnlyChar = ""
        Me.txt累計ﾎﾟｲﾝﾄ.NnsSelAll = True
        Me.txt累計ﾎﾟｲﾝﾄ.Nnsﾏｲﾅｽ = False
        Me.txt累計ﾎﾟｲﾝﾄ.Size = New System.Drawing.Size(100, 22)
        Me.txt累計ﾎﾟｲﾝﾄ.TabIndex = 113
        Me.txt累計ﾎﾟｲﾝﾄ.Tag = "62"
        Me.txt累計ﾎﾟｲﾝﾄ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt累計ﾎﾟｲﾝﾄ.Visible = False
        '
        'lbl累計ﾎﾟｲﾝﾄ
        '
        Me.lbl累計ﾎﾟｲﾝﾄ.BackColor = System.Drawing.Color.Transparent
        Me.lbl累計ﾎﾟｲﾝﾄ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl累計ﾎﾟｲﾝﾄ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl累計ﾎﾟｲﾝﾄ.Location = New System.Drawing.Point(30, 138)
        Me.lbl累計ﾎﾟｲﾝﾄ.Name = "lbl累計ﾎﾟｲﾝﾄ"
        Me.lbl累計ﾎﾟｲﾝﾄ.Size = New System.Drawing.Size(160, 22)
        Me.lbl累計ﾎﾟｲﾝﾄ.TabIndex = 112
        Me.lbl累計ﾎﾟｲﾝﾄ.Text = "累計ﾎﾟｲﾝﾄ :"
        Me.lbl累計ﾎﾟｲﾝﾄ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl累計ﾎﾟｲﾝﾄ.Visible = False
        '
        'TxtPassword
        '
        Me.TxtPassword.AcceptsReturn = True
        Me.TxtPassword.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtPassword.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtPassword.HideSelection = False
        Me.TxtPassword.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtPassword.Location = New System.Drawing.Point(190, 256)
        Me.TxtPassword.MaxLength = 10
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.TxtPassword.NnsDecimal = 0
        Me.TxtPassword.NnsDefault = ""
        Me.TxtPassword.NnsErrValue = False
        Me.TxtPassword.NnsExitCheck = True
        Me.TxtPassword.NnsFormat = ""
        Me.TxtPassword.NnsMaxByte = 10
        Me.TxtPassword.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.TxtPassword.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtPassword.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角
        Me.TxtPassword.NnsMsg = ""
        Me.TxtPassword.NnsNextFocus = False
        Me.TxtPassword.NnsOnlyChar = "1234567890abcdefghijklmnopqrstuvwxyz"
        Me.TxtPassword.NnsSelAll = True
        Me.TxtPassword.Nnsﾏｲﾅｽ = False
        Me.TxtPassword.Size = New System.Drawing.Size(90, 22)
        Me.TxtPassword.TabIndex = 111
        Me.TxtPassword.Tag = "61"
        Me.TxtPassword.Visible = False
        '
        'lblPassword
        '
        Me.lblPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblPassword.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPassword.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPassword.Location = New System.Drawing.Point(30, 256)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(160, 22)
        Me.lblPassword.TabIndex = 110
        Me.lblPassword.Text = "パスワード :"
        Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPassword.Visible = False
        '
        'TxtPID
        '
        Me.TxtPID.AcceptsReturn = True
        Me.TxtPID.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtPID.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtPID.HideSelection = False
        Me.TxtPID.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtPID.Location = New System.Drawing.Point(190, 234)
        Me.TxtPID.MaxLength = 20
        Me.TxtPID.Name = "TxtPID"
        Me.TxtPID.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.TxtPID.NnsDecimal = 0
        Me.TxtPID.NnsDefault = ""
        Me.TxtPID.NnsErrValue = False
        Me.TxtPID.NnsExitCheck = True
        Me.TxtPID.NnsFormat = ""
        Me.TxtPID.NnsMaxByte = 20
        Me.TxtPID.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.TxtPID.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtPID.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角
        Me.TxtPID.NnsMsg = ""
        Me.TxtPID.NnsNextFocus = False
        Me.TxtPID.NnsOnlyChar = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Me.TxtPID.NnsSelAll = True
        Me.TxtPID.Nnsﾏｲﾅｽ = False
        Me.TxtPID.Size = New System.Drawing.Size(175, 22)
        Me.TxtPID.TabIndex = 109
        Me.TxtPID.Tag = "60"
        Me.TxtPID.Text = " "
        Me.TxtPID.Visible = False
        '
        'lblPID
        '
        Me.lblPID.BackColor = System.Drawing.Color.Transparent
        Me.lblPID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPID.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPID.Location = New System.Drawing.Point(30, 234)
        Me.lblPID.Name = "lblPID"
        Me.lblPID.Size = New System.Drawing.Size(160, 22)
        Me.lblPID.TabIndex = 108
        Me.lblPID.Text = "ＰＩＤ :"
        Me.lblPID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPID.Visible = False
        '
        'lbl紹介者名
        '
        Me.lbl紹介者名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl紹介者名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl紹介者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl紹介者名.Location = New System.Drawing.Point(820, 94)
        Me.lbl紹介者名.Name = "lbl紹介者名"
        Me.lbl紹介者名.Size = New System.Drawing.Size(144, 20)
        Me.lbl紹介者名.TabIndex = 107
        Me.lbl紹介者名.Text = "紹介者名"
        Me.lbl紹介者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl紹介者名.Visible = False
        '
        'lbl担当者名
        '
        Me.lbl担当者名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl担当者名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者名.Location = New System.Drawing.Point(820, 72)
        Me.lbl担当者名.Name = "lbl担当者名"
        Me.lbl担当者名.Size = New System.Drawing.Size(144, 20)
        Me.lbl担当者名.TabIndex = 106
        Me.lbl担当者名.Text = "担当者名"
        Me.lbl担当者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl担当者名.Visible = False
        '
        'lbl売価区分名
        '
        Me.lbl売価区分名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl売価区分名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売価区分名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売価区分名.Location = New System.Drawing.Point(296, 50)
        Me.lbl売価区分名.Name = "lbl売価区分名"
        Me.lbl売価区分名.Size = New System.Drawing.Size(144, 20)
        Me.lbl売価区分名.TabIndex = 105
        Me.lbl売価区分名.Text = "売価区分名"
        Me.lbl売価区分名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売価区分名.Visible = False
        '
        'lbl親番号名
        '
        Me.lbl親番号名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl親番号名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl親番号名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl親番号名.Location = New System.Drawing.Point(820, 50)
        Me.lbl親番号名.Name = "lbl親番号名"
        Me.lbl親番号名.Size = New System.Drawing.Size(144, 20)
        Me.lbl親番号名.TabIndex = 105
        Me.lbl親番号名.Text = "親番号名"
        Me.lbl親番号名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl親番号名.Visible = False
        '
        'txt担当者
        '
        Me.txt担当者.AcceptsReturn = True
        Me.txt担当者.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt担当者.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当者.HideSelection = False
        Me.txt担当者.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt担当者.Location = New System.Drawing.Point(710, 72)
        Me.txt担当者.MaxLength = 7
        Me.txt担当者.Name = "txt担当者"
        Me.txt担当者.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt担当者.NnsDecimal = 0
        Me.txt担当者.NnsDefault = ""
        Me.txt担当者.NnsErrValue = False
        Me.txt担当者.NnsExitCheck = True
        Me.txt担当者.NnsFormat = "#0"
        Me.txt担当者.NnsMaxByte = 7
        Me.txt担当者.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt担当者.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt担当者.NnsMsg = "入力は 0-9999999 です。"
        Me.txt担当者.NnsNextFocus = False
        Me.txt担当者.NnsOnlyChar = ""
        Me.txt担当者.NnsSelAll = True
        Me.txt担当者.Nnsﾏｲﾅｽ = False
        Me.txt担当者.Size = New System.Drawing.Size(110, 22)
        Me.txt担当者.TabIndex = 103
        Me.txt担当者.Tag = "20"
        Me.txt担当者.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt担当者.Visible = False
        '
        'lbl担当者
        '
        Me.lbl担当者.BackColor = System.Drawing.Color.Transparent
        Me.lbl担当者.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者.Location = New System.Drawing.Point(550, 72)
        Me.lbl担当者.Name = "lbl担当者"
        Me.lbl担当者.Size = New System.Drawing.Size(160, 22)
        Me.lbl担当者.TabIndex = 104
        Me.lbl担当者.Text = "担当者 :"
        Me.lbl担当者.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl担当者.Visible = False
        '
        'txt紹介者
        '
        Me.txt紹介者.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt紹介者.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt紹介者.HideSelection = False
        Me.txt紹介者.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt紹介者.Location = New System.Drawing.Point(710, 94)
        Me.txt紹介者.MaxLength = 14
        Me.txt紹介者.Name = "txt紹介者"
        Me.txt紹介者.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt紹介者.NnsDecimal = 0
        Me.txt紹介者.NnsDefault = ""
        Me.txt紹介者.NnsErrValue = False
        Me.txt紹介者.NnsExitCheck = True
        Me.txt紹介者.NnsFormat = "#0"
        Me.txt紹介者.NnsMaxByte = 14
        Me.txt紹介者.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt紹介者.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt紹介者.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt紹介者.NnsMsg = "入力は 0-99999999999999 です。"
        Me.txt紹介者.NnsNextFocus = False
        Me.txt紹介者.NnsOnlyChar = ""
        Me.txt紹介者.NnsSelAll = True
        Me.txt紹介者.Nnsﾏｲﾅｽ = False
        Me.txt紹介者.Size = New System.Drawing.Size(110, 22)
        Me.txt紹介者.TabIndex = 102
        Me.txt紹介者.Tag = "22"
        Me.txt紹介者.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt紹介者.Visible = False
        '
        'txt親番号
        '
        Me.txt親番号.AcceptsReturn = True
        Me.txt親番号.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt親番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt親番号.HideSelection = False
        Me.txt親番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt親番号.Location = New System.Drawing.Point(710, 50)
        Me.txt親番号.MaxLength = 14
        Me.txt親番号.Name = "txt親番号"
        Me.txt親番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt親番号.NnsDecimal = 0
        Me.txt親番号.NnsDefault = ""
        Me.txt親番号.NnsErrValue = False
        Me.txt親番号.NnsExitCheck = True
        Me.txt親番号.NnsFormat = ""
        Me.txt親番号.NnsMaxByte = 14
        Me.txt親番号.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt親番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt親番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt親番号.NnsMsg = "入力は 0-99999999999999 です。"
        Me.txt親番号.NnsNextFocus = False
        Me.txt親番号.NnsOnlyChar = ""
        Me.txt親番号.NnsSelAll = True
        Me.txt親番号.Nnsﾏｲﾅｽ = False
        Me.txt親番号.Size = New System.Drawing.Size(110, 22)
        Me.txt親番号.TabIndex = 99
        Me.txt親番号.Tag = "18"
        Me.txt親番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt親番号.Visible = False
        '
        'lbl紹介者
        '
        Me.lbl紹介者.BackColor = System.Drawing.Color.Transparent
        Me.lbl紹介者.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl紹介者.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl紹介者.Location = New System.Drawing.Point(550, 94)
        Me.lbl紹介者.Name = "lbl紹介者"
        Me.lbl紹介者.Size = New System.Drawing.Size(160, 22)
        Me.lbl紹介者.TabIndex = 101
        Me.lbl紹介者.Text = "紹介者 :"
        Me.lbl紹介者.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl紹介者.Visible = False
        '
        'lbl親番号
        '
        Me.lbl親番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl親番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl親番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl親番号.Location = New System.Drawing.Point(550, 50)
        Me.lbl親番号.Name = "lbl親番号"
        Me.lbl親番号.Size = New System.Drawing.Size(160, 22)
        Me.lbl親番号.TabIndex = 100
        Me.lbl親番号.Text = "親番号 :"
        Me.lbl親番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl親番号.Visible = False
        '
        'txtメールアドレス１
        '
        Me.txtメールアドレス１.AcceptsReturn = True
        Me.txtメールアドレス１.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtメールアドレス１.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメールアドレス１.HideSelection = False
        Me.txtメールアドレス１.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtメールアドレス１.Location = New System.Drawing.Point(190, 212)
        Me.txtメールアドレス１.MaxLength = 50
        Me.txtメールアドレス１.Name = "txtメールアドレス１"
        Me.txtメールアドレス１.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txtメールアドレス１.NnsDecimal = 0
        Me.txtメールアドレス１.NnsDefault = ""
        Me.txtメールアドレス１.NnsErrValue = False
        Me.txtメールアドレス１.NnsExitCheck = True
        Me.txtメールアドレス１.NnsFormat = "\\#,##0.00"
        Me.txtメールアドレス１.NnsMaxByte = 50
        Me.txtメールアドレス１.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txtメールアドレス１.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメールアドレス１.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角
        Me.txtメールアドレス１.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txtメールアドレス１.NnsNextFocus = False
        Me.txtメールアドレス１.NnsOnlyChar = ""
        Me.txtメールアドレス１.NnsSelAll = True
        Me.txtメールアドレス１.Nnsﾏｲﾅｽ = False
        Me.txtメールアドレス１.Size = New System.Drawing.Size(360, 22)
        Me.txtメールアドレス１.TabIndex = 98
        Me.txtメールアドレス１.Tag = "13"
        Me.txtメールアドレス１.Visible = False
        '
        'lblメールアドレス１
        '
        Me.lblメールアドレス１.BackColor = System.Drawing.Color.Transparent
        Me.lblメールアドレス１.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメールアドレス１.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメールアドレス１.Location = New System.Drawing.Point(30, 212)
        Me.lblメールアドレス１.Name = "lblメールアドレス１"
        Me.lblメールアドレス１.Size = New System.Drawing.Size(160, 22)
        Me.lblメールアドレス１.TabIndex = 97
        Me.lblメールアドレス１.Text = "メールアドレス１ :"
        Me.lblメールアドレス１.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblメールアドレス１.Visible = False
        '
        'txtメールアドレス
        '
        Me.txtメールアドレス.AcceptsReturn = True
        Me.txtメールアドレス.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtメールアドレス.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメールアドレス.HideSelection = False
        Me.txtメールアドレス.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtメールアドレス.Location = New System.Drawing.Point(190, 190)
        Me.txtメールアドレス.MaxLength = 50
        Me.txtメールアドレス.Name = "txtメールアドレス"
        Me.txtメールアドレス.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txtメールアドレス.NnsDecimal = 0
        Me.txtメールアドレス.NnsDefault = ""
        Me.txtメールアドレス.NnsErrValue = False
        Me.txtメールアドレス.NnsExitCheck = True
        Me.txtメールアドレス.NnsFormat = "\\#,##0.00"
        Me.txtメールアドレス.NnsMaxByte = 50
        Me.txtメールアドレス.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txtメールアドレス.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメールアドレス.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角
        Me.txtメールアドレス.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txtメールアドレス.NnsNextFocus = False
        Me.txtメールアドレス.NnsOnlyChar = ""
        Me.txtメールアドレス.NnsSelAll = True
        Me.txtメールアドレス.Nnsﾏｲﾅｽ = False
        Me.txtメールアドレス.Size = New System.Drawing.Size(360, 22)
        Me.txtメールアドレス.TabIndex = 96
        Me.txtメールアドレス.Tag = "12"
        Me.txtメールアドレス.Visible = False
        '
        'lblメールアドレス
        '
        Me.lblメールアドレス.BackColor = System.Drawing.Color.Transparent
        Me.lblメールアドレス.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメールアドレス.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメールアドレス.Location = New System.Drawing.Point(30, 190)
        Me.lblメールアドレス.Name = "lblメールアドレス"
        Me.lblメールアドレス.Size = New System.Drawing.Size(160, 22)
        Me.lblメールアドレス.TabIndex = 95
        Me.lblメールアドレス.Text = "メールアドレス :"
        Me.lblメールアドレス.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblメールアドレス.Visible = False
        '
        'txtFAX番号
        '
        Me.txtFAX番号.AcceptsReturn = True
        Me.txtFAX番号.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtFAX番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFAX番号.HideSelection = False
        Me.txtFAX番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFAX番号.Location = New System.Drawing.Point(328, 332)
        Me.txtFAX番号.MaxLength = 15
        Me.txtFAX番号.Name = "txtFAX番号"
        Me.txtFAX番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txtFAX番号.NnsDecimal = 0
        Me.txtFAX番号.NnsDefault = ""
        Me.txtFAX番号.NnsErrValue = False
        Me.txtFAX番号.NnsExitCheck = True
        Me.txtFAX番号.NnsFormat = ""
        Me.txtFAX番号.NnsMaxByte = 15
        Me.txtFAX番号.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtFAX番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFAX番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角
        Me.txtFAX番号.NnsMsg = "入力は 0-9999 です。"
        Me.txtFAX番号.NnsNextFocus = False
        Me.txtFAX番号.NnsOnlyChar = ""
        Me.txtFAX番号.NnsSelAll = True
        Me.txtFAX番号.Nnsﾏｲﾅｽ = False
        Me.txtFAX番号.Size = New System.Drawing.Size(120, 22)
        Me.txtFAX番号.TabIndex = 62
        Me.txtFAX番号.Tag = "10"
        Me.txtFAX番号.Visible = False
        '
        'lblFAX番号
        '
        Me.lblFAX番号.BackColor = System.Drawing.Color.Transparent
        Me.lblFAX番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFAX番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFAX番号.Location = New System.Drawing.Point(162, 325)
        Me.lblFAX番号.Name = "lblFAX番号"
        Me.lblFAX番号.Size = New System.Drawing.Size(160, 22)
        Me.lblFAX番号.TabIndex = 61
        Me.lblFAX番号.Text = "FAX番号 :"
        Me.lblFAX番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblFAX番号.Visible = False
        '
        'txt最終ポイント時間
        '
        Me.txt最終ポイント時間.AcceptsReturn = True
        Me.txt最終ポイント時間.AcceptsTab = True
        Me.txt最終ポイント時間.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt最終ポイント時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt最終ポイント時間.HideSelection = False
        Me.txt最終ポイント時間.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt最終ポイント時間.Location = New System.Drawing.Point(190, 94)
        Me.txt最終ポイント時間.MaxLength = 8
        Me.txt最終ポイント時間.Name = "txt最終ポイント時間"
        Me.txt最終ポイント時間.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt最終ポイント時間.NnsDecimal = 0
        Me.txt最終ポイント時間.NnsDefault = ""
        Me.txt最終ポイント時間.NnsErrValue = False
        Me.txt最終ポイント時間.NnsExitCheck = True
        Me.txt最終ポイント時間.NnsFormat = "00:00:00"
        Me.txt最終ポイント時間.NnsMaxByte = 8
        Me.txt最終ポイント時間.NnsMaxValue = New Decimal(New Integer() {235959, 0, 0, 0})
        Me.txt最終ポイント時間.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt最終ポイント時間.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.時間
        Me.txt最終ポイント時間.NnsMsg = "入力は時間です。"
        Me.txt最終ポイント時間.NnsNextFocus = False
        Me.txt最終ポイント時間.NnsOnlyChar = ""
        Me.txt最終ポイント時間.NnsSelAll = True
        Me.txt最終ポイント時間.Nnsﾏｲﾅｽ = False
        Me.txt最終ポイント時間.Size = New System.Drawing.Size(100, 22)
        Me.txt最終ポイント時間.TabIndex = 60
        Me.txt最終ポイント時間.Tag = "58"
        Me.txt最終ポイント時間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt最終ポイント時間.Visible = False
        '
        'lbl最終ポイント時間
        '
        Me.lbl最終ポイント時間.BackColor = System.Drawing.Color.Transparent
        Me.lbl最終ポイント時間.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl最終ポイント時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl最終ポイント時間.Location = New System.Drawing.Point(30, 94)
        Me.lbl最終ポイント時間.Name = "lbl最終ポイント時間"
        Me.lbl最終ポイント時間.Size = New System.Drawing.Size(160, 22)
        Me.lbl最終ポイント時間.TabIndex = 59
        Me.lbl最終ポイント時間.Text = "最終ﾎﾟｲﾝﾄ時間 :"
        Me.lbl最終ポイント時間.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl最終ポイント時間.Visible = False
        '
        'txt顧客名その他
        '
        Me.txt顧客名その他.AcceptsReturn = True
        Me.txt顧客名その他.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt顧客名その他.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt顧客名その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客名その他.HideSelection = False
        Me.txt顧客名その他.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt顧客名その他.Location = New System.Drawing.Point(170, 10)
        Me.txt顧客名その他.MaxLength = 40
        Me.txt顧客名その他.Name = "txt顧客名その他"
        Me.txt顧客名その他.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt顧客名その他.NnsDecimal = 0
        Me.txt顧客名その他.NnsDefault = ""
        Me.txt顧客名その他.NnsErrValue = False
        Me.txt顧客名その他.NnsExitCheck = True
        Me.txt顧客名その他.NnsFormat = ""
        Me.txt顧客名その他.NnsMaxByte = 40
        Me.txt顧客名その他.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客名その他.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客名その他.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角
        Me.txt顧客名その他.NnsMsg = "入力は全角20文字以内です。"
        Me.txt顧客名その他.NnsNextFocus = True
        Me.txt顧客名その他.NnsOnlyChar = ""
        Me.txt顧客名その他.NnsSelAll = True
        Me.txt顧客名その他.Nnsﾏｲﾅｽ = False
        Me.txt顧客名その他.Size = New System.Drawing.Size(330, 22)
        Me.txt顧客名その他.TabIndex = 0
        Me.txt顧客名その他.TabStop = False
        Me.txt顧客名その他.Tag = "52"
        Me.txt顧客名その他.Visible = False
        '
        'txt最終ﾎﾟｲﾝﾄ
        '
        Me.txt最終ﾎﾟｲﾝﾄ.AcceptsReturn = True
        Me.txt最終ﾎﾟｲﾝﾄ.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt最終ﾎﾟｲﾝﾄ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt最終ﾎﾟｲﾝﾄ.HideSelection = False
        Me.txt最終ﾎﾟｲﾝﾄ.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt最終ﾎﾟｲﾝﾄ.Location = New System.Drawing.Point(190, 116)
        Me.txt最終ﾎﾟｲﾝﾄ.MaxLength = 11
        Me.txt最終ﾎﾟｲﾝﾄ.Name = "txt最終ﾎﾟｲﾝﾄ"
        Me.txt最終ﾎﾟｲﾝﾄ.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt最終ﾎﾟｲﾝﾄ.NnsDecimal = 0
        Me.txt最終ﾎﾟｲﾝﾄ.NnsDefault = ""
        Me.txt最終ﾎﾟｲﾝﾄ.NnsErrValue = False
        Me.txt最終ﾎﾟｲﾝﾄ.NnsExitCheck = True
        Me.txt最終ﾎﾟｲﾝﾄ.NnsFormat = "#,##0"
        Me.txt最終ﾎﾟｲﾝﾄ.NnsMaxByte = 11
        Me.txt最終ﾎﾟｲﾝﾄ.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt最終ﾎﾟｲﾝﾄ.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt最終ﾎﾟｲﾝﾄ.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt最終ﾎﾟｲﾝﾄ.NnsMsg = "入力は 0-999999999 です。"
        Me.txt最終ﾎﾟｲﾝﾄ.NnsNextFocus = False
        Me.txt最終ﾎﾟｲﾝﾄ.NnsOnlyChar = ""
        Me.txt最終ﾎﾟｲﾝﾄ.NnsSelAll = True
        Me.txt最終ﾎﾟｲﾝﾄ.Nnsﾏｲﾅｽ = False
        Me.txt最終ﾎﾟｲﾝﾄ.Size = New System.Drawing.Size(100, 22)
        Me.txt最終ﾎﾟｲﾝﾄ.TabIndex = 56
        Me.txt最終ﾎﾟｲﾝﾄ.Tag = "55"
        Me.txt最終ﾎﾟｲﾝﾄ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt最終ﾎﾟｲﾝﾄ.Visible = False
        '
        'txt最終ﾎﾟｲﾝﾄ更新日
        '
        Me.txt最終ﾎﾟｲﾝﾄ更新日.AcceptsReturn = True
        Me.txt最終ﾎﾟｲﾝﾄ更新日.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt最終ﾎﾟｲﾝﾄ更新日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt最終ﾎﾟｲﾝﾄ更新日.HideSelection = False
        Me.txt最終ﾎﾟｲﾝﾄ更新日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt最終ﾎﾟｲﾝﾄ更新日.Location = New System.Drawing.Point(190, 72)
        Me.txt最終ﾎﾟｲﾝﾄ更新日.MaxLength = 10
        Me.txt最終ﾎﾟｲﾝﾄ更新日.Name = "txt最終ﾎﾟｲﾝﾄ更新日"
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsDecimal = 0
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsDefault = ""
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsErrValue = False
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsExitCheck = True
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsFormat = "0000/00/00"
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsMaxByte = 10
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsMsg = "入力は日付です。"
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsNextFocus = False
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsOnlyChar = ""
        Me.txt最終ﾎﾟｲﾝﾄ更新日.NnsSelAll = True
        Me.txt最終ﾎﾟｲﾝﾄ更新日.Nnsﾏｲﾅｽ = False
        Me.txt最終ﾎﾟｲﾝﾄ更新日.Size = New System.Drawing.Size(100, 22)
        Me.txt最終ﾎﾟｲﾝﾄ更新日.TabIndex = 55
        Me.txt最終ﾎﾟｲﾝﾄ更新日.Tag = "54"
        Me.txt最終ﾎﾟｲﾝﾄ更新日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt最終ﾎﾟｲﾝﾄ更新日.Visible = False
        '
        'txt売価区分
        '
        Me.txt売価区分.AcceptsReturn = True
        Me.txt売価区分.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt売価区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売価区分.HideSelection = False
        Me.txt売価区分.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt売価区分.Location = New System.Drawing.Point(190, 50)
        Me.txt売価区分.MaxLength = 3
        Me.txt売価区分.Name = "txt売価区分"
        Me.txt売価区分.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数漢字
        Me.txt売価区分.NnsDecimal = 0
        Me.txt売価区分.NnsDefault = ""
        Me.txt売価区分.NnsErrValue = False
        Me.txt売価区分.NnsExitCheck = True
        Me.txt売価区分.NnsFormat = ""
        Me.txt売価区分.NnsMaxByte = 3
        Me.txt売価区分.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt売価区分.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売価区分.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt売価区分.NnsMsg = "入力は 0-999 です。"
        Me.txt売価区分.NnsNextFocus = False
        Me.txt売価区分.NnsOnlyChar = ""
        Me.txt売価区分.NnsSelAll = True
        Me.txt売価区分.Nnsﾏｲﾅｽ = False
        Me.txt売価区分.Size = New System.Drawing.Size(100, 22)
        Me.txt売価区分.TabIndex = 54
        Me.txt売価区分.Tag = "53"
        Me.txt売価区分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売価区分.Visible = False
        '
        'lbl最終ﾎﾟｲﾝﾄ
        '
        Me.lbl最終ﾎﾟｲﾝﾄ.BackColor = System.Drawing.Color.Transparent
        Me.lbl最終ﾎﾟｲﾝﾄ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl最終ﾎﾟｲﾝﾄ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl最終ﾎﾟｲﾝﾄ.Location = New System.Drawing.Point(30, 116)
        Me.lbl最終ﾎﾟｲﾝﾄ.Name = "lbl最終ﾎﾟｲﾝﾄ"
        Me.lbl最終ﾎﾟｲﾝﾄ.Size = New System.Drawing.Size(160, 22)
        Me.lbl最終ﾎﾟｲﾝﾄ.TabIndex = 0
        Me.lbl最終ﾎﾟｲﾝﾄ.Text = "最終ﾎﾟｲﾝﾄ :"
        Me.lbl最終ﾎﾟｲﾝﾄ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl最終ﾎﾟｲﾝﾄ.Visible = False
        '
        'lbl最終ポイント更新日
        '
        Me.lbl最終ポイント更新日.BackColor = System.Drawing.Color.Transparent
        Me.lbl最終ポイント更新日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl最終ポイント更新日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl最終ポイント更新日.Location = New System.Drawing.Point(30, 72)
        Me.lbl最終ポイント更新日.Name = "lbl最終ポイント更新日"
        Me.lbl最終ポイント更新日.Size = New System.Drawing.Size(160, 22)
        Me.lbl最終ポイント更新日.TabIndex = 0
        Me.lbl最終ポイント更新日.Text = "最終ﾎﾟｲﾝﾄ更新日 :"
        Me.lbl最終ポイント更新日.TextAlign = System.Drawing.ContentAlignment.MiddleRight

    End Sub

End Class
End Namespace
