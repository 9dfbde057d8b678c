Namespace H1001BMT
    Partial Public Class CustomerForm
        Inherits System.Windows.Forms.Form

#Region "  windows フォーム デサイナーで生成されたコード "

        '**************************************************************************************************************
        '*  メソッド名  　：小画面を生成します。
        '**************************************************************************************************************
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart2()

            '
            'txt有効日
            '
            Me.txt有効日.Name = "txt有効日"
            Me.txt有効日.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt有効日.NnsDecimal = CShort(0)
            Me.txt有効日.NnsDefault = ""
            Me.txt有効日.NnsErrValue = False
            Me.txt有効日.NnsExitCheck = True
            Me.txt有効日.NnsFormat = "0000/00/00"
            Me.txt有効日.NnsMaxByte = 10
            Me.txt有効日.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
            Me.txt有効日.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt有効日.NnsMode = CType(2, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt有効日.NnsMsg = "入力は日付です。"
            Me.txt有効日.NnsNextFocus = False
            Me.txt有効日.NnsOnlyChar = ""
            Me.txt有効日.NnsSelAll = True
            Me.txt有効日.Nnsﾏｲﾅｽ = False
            Me.txt有効日.Size = New System.Drawing.Size(103, 22)
            Me.txt有効日.TabIndex = 96
            Me.txt有効日.Tag = "59"
            Me.txt有効日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.txt有効日.Visible = False
            '
            'lbl有効日
            '
            Me.lbl有効日.BackColor = System.Drawing.Color.Transparent
            Me.lbl有効日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl有効日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl有効日.Location = New System.Drawing.Point(580, 54)
            Me.lbl有効日.Name = "lbl有効日"
            Me.lbl有効日.Size = New System.Drawing.Size(160, 22)
            Me.lbl有効日.TabIndex = 95
            Me.lbl有効日.Text = "有効日 :"
            Me.lbl有効日.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl有効日.Visible = False
            '
            'lbl加入店名
            '
            Me.lbl加入店名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.lbl加入店名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl加入店名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl加入店名.Location = New System.Drawing.Point(785, 10)
            Me.lbl加入店名.Name = "lbl加入店名"
            Me.lbl加入店名.Size = New System.Drawing.Size(144, 20)
            Me.lbl加入店名.TabIndex = 90
            Me.lbl加入店名.Text = "加入店名"
            Me.lbl加入店名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.lbl加入店名.Visible = False
            '
            'chkメール送付
            '
            Me.chkメール送付.AutoSize = True
            Me.chkメール送付.Location = New System.Drawing.Point(748, 265)
            Me.chkメール送付.Name = "chkメール送付"
            Me.chkメール送付.Size = New System.Drawing.Size(118, 19)
            Me.chkメール送付.TabIndex = 88
            Me.chkメール送付.Tag = "25"
            Me.chkメール送付.Text = "メール付しない"
            Me.chkメール送付.UseVisualStyleBackColor = True
            Me.chkメール送付.Visible = False
            '
            'chk買上履歴集計
            '
            Me.chk買上履歴集計.AutoSize = True
            Me.chk買上履歴集計.Location = New System.Drawing.Point(585, 265)
            Me.chk買上履歴集計.Name = "chk買上履歴集計"
            Me.chk買上履歴集計.Size = New System.Drawing.Size(161, 19)
            Me.chk買上履歴集計.TabIndex = 86
            Me.chk買上履歴集計.Tag = "23"
            Me.chk買上履歴集計.Text = "買上履歴集計しない"
            Me.chk買上履歴集計.UseVisualStyleBackColor = True
            Me.chk買上履歴集計.Visible = False
            '
            'lbl住所３
            '
            Me.lbl住所３.BackColor = System.Drawing.Color.Transparent
            Me.lbl住所３.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl住所３.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl住所３.Location = New System.Drawing.Point(10, 238)
            Me.lbl住所３.Name = "lbl住所３"
            Me.lbl住所３.Size = New System.Drawing.Size(160, 22)
            Me.lbl住所３.TabIndex = 85
            Me.lbl住所３.Text = "住所－３ :"
            Me.lbl住所３.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl住所３.Visible = False
            '
            'txt住所３
            '
            Me.txt住所３.AcceptsReturn = True
            Me.txt住所３.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt住所３.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt住所３.HideSelection = False
            Me.txt住所３.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Me.txt住所３.Location = New System.Drawing.Point(168, 237)
            Me.txt住所３.MaxLength = 50
            Me.txt住所３.Name = "txt住所３"
            Me.txt住所３.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt住所３.NnsDecimal = CShort(0)
            Me.txt住所３.NnsDefault = ""
            Me.txt住所３.NnsErrValue = False
            Me.txt住所３.NnsExitCheck = True
            Me.txt住所３.NnsFormat = ""
            Me.txt住所３.NnsMaxByte = 50
            Me.txt住所３.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
            Me.txt住所３.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt住所３.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt住所３.NnsMsg = "入力は 0,1,2 です。"
            Me.txt住所３.NnsNextFocus = False
            Me.txt住所３.NnsOnlyChar = ""
            Me.txt住所３.NnsSelAll = True
            Me.txt住所３.Nnsﾏｲﾅｽ = False
            Me.txt住所３.Size = New System.Drawing.Size(404, 22)
            Me.txt住所３.TabIndex = 84
            Me.txt住所３.Tag = "17"
            Me.txt住所３.Visible = False
            '
            'lbl住所２
            '
            Me.lbl住所２.BackColor = System.Drawing.Color.Transparent
            Me.lbl住所２.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl住所２.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl住所２.Location = New System.Drawing.Point(10, 216)
            Me.lbl住所２.Name = "lbl住所２"
            Me.lbl住所２.Size = New System.Drawing.Size(160, 22)
            Me.lbl住所２.TabIndex = 83
            Me.lbl住所２.Text = "住所－２ :"
            Me.lbl住所２.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl住所２.Visible = False
            '
            'txt入会日
            '
            Me.txt入会日.AcceptsReturn = True
            Me.txt入会日.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt入会日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt入会日.HideSelection = False
            Me.txt入会日.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.txt入会日.Location = New System.Drawing.Point(738, 31)
            Me.txt入会日.MaxLength = 10
            Me.txt入会日.Name = "txt入会日"
            Me.txt入会日.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt入会日.NnsDecimal = CShort(0)
            Me.txt入会日.NnsDefault = ""
            Me.txt入会日.NnsErrValue = False
            Me.txt入会日.NnsExitCheck = True
            Me.txt入会日.NnsFormat = "0000/00/00"
            Me.txt入会日.NnsMaxByte = 10
            Me.txt入会日.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
            Me.txt入会日.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt入会日.NnsMode = CType(2, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt入会日.NnsMsg = "入力は日付です。"
            Me.txt入会日.NnsNextFocus = False
            Me.txt入会日.NnsOnlyChar = ""
            Me.txt入会日.NnsSelAll = True
            Me.txt入会日.Nnsﾏｲﾅｽ = False
            Me.txt入会日.Size = New System.Drawing.Size(103, 22)
            Me.txt入会日.TabIndex = 19
            Me.txt入会日.Tag = "21"
            Me.txt入会日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.txt入会日.Visible = False
            '
            'txt加入店
            '
            Me.txt加入店.AcceptsReturn = True
            Me.txt加入店.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt加入店.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt加入店.HideSelection = False
            Me.txt加入店.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.txt加入店.Location = New System.Drawing.Point(738, 9)
            Me.txt加入店.MaxLength = 5
            Me.txt加入店.Name = "txt加入店"
            Me.txt加入店.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt加入店.NnsDecimal = CShort(0)
            Me.txt加入店.NnsDefault = ""
            Me.txt加入店.NnsErrValue = False
            Me.txt加入店.NnsExitCheck = True
            Me.txt加入店.NnsFormat = "#0"
            Me.txt加入店.NnsMaxByte = 5
            Me.txt加入店.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
            Me.txt加入店.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt加入店.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt加入店.NnsMsg = "入力は 0-99999 です。"
            Me.txt加入店.NnsNextFocus = False
            Me.txt加入店.NnsOnlyChar = ""
            Me.txt加入店.NnsSelAll = True
            Me.txt加入店.Nnsﾏｲﾅｽ = False
            Me.txt加入店.Size = New System.Drawing.Size(46, 22)
            Me.txt加入店.TabIndex = 17
            Me.txt加入店.Tag = "19"
            Me.txt加入店.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.txt加入店.Visible = False
            '
            'txt住所２
            '
            Me.txt住所２.AcceptsReturn = True
            Me.txt住所２.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt住所２.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt住所２.HideSelection = False
            Me.txt住所２.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Me.txt住所２.Location = New System.Drawing.Point(168, 215)
            Me.txt住所２.MaxLength = 50
            Me.txt住所２.Name = "txt住所２"
            Me.txt住所２.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt住所２.NnsDecimal = CShort(0)
            Me.txt住所２.NnsDefault = ""
            Me.txt住所２.NnsErrValue = False
            Me.txt住所２.NnsExitCheck = True
            Me.txt住所２.NnsFormat = ""
            Me.txt住所２.NnsMaxByte = 50
            Me.txt住所２.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
            Me.txt住所２.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt住所２.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt住所２.NnsMsg = "入力は 0,1,2 です。"
            Me.txt住所２.NnsNextFocus = False
            Me.txt住所２.NnsOnlyChar = ""
            Me.txt住所２.NnsSelAll = True
            Me.txt住所２.Nnsﾏｲﾅｽ = False
            Me.txt住所２.Size = New System.Drawing.Size(404, 22)
            Me.txt住所２.TabIndex = 11
            Me.txt住所２.Tag = "16"
            Me.txt住所２.Visible = False
            '
            'txt住所１
            '
            Me.txt住所１.AcceptsReturn = True
            Me.txt住所１.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt住所１.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt住所１.HideSelection = False
            Me.txt住所１.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Me.txt住所１.Location = New System.Drawing.Point(168, 193)
            Me.txt住所１.MaxLength = 50
            Me.txt住所１.Name = "txt住所１"
            Me.txt住所１.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt住所１.NnsDecimal = CShort(0)
            Me.txt住所１.NnsDefault = ""
            Me.txt住所１.NnsErrValue = False
            Me.txt住所１.NnsExitCheck = True
            Me.txt住所１.NnsFormat = ""
            Me.txt住所１.NnsMaxByte = 50
            Me.txt住所１.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
            Me.txt住所１.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt住所１.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt住所１.NnsMsg = "入力は 0,1,2 です。"
            Me.txt住所１.NnsNextFocus = False
            Me.txt住所１.NnsOnlyChar = ""
            Me.txt住所１.NnsSelAll = True
            Me.txt住所１.Nnsﾏｲﾅｽ = False
            Me.txt住所１.Size = New System.Drawing.Size(404, 22)
            Me.txt住所１.TabIndex = 10
            Me.txt住所１.Tag = "15"
            Me.txt住所１.Visible = False
            '
            'txt郵便番号
            '
            Me.txt郵便番号.AcceptsReturn = True
            Me.txt郵便番号.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt郵便番号.HideSelection = False
            Me.txt郵便番号.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.txt郵便番号.Location = New System.Drawing.Point(168, 171)
            Me.txt郵便番号.MaxLength = 7
            Me.txt郵便番号.Name = "txt郵便番号"
            Me.txt郵便番号.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt郵便番号.NnsDecimal = CShort(0)
            Me.txt郵便番号.NnsDefault = ""
            Me.txt郵便番号.NnsErrValue = False
            Me.txt郵便番号.NnsExitCheck = True
            Me.txt郵便番号.NnsFormat = ""
            Me.txt郵便番号.NnsMaxByte = 8
            Me.txt郵便番号.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
            Me.txt郵便番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt郵便番号.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt郵便番号.NnsMsg = ""
            Me.txt郵便番号.NnsNextFocus = False
            Me.txt郵便番号.NnsOnlyChar = "1234567890"
            Me.txt郵便番号.NnsSelAll = True
            Me.txt郵便番号.Nnsﾏｲﾅｽ = False
            Me.txt郵便番号.Size = New System.Drawing.Size(120, 22)
            Me.txt郵便番号.TabIndex = 0
            Me.txt郵便番号.TabStop = False
            Me.txt郵便番号.Tag = "14"
            Me.txt郵便番号.Visible = False
            '
            'txt携帯番号
            '
            Me.txt携帯番号.AcceptsReturn = True
            Me.txt携帯番号.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt携帯番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt携帯番号.HideSelection = False
            Me.txt携帯番号.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.txt携帯番号.Location = New System.Drawing.Point(168, 133)
            Me.txt携帯番号.MaxLength = 15
            Me.txt携帯番号.Name = "txt携帯番号"
            Me.txt携帯番号.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt携帯番号.NnsDecimal = CShort(0)
            Me.txt携帯番号.NnsDefault = ""
            Me.txt携帯番号.NnsErrValue = False
            Me.txt携帯番号.NnsExitCheck = True
            Me.txt携帯番号.NnsFormat = ""
            Me.txt携帯番号.NnsMaxByte = 15
            Me.txt携帯番号.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
            Me.txt携帯番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt携帯番号.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt携帯番号.NnsMsg = "入力は 0-9999 です。"
            Me.txt携帯番号.NnsNextFocus = False
            Me.txt携帯番号.NnsOnlyChar = ""
            Me.txt携帯番号.NnsSelAll = True
            Me.txt携帯番号.Nnsﾏｲﾅｽ = False
            Me.txt携帯番号.Size = New System.Drawing.Size(120, 22)
            Me.txt携帯番号.TabIndex = 8
            Me.txt携帯番号.Tag = "11"
            Me.txt携帯番号.Visible = False
            '
            'txt電話番号
            '
            Me.txt電話番号.AcceptsReturn = True
            Me.txt電話番号.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt電話番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt電話番号.HideSelection = False
            Me.txt電話番号.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.txt電話番号.Location = New System.Drawing.Point(168, 111)
            Me.txt電話番号.MaxLength = 15
            Me.txt電話番号.Name = "txt電話番号"
            Me.txt電話番号.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt電話番号.NnsDecimal = CShort(0)
            Me.txt電話番号.NnsDefault = ""
            Me.txt電話番号.NnsErrValue = False
            Me.txt電話番号.NnsExitCheck = True
            Me.txt電話番号.NnsFormat = ""
            Me.txt電話番号.NnsMaxByte = 15
            Me.txt電話番号.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
            Me.txt電話番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt電話番号.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt電話番号.NnsMsg = "入力は 0-9999 です。"
            Me.txt電話番号.NnsNextFocus = False
            Me.txt電話番号.NnsOnlyChar = ""
            Me.txt電話番号.NnsSelAll = True
            Me.txt電話番号.Nnsﾏｲﾅｽ = False
            Me.txt電話番号.Size = New System.Drawing.Size(120, 22)
            Me.txt電話番号.TabIndex = 6
            Me.txt電話番号.Tag = "9"
            Me.txt電話番号.Visible = False
            '
            'txtカナ名
            '
            Me.txtカナ名.AcceptsReturn = True
            Me.txtカナ名.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txtカナ名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtカナ名.HideSelection = False
            Me.txtカナ名.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
            Me.txtカナ名.Location = New System.Drawing.Point(168, 53)
            Me.txtカナ名.MaxLength = 20
            Me.txtカナ名.Name = "txtカナ名"
            Me.txtカナ名.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txtカナ名.NnsDecimal = CShort(0)
            Me.txtカナ名.NnsDefault = ""
            Me.txtカナ名.NnsErrValue = False
            Me.txtカナ名.NnsExitCheck = True
            Me.txtカナ名.NnsFormat = ""
            Me.txtカナ名.NnsMaxByte = 20
            Me.txtカナ名.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtカナ名.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtカナ名.NnsMode = CType(3, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txtカナ名.NnsMsg = "入力は半角20文字以内です。"
            Me.txtカナ名.NnsNextFocus = False
            Me.txtカナ名.NnsOnlyChar = ""
            Me.txtカナ名.NnsSelAll = True
            Me.txtカナ名.Nnsﾏｲﾅｽ = False
            Me.txtカナ名.Size = New System.Drawing.Size(183, 22)
            Me.txtカナ名.TabIndex = 5
            Me.txtカナ名.Tag = "8"
            Me.txtカナ名.Visible = False
            '
            'txt顧客名2
            '
            Me.txt顧客名2.AcceptsReturn = True
            Me.txt顧客名2.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt顧客名2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt顧客名2.HideSelection = False
            Me.txt顧客名2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Me.txt顧客名2.Location = New System.Drawing.Point(168, 75)
            Me.txt顧客名2.MaxLength = 40
            Me.txt顧客名2.Name = "txt顧客名2"
            Me.txt顧客名2.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt顧客名2.NnsDecimal = CShort(0)
            Me.txt顧客名2.NnsDefault = ""
            Me.txt顧客名2.NnsErrValue = False
            Me.txt顧客名2.NnsExitCheck = True
            Me.txt顧客名2.NnsFormat = ""
            Me.txt顧客名2.NnsMaxByte = 40
            Me.txt顧客名2.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt顧客名2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt顧客名2.NnsMode = CType(5, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt顧客名2.NnsMsg = "入力は全角15文字以内です。"
            Me.txt顧客名2.NnsNextFocus = False
            Me.txt顧客名2.NnsOnlyChar = ""
            Me.txt顧客名2.NnsSelAll = True
            Me.txt顧客名2.Nnsﾏｲﾅｽ = False
            Me.txt顧客名2.Size = New System.Drawing.Size(330, 22)
            Me.txt顧客名2.TabIndex = 4
            Me.txt顧客名2.Tag = "71"
            Me.txt顧客名2.Visible = False
            '
            'txt顧客名
            '
            Me.txt顧客名.AcceptsReturn = True
            Me.txt顧客名.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt顧客名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt顧客名.HideSelection = False
            Me.txt顧客名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Me.txt顧客名.Location = New System.Drawing.Point(168, 31)
            Me.txt顧客名.MaxLength = 40
            Me.txt顧客名.Name = "txt顧客名"
            Me.txt顧客名.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt顧客名.NnsDecimal = CShort(0)
            Me.txt顧客名.NnsDefault = ""
            Me.txt顧客名.NnsErrValue = False
            Me.txt顧客名.NnsExitCheck = True
            Me.txt顧客名.NnsFormat = ""
            Me.txt顧客名.NnsMaxByte = 40
            Me.txt顧客名.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt顧客名.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt顧客名.NnsMode = CType(5, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt顧客名.NnsMsg = "入力は全角15文字以内です。"
            Me.txt顧客名.NnsNextFocus = False
            Me.txt顧客名.NnsOnlyChar = ""
            Me.txt顧客名.NnsSelAll = True
            Me.txt顧客名.Nnsﾏｲﾅｽ = False
            Me.txt顧客名.Size = New System.Drawing.Size(330, 22)
            Me.txt顧客名.TabIndex = 4
            Me.txt顧客名.Tag = "7"
            Me.txt顧客名.Visible = False
            '
            'txt履歴コード
            '
            Me.txt履歴コード.AcceptsReturn = True
            Me.txt履歴コード.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt履歴コード.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt履歴コード.HideSelection = False
            Me.txt履歴コード.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.txt履歴コード.Location = New System.Drawing.Point(168, 9)
            Me.txt履歴コード.MaxLength = 10
            Me.txt履歴コード.Name = "txt履歴コード"
            Me.txt履歴コード.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt履歴コード.NnsDecimal = CShort(0)
            Me.txt履歴コード.NnsDefault = ""
            Me.txt履歴コード.NnsErrValue = False
            Me.txt履歴コード.NnsExitCheck = True
            Me.txt履歴コード.NnsFormat = ""
            Me.txt履歴コード.NnsMaxByte = 10
            Me.txt履歴コード.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
            Me.txt履歴コード.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt履歴コード.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt履歴コード.NnsMsg = "入力は 1-9999999999 です。"
            Me.txt履歴コード.NnsNextFocus = False
            Me.txt履歴コード.NnsOnlyChar = ""
            Me.txt履歴コード.NnsSelAll = True
            Me.txt履歴コード.Nnsﾏｲﾅｽ = False
            Me.txt履歴コード.Size = New System.Drawing.Size(120, 22)
            Me.txt履歴コード.TabIndex = 3
            Me.txt履歴コード.Tag = "6"
            Me.txt履歴コード.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.txt履歴コード.Visible = False
            '
            'lbl入会日
            '
            Me.lbl入会日.BackColor = System.Drawing.Color.Transparent
            Me.lbl入会日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl入会日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl入会日.Location = New System.Drawing.Point(580, 32)
            Me.lbl入会日.Name = "lbl入会日"
            Me.lbl入会日.Size = New System.Drawing.Size(160, 22)
            Me.lbl入会日.TabIndex = 18
            Me.lbl入会日.Text = "入会日 :"
            Me.lbl入会日.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl入会日.Visible = False
            '
            'lbl加入店
            '
            Me.lbl加入店.BackColor = System.Drawing.Color.Transparent
            Me.lbl加入店.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl加入店.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl加入店.Location = New System.Drawing.Point(580, 10)
            Me.lbl加入店.Name = "lbl加入店"
            Me.lbl加入店.Size = New System.Drawing.Size(160, 22)
            Me.lbl加入店.TabIndex = 16
            Me.lbl加入店.Text = "加入店 :"
            Me.lbl加入店.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl加入店.Visible = False
            '
            'lbl郵便番号
            '
            Me.lbl郵便番号.BackColor = System.Drawing.Color.Transparent
            Me.lbl郵便番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl郵便番号.Location = New System.Drawing.Point(10, 172)
            Me.lbl郵便番号.Name = "lbl郵便番号"
            Me.lbl郵便番号.Size = New System.Drawing.Size(160, 22)
            Me.lbl郵便番号.TabIndex = 12
            Me.lbl郵便番号.Text = "郵便番号 :"
            Me.lbl郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl郵便番号.Visible = False
            '
            'lbl住所１
            '
            Me.lbl住所１.BackColor = System.Drawing.Color.Transparent
            Me.lbl住所１.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl住所１.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl住所１.Location = New System.Drawing.Point(10, 194)
            Me.lbl住所１.Name = "lbl住所１"
            Me.lbl住所１.Size = New System.Drawing.Size(160, 22)
            Me.lbl住所１.TabIndex = 10
            Me.lbl住所１.Text = "住所－１ :"
            Me.lbl住所１.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl住所１.Visible = False
            '
            'lbl携帯番号
            '
            Me.lbl携帯番号.BackColor = System.Drawing.Color.Transparent
            Me.lbl携帯番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl携帯番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl携帯番号.Location = New System.Drawing.Point(10, 134)
            Me.lbl携帯番号.Name = "lbl携帯番号"
            Me.lbl携帯番号.Size = New System.Drawing.Size(160, 22)
            Me.lbl携帯番号.TabIndex = 6
            Me.lbl携帯番号.Text = "携帯番号 :"
            Me.lbl携帯番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl携帯番号.Visible = False
            '
            'lbl電話番号
            '
            Me.lbl電話番号.BackColor = System.Drawing.Color.Transparent
            Me.lbl電話番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl電話番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl電話番号.Location = New System.Drawing.Point(10, 112)
            Me.lbl電話番号.Name = "lbl電話番号"
            Me.lbl電話番号.Size = New System.Drawing.Size(160, 22)
            Me.lbl電話番号.TabIndex = 4
            Me.lbl電話番号.Text = "電話番号 :"
            Me.lbl電話番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl電話番号.Visible = False
            '
            'lbl顧客名2
            '
            Me.lbl顧客名2.BackColor = System.Drawing.Color.Transparent
            Me.lbl顧客名2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl顧客名2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl顧客名2.Location = New System.Drawing.Point(10, 76)
            Me.lbl顧客名2.Name = "lbl顧客名2"
            Me.lbl顧客名2.Size = New System.Drawing.Size(160, 22)
            Me.lbl顧客名2.TabIndex = 2
            Me.lbl顧客名2.Text = "顧客名2 :"
            Me.lbl顧客名2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl顧客名2.Visible = False
            '
            'lblカナ名
            '
            Me.lblカナ名.BackColor = System.Drawing.Color.Transparent
            Me.lblカナ名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lblカナ名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblカナ名.Location = New System.Drawing.Point(10, 54)
            Me.lblカナ名.Name = "lblカナ名"
            Me.lblカナ名.Size = New System.Drawing.Size(160, 22)
            Me.lblカナ名.TabIndex = 1
            Me.lblカナ名.Text = "カナ名 :"
            Me.lblカナ名.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lblカナ名.Visible = False
            '
            'lbl顧客名
            '
            Me.lbl顧客名.BackColor = System.Drawing.Color.Transparent
            Me.lbl顧客名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl顧客名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl顧客名.Location = New System.Drawing.Point(10, 32)
            Me.lbl顧客名.Name = "lbl顧客名"
            Me.lbl顧客名.Size = New System.Drawing.Size(160, 22)
            Me.lbl顧客名.TabIndex = 2
            Me.lbl顧客名.Text = "顧客名 :"
            Me.lbl顧客名.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl顧客名.Visible = False
            '
            'lbl履歴コード
            '
            Me.lbl履歴コード.BackColor = System.Drawing.Color.Transparent
            Me.lbl履歴コード.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl履歴コード.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl履歴コード.Location = New System.Drawing.Point(10, 10)
            Me.lbl履歴コード.Name = "lbl履歴コード"
            Me.lbl履歴コード.Size = New System.Drawing.Size(160, 22)
            Me.lbl履歴コード.TabIndex = 3
            Me.lbl履歴コード.Text = "履歴コード :"
            Me.lbl履歴コード.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl履歴コード.Visible = False
            '
            'tab属性
            '
            Me.tab属性.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.tab属性.Controls.Add(Me.txtポイントランク)
            Me.tab属性.Controls.Add(Me.lblポイントランク)
            Me.tab属性.Controls.Add(Me.lbl職業名)
            Me.tab属性.Controls.Add(Me.txt職業)
            Me.tab属性.Controls.Add(Me.lbl職業)
            Me.tab属性.Controls.Add(Me.lbl自由名６)
            Me.tab属性.Controls.Add(Me.lbl自由名５)
            Me.tab属性.Controls.Add(Me.lbl自由名４)
            Me.tab属性.Controls.Add(Me.lbl自由名３)
            Me.tab属性.Controls.Add(Me.lbl自由名２)
            Me.tab属性.Controls.Add(Me.lbl自由名１)
            Me.tab属性.Controls.Add(Me.lbl地区名)
            Me.tab属性.Controls.Add(Me.lbl結婚コメント)
            Me.tab属性.Controls.Add(Me.FreeTextBox6)
            Me.tab属性.Controls.Add(Me.FreeLabel6)
            Me.tab属性.Controls.Add(Me.FreeTextBox5)
            Me.tab属性.Controls.Add(Me.FreeLabel5)
            Me.tab属性.Controls.Add(Me.FreeTextBox4)
            Me.tab属性.Controls.Add(Me.FreeLabel4)
            Me.tab属性.Controls.Add(Me.FreeTextBox3)
            Me.tab属性.Controls.Add(Me.lbl自由３)
            Me.tab属性.Controls.Add(Me.txt自由２)
            Me.tab属性.Controls.Add(Me.lbl自由２)
            Me.tab属性.Controls.Add(Me.txt顧客名属性)
            Me.tab属性.Controls.Add(Me.txt自由１)
            Me.tab属性.Controls.Add(Me.txtランク)
            Me.tab属性.Controls.Add(Me.txt地区)
            Me.tab属性.Controls.Add(Me.txt結婚)
            Me.tab属性.Controls.Add(Me.lbl自由１)
            Me.tab属性.Controls.Add(Me.lblランク)
            Me.tab属性.Controls.Add(Me.lbl地区)
            Me.tab属性.Controls.Add(Me.lbl結婚)
            Me.tab属性.Controls.Add(Me.lbl顧客名属性)
            Me.tab属性.Location = New System.Drawing.Point(4, 28)
            Me.tab属性.Name = "tab属性"
            Me.tab属性.Padding = New System.Windows.Forms.Padding(3)
            Me.tab属性.Size = New System.Drawing.Size(1004, 420)
            Me.tab属性.TabIndex = 1
            Me.tab属性.Text = "　"
            Me.tab属性.UseVisualStyleBackColor = True
            '
            'txtポイントランク
            '
            Me.txtポイントランク.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txtポイントランク.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtポイントランク.HideSelection = False
            Me.txtポイントランク.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.txtポイントランク.Location = New System.Drawing.Point(190, 138)
            Me.txtポイントランク.MaxLength = 1
            Me.txtポイントランク.Name = "txtポイントランク"
            Me.txtポイントランク.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txtポイントランク.NnsDecimal = CShort(0)
            Me.txtポイントランク.NnsDefault = ""
            Me.txtポイントランク.NnsErrValue = False
            Me.txtポイントランク.NnsExitCheck = True
            Me.txtポイントランク.NnsFormat = "#0"
            Me.txtポイントランク.NnsMaxByte = 1
            Me.txtポイントランク.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
            Me.txtポイントランク.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtポイントランク.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txtポイントランク.NnsMsg = "入力は 0-9 です。"
            Me.txtポイントランク.NnsNextFocus = False
            Me.txtポイントランク.NnsOnlyChar = ""
            Me.txtポイントランク.NnsSelAll = True
            Me.txtポイントランク.Nnsﾏｲﾅｽ = False
            Me.txtポイントランク.Size = New System.Drawing.Size(80, 22)
            Me.txtポイントランク.TabIndex = 102
            Me.txtポイントランク.Tag = "32"
            Me.txtポイントランク.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.txtポイントランク.Visible = False
            '
            'lblポイントランク
            '
            Me.lblポイントランク.BackColor = System.Drawing.Color.Transparent
            Me.lblポイントランク.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lblポイントランク.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblポイントランク.Location = New System.Drawing.Point(30, 138)
            Me.lblポイントランク.Name = "lblポイントランク"
            Me.lblポイントランク.Size = New System.Drawing.Size(160, 22)
            Me.lblポイントランク.TabIndex = 103
            Me.lblポイントランク.Text = "ポイントランク :"
            Me.lblポイントランク.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lblポイントランク.Visible = False
            '
            'lbl職業名
            '
            Me.lbl職業名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.lbl職業名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl職業名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl職業名.Location = New System.Drawing.Point(318, 72)
            Me.lbl職業名.Name = "lbl職業名"
            Me.lbl職業名.Size = New System.Drawing.Size(144, 20)
            Me.lbl職業名.TabIndex = 101
            Me.lbl職業名.Text = "職業名"
            Me.lbl職業名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.lbl職業名.Visible = False
            '
            'txt職業
            '
            Me.txt職業.AcceptsReturn = True
            Me.txt職業.Anchor = System.Windows.Forms.AnchorStyles.Right
            Me.txt職業.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txt職業.HideSelection = False
            Me.txt職業.ImeMode = System.Windows.Forms.ImeMode.Off
            Me.txt職業.Location = New System.Drawing.Point(190, 72)
            Me.txt職業.MaxLength = 4
            Me.txt職業.Name = "txt職業"
            Me.txt職業.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
            Me.txt職業.NnsDecimal = CShort(0)
            Me.txt職業.NnsDefault = ""
            Me.txt職業.NnsErrValue = False
            Me.txt職業.NnsExitCheck = True
            Me.txt職業.NnsFormat = "#0"
            Me.txt職業.NnsMaxByte = 4
            Me.txt職業.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
            Me.txt職業.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txt職業.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
            Me.txt職業.NnsMsg = "入力は 0-9999 です。"
            Me.txt職業.NnsNextFocus = False
            Me.txt職業.NnsOnlyChar = ""
            Me.txt職業.NnsSelAll = True
            Me.txt職業.Nnsﾏｲﾅｽ = False
            Me.txt職業.Size = New System.Drawing.Size(80, 22)
            Me.txt職業.TabIndex = 100
            Me.txt職業.Tag = "30"
            Me.txt職業.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.txt職業.Visible = False
            '
            'lbl職業
            '
            Me.lbl職業.BackColor = System.Drawing.Color.Transparent
            Me.lbl職業.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl職業.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl職業.Location = New System.Drawing.Point(30, 72)
            Me.lbl職業.Name = "lbl職業"
            Me.lbl職業.Size = New System.Drawing.Size(160, 22)
            Me.lbl職業.TabIndex = 99
            Me.lbl職業.Text = "職業 :"
            Me.lbl職業.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Me.lbl職業.Visible = False
            '
            'lbl自由名６
            '
            Me.lbl自由名６.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.lbl自由名６.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl自由名６.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl自由名６.Location = New System.Drawing.Point(830, 162)
            Me.lbl自由名６.Name = "lbl自由名６"
            Me.lbl自由名６.Size = New System.Drawing.Size(144, 20)
            Me.lbl自由名６.TabIndex = 98
            Me.lbl自由名６.Text = "自由名６"
            Me.lbl自由名６.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.lbl自由名６.Visible = False
            '
            'lbl自由名５
            '
            Me.lbl自由名５.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.lbl自由名５.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl自由名５.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl自由名５.Location = New System.Drawing.Point(830, 140)
            Me.lbl自由名５.Name = "lbl自由名５"
            Me.lbl自由名５.Size = New System.Drawing.Size(144, 20)
            Me.lbl自由名５.TabIndex = 97
            Me.lbl自由名５.Text = "自由名５"
            Me.lbl自由名５.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.lbl自由名５.Visible = False
            '
            'lbl自由名４
            '
            Me.lbl自由名４.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.lbl自由名４.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl自由名４.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl自由名４.Location = New System.Drawing.Point(830, 118)
            Me.lbl自由名４.Name = "lbl自由名４"
            Me.lbl自由名４.Size = New System.Drawing.Size(144, 20)
            Me.lbl自由名４.TabIndex = 96
            Me.lbl自由名４.Text = "自由名４"
            Me.lbl自由名４.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.lbl自由名４.Visible = False
            '
            'lbl自由名３
            '
            Me.lbl自由名３.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.lbl自由名３.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl自由名３.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl自由名３.Location = New System.Drawing.Point(830, 96)
            Me.lbl自由名３.Name = "lbl自由名３"
            Me.lbl自由名３.Size = New System.Drawing.Size(144, 20)
            Me.lbl自由名３.TabIndex = 95
            Me.lbl自由名３.Text = "自由名３"
            Me.lbl自由名３.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.lbl自由名３.Visible = False
            '
            'lbl自由名２
            '
            Me.lbl自由名２.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.lbl自由名２.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl自由名２.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl自由名２.Location = New System.Drawing.Point(830, 74)
            Me.lbl自由名２.Name = "lbl自由名２"
            Me.lbl自由名２.Size = New System.Drawing.Size(144, 20)
            Me.lbl自由名２.TabIndex = 94
            Me.lbl自由名２.Text = "自由名２"
            Me.lbl自由名２.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.lbl自由名２.Visible = False
            '
            'lbl自由名１
            '
            Me.lbl自由名１.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.lbl自由名１.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl自由名１.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl自由名１.Location = New System.Drawing.Point(830, 50)
            Me.lbl自由名１.Name = "lbl自由名１"
            Me.lbl自由名１.Size = New System.Drawing.Size(144, 20)
            Me.lbl自由名１.TabIndex = 93
            Me.lbl自由名１.Text = "自由名１"
            Me.lbl自由名１.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.lbl自由名１.Visible = False
            '
            'lbl地区名
            '
            Me.lbl地区名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.lbl地区名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.lbl地区名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl地区名.Location = New System.Drawing.Point(318, 94)
            Me.lbl地区名.Name = "lbl地区名"
            Me.lbl地区名.Size = New System.Drawing.Size(144, 20)
            Me.lbl地区名.TabIndex = 92
            Me.lbl地区名.Text = "地区名"
            Me.lbl地区名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.lbl地区名.Visible = False
            '
            'lbl結婚コメント
            '
            Me.lbl結婚コメント.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lbl結婚コメント.ForeColor = System.Drawing.Color.Blue
            Me.lbl結婚コメント.Location = New System.Drawing.Point(260, 50)
            Me.lbl結婚コメント.Name = "lbl結婚コメント"
        End Sub
#End Region

    End Class
End Namespace
