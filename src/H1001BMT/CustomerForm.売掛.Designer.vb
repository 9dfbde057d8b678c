Namespace H1001BMT
Partial Class CustomerForm
    Inherits System.Windows.Forms.Form

    '    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '    'Windows フォーム デザイナーを使用して変更できます。  
    '    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lbl消費計算
        '
        Me.lbl消費計算.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl消費計算.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl消費計算.Location = New System.Drawing.Point(48, 245)
        Me.lbl消費計算.Name = "lbl消費計算"
        Me.lbl消費計算.Size = New System.Drawing.Size(160, 22)
        Me.lbl消費計算.TabIndex = 114
        Me.lbl消費計算.Text = "消費計算 :"
        Me.lbl消費計算.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl消費計算.Visible = False
        '
        'lbl消費区分コメント
        '
        Me.lbl消費区分コメント.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl消費区分コメント.ForeColor = System.Drawing.Color.Blue
        Me.lbl消費区分コメント.Location = New System.Drawing.Point(238, 223)
        Me.lbl消費区分コメント.Name = "lbl消費区分コメント"
        Me.lbl消費区分コメント.Size = New System.Drawing.Size(270, 20)
        Me.lbl消費区分コメント.TabIndex = 112
        Me.lbl消費区分コメント.Text = "0:請求単位,1:伝票単位,2:手計算"
        Me.lbl消費区分コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl消費区分コメント.Visible = False
        '
        'txt消費区分
        '
        Me.txt消費区分.AcceptsReturn = True
        Me.txt消費区分.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt消費区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt消費区分.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt消費区分.Location = New System.Drawing.Point(208, 223)
        Me.txt消費区分.MaxLength = 1
        Me.txt消費区分.Name = "txt消費区分"
        Me.txt消費区分.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.txt消費区分.NnsDecimal = 0
        Me.txt消費区分.NnsDefault = ""
        Me.txt消費区分.NnsErrValue = False
        Me.txt消費区分.NnsExitCheck = True
        Me.txt消費区分.NnsFormat = "0"
        Me.txt消費区分.NnsMaxByte = 1
        Me.txt消費区分.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txt消費区分.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt消費区分.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.txt消費区分.NnsMsg = "入力は 0:請求単位 1:伝票単位　2:手入力"
        Me.txt消費区分.NnsNextFocus = False
        Me.txt消費区分.NnsOnlyChar = ""
        Me.txt消費区分.NnsSelAll = True
        Me.txt消費区分.Nnsﾏｲﾅｽ = False
        Me.txt消費区分.Size = New System.Drawing.Size(21, 22)
        Me.txt消費区分.TabIndex = 110
        Me.txt消費区分.Tag = "28"
        Me.txt消費区分.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt消費区分.Visible = False
        '
        'lbl消費区分
        '
        Me.lbl消費区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl消費区分.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl消費区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl消費区分.Location = New System.Drawing.Point(48, 223)
        Me.lbl消費区分.Name = "lbl消費区分"
        Me.lbl消費区分.Size = New System.Drawing.Size(160, 22)
        Me.lbl消費区分.TabIndex = 111
        Me.lbl消費区分.Text = "消費区分 :"
        Me.lbl消費区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl消費区分.Visible = False
        '
        'lbl売掛親名
        '
        Me.lbl売掛親名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl売掛親名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売掛親名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売掛親名.Location = New System.Drawing.Point(310, 72)
        Me.lbl売掛親名.Name = "lbl売掛親名"
        Me.lbl売掛親名.Size = New System.Drawing.Size(260, 22)
        Me.lbl売掛親名.TabIndex = 109
        Me.lbl売掛親名.Text = "売掛親名"
        Me.lbl売掛親名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売掛親名.Visible = False
        '
        'SiteTextBox4
        '
        Me.SiteTextBox4.AcceptsReturn = True
        Me.SiteTextBox4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SiteTextBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SiteTextBox4.HideSelection = False
        Me.SiteTextBox4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.SiteTextBox4.Location = New System.Drawing.Point(508, 193)
        Me.SiteTextBox4.MaxLength = 3
        Me.SiteTextBox4.Name = "SiteTextBox4"
        Me.SiteTextBox4.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.SiteTextBox4.NnsDecimal = 0
        Me.SiteTextBox4.NnsDefault = ""
        Me.SiteTextBox4.NnsErrValue = False
        Me.SiteTextBox4.NnsExitCheck = True
        Me.SiteTextBox4.NnsFormat = ""
        Me.SiteTextBox4.NnsMaxByte = 3
        Me.SiteTextBox4.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.SiteTextBox4.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SiteTextBox4.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.SiteTextBox4.NnsMsg = "入力は 0-999 です。"
        Me.SiteTextBox4.NnsNextFocus = False
        Me.SiteTextBox4.NnsOnlyChar = ""
        Me.SiteTextBox4.NnsSelAll = True
        Me.SiteTextBox4.Nnsﾏｲﾅｽ = False
        Me.SiteTextBox4.Size = New System.Drawing.Size(100, 22)
        Me.SiteTextBox4.TabIndex = 108
        Me.SiteTextBox4.Tag = "51"
        Me.SiteTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SiteTextBox4.Visible = False
        '
        'SiteTextBox3
        '
        Me.SiteTextBox3.AcceptsReturn = True
        Me.SiteTextBox3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SiteTextBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SiteTextBox3.HideSelection = False
        Me.SiteTextBox3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.SiteTextBox3.Location = New System.Drawing.Point(408, 193)
        Me.SiteTextBox3.MaxLength = 3
        Me.SiteTextBox3.Name = "SiteTextBox3"
        Me.SiteTextBox3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.SiteTextBox3.NnsDecimal = 0
        Me.SiteTextBox3.NnsDefault = ""
        Me.SiteTextBox3.NnsErrValue = False
        Me.SiteTextBox3.NnsExitCheck = True
        Me.SiteTextBox3.NnsFormat = "#0"
        Me.SiteTextBox3.NnsMaxByte = 3
        Me.SiteTextBox3.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.SiteTextBox3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SiteTextBox3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.SiteTextBox3.NnsMsg = "入力は 0-999 です。"
        Me.SiteTextBox3.NnsNextFocus = False
        Me.SiteTextBox3.NnsOnlyChar = ""
        Me.SiteTextBox3.NnsSelAll = True
        Me.SiteTextBox3.Nnsﾏｲﾅｽ = False
        Me.SiteTextBox3.Size = New System.Drawing.Size(100, 22)
        Me.SiteTextBox3.TabIndex = 107
        Me.SiteTextBox3.Tag = "49"
        Me.SiteTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SiteTextBox3.Visible = False
        '
        'SiteTextBox2
        '
        Me.SiteTextBox2.AcceptsReturn = True
        Me.SiteTextBox2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SiteTextBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SiteTextBox2.HideSelection = False
        Me.SiteTextBox2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.SiteTextBox2.Location = New System.Drawing.Point(310, 192)
        Me.SiteTextBox2.MaxLength = 3
        Me.SiteTextBox2.Name = "SiteTextBox2"
        Me.SiteTextBox2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.SiteTextBox2.NnsDecimal = 0
        Me.SiteTextBox2.NnsDefault = ""
        Me.SiteTextBox2.NnsErrValue = False
        Me.SiteTextBox2.NnsExitCheck = True
        Me.SiteTextBox2.NnsFormat = "#0"
        Me.SiteTextBox2.NnsMaxByte = 3
        Me.SiteTextBox2.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.SiteTextBox2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SiteTextBox2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.SiteTextBox2.NnsMsg = "入力は 0-999 です。"
        Me.SiteTextBox2.NnsNextFocus = False
        Me.SiteTextBox2.NnsOnlyChar = ""
        Me.SiteTextBox2.NnsSelAll = True
        Me.SiteTextBox2.Nnsﾏｲﾅｽ = False
        Me.SiteTextBox2.Size = New System.Drawing.Size(100, 22)
        Me.SiteTextBox2.TabIndex = 106
        Me.SiteTextBox2.Tag = "47"
        Me.SiteTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SiteTextBox2.Visible = False
        '
        'ClosingDayTextBox4
        '
        Me.ClosingDayTextBox4.AcceptsReturn = True
        Me.ClosingDayTextBox4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ClosingDayTextBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ClosingDayTextBox4.HideSelection = False
        Me.ClosingDayTextBox4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ClosingDayTextBox4.Location = New System.Drawing.Point(508, 171)
        Me.ClosingDayTextBox4.MaxLength = 2
        Me.ClosingDayTextBox4.Name = "ClosingDayTextBox4"
        Me.ClosingDayTextBox4.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.ClosingDayTextBox4.NnsDecimal = 0
        Me.ClosingDayTextBox4.NnsDefault = ""
        Me.ClosingDayTextBox4.NnsErrValue = False
        Me.ClosingDayTextBox4.NnsExitCheck = True
        Me.ClosingDayTextBox4.NnsFormat = "#0"
        Me.ClosingDayTextBox4.NnsMaxByte = 2
        Me.ClosingDayTextBox4.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ClosingDayTextBox4.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ClosingDayTextBox4.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.ClosingDayTextBox4.NnsMsg = "入力は 0-99 です。"
        Me.ClosingDayTextBox4.NnsNextFocus = False
        Me.ClosingDayTextBox4.NnsOnlyChar = ""
        Me.ClosingDayTextBox4.NnsSelAll = True
        Me.ClosingDayTextBox4.Nnsﾏｲﾅｽ = False
        Me.ClosingDayTextBox4.Size = New System.Drawing.Size(100, 22)
        Me.ClosingDayTextBox4.TabIndex = 105
        Me.ClosingDayTextBox4.Tag = "50"
        Me.ClosingDayTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ClosingDayTextBox4.Visible = False
        '
        'ClosingDayTextBox3
        '
        Me.ClosingDayTextBox3.AcceptsReturn = True
        Me.ClosingDayTextBox3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ClosingDayTextBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ClosingDayTextBox3.HideSelection = False
        Me.ClosingDayTextBox3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ClosingDayTextBox3.Location = New System.Drawing.Point(408, 171)
        Me.ClosingDayTextBox3.MaxLength = 2
        Me.ClosingDayTextBox3.Name = "ClosingDayTextBox3"
        Me.ClosingDayTextBox3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.ClosingDayTextBox3.NnsDecimal = 0
        Me.ClosingDayTextBox3.NnsDefault = ""
        Me.ClosingDayTextBox3.NnsErrValue = False
        Me.ClosingDayTextBox3.NnsExitCheck = True
        Me.ClosingDayTextBox3.NnsFormat = "#0"
        Me.ClosingDayTextBox3.NnsMaxByte = 2
        Me.ClosingDayTextBox3.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ClosingDayTextBox3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ClosingDayTextBox3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.ClosingDayTextBox3.NnsMsg = "入力は 0-99 です。"
        Me.ClosingDayTextBox3.NnsNextFocus = False
        Me.ClosingDayTextBox3.NnsOnlyChar = ""
        Me.ClosingDayTextBox3.NnsSelAll = True
        Me.ClosingDayTextBox3.Nnsﾏｲﾅｽ = False
        Me.ClosingDayTextBox3.Size = New System.Drawing.Size(100, 22)
        Me.ClosingDayTextBox3.TabIndex = 104
        Me.ClosingDayTextBox3.Tag = "48"
        Me.ClosingDayTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ClosingDayTextBox3.Visible = False
        '
        'ClosingDayTextBox2
        '
        Me.ClosingDayTextBox2.AcceptsReturn = True
        Me.ClosingDayTextBox2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ClosingDayTextBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ClosingDayTextBox2.HideSelection = False
        Me.ClosingDayTextBox2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ClosingDayTextBox2.Location = New System.Drawing.Point(310, 170)
        Me.ClosingDayTextBox2.MaxLength = 2
        Me.ClosingDayTextBox2.Name = "ClosingDayTextBox2"
        Me.ClosingDayTextBox2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.ClosingDayTextBox2.NnsDecimal = 0
        Me.ClosingDayTextBox2.NnsDefault = ""
        Me.ClosingDayTextBox2.NnsErrValue = False
        Me.ClosingDayTextBox2.NnsExitCheck = True
        Me.ClosingDayTextBox2.NnsFormat = "#0"
        Me.ClosingDayTextBox2.NnsMaxByte = 2
        Me.ClosingDayTextBox2.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ClosingDayTextBox2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ClosingDayTextBox2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.ClosingDayTextBox2.NnsMsg = "入力は 0-99 です。"
        Me.ClosingDayTextBox2.NnsNextFocus = False
        Me.ClosingDayTextBox2.NnsOnlyChar = ""
        Me.ClosingDayTextBox2.NnsSelAll = True
        Me.ClosingDayTextBox2.Nnsﾏｲﾅｽ = False
        Me.ClosingDayTextBox2.Size = New System.Drawing.Size(100, 22)
        Me.ClosingDayTextBox2.TabIndex = 103
        Me.ClosingDayTextBox2.Tag = "46"
        Me.ClosingDayTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ClosingDayTextBox2.Visible = False
        '
        'TitleLabel42
        '
        Me.TitleLabel42.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TitleLabel42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleLabel42.Location = New System.Drawing.Point(508, 149)
        Me.TitleLabel42.Name = "TitleLabel42"
        Me.TitleLabel42.Size = New System.Drawing.Size(100, 22)
        Me.TitleLabel42.TabIndex = 102
        Me.TitleLabel42.Text = "④"
        Me.TitleLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TitleLabel42.Visible = False
        '
        'TitleLabel32
        '
        Me.TitleLabel32.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TitleLabel32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleLabel32.Location = New System.Drawing.Point(408, 149)
        Me.TitleLabel32.Name = "TitleLabel32"
        Me.TitleLabel32.Size = New System.Drawing.Size(100, 22)
        Me.TitleLabel32.TabIndex = 101
        Me.TitleLabel32.Text = "③"
        Me.TitleLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TitleLabel32.Visible = False
        '
        'TitleLabel22
        '
        Me.TitleLabel22.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TitleLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleLabel22.Location = New System.Drawing.Point(310, 148)
        Me.TitleLabel22.Name = "TitleLabel22"
        Me.TitleLabel22.Size = New System.Drawing.Size(100, 22)
        Me.TitleLabel22.TabIndex = 100
        Me.TitleLabel22.Text = "②"
        Me.TitleLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TitleLabel22.Visible = False
        '
        'TitleLabel12
        '
        Me.TitleLabel12.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TitleLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleLabel12.Location = New System.Drawing.Point(210, 148)
        Me.TitleLabel12.Name = "TitleLabel12"
        Me.TitleLabel12.Size = New System.Drawing.Size(100, 22)
        Me.TitleLabel12.TabIndex = 99
        Me.TitleLabel12.Text = "①"
        Me.TitleLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TitleLabel12.Visible = False
        '
        'TitleLabel02
        '
        Me.TitleLabel02.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TitleLabel02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TitleLabel02.Location = New System.Drawing.Point(50, 148)
        Me.TitleLabel02.Name = "TitleLabel02"
        Me.TitleLabel02.Size = New System.Drawing.Size(160, 22)
        Me.TitleLabel02.TabIndex = 98
        Me.TitleLabel02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TitleLabel02.Visible = False
        '
        'SiteTextBox1
        '
        Me.SiteTextBox1.AcceptsReturn = True
        Me.SiteTextBox1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SiteTextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SiteTextBox1.HideSelection = False
        Me.SiteTextBox1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.SiteTextBox1.Location = New System.Drawing.Point(210, 192)
        Me.SiteTextBox1.MaxLength = 3
        Me.SiteTextBox1.Name = "SiteTextBox1"
        Me.SiteTextBox1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.SiteTextBox1.NnsDecimal = 0
        Me.SiteTextBox1.NnsDefault = ""
        Me.SiteTextBox1.NnsErrValue = False
        Me.SiteTextBox1.NnsExitCheck = True
        Me.SiteTextBox1.NnsFormat = "#0"
        Me.SiteTextBox1.NnsMaxByte = 3
        Me.SiteTextBox1.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.SiteTextBox1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SiteTextBox1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.SiteTextBox1.NnsMsg = "入力は 0-999 です。"
        Me.SiteTextBox1.NnsNextFocus = False
        Me.SiteTextBox1.NnsOnlyChar = ""
        Me.SiteTextBox1.NnsSelAll = True
        Me.SiteTextBox1.Nnsﾏｲﾅｽ = False
        Me.SiteTextBox1.Size = New System.Drawing.Size(100, 22)
        Me.SiteTextBox1.TabIndex = 96
        Me.SiteTextBox1.Tag = "45"
        Me.SiteTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SiteTextBox1.Visible = False
        '
        'lblサイト
        '
        Me.lblサイト.BackColor = System.Drawing.Color.Transparent
        Me.lblサイト.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイト.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイト.Location = New System.Drawing.Point(50, 192)
        Me.lblサイト.Name = "lblサイト"
        Me.lblサイト.Size = New System.Drawing.Size(160, 22)
        Me.lblサイト.TabIndex = 97
        Me.lblサイト.Text = "サイト :"
        Me.lblサイト.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblサイト.Visible = False
        '
        'ClosingDayTextBox1
        '
        Me.ClosingDayTextBox1.AcceptsReturn = True
        Me.ClosingDayTextBox1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ClosingDayTextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ClosingDayTextBox1.HideSelection = False
        Me.ClosingDayTextBox1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ClosingDayTextBox1.Location = New System.Drawing.Point(210, 170)
        Me.ClosingDayTextBox1.MaxLength = 2
        Me.ClosingDayTextBox1.Name = "ClosingDayTextBox1"
        Me.ClosingDayTextBox1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.ClosingDayTextBox1.NnsDecimal = 0
        Me.ClosingDayTextBox1.NnsDefault = ""
        Me.ClosingDayTextBox1.NnsErrValue = False
        Me.ClosingDayTextBox1.NnsExitCheck = True
        Me.ClosingDayTextBox1.NnsFormat = "#0"
        Me.ClosingDayTextBox1.NnsMaxByte = 2
        Me.ClosingDayTextBox1.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ClosingDayTextBox1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ClosingDayTextBox1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.ClosingDayTextBox1.NnsMsg = "入力は 0-99 です。"
        Me.ClosingDayTextBox1.NnsNextFocus = False
        Me.ClosingDayTextBox1.NnsOnlyChar = ""
        Me.ClosingDayTextBox1.NnsSelAll = True
        Me.ClosingDayTextBox1.Nnsﾏｲﾅｽ = False
        Me.ClosingDayTextBox1.Size = New System.Drawing.Size(100, 22)
        Me.ClosingDayTextBox1.TabIndex = 94
        Me.ClosingDayTextBox1.Tag = "44"
        Me.ClosingDayTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ClosingDayTextBox1.Visible = False
        '
        'lbl締日
        '
        Me.lbl締日.BackColor = System.Drawing.Color.Transparent
        Me.lbl締日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl締日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl締日.Location = New System.Drawing.Point(50, 170)
        Me.lbl締日.Name = "lbl締日"
        Me.lbl締日.Size = New System.Drawing.Size(160, 22)
        Me.lbl締日.TabIndex = 95
        Me.lbl締日.Text = "締日 :"
        Me.lbl締日.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl締日.Visible = False
        '
        'txt限度額
        '
        Me.txt限度額.AcceptsReturn = True
        Me.txt限度額.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt限度額.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt限度額.HideSelection = False
        Me.txt限度額.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt限度額.Location = New System.Drawing.Point(210, 116)
        Me.txt限度額.MaxLength = 10
        Me.txt限度額.Name = "txt限度額"
        Me.txt限度額.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.txt限度額.NnsDecimal = 0
        Me.txt限度額.NnsDefault = ""
        Me.txt限度額.NnsErrValue = False
        Me.txt限度額.NnsExitCheck = True
        Me.txt限度額.NnsFormat = "#,##0"
        Me.txt限度額.NnsMaxByte = 8
        Me.txt限度額.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt限度額.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt限度額.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.txt限度額.NnsMsg = "入力は 0-99999999 です。"
        Me.txt限度額.NnsNextFocus = False
        Me.txt限度額.NnsOnlyChar = ""
        Me.txt限度額.NnsSelAll = True
        Me.txt限度額.Nnsﾏｲﾅｽ = False
        Me.txt限度額.Size = New System.Drawing.Size(100, 22)
        Me.txt限度額.TabIndex = 92
        Me.txt限度額.Tag = "43"
        Me.txt限度額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt限度額.Visible = False
        '
        'lbl限度額
        '
        Me.lbl限度額.BackColor = System.Drawing.Color.Transparent
        Me.lbl限度額.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl限度額.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl限度額.Location = New System.Drawing.Point(50, 116)
        Me.lbl限度額.Name = "lbl限度額"
        Me.lbl限度額.Size = New System.Drawing.Size(160, 22)
        Me.lbl限度額.TabIndex = 93
        Me.lbl限度額.Text = "限度額 :"
        Me.lbl限度額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl限度額.Visible = False
        '
        'txt得意先
        '
        Me.txt得意先.AcceptsReturn = True
        Me.txt得意先.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt得意先.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt得意先.HideSelection = False
        Me.txt得意先.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt得意先.Location = New System.Drawing.Point(210, 94)
        Me.txt得意先.MaxLength = 2
        Me.txt得意先.Name = "txt得意先"
        Me.txt得意先.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.txt得意先.NnsDecimal = 0
        Me.txt得意先.NnsDefault = ""
        Me.txt得意先.NnsErrValue = False
        Me.txt得意先.NnsExitCheck = True
        Me.txt得意先.NnsFormat = ""
        Me.txt得意先.NnsMaxByte = 2
        Me.txt得意先.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt得意先.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt得意先.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.txt得意先.NnsMsg = "入力は 0-99 です。"
        Me.txt得意先.NnsNextFocus = False
        Me.txt得意先.NnsOnlyChar = ""
        Me.txt得意先.NnsSelAll = True
        Me.txt得意先.Nnsﾏｲﾅｽ = False
        Me.txt得意先.Size = New System.Drawing.Size(100, 22)
        Me.txt得意先.TabIndex = 90
        Me.txt得意先.Tag = "42"
        Me.txt得意先.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt得意先.Visible = False
        '
        'lbl得意先
        '
        Me.lbl得意先.BackColor = System.Drawing.Color.Transparent
        Me.lbl得意先.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl得意先.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先.Location = New System.Drawing.Point(50, 94)
        Me.lbl得意先.Name = "lbl得意先"
        Me.lbl得意先.Size = New System.Drawing.Size(160, 22)
        Me.lbl得意先.TabIndex = 91
        Me.lbl得意先.Text = "得意先区分 :"
        Me.lbl得意先.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl得意先.Visible = False
        '
        'txt売掛親コード
        '
        Me.txt売掛親コード.AcceptsReturn = True
        Me.txt売掛親コード.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt売掛親コード.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売掛親コード.HideSelection = False
        Me.txt売掛親コード.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt売掛親コード.Location = New System.Drawing.Point(210, 72)
        Me.txt売掛親コード.MaxLength = 10
        Me.txt売掛親コード.Name = "txt売掛親コード"
        Me.txt売掛親コード.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.txt売掛親コード.NnsDecimal = 0
        Me.txt売掛親コード.NnsDefault = ""
        Me.txt売掛親コード.NnsErrValue = False
        Me.txt売掛親コード.NnsExitCheck = True
        Me.txt売掛親コード.NnsFormat = ""
        Me.txt売掛親コード.NnsMaxByte = 10
        Me.txt売掛親コード.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txt売掛親コード.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売掛親コード.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.txt売掛親コード.NnsMsg = "入力は 0-9999999999 です。"
        Me.txt売掛親コード.NnsNextFocus = False
        Me.txt売掛親コード.NnsOnlyChar = ""
        Me.txt売掛親コード.NnsSelAll = True
        Me.txt売掛親コード.Nnsﾏｲﾅｽ = False
        Me.txt売掛親コード.Size = New System.Drawing.Size(100, 22)
        Me.txt売掛親コード.TabIndex = 88
        Me.txt売掛親コード.Tag = "41"
        Me.txt売掛親コード.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売掛親コード.Visible = False
        '
        'lbl売掛親コード
        '
        Me.lbl売掛親コード.BackColor = System.Drawing.Color.Transparent
        Me.lbl売掛親コード.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売掛親コード.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売掛親コード.Location = New System.Drawing.Point(50, 72)
        Me.lbl売掛親コード.Name = "lbl売掛親コード"
        Me.lbl売掛親コード.Size = New System.Drawing.Size(160, 22)
        Me.lbl売掛親コード.TabIndex = 89
        Me.lbl売掛親コード.Text = "売掛親コード :"
        Me.lbl売掛親コード.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売掛親コード.Visible = False
        '
        'chk売掛
        '
        Me.chk売掛.AutoSize = True
        Me.chk売掛.Location = New System.Drawing.Point(50, 50)
        Me.chk売掛.Name = "chk売掛"
        Me.chk売掛.Size = New System.Drawing.Size(97, 19)
        Me.chk売掛.TabIndex = 87
        Me.chk売掛.Tag = "40"
        Me.chk売掛.Text = "売掛しない"
        Me.chk売掛.UseVisualStyleBackColor = True
        Me.chk売掛.Visible = False
        '
        'txt顧客名売掛
        '
        Me.txt顧客名売掛.AcceptsReturn = True
        Me.txt顧客名売掛.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt顧客名売掛.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt顧客名売掛.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客名売掛.HideSelection = False
        Me.txt顧客名売掛.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt顧客名売掛.Location = New System.Drawing.Point(170, 10)
        Me.txt顧客名売掛.MaxLength = 40
        Me.txt顧客名売掛.Name = "txt顧客名売掛"
        Me.txt顧客名売掛.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.txt顧客名売掛.NnsDecimal = 0
        Me.txt顧客名売掛.NnsDefault = ""
        Me.txt顧客名売掛.NnsErrValue = False
        Me.txt顧客名売掛.NnsExitCheck = True
        Me.txt顧客名売掛.NnsFormat = ""
        Me.txt顧客名売掛.NnsMaxByte = 40
        Me.txt顧客名売掛.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客名売掛.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客名売掛.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KANJI_ZENKAKU
        Me.txt顧客名売掛.NnsMsg = "入力は全角20文字以内です。"
        Me.txt顧客名売掛.NnsNextFocus = True
        Me.txt顧客名売掛.NnsOnlyChar = ""
        Me.txt顧客名売掛.NnsSelAll = True
        Me.txt顧客名売掛.Nnsﾏｲﾅｽ = False
        Me.txt顧客名売掛.Size = New System.Drawing.Size(330, 22)
        Me.txt顧客名売掛.TabIndex = 0
        Me.txt顧客名売掛.TabStop = False
        Me.txt顧客名売掛.Tag = "39"
        '
        'lbl顧客名売掛
        '
        Me.lbl顧客名売掛.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客名売掛.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客名売掛.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客名売掛.Location = New System.Drawing.Point(10, 10)
        Me.lbl顧客名売掛.Name = "lbl顧客名売掛"
        Me.lbl顧客名売掛.Size = New System.Drawing.Size(160, 22)
        Me.lbl顧客名売掛.TabIndex = 0
        Me.lbl顧客名売掛.Text = "顧客名 :"
        Me.lbl顧客名売掛.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabその他
        '
        Me.tabその他.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabその他.Controls.Add(Me.lbl口座区分_s)
        Me.tabその他.Controls.Add(Me.txt口座名義氏名)
        Me.tabその他.Controls.Add(Me.lbl口座名義氏名)
        Me.tabその他.Controls.Add(Me.txt口座番号)
        Me.tabその他.Controls.Add(Me.lbl口座番号)
        Me.tabその他.Controls.Add(Me.txt口座区分)
        Me.tabその他.Controls.Add(Me.lbl口座区分)
        Me.tabその他.Controls.Add(Me.txt支店コード)
        Me.tabその他.Controls.Add(Me.lbl支店コード)
        Me.tabその他.Controls.Add(Me.txt銀行コード)
        Me.tabその他.Controls.Add(Me.lbl銀行コード)
        Me.tabその他.Controls.Add(Me.txt前回ポイント)
        Me.tabその他.Controls.Add(Me.lbl前回ポイント)
        Me.tabその他.Controls.Add(Me.txt累計ﾎﾟｲﾝﾄ)
        Me.tabその他.Controls.Add(Me.lbl累計ﾎﾟｲﾝﾄ)
        Me.tabその他.Controls.Add(Me.TxtPassword)
        Me.tabその他.Controls.Add(Me.lblPassword)
        Me.tabその他.Controls.Add(Me.TxtPID)
        Me.tabその他.Controls.Add(Me.lblPID)
        Me.tabその他.Controls.Add(Me.lbl紹介者名)
        Me.tabその他.Controls.Add(Me.lbl担当者名)
        Me.tabその他.Controls.Add(Me.lbl売価区分名)
        Me.tabその他.Controls.Add(Me.lbl親番号名)
        Me.tabその他.Controls.Add(Me.txt担当者)
        Me.tabその他.Controls.Add(Me.lbl担当者)
        Me.tabその他.Controls.Add(Me.txt紹介者)
        Me.tabその他.Controls.Add(Me.txt親番号)
        Me.tabその他.Controls.Add(Me.lbl紹介者)
        Me.tabその他.Controls.Add(Me.lbl親番号)
        Me.tabその他.Controls.Add(Me.txtメールアドレス１)
        Me.tabその他.Controls.Add(Me.lblメールアドレス１)
        Me.tabその他.Controls.Add(Me.txtメールアドレス)
        Me.tabその他.Controls.Add(Me.lblメールアドレス)
        Me.tabその他.Controls.Add(Me.txtFAX番号)
        Me.tabその他.Controls.Add(Me.lblFAX番号)
        Me.tabその他.Controls.Add(Me.txt最終ポイント時間)
        Me.tabその他.Controls.Add(Me.lbl最終ポイント時間)
        Me.tabその他.Controls.Add(Me.txt顧客名その他)
        Me.tabその他.Controls.Add(Me.txt最終ﾎﾟｲﾝﾄ)
        Me.tabその他.Controls.Add(Me.txt最終ﾎﾟｲﾝﾄ更新日)
        Me.tabその他.Controls.Add(Me.txt売価区分)
        Me.tabその他.Controls.Add(Me.lbl最終ﾎﾟｲﾝﾄ)
        Me.tabその他.Controls.Add(Me.lbl最終ポイント更新日)
        Me.tabその他.Controls.Add(Me.lbl売価区分)
        Me.tabその他.Controls.Add(Me.lbl顧客名その他)
        Me.tabその他.Location = New System.Drawing.Point(4, 28)
        Me.tabその他.Name = "tabその他"
        Me.tabその他.Padding = New System.Windows.Forms.Padding(3)
        Me.tabその他.Size = New System.Drawing.Size(1004, 420)
        Me.tabその他.TabIndex = 3
        Me.tabその他.Text = "　"
        Me.tabその他.UseVisualStyleBackColor = True
        '
        'lbl口座区分_s
        '
        Me.lbl口座区分_s.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl口座区分_s.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl口座区分_s.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl口座区分_s.Location = New System.Drawing.Point(762, 234)
        Me.lbl口座区分_s.Name = "lbl口座区分_s"
        Me.lbl口座区分_s.Size = New System.Drawing.Size(200, 20)
        Me.lbl口座区分_s.TabIndex = 128
        Me.lbl口座区分_s.Text = "紹介者名"
        Me.lbl口座区分_s.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl口座区分_s.Visible = False
        '
        'txt口座名義氏名
        '
        Me.txt口座名義氏名.AcceptsReturn = True
        Me.txt口座名義氏名.AcceptsTab = True
        Me.txt口座名義氏名.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt口座名義氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt口座名義氏名.HideSelection = False
        Me.txt口座名義氏名.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt口座名義氏名.Location = New System.Drawing.Point(710, 278)
        Me.txt口座名義氏名.MaxLength = 30
        Me.txt口座名義氏名.Name = "txt口座名義氏名"
        Me.txt口座名義氏名.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.txt口座名義氏名.NnsDecimal = 0
        Me.txt口座名義氏名.NnsDefault = ""
        Me.txt口座名義氏名.NnsErrValue = False
        Me.txt口座名義氏名.NnsExitCheck = True
        Me.txt口座名義氏名.NnsFormat = "0"
        Me.txt口座名義氏名.NnsMaxByte = 30
        Me.txt口座名義氏名.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txt口座名義氏名.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt口座名義氏名.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KANJI_ZENKAKU
        Me.txt口座名義氏名.NnsMsg = ""
        Me.txt口座名義氏名.NnsNextFocus = False
        Me.txt口座名義氏名.NnsOnlyChar = ""
        Me.txt口座名義氏名.NnsSelAll = True
        Me.txt口座名義氏名.Nnsﾏｲﾅｽ = False
        Me.txt口座名義氏名.Size = New System.Drawing.Size(252, 22)
        Me.txt口座名義氏名.TabIndex = 127
        Me.txt口座名義氏名.Tag = "68"
        Me.txt口座名義氏名.Text = " "
        Me.txt口座名義氏名.Visible = False
        '
        'lbl口座名義氏名
        '
        Me.lbl口座名義氏名.BackColor = System.Drawing.Color.Transparent
        Me.lbl口座名義氏名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl口座名義氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl口座名義氏名.Location = New System.Drawing.Point(550, 278)
        Me.lbl口座名義氏名.Name = "lbl口座名義氏名"
        Me.lbl口座名義氏名.Size = New System.Drawing.Size(160, 22)
        Me.lbl口座名義氏名.TabIndex = 126
        Me.lbl口座名義氏名.Text = "sitenn "
        Me.lbl口座名義氏名.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl口座名義氏名.Visible = False
        '
        'txt口座番号
        '
        Me.txt口座番号.AcceptsReturn = True
        Me.txt口座番号.AcceptsTab = True
        Me.txt口座番号.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt口座番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt口座番号.HideSelection = False
        Me.txt口座番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt口座番号.Location = New System.Drawing.Point(710, 256)
        Me.txt口座番号.MaxLength = 10
        Me.txt口座番号.Name = "txt口座番号"
        Me.txt口座番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.txt口座番号.NnsDecimal = 0
        Me.txt口座番号.NnsDefault = ""
        Me.txt口座番号.NnsErrValue = False
        Me.txt口座番号.NnsExitCheck = True
        Me.txt口座番号.NnsFormat = "0"
        Me.txt口座番号.NnsMaxByte = 10
        Me.txt口座番号.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txt口座番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt口座番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.txt口座番号.NnsMsg = ""
        Me.txt口座番号.NnsNextFocus = False
        Me.txt口座番号.NnsOnlyChar = ""
        Me.txt口座番号.NnsSelAll = True
        Me.txt口座番号.Nnsﾏｲﾅｽ = False
        Me.txt口座番号.Size = New System.Drawing.Size(92, 22)
        Me.txt口座番号.TabIndex = 125
        Me.txt口座番号.Tag = "68"
        Me.txt口座番号.Text = " "
        Me.txt口座番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt口座番号.Visible = False
        '
        'lbl口座番号
        '
        Me.lbl口座番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl口座番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl口座番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl口座番号.Location = New System.Drawing.Point(550, 256)
        Me.lbl口座番号.Name = "lbl口座番号"
        Me.lbl口座番号.Size = New System.Drawing.Size(160, 22)
        Me.lbl口座番号.TabIndex = 124
        Me.lbl口座番号.Text = "sitenn "
        Me.lbl口座番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl口座番号.Visible = False
        '
        'txt口座区分
        '
        Me.txt口座区分.AcceptsReturn = True
        Me.txt口座区分.AcceptsTab = True
        Me.txt口座区分.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt口座区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt口座区分.HideSelection = False
        Me.txt口座区分.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt口座区分.Location = New System.Drawing.Point(710, 234)
        Me.txt口座区分.MaxLength = 1
        Me.txt口座区分.Name = "txt口座区分"
        Me.txt口座区分.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKANA_OK
        Me.txt口座区分.NnsDecimal = 0
        Me.txt口座区分.NnsDefault = ""
        Me.txt口座区分.NnsErrValue = False
        Me.txt口座区分.NnsExitCheck = True
        Me.txt口座区分.NnsFormat = "0"
        Me.txt口座区分.NnsMaxByte = 1
        Me.txt口座区分.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt口座区分.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt口座区分.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KOTEI
        Me.txt口座区分.NnsMsg = "口座区分エラー"
        Me.txt口座区分.NnsNextFocus = False
        Me.txt口座区分.NnsOnlyChar = ""
        Me.txt口座区分.NnsSelAll = True
        Me.txt口座区分.Nnsﾏｲﾅｽ = False
        Me.txt口座区分.Size = New System.Drawing.Size(52, 22)
        Me.txt口座区分.TabIndex = 123
        Me.txt口座区分.Tag = "68"
        Me.txt口座区分.Text = " "
        Me.txt口座区分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt口座区分.Visible = False
        '
        'lbl口座区分
        '
        Me.lbl口座区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl口座区分.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl口座区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub



End Class
End Namespace
