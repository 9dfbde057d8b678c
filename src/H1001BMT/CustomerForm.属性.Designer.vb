Namespace H1001BMT
Partial Class CustomerForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lbl結婚コメント
        '
        Me.lbl結婚コメント.Size = New System.Drawing.Size(202, 20)
        Me.lbl結婚コメント.TabIndex = 75
        Me.lbl結婚コメント.Text = "0:不明,1:既婚 ,2:未婚"
        Me.lbl結婚コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl結婚コメント.Visible = False
        '
        'FreeTextBox6
        '
        Me.FreeTextBox6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.FreeTextBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FreeTextBox6.HideSelection = False
        Me.FreeTextBox6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.FreeTextBox6.Location = New System.Drawing.Point(740, 160)
        Me.FreeTextBox6.MaxLength = 4
        Me.FreeTextBox6.Name = "FreeTextBox6"
        Me.FreeTextBox6.NnsCharMode = CType(0, Short)
        Me.FreeTextBox6.NnsDecimal = CType(0, Short)
        Me.FreeTextBox6.NnsDefault = ""
        Me.FreeTextBox6.NnsErrValue = False
        Me.FreeTextBox6.NnsExitCheck = True
        Me.FreeTextBox6.NnsFormat = "#0"
        Me.FreeTextBox6.NnsMaxByte = 4
        Me.FreeTextBox6.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.FreeTextBox6.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FreeTextBox6.NnsMode = CType(1, Short)
        Me.FreeTextBox6.NnsMsg = "入力は 0-9999 です。"
        Me.FreeTextBox6.NnsNextFocus = False
        Me.FreeTextBox6.NnsOnlyChar = ""
        Me.FreeTextBox6.NnsSelAll = True
        Me.FreeTextBox6.Nnsﾏｲﾅｽ = False
        Me.FreeTextBox6.Size = New System.Drawing.Size(90, 22)
        Me.FreeTextBox6.TabIndex = 72
        Me.FreeTextBox6.Tag = "38"
        Me.FreeTextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FreeTextBox6.Visible = False
        '
        'FreeLabel6
        '
        Me.FreeLabel6.BackColor = System.Drawing.Color.Transparent
        Me.FreeLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FreeLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FreeLabel6.Location = New System.Drawing.Point(580, 160)
        Me.FreeLabel6.Name = "FreeLabel6"
        Me.FreeLabel6.Size = New System.Drawing.Size(160, 22)
        Me.FreeLabel6.TabIndex = 73
        Me.FreeLabel6.Text = "自由区分－６ :"
        Me.FreeLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FreeLabel6.Visible = False
        '
        'FreeTextBox5
        '
        Me.FreeTextBox5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.FreeTextBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FreeTextBox5.HideSelection = False
        Me.FreeTextBox5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.FreeTextBox5.Location = New System.Drawing.Point(740, 138)
        Me.FreeTextBox5.MaxLength = 4
        Me.FreeTextBox5.Name = "FreeTextBox5"
        Me.FreeTextBox5.NnsCharMode = CType(0, Short)
        Me.FreeTextBox5.NnsDecimal = CType(0, Short)
        Me.FreeTextBox5.NnsDefault = ""
        Me.FreeTextBox5.NnsErrValue = False
        Me.FreeTextBox5.NnsExitCheck = True
        Me.FreeTextBox5.NnsFormat = "#0"
        Me.FreeTextBox5.NnsMaxByte = 4
        Me.FreeTextBox5.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.FreeTextBox5.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FreeTextBox5.NnsMode = CType(1, Short)
        Me.FreeTextBox5.NnsMsg = "入力は 0-9999 です。"
        Me.FreeTextBox5.NnsNextFocus = False
        Me.FreeTextBox5.NnsOnlyChar = ""
        Me.FreeTextBox5.NnsSelAll = True
        Me.FreeTextBox5.Nnsﾏｲﾅｽ = False
        Me.FreeTextBox5.Size = New System.Drawing.Size(90, 22)
        Me.FreeTextBox5.TabIndex = 70
        Me.FreeTextBox5.Tag = "37"
        Me.FreeTextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FreeTextBox5.Visible = False
        '
        'FreeLabel5
        '
        Me.FreeLabel5.BackColor = System.Drawing.Color.Transparent
        Me.FreeLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FreeLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FreeLabel5.Location = New System.Drawing.Point(580, 138)
        Me.FreeLabel5.Name = "FreeLabel5"
        Me.FreeLabel5.Size = New System.Drawing.Size(160, 22)
        Me.FreeLabel5.TabIndex = 71
        Me.FreeLabel5.Text = "自由区分－５ :"
        Me.FreeLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FreeLabel5.Visible = False
        '
        'FreeTextBox4
        '
        Me.FreeTextBox4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.FreeTextBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FreeTextBox4.HideSelection = False
        Me.FreeTextBox4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.FreeTextBox4.Location = New System.Drawing.Point(740, 116)
        Me.FreeTextBox4.MaxLength = 4
        Me.FreeTextBox4.Name = "FreeTextBox4"
        Me.FreeTextBox4.NnsCharMode = CType(0, Short)
        Me.FreeTextBox4.NnsDecimal = CType(0, Short)
        Me.FreeTextBox4.NnsDefault = ""
        Me.FreeTextBox4.NnsErrValue = False
        Me.FreeTextBox4.NnsExitCheck = True
        Me.FreeTextBox4.NnsFormat = "#0"
        Me.FreeTextBox4.NnsMaxByte = 4
        Me.FreeTextBox4.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.FreeTextBox4.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FreeTextBox4.NnsMode = CType(1, Short)
        Me.FreeTextBox4.NnsMsg = "入力は 0-9999 です。"
        Me.FreeTextBox4.NnsNextFocus = False
        Me.FreeTextBox4.NnsOnlyChar = ""
        Me.FreeTextBox4.NnsSelAll = True
        Me.FreeTextBox4.Nnsﾏｲﾅｽ = False
        Me.FreeTextBox4.Size = New System.Drawing.Size(90, 22)
        Me.FreeTextBox4.TabIndex = 68
        Me.FreeTextBox4.Tag = "36"
        Me.FreeTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FreeTextBox4.Visible = False
        '
        'FreeLabel4
        '
        Me.FreeLabel4.BackColor = System.Drawing.Color.Transparent
        Me.FreeLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FreeLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FreeLabel4.Location = New System.Drawing.Point(580, 116)
        Me.FreeLabel4.Name = "FreeLabel4"
        Me.FreeLabel4.Size = New System.Drawing.Size(160, 22)
        Me.FreeLabel4.TabIndex = 69
        Me.FreeLabel4.Text = "自由区分－４ :"
        Me.FreeLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FreeLabel4.Visible = False
        '
        'FreeTextBox3
        '
        Me.FreeTextBox3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.FreeTextBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FreeTextBox3.HideSelection = False
        Me.FreeTextBox3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.FreeTextBox3.Location = New System.Drawing.Point(740, 94)
        Me.FreeTextBox3.MaxLength = 4
        Me.FreeTextBox3.Name = "FreeTextBox3"
        Me.FreeTextBox3.NnsCharMode = CType(0, Short)
        Me.FreeTextBox3.NnsDecimal = CType(0, Short)
        Me.FreeTextBox3.NnsDefault = ""
        Me.FreeTextBox3.NnsErrValue = False
        Me.FreeTextBox3.NnsExitCheck = True
        Me.FreeTextBox3.NnsFormat = "#0"
        Me.FreeTextBox3.NnsMaxByte = 4
        Me.FreeTextBox3.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.FreeTextBox3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FreeTextBox3.NnsMode = CType(1, Short)
        Me.FreeTextBox3.NnsMsg = "入力は 0-9999 です。"
        Me.FreeTextBox3.NnsNextFocus = False
        Me.FreeTextBox3.NnsOnlyChar = ""
        Me.FreeTextBox3.NnsSelAll = True
        Me.FreeTextBox3.Nnsﾏｲﾅｽ = False
        Me.FreeTextBox3.Size = New System.Drawing.Size(90, 22)
        Me.FreeTextBox3.TabIndex = 66
        Me.FreeTextBox3.Tag = "35"
        Me.FreeTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FreeTextBox3.Visible = False
        '
        'lbl自由３
        '
        Me.lbl自由３.BackColor = System.Drawing.Color.Transparent
        Me.lbl自由３.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由３.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由３.Location = New System.Drawing.Point(580, 94)
        Me.lbl自由３.Name = "lbl自由３"
        Me.lbl自由３.Size = New System.Drawing.Size(160, 22)
        Me.lbl自由３.TabIndex = 67
        Me.lbl自由３.Text = "自由区分－３ :"
        Me.lbl自由３.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl自由３.Visible = False
        '
        'txt自由２
        '
        Me.txt自由２.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt自由２.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由２.HideSelection = False
        Me.txt自由２.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt自由２.Location = New System.Drawing.Point(740, 72)
        Me.txt自由２.MaxLength = 4
        Me.txt自由２.Name = "txt自由２"
        Me.txt自由２.NnsCharMode = CType(0, Short)
        Me.txt自由２.NnsDecimal = CType(0, Short)
        Me.txt自由２.NnsDefault = ""
        Me.txt自由２.NnsErrValue = False
        Me.txt自由２.NnsExitCheck = True
        Me.txt自由２.NnsFormat = "#0"
        Me.txt自由２.NnsMaxByte = 4
        Me.txt自由２.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由２.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由２.NnsMode = CType(1, Short)
        Me.txt自由２.NnsMsg = "入力は 0-9999 です。"
        Me.txt自由２.NnsNextFocus = False
        Me.txt自由２.NnsOnlyChar = ""
        Me.txt自由２.NnsSelAll = True
        Me.txt自由２.Nnsﾏｲﾅｽ = False
        Me.txt自由２.Size = New System.Drawing.Size(90, 22)
        Me.txt自由２.TabIndex = 64
        Me.txt自由２.Tag = "34"
        Me.txt自由２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由２.Visible = False
        '
        'lbl自由２
        '
        Me.lbl自由２.BackColor = System.Drawing.Color.Transparent
        Me.lbl自由２.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由２.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由２.Location = New System.Drawing.Point(580, 72)
        Me.lbl自由２.Name = "lbl自由２"
        Me.lbl自由２.Size = New System.Drawing.Size(160, 22)
        Me.lbl自由２.TabIndex = 65
        Me.lbl自由２.Text = "自由区分－２ :"
        Me.lbl自由２.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl自由２.Visible = False
        '
        'txt顧客名属性
        '
        Me.txt顧客名属性.AcceptsReturn = True
        Me.txt顧客名属性.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt顧客名属性.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt顧客名属性.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客名属性.HideSelection = False
        Me.txt顧客名属性.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt顧客名属性.Location = New System.Drawing.Point(170, 10)
        Me.txt顧客名属性.MaxLength = 40
        Me.txt顧客名属性.Name = "txt顧客名属性"
        Me.txt顧客名属性.NnsCharMode = CType(0, Short)
        Me.txt顧客名属性.NnsDecimal = CType(0, Short)
        Me.txt顧客名属性.NnsDefault = ""
        Me.txt顧客名属性.NnsErrValue = False
        Me.txt顧客名属性.NnsExitCheck = True
        Me.txt顧客名属性.NnsFormat = ""
        Me.txt顧客名属性.NnsMaxByte = 40
        Me.txt顧客名属性.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客名属性.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客名属性.NnsMode = CType(0, Short)
        Me.txt顧客名属性.NnsMsg = "入力は全角20文字以内です。"
        Me.txt顧客名属性.NnsNextFocus = True
        Me.txt顧客名属性.NnsOnlyChar = ""
        Me.txt顧客名属性.NnsSelAll = True
        Me.txt顧客名属性.Nnsﾏｲﾅｽ = False
        Me.txt顧客名属性.Size = New System.Drawing.Size(330, 22)
        Me.txt顧客名属性.TabIndex = 0
        Me.txt顧客名属性.TabStop = False
        Me.txt顧客名属性.Tag = "26"
        Me.txt顧客名属性.Visible = False
        Me.txt顧客名属性.WordWrap = False
        '
        'txt自由１
        '
        Me.txt自由１.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt自由１.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由１.HideSelection = False
        Me.txt自由１.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt自由１.Location = New System.Drawing.Point(740, 50)
        Me.txt自由１.MaxLength = 4
        Me.txt自由１.Name = "txt自由１"
        Me.txt自由１.NnsCharMode = CType(0, Short)
        Me.txt自由１.NnsDecimal = CType(0, Short)
        Me.txt自由１.NnsDefault = ""
        Me.txt自由１.NnsErrValue = False
        Me.txt自由１.NnsExitCheck = True
        Me.txt自由１.NnsFormat = "#0"
        Me.txt自由１.NnsMaxByte = 4
        Me.txt自由１.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由１.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由１.NnsMode = CType(1, Short)
        Me.txt自由１.NnsMsg = "入力は 0-9999 です。"
        Me.txt自由１.NnsNextFocus = False
        Me.txt自由１.NnsOnlyChar = ""
        Me.txt自由１.NnsSelAll = True
        Me.txt自由１.Nnsﾏｲﾅｽ = False
        Me.txt自由１.Size = New System.Drawing.Size(90, 22)
        Me.txt自由１.TabIndex = 52
        Me.txt自由１.Tag = "33"
        Me.txt自由１.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由１.Visible = False
        '
        'txtランク
        '
        Me.txtランク.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtランク.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtランク.HideSelection = False
        Me.txtランク.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtランク.Location = New System.Drawing.Point(190, 116)
        Me.txtランク.MaxLength = 2
        Me.txtランク.Name = "txtランク"
        Me.txtランク.NnsCharMode = CType(0, Short)
        Me.txtランク.NnsDecimal = CType(0, Short)
        Me.txtランク.NnsDefault = ""
        Me.txtランク.NnsErrValue = False
        Me.txtランク.NnsExitCheck = True
        Me.txtランク.NnsFormat = "#0"
        Me.txtランク.NnsMaxByte = 2
        Me.txtランク.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtランク.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtランク.NnsMode = CType(1, Short)
        Me.txtランク.NnsMsg = "入力は 0-99 です。"
        Me.txtランク.NnsNextFocus = False
        Me.txtランク.NnsOnlyChar = ""
        Me.txtランク.NnsSelAll = True
        Me.txtランク.Nnsﾏｲﾅｽ = False
        Me.txtランク.Size = New System.Drawing.Size(80, 22)
        Me.txtランク.TabIndex = 51
        Me.txtランク.Tag = "32"
        Me.txtランク.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtランク.Visible = False
        '
        'txt地区
        '
        Me.txt地区.AcceptsReturn = True
        Me.txt地区.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt地区.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt地区.HideSelection = False
        Me.txt地区.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt地区.Location = New System.Drawing.Point(190, 94)
        Me.txt地区.MaxLength = 5
        Me.txt地区.Name = "txt地区"
        Me.txt地区.NnsCharMode = CType(0, Short)
        Me.txt地区.NnsDecimal = CType(0, Short)
        Me.txt地区.NnsDefault = ""
        Me.txt地区.NnsErrValue = False
        Me.txt地区.NnsExitCheck = True
        Me.txt地区.NnsFormat = "#0"
        Me.txt地区.NnsMaxByte = 5
        Me.txt地区.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt地区.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt地区.NnsMode = CType(1, Short)
        Me.txt地区.NnsMsg = "入力は 0-99999 です。"
        Me.txt地区.NnsNextFocus = False
        Me.txt地区.NnsOnlyChar = ""
        Me.txt地区.NnsSelAll = True
        Me.txt地区.Nnsﾏｲﾅｽ = False
        Me.txt地区.Size = New System.Drawing.Size(80, 22)
        Me.txt地区.TabIndex = 50
        Me.txt地区.Tag = "31"
        Me.txt地区.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt地区.Visible = False
        '
        'txt結婚
        '
        Me.txt結婚.AcceptsReturn = True
        Me.txt結婚.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt結婚.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt結婚.HideSelection = False
        Me.txt結婚.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt結婚.Location = New System.Drawing.Point(190, 50)
        Me.txt結婚.MaxLength = 1
        Me.txt結婚.Name = "txt結婚"
        Me.txt結婚.NnsCharMode = CType(0, Short)
        Me.txt結婚.NnsDecimal = CType(0, Short)
        Me.txt結婚.NnsDefault = ""
        Me.txt結婚.NnsErrValue = False
        Me.txt結婚.NnsExitCheck = True
        Me.txt結婚.NnsFormat = "0"
        Me.txt結婚.NnsMaxByte = 1
        Me.txt結婚.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txt結婚.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt結婚.NnsMode = CType(1, Short)
        Me.txt結婚.NnsMsg = "入力は 0：不明  1：既婚 2：未婚 です。"
        Me.txt結婚.NnsNextFocus = False
        Me.txt結婚.NnsOnlyChar = ""
        Me.txt結婚.NnsSelAll = True
        Me.txt結婚.Nnsﾏｲﾅｽ = False
        Me.txt結婚.Size = New System.Drawing.Size(21, 22)
        Me.txt結婚.TabIndex = 49
        Me.txt結婚.Tag = "29"
        Me.txt結婚.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt結婚.Visible = False
        '
        'lbl自由１
        '
        Me.lbl自由１.BackColor = System.Drawing.Color.Transparent
        Me.lbl自由１.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由１.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由１.Location = New System.Drawing.Point(580, 50)
        Me.lbl自由１.Name = "lbl自由１"
        Me.lbl自由１.Size = New System.Drawing.Size(160, 22)
        Me.lbl自由１.TabIndex = 63
        Me.lbl自由１.Text = "自由区分－１ :"
        Me.lbl自由１.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl自由１.Visible = False
        '
        'lblランク
        '
        Me.lblランク.BackColor = System.Drawing.Color.Transparent
        Me.lblランク.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblランク.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblランク.Location = New System.Drawing.Point(30, 116)
        Me.lblランク.Name = "lblランク"
        Me.lblランク.Size = New System.Drawing.Size(160, 22)
        Me.lblランク.TabIndex = 62
        Me.lblランク.Text = "ランク :"
        Me.lblランク.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblランク.Visible = False
        '
        'lbl地区
        '
        Me.lbl地区.BackColor = System.Drawing.Color.Transparent
        Me.lbl地区.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl地区.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl地区.Location = New System.Drawing.Point(30, 94)
        Me.lbl地区.Name = "lbl地区"
        Me.lbl地区.Size = New System.Drawing.Size(160, 22)
        Me.lbl地区.TabIndex = 61
        Me.lbl地区.Text = "地区 :"
        Me.lbl地区.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl地区.Visible = False
        '
        'lbl結婚
        '
        Me.lbl結婚.BackColor = System.Drawing.Color.Transparent
        Me.lbl結婚.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl結婚.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl結婚.Location = New System.Drawing.Point(30, 50)
        Me.lbl結婚.Name = "lbl結婚"
        Me.lbl結婚.Size = New System.Drawing.Size(160, 22)
        Me.lbl結婚.TabIndex = 60
        Me.lbl結婚.Text = "結婚 :"
        Me.lbl結婚.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl結婚.Visible = False
        '
        'lbl顧客名属性
        '
        Me.lbl顧客名属性.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客名属性.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客名属性.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客名属性.Location = New System.Drawing.Point(10, 10)
        Me.lbl顧客名属性.Name = "lbl顧客名属性"
        Me.lbl顧客名属性.Size = New System.Drawing.Size(152, 22)
        Me.lbl顧客名属性.TabIndex = 0
        Me.lbl顧客名属性.Text = "顧客名 :"
        Me.lbl顧客名属性.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客名属性.Visible = False
        '
        'tab売掛
        '
        Me.tab売掛.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tab売掛.Controls.Add(Me.TXTULASTDATE)
        Me.tab売掛.Controls.Add(Me.lblULASTDATE)
        Me.tab売掛.Controls.Add(Me.TxtUTORICD)
        Me.tab売掛.Controls.Add(Me.lblUTORICD)
        Me.tab売掛.Controls.Add(Me.txtUTENNM)
        Me.tab売掛.Controls.Add(Me.lblUTENNM)
        Me.tab売掛.Controls.Add(Me.TxtUTENCD)
        Me.tab売掛.Controls.Add(Me.lblUTENCD)
        Me.tab売掛.Controls.Add(Me.txtUKAINM)
        Me.tab売掛.Controls.Add(Me.lblUKAINM)
        Me.tab売掛.Controls.Add(Me.TxtUKAICD)
        Me.tab売掛.Controls.Add(Me.lblUKAICD)
        Me.tab売掛.Controls.Add(Me.lbl消費計算コメント)
        Me.tab売掛.Controls.Add(Me.txt消費計算)
        Me.tab売掛.Controls.Add(Me.lbl消費計算)
        Me.tab売掛.Controls.Add(Me.lbl消費区分コメント)
        Me.tab売掛.Controls.Add(Me.txt消費区分)
        Me.tab売掛.Controls.Add(Me.lbl消費区分)
        Me.tab売掛.Controls.Add(Me.lbl売掛親名)
        Me.tab売掛.Controls.Add(Me.SiteTextBox4)
        Me.tab売掛.Controls.Add(Me.SiteTextBox3)
        Me.tab売掛.Controls.Add(Me.SiteTextBox2)
        Me.tab売掛.Controls.Add(Me.ClosingDayTextBox4)
        Me.tab売掛.Controls.Add(Me.ClosingDayTextBox3)
        Me.tab売掛.Controls.Add(Me.ClosingDayTextBox2)
        Me.tab売掛.Controls.Add(Me.TitleLabel42)
        Me.tab売掛.Controls.Add(Me.TitleLabel32)
        Me.tab売掛.Controls.Add(Me.TitleLabel22)
        Me.tab売掛.Controls.Add(Me.TitleLabel12)
        Me.tab売掛.Controls.Add(Me.TitleLabel02)
        Me.tab売掛.Controls.Add(Me.SiteTextBox1)
        Me.tab売掛.Controls.Add(Me.lblサイト)
        Me.tab売掛.Controls.Add(Me.ClosingDayTextBox1)
        Me.tab売掛.Controls.Add(Me.lbl締日)
        Me.tab売掛.Controls.Add(Me.txt限度額)
        Me.tab売掛.Controls.Add(Me.lbl限度額)
        Me.tab売掛.Controls.Add(Me.txt得意先)
        Me.tab売掛.Controls.Add(Me.lbl得意先)
        Me.tab売掛.Controls.Add(Me.txt売掛親コード)
        Me.tab売掛.Controls.Add(Me.lbl売掛親コード)
        Me.tab売掛.Controls.Add(Me.chk売掛)
        Me.tab売掛.Controls.Add(Me.txt顧客名売掛)
        Me.tab売掛.Controls.Add(Me.lbl顧客名売掛)
        Me.tab売掛.Location = New System.Drawing.Point(4, 28)
        Me.tab売掛.Name = "tab売掛"
        Me.tab売掛.Padding = New System.Windows.Forms.Padding(3)
        Me.tab売掛.Size = New System.Drawing.Size(1004, 420)
        Me.tab売掛.TabIndex = 2
        Me.tab売掛.Text = "　"
        Me.tab売掛.UseVisualStyleBackColor = True
        '
        'TXTULASTDATE
        '
        Me.TXTULASTDATE.AcceptsReturn = True
        Me.TXTULASTDATE.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TXTULASTDATE.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXTULASTDATE.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TXTULASTDATE.Location = New System.Drawing.Point(210, 357)
        Me.TXTULASTDATE.MaxLength = 10
        Me.TXTULASTDATE.Name = "TXTULASTDATE"
        Me.TXTULASTDATE.NnsCharMode = CType(0, Short)
        Me.TXTULASTDATE.NnsDecimal = CType(0, Short)
        Me.TXTULASTDATE.NnsDefault = ""
        Me.TXTULASTDATE.NnsErrValue = False
        Me.TXTULASTDATE.NnsExitCheck = True
        Me.TXTULASTDATE.NnsFormat = ""
        Me.TXTULASTDATE.NnsMaxByte = 10
        Me.TXTULASTDATE.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.TXTULASTDATE.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TXTULASTDATE.NnsMode = CType(2, Short)
        Me.TXTULASTDATE.NnsMsg = ""
        Me.TXTULASTDATE.NnsNextFocus = False
        Me.TXTULASTDATE.NnsOnlyChar = ""
        Me.TXTULASTDATE.NnsSelAll = True
        Me.TXTULASTDATE.Nnsﾏｲﾅｽ = False
        Me.TXTULASTDATE.Size = New System.Drawing.Size(100, 22)
        Me.TXTULASTDATE.TabIndex = 127
        Me.TXTULASTDATE.Tag = "81"
        Me.TXTULASTDATE.Text = "9999/99/99"
        Me.TXTULASTDATE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TXTULASTDATE.Visible = False
        '
        'lblULASTDATE
        '
        Me.lblULASTDATE.BackColor = System.Drawing.Color.Transparent
        Me.lblULASTDATE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblULASTDATE.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblULASTDATE.Location = New System.Drawing.Point(48, 357)
        Me.lblULASTDATE.Name = "lblULASTDATE"
        Me.lblULASTDATE.Size = New System.Drawing.Size(160, 22)
        Me.lblULASTDATE.TabIndex = 126
        Me.lblULASTDATE.Text = "売掛親コード :"
        Me.lblULASTDATE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblULASTDATE.Visible = False
        '
        'TxtUTORICD
        '
        Me.TxtUTORICD.AcceptsReturn = True
        Me.TxtUTORICD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtUTORICD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtUTORICD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtUTORICD.Location = New System.Drawing.Point(210, 335)
        Me.TxtUTORICD.MaxLength = 10
        Me.TxtUTORICD.Name = "TxtUTORICD"
        Me.TxtUTORICD.NnsCharMode = CType(0, Short)
        Me.TxtUTORICD.NnsDecimal = CType(0, Short)
        Me.TxtUTORICD.NnsDefault = ""
        Me.TxtUTORICD.NnsErrValue = False
        Me.TxtUTORICD.NnsExitCheck = True
        Me.TxtUTORICD.NnsFormat = ""
        Me.TxtUTORICD.NnsMaxByte = 10
        Me.TxtUTORICD.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtUTORICD.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtUTORICD.NnsMode = CType(0, Short)
        Me.TxtUTORICD.NnsMsg = ""
        Me.TxtUTORICD.NnsNextFocus = False
        Me.TxtUTORICD.NnsOnlyChar = ""
        Me.TxtUTORICD.NnsSelAll = True
        Me.TxtUTORICD.Nnsﾏｲﾅｽ = False
        Me.TxtUTORICD.Size = New System.Drawing.Size(100, 22)
        Me.TxtUTORICD.TabIndex = 125
        Me.TxtUTORICD.Tag = "78"
        Me.TxtUTORICD.Text = "1234567890"
        Me.TxtUTORICD.Visible = False
        '
        'lblUTORICD
        '
        Me.lblUTORICD.BackColor = System.Drawing.Color.Transparent
        Me.lblUTORICD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUTORICD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUTORICD.Location = New System.Drawing.Point(48, 335)
        Me.lblUTORICD.Name = "lblUTORICD"
        Me.lblUTORICD.Size = New System.Drawing.Size(160, 22)
        Me.lblUTORICD.TabIndex = 124
        Me.lblUTORICD.Text = "売掛親コード :"
        Me.lblUTORICD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblUTORICD.Visible = False
        '
        'txtUTENNM
        '
        Me.txtUTENNM.AcceptsReturn = True
        Me.txtUTENNM.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtUTENNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUTENNM.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtUTENNM.Location = New System.Drawing.Point(481, 313)
        Me.txtUTENNM.MaxLength = 36
        Me.txtUTENNM.Name = "txtUTENNM"
        Me.txtUTENNM.NnsCharMode = CType(0, Short)
        Me.txtUTENNM.NnsDecimal = CType(0, Short)
        Me.txtUTENNM.NnsDefault = ""
        Me.txtUTENNM.NnsErrValue = False
        Me.txtUTENNM.NnsExitCheck = True
        Me.txtUTENNM.NnsFormat = ""
        Me.txtUTENNM.NnsMaxByte = 36
        Me.txtUTENNM.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtUTENNM.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUTENNM.NnsMode = CType(0, Short)
        Me.txtUTENNM.NnsMsg = ""
        Me.txtUTENNM.NnsNextFocus = False
        Me.txtUTENNM.NnsOnlyChar = ""
        Me.txtUTENNM.NnsSelAll = True
        Me.txtUTENNM.Nnsﾏｲﾅｽ = False
        Me.txtUTENNM.Size = New System.Drawing.Size(320, 22)
        Me.txtUTENNM.TabIndex = 123
        Me.txtUTENNM.Tag = "80"
        Me.txtUTENNM.Text = "123456789012345678901234567890123456"
        Me.txtUTENNM.Visible = False
        '
        'lblUTENNM
        '
        Me.lblUTENNM.BackColor = System.Drawing.Color.Transparent
        Me.lblUTENNM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUTENNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUTENNM.Location = New System.Drawing.Point(321, 313)
        Me.lblUTENNM.Name = "lblUTENNM"
        Me.lblUTENNM.Size = New System.Drawing.Size(160, 22)
        Me.lblUTENNM.TabIndex = 122
        Me.lblUTENNM.Text = "売掛tennm :"
        Me.lblUTENNM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblUTENNM.Visible = False
        '
        'TxtUTENCD
        '
        Me.TxtUTENCD.AcceptsReturn = True
        Me.TxtUTENCD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtUTENCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtUTENCD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtUTENCD.Location = New System.Drawing.Point(210, 313)
        Me.TxtUTENCD.MaxLength = 10
        Me.TxtUTENCD.Name = "TxtUTENCD"
        Me.TxtUTENCD.NnsCharMode = CType(0, Short)
        Me.TxtUTENCD.NnsDecimal = CType(0, Short)
        Me.TxtUTENCD.NnsDefault = ""
        Me.TxtUTENCD.NnsErrValue = False
        Me.TxtUTENCD.NnsExitCheck = True
        Me.TxtUTENCD.NnsFormat = ""
        Me.TxtUTENCD.NnsMaxByte = 10
        Me.TxtUTENCD.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtUTENCD.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtUTENCD.NnsMode = CType(0, Short)
        Me.TxtUTENCD.NnsMsg = ""
        Me.TxtUTENCD.NnsNextFocus = False
        Me.TxtUTENCD.NnsOnlyChar = ""
        Me.TxtUTENCD.NnsSelAll = True
        Me.TxtUTENCD.Nnsﾏｲﾅｽ = False
        Me.TxtUTENCD.Size = New System.Drawing.Size(100, 22)
        Me.TxtUTENCD.TabIndex = 121
        Me.TxtUTENCD.Tag = "77"
        Me.TxtUTENCD.Text = "1234567890"
        Me.TxtUTENCD.Visible = False
        '
        'lblUTENCD
        '
        Me.lblUTENCD.BackColor = System.Drawing.Color.Transparent
        Me.lblUTENCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUTENCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUTENCD.Location = New System.Drawing.Point(48, 313)
        Me.lblUTENCD.Name = "lblUTENCD"
        Me.lblUTENCD.Size = New System.Drawing.Size(160, 22)
        Me.lblUTENCD.TabIndex = 120
        Me.lblUTENCD.Text = "売掛親コード :"
        Me.lblUTENCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblUTENCD.Visible = False
        '
        'txtUKAINM
        '
        Me.txtUKAINM.AcceptsReturn = True
        Me.txtUKAINM.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtUKAINM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUKAINM.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtUKAINM.Location = New System.Drawing.Point(481, 291)
        Me.txtUKAINM.MaxLength = 36
        Me.txtUKAINM.Name = "txtUKAINM"
        Me.txtUKAINM.NnsCharMode = CType(0, Short)
        Me.txtUKAINM.NnsDecimal = CType(0, Short)
        Me.txtUKAINM.NnsDefault = ""
        Me.txtUKAINM.NnsErrValue = False
        Me.txtUKAINM.NnsExitCheck = True
        Me.txtUKAINM.NnsFormat = ""
        Me.txtUKAINM.NnsMaxByte = 36
        Me.txtUKAINM.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtUKAINM.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUKAINM.NnsMode = CType(0, Short)
        Me.txtUKAINM.NnsMsg = ""
        Me.txtUKAINM.NnsNextFocus = False
        Me.txtUKAINM.NnsOnlyChar = ""
        Me.txtUKAINM.NnsSelAll = True
        Me.txtUKAINM.Nnsﾏｲﾅｽ = False
        Me.txtUKAINM.Size = New System.Drawing.Size(320, 22)
        Me.txtUKAINM.TabIndex = 119
        Me.txtUKAINM.Tag = "79"
        Me.txtUKAINM.Text = "123456789012345678901234567890123456"
        Me.txtUKAINM.Visible = False
        '
        'lblUKAINM
        '
        Me.lblUKAINM.BackColor = System.Drawing.Color.Transparent
        Me.lblUKAINM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUKAINM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUKAINM.Location = New System.Drawing.Point(321, 291)
        Me.lblUKAINM.Name = "lblUKAINM"
        Me.lblUKAINM.Size = New System.Drawing.Size(160, 22)
        Me.lblUKAINM.TabIndex = 118
        Me.lblUKAINM.Text = "売掛kainm :"
        Me.lblUKAINM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblUKAINM.Visible = False
        '
        'TxtUKAICD
        '
        Me.TxtUKAICD.AcceptsReturn = True
        Me.TxtUKAICD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtUKAICD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtUKAICD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtUKAICD.Location = New System.Drawing.Point(210, 291)
        Me.TxtUKAICD.MaxLength = 10
        Me.TxtUKAICD.Name = "TxtUKAICD"
        Me.TxtUKAICD.NnsCharMode = CType(0, Short)
        Me.TxtUKAICD.NnsDecimal = CType(0, Short)
        Me.TxtUKAICD.NnsDefault = ""
        Me.TxtUKAICD.NnsErrValue = False
        Me.TxtUKAICD.NnsExitCheck = True
        Me.TxtUKAICD.NnsFormat = ""
        Me.TxtUKAICD.NnsMaxByte = 10
        Me.TxtUKAICD.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtUKAICD.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtUKAICD.NnsMode = CType(0, Short)
        Me.TxtUKAICD.NnsMsg = ""
        Me.TxtUKAICD.NnsNextFocus = False
        Me.TxtUKAICD.NnsOnlyChar = ""
        Me.TxtUKAICD.NnsSelAll = True
        Me.TxtUKAICD.Nnsﾏｲﾅｽ = False
        Me.TxtUKAICD.Size = New System.Drawing.Size(100, 22)
        Me.TxtUKAICD.TabIndex = 117
        Me.TxtUKAICD.Tag = "76"
        Me.TxtUKAICD.Text = "1234567890"
        Me.TxtUKAICD.Visible = False
        '
        'lblUKAICD
        '
        Me.lblUKAICD.BackColor = System.Drawing.Color.Transparent
        Me.lblUKAICD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUKAICD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUKAICD.Location = New System.Drawing.Point(48, 291)
        Me.lblUKAICD.Name = "lblUKAICD"
        Me.lblUKAICD.Size = New System.Drawing.Size(160, 22)
        Me.lblUKAICD.TabIndex = 116
        Me.lblUKAICD.Text = "売掛親コード :"
        Me.lblUKAICD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblUKAICD.Visible = False
        '
        'lbl消費計算コメント
        '
        Me.lbl消費計算コメント.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl消費計算コメント.ForeColor = System.Drawing.Color.Blue
        Me.lbl消費計算コメント.Location = New System.Drawing.Point(238, 245)
        Me.lbl消費計算コメント.Name = "lbl消費計算コメント"
        Me.lbl消費計算コメント.Size = New System.Drawing.Size(270, 20)
        Me.lbl消費計算コメント.TabIndex = 115
        Me.lbl消費計算コメント.Text = "0:切捨て,1:四捨五入,2:切上げ"
        Me.lbl消費計算コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl消費計算コメント.Visible = False
        '
        'txt消費計算
        '
        Me.txt消費計算.AcceptsReturn = True
        Me.txt消費計算.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt消費計算.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt消費計算.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt消費計算.Location = New System.Drawing.Point(208, 245)
        Me.txt消費計算.MaxLength = 1
        Me.txt消費計算.Name = "txt消費計算"
        Me.txt消費計算.NnsCharMode = CType(0, Short)
        Me.txt消費計算.NnsDecimal = CType(0, Short)
        Me.txt消費計算.NnsDefault = ""
        Me.txt消費計算.NnsErrValue = False
        Me.txt消費計算.NnsExitCheck = True
        Me.txt消費計算.NnsFormat = "0"
        Me.txt消費計算.NnsMaxByte = 1
        Me.txt消費計算.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txt消費計算.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt消費計算.NnsMode = CType(1, Short)
        Me.txt消費計算.NnsMsg = "入力は 0:切捨て　1:四捨五入 2:切上げ"
        Me.txt消費計算.NnsNextFocus = False
        Me.txt消費計算.NnsOnlyChar = ""
        Me.txt消費計算.NnsSelAll = True
        Me.txt消費計算.Nnsﾏｲﾅｽ = False
        Me.txt消費計算.Size = New System.Drawing.Size(21, 22)
        Me.txt消費計算.TabIndex = 113
        Me.txt消費計算.Tag = "28"
        Me.txt消費計算.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt消費計算.Visible = False
        '
        'lbl消費計算
        '
        Me.lbl消費計算.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
End Namespace
