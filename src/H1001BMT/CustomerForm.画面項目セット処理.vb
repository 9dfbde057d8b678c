Namespace H1001BMT
Partial Public Class CustomerForm
  Inherits System.Windows.Forms.Form

#Region " 画面項目セット処理 "

  ''' <summary>
  ''' Lays out the customer form from the item rows in mudt項目Data. For each item that has a page and
  ''' a non-zero level, it picks the tab page and hides the item's controls. It shows and positions
  ''' them only when the item level reaches the terminal or staff level, and records the result in
  ''' gobjKmf.mbln有効 and mbln有効. At the end it removes tabs that received no items.
  ''' </summary>
  Private Sub sub画面項目セット処理()

    Dim tabTemp As TabPage
    Dim i As Integer

    ' tabTemp starts on the main tab and keeps the last tab assigned whenever an item's page
    ' number is outside 1 to 4.
    tabTemp = tabメイン

    '最終項目用変数の初期化
    mintLastFieldOfMain = 0
    ' These track the highest mintIndex seen on each tab. A value still 0 after the loop means
    ' that tab got no items.
    mintLastFieldOfAttr = 0
    mintLastFieldOfKake = 0
    mintLastFieldOfEtc = 0

    '有効フラグの配列再定義
    ReDim gobjKmf.mbln有効(mintMax_項目)

    '顧客マスター表示設定に基づいて表示設定を行う
    For i = 1 To mintMax_項目
      ' The ReDim above has no Preserve, so every gobjKmf.mbln有効 slot starts False and any slot no
      ' branch touches stays False. Items with page 0 or level 0 are skipped entirely, and their
      ' controls are left as they are.
      With mudt項目Data(i)
        '画面上になければいくら表示設定を行っても一覧表へ表示される事が無い。
        If .mintPage > 0 And .mintLevel > 0 Then
          '項目をタブに割りふる(主にリリース後の機能拡張用)
          Select Case .mintPage
            ' Page numbers 1 to 4 choose tabメイン, tab属性, tab売掛 and tabその他 in that order.
            Case 1
              tabTemp = tabメイン
            Case 2
              tabTemp = tab属性
            Case 3
              tabTemp = tab売掛
            Case 4
              tabTemp = tabその他
          End Select
          '表示設定
          Select Case i
            ' The company item has no controls. It is only marked active in gobjKmf.mbln有効.
            Case C_会社
              gobjKmf.mbln有効(i) = True
            ' The customer code is recorded in gobjKmf.mbln有効 at slot 3, set True only when the
            ' field is shown. Its label and box are not moved onto tabTemp and stay in their
            ' current container.
            Case C_顧客      '顧客コード
              lbl顧客コード.Visible = False
              txt顧客コード.Visible = False
              gobjKmf.mbln有効(i) = False
              mbln有効(3) = False
              If .mintLevel > 0 Then
                ' Passing either level is enough. For example, item level 3 with terminal level 5
                ' and staff level 2 is shown, because 3 is at least 2.
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then
                  gobjKmf.mbln有効(i) = False
                  mbln有効(i) = False
                  lbl顧客コード.Visible = True
                  txt顧客コード.Visible = True

                  ' Label text, top (mintLine), label left (mintPos1), box left (mintPos2) and tab
                  ' order all come from the item row.
                  lbl顧客コード.Text = .mstrName
                  lbl顧客コード.Top = .mintLine
                  txt顧客コード.Top = .mintLine

                  lbl顧客コード.Left = .mintPos1
                  txt顧客コード.Left = .mintPos2

                  txt顧客コード.TabIndex = .mintIndex
                  ' CBool makes any non-zero mintTabStop True. A zero value is also what makes
                  ' subTextBox_GotFocus skip the field.
                  txt顧客コード.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(3) = True

                  mbln有効(i) = True

                End If
              End If
            ' Registration date uses gobjKmf slot 60. Its label sits 22 above the box instead of
            ' beside it, so mintLine 100 puts the label at 78 and the box at 100. Like the next
            ' three fields, it is not moved onto tabTemp.
            Case C_登録日

              lbl登録日.Visible = False
              txt登録日.Visible = False
              gobjKmf.mbln有効(60) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl登録日.Visible = True
                  txt登録日.Visible = True

                  lbl登録日.Text = .mstrName.Trim()
                  lbl登録日.Top = .mintLine - 22
                  txt登録日.Top = .mintLine

                  lbl登録日.Left = .mintPos1
                  txt登録日.Left = .mintPos2

                  txt登録日.TabIndex = .mintIndex
                  txt登録日.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(60) = True
                  mbln有効(i) = True

                End If
              End If
            ' Last purchase date uses slot 48 and the same above-the-box label placement as the
            ' registration date.
            Case C_最終買上日
              lbl最終買上日.Visible = False
              txt最終買上日.Visible = False
              gobjKmf.mbln有効(48) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then

                  lbl最終買上日.Visible = True
                  txt最終買上日.Visible = True

                  lbl最終買上日.Text = .mstrName.Trim()
                  lbl最終買上日.Top = .mintLine - 22
                  txt最終買上日.Top = .mintLine

                  lbl最終買上日.Left = .mintPos1
                  txt最終買上日.Left = .mintPos2

                  txt最終買上日.TabIndex = .mintIndex
                  txt最終買上日.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(48) = True
                  mbln有効(i) = True

                End If
              End If
            ' Deletion date uses slot 53 with the label above the box. subTextBox_GotFocus lets
            ' this field take focus even when its tab stop is 0.
            Case C_削除日
              lbl削除日.Visible = False
              txt削除日.Visible = False
              gobjKmf.mbln有効(53) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl削除日.Visible = True
                  txt削除日.Visible = True

                  lbl削除日.Text = .mstrName.Trim()
                  lbl削除日.Top = .mintLine - 22
                  txt削除日.Top = .mintLine

                  lbl削除日.Left = .mintPos1
                  txt削除日.Left = .mintPos2

                  txt削除日.TabIndex = .mintIndex
                  txt削除日.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(53) = True
                  mbln有効(i) = True

                End If
              End If
            ' History code uses slot 2. This branch also sets mblnChk_Cancel, so the next
            ' LostFocus handler that runs skips its lookup and clears the flag.
            Case C_履歴
              lbl履歴コード.Visible = False
              mblnChk_Cancel = True
              txt履歴コード.Visible = False
              gobjKmf.mbln有効(2) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then

                  lbl履歴コード.Visible = True
                  txt履歴コード.Visible = True

                  lbl履歴コード.Text = .mstrName
                  lbl履歴コード.Top = .mintLine
                  txt履歴コード.Top = .mintLine

                  lbl履歴コード.Left = .mintPos1
                  txt履歴コード.Left = .mintPos2

                  txt履歴コード.TabIndex = .mintIndex
                  txt履歴コード.TabStop = CBool(.mintTabStop)

                  ' The history name label is placed a fixed 123 to the right of the box's left
                  ' edge rather than at mintPos3.
                  lbl履歴名前.Visible = True
                  lbl履歴名前.Top = .mintLine
                  lbl履歴名前.Left = .mintPos2 + 123

                  gobjKmf.mbln有効(2) = True
                  mbln有効(i) = True

                  ' When shown, this item's mstrMemo2 becomes the caption of the main tab.
                  tabメイン.Text = .mstrMemo2

                End If
              End If
            ' Customer name uses slot 4. Like the history code, it sets mblnChk_Cancel and is not
            ' moved onto tabTemp.
            Case C_顧客名
              lbl顧客名.Visible = False
              mblnChk_Cancel = True
              txt顧客名.Visible = False
              gobjKmf.mbln有効(4) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl顧客名.Visible = True
                  txt顧客名.Visible = True

                  lbl顧客名.Text = .mstrName
                  lbl顧客名.Top = .mintLine
                  txt顧客名.Top = .mintLine

                  lbl顧客名.Left = .mintPos1
                  txt顧客名.Left = .mintPos2

                  txt顧客名.TabIndex = .mintIndex
                  txt顧客名.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(4) = True
                  mbln有効(i) = True
                End If
              End If
            ' Kana name uses slot 5. From here on, most shown fields are moved onto tabTemp with
            ' Controls.Add, which takes each control out of its previous parent.
            Case C_カナ
              lblカナ名.Visible = False
              mblnChk_Cancel = True
              txtカナ名.Visible = False
              gobjKmf.mbln有効(5) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then
                  lblカナ名.Visible = True
                  txtカナ名.Visible = True

                  lblカナ名.Text = .mstrName
                  lblカナ名.Top = .mintLine
                  txtカナ名.Top = .mintLine

                  lblカナ名.Left = .mintPos1
                  txtカナ名.Left = .mintPos2

                  txtカナ名.TabIndex = .mintIndex
                  txtカナ名.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(5) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblカナ名)
                  tabTemp.Controls.Add(txtカナ名)

                End If
              End If
            ' Phone number uses slot 6 and is moved onto the tab chosen for its page.
            Case C_電話番号
              lbl電話番号.Visible = False
              txt電話番号.Visible = False
              gobjKmf.mbln有効(6) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl電話番号.Visible = True
                  txt電話番号.Visible = True

                  lbl電話番号.Text = .mstrName
                  lbl電話番号.Top = .mintLine
                  txt電話番号.Top = .mintLine

                  lbl電話番号.Left = .mintPos1
                  txt電話番号.Left = .mintPos2

                  txt電話番号.TabIndex = .mintIndex
                  txt電話番号.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(6) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl電話番号)
                  tabTemp.Controls.Add(txt電話番号)

                End If
              End If
            ' FAX number uses slot 8 and mobile number uses slot 7, so slot numbers do not follow
            ' the order of the cases.
            Case C_FAX番号
              lblFAX番号.Visible = False
              txtFAX番号.Visible = False
              gobjKmf.mbln有効(8) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then

                  lblFAX番号.Visible = True
                  txtFAX番号.Visible = True

                  lblFAX番号.Text = .mstrName
                  lblFAX番号.Top = .mintLine
                  txtFAX番号.Top = .mintLine

                  lblFAX番号.Left = .mintPos1
                  txtFAX番号.Left = .mintPos2

                  txtFAX番号.TabIndex = .mintIndex
                  txtFAX番号.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(8) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblFAX番号)
                  tabTemp.Controls.Add(txtFAX番号)

                End If
              End If
            ' Mobile number uses slot 7.
            Case C_携帯番号
              lbl携帯番号.Visible = False
              txt携帯番号.Visible = False
              gobjKmf.mbln有効(7) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl携帯番号.Visible = True
                  txt携帯番号.Visible = True

                  lbl携帯番号.Text = .mstrName
                  lbl携帯番号.Top = .mintLine
                  txt携帯番号.Top = .mintLine

                  lbl携帯番号.Left = .mintPos1
                  txt携帯番号.Left = .mintPos2

                  txt携帯番号.TabIndex = .mintIndex
                  txt携帯番号.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(7) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl携帯番号)
                  tabTemp.Controls.Add(txt携帯番号)
                End If
              End If
            ' Mail address uses slot 9. This branch never assigns the label's Text, so mstrName is
            ' not shown for it.
            Case C_メール
              lblメールアドレス.Visible = False
              txtメールアドレス.Visible = False
              gobjKmf.mbln有効(9) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then

                  lblメールアドレス.Visible = True
                  txtメールアドレス.Visible = True

                  lblメールアドレス.Top = .mintLine
                  txtメールアドレス.Top = .mintLine

                  lblメールアドレス.Left = .mintPos1
                  txtメールアドレス.Left = .mintPos2

                  txtメールアドレス.TabIndex = .mintIndex
                  txtメールアドレス.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(9) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblメールアドレス)
                  tabTemp.Controls.Add(txtメールアドレス)
                End If
              End If
            ' Second mail address uses slot 10. Its label text is likewise left as it is.
            Case C_メール1
              lblメールアドレス１.Visible = False
              txtメールアドレス１.Visible = False
              gobjKmf.mbln有効(10) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then

                  lblメールアドレス１.Visible = True
                  txtメールアドレス１.Visible = True

                  lblメールアドレス１.Top = .mintLine
                  txtメールアドレス１.Top = .mintLine

                  lblメールアドレス１.Left = .mintPos1
                  txtメールアドレス１.Left = .mintPos2

                  txtメールアドレス１.TabIndex = .mintIndex
                  txtメールアドレス１.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(10) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblメールアドレス１)
                  tabTemp.Controls.Add(txtメールアドレス１)

                End If
              End If
            ' Postal code uses slot 11.
            Case C_郵便番号
              lbl郵便番号.Visible = False
              txt郵便番号.Visible = False
              gobjKmf.mbln有効(11) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl郵便番号.Visible = True
                  txt郵便番号.Visible = True

                  lbl郵便番号.Text = .mstrName
                  lbl郵便番号.Top = .mintLine
                  txt郵便番号.Top = .mintLine

                  lbl郵便番号.Left = .mintPos1
                  txt郵便番号.Left = .mintPos2

                  txt郵便番号.TabIndex = .mintIndex
                  txt郵便番号.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(11) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl郵便番号)
                  tabTemp.Controls.Add(txt郵便番号)

                End If
              End If
            Case C_住所1
              lbl住所１.Visible = False
              txt住所１.Visible = False
              gobjKmf.mbln有効(12) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl住所１.Visible = True
                  txt住所１.Visible = True

                  lbl住所１.Text = .mstrName
                  lbl住所１.Top = .mintLine
                  txt住所１.Top = .mintLine

                  lbl住所１.Left = .mintPos1
                  txt住所１.Left = .mintPos2

                  txt住所１.TabIndex = .mintIndex
                  txt住所１.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(12) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl住所１)
                  tabTemp.Controls.Add(txt住所１)

                End If
              End If
            Case C_住所2
              lbl住所２.Visible = False
              txt住所２.Visible = False
              gobjKmf.mbln有効(13) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl住所２.Visible = True
                  txt住所２.Visible = True

                  lbl住所２.Text = .mstrName
                  lbl住所２.Top = .mintLine
                  txt住所２.Top = .mintLine

                  lbl住所２.Left = .mintPos1
                  txt住所２.Left = .mintPos2

                  txt住所２.TabIndex = .mintIndex
                  txt住所２.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(13) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl住所２)
                  tabTemp.Controls.Add(txt住所２)

                End If
              End If
            Case C_住所3
              lbl住所３.Visible = False
              txt住所３.Visible = False
              gobjKmf.mbln有効(14) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl住所３.Visible = True
                  txt住所３.Visible = True

                  lbl住所３.Text = .mstrName
                  lbl住所３.Top = .mintLine
                  txt住所３.Top = .mintLine

                  lbl住所３.Left = .mintPos1
                  txt住所３.Left = .mintPos2

                  txt住所３.TabIndex = .mintIndex
                  txt住所３.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(14) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl住所３)
                  tabTemp.Controls.Add(txt住所３)
                End If
              End If
            ' Parent number uses slot 15. Its name label goes at mintPos3, the third column of the
            ' row, and all three controls move to the tab.
            Case C_親番号
              lbl親番号.Visible = False
              txt親番号.Visible = False
              gobjKmf.mbln有効(15) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then
                  lbl親番号.Visible = True
                  txt親番号.Visible = True
                  lbl親番号名.Visible = True

                  lbl親番号.Text = .mstrName
                  lbl親番号.Top = .mintLine
                  txt親番号.Top = .mintLine
                  lbl親番号名.Top = .mintLine

                  lbl親番号.Left = .mintPos1
                  txt親番号.Left = .mintPos2
                  lbl親番号名.Left = .mintPos3

                  txt親番号.TabIndex = .mintIndex
                  txt親番号.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(15) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl親番号)
                  tabTemp.Controls.Add(txt親番号)
                  tabTemp.Controls.Add(lbl親番号名)
                End If
              End If
            ' Joining store uses slot 16, with the box at mintPos2 and the store name at mintPos3.
            Case C_加入店
              lbl加入店.Visible = False
              txt加入店.Visible = False
              lbl加入店名.Visible = False
              gobjKmf.mbln有効(16) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then
                  lbl加入店.Visible = True
                  txt加入店.Visible = True
                  lbl加入店名.Visible = True

                  lbl加入店.Text = .mstrName
                  lbl加入店.Top = .mintLine
                  txt加入店.Top = .mintLine
                  lbl加入店名.Top = .mintLine

                  lbl加入店.Left = .mintPos1
                  txt加入店.Left = .mintPos2
                  lbl加入店名.Left = .mintPos3

                  txt加入店.TabIndex = .mintIndex
                  txt加入店.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(16) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl加入店)
                  tabTemp.Controls.Add(txt加入店)
                  tabTemp.Controls.Add(lbl加入店名)

                End If
              End If
            ' Staff uses slot 17, with the staff name label in the third column.
            Case C_担当者
              lbl担当者.Visible = False
              txt担当者.Visible = False
              lbl担当者名.Visible = False
              gobjKmf.mbln有効(17) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl担当者.Visible = True
                  txt担当者.Visible = True
                  lbl担当者名.Visible = True

                  lbl担当者.Text = .mstrName
                  lbl担当者.Top = .mintLine
                  txt担当者.Top = .mintLine
                  lbl担当者名.Top = .mintLine

                  lbl担当者.Left = .mintPos1
                  txt担当者.Left = .mintPos2
                  lbl担当者名.Left = .mintPos3

                  txt担当者.TabIndex = .mintIndex
                  txt担当者.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(17) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl担当者)
                  tabTemp.Controls.Add(txt担当者)
                  tabTemp.Controls.Add(lbl担当者名)

                End If
              End If
            ' Join date uses slot 19. When it is shown, its LostFocus handler recomputes txt有効日
            ' for new records.
            Case C_入会日
              lbl入会日.Visible = False
              txt入会日.Visible = False
              gobjKmf.mbln有効(19) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then
                  lbl入会日.Visible = True
                  txt入会日.Visible = True

                  lbl入会日.Text = .mstrName
                  lbl入会日.Top = .mintLine
                  txt入会日.Top = .mintLine

                  lbl入会日.Left = .mintPos1
                  txt入会日.Left = .mintPos2

                  txt入会日.TabIndex = .mintIndex
                  txt入会日.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(19) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl入会日)
                  tabTemp.Controls.Add(txt入会日)

                End If
              End If
            ' Introducer uses slot 18, with the introducer name label in the third column.
            Case C_紹介者
              lbl紹介者.Visible = False
              txt紹介者.Visible = False
              lbl紹介者名.Visible = False
              gobjKmf.mbln有効(18) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl紹介者.Visible = True
                  txt紹介者.Visible = True
                  lbl紹介者名.Visible = True

                  lbl紹介者.Text = .mstrName
                  lbl紹介者.Top = .mintLine
                  txt紹介者.Top = .mintLine
                  lbl紹介者名.Top = .mintLine

                  lbl紹介者.Left = .mintPos1
                  txt紹介者.Left = .mintPos2
                  lbl紹介者名.Left = .mintPos3

                  txt紹介者.TabIndex = .mintIndex
                  txt紹介者.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(18) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl紹介者)
                  tabTemp.Controls.Add(txt紹介者)
                  tabTemp.Controls.Add(lbl紹介者名)

                End If
              End If
            ' Purchase-history tally checkbox uses slot 32. It is a single control positioned by
            ' mintPos1 only.
            Case C_買上集計
              chk買上履歴集計.Visible = False
              gobjKmf.mbln有効(32) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then

                  chk買上履歴集計.Visible = True

                  chk買上履歴集計.Text = .mstrName.Trim()
                  chk買上履歴集計.Top = .mintLine

                  chk買上履歴集計.Left = .mintPos1

                  chk買上履歴集計.TabIndex = .mintIndex
                  chk買上履歴集計.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(32) = True
                  mbln有効(i) = True

                End If
              End If
              ' This Controls.Add sits outside the level check, so the checkbox moves onto tabTemp
              ' even when it stays hidden.
              tabTemp.Controls.Add(chk買上履歴集計)
            ' DM setting uses slot 33, with a comment label in the third column.
            Case C_DM送付
              lblDM.Visible = False
              txtDM.Visible = False
              lblDMコメント.Visible = False
              gobjKmf.mbln有効(33) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lblDM.Visible = True
                  txtDM.Visible = True
                  lblDMコメント.Visible = True

                  lblDM.Text = .mstrName.Trim()
                  lblDM.Top = .mintLine
                  txtDM.Top = .mintLine
                  lblDMコメント.Top = .mintLine

                  lblDM.Left = .mintPos1
                  txtDM.Left = .mintPos2
                  lblDMコメント.Left = .mintPos3

                  txtDM.TabIndex = .mintIndex
                  txtDM.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(33) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblDM)
                  tabTemp.Controls.Add(txtDM)
                  tabTemp.Controls.Add(lblDMコメント)

                End If
              End If
            ' Mail-sending checkbox uses slot 34. Unlike the tally checkbox, it is moved to the
            ' tab only when shown.
            Case C_メール送付
              chkメール送付.Visible = False
              gobjKmf.mbln有効(34) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  chkメール送付.Visible = True

                  chkメール送付.Text = .mstrName.Trim()
                  chkメール送付.Top = .mintLine

                  chkメール送付.Left = .mintPos1

                  chkメール送付.TabIndex = .mintIndex
                  chkメール送付.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(34) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(chkメール送付)

                End If
              End If

            ' The attribute-tab copy of the customer name has no gobjKmf slot and no tab order set
            ' here. When shown, it also sets tabTemp's caption from mstrMemo2.
            Case C_顧客名属性
              lbl顧客名属性.Visible = False
              txt顧客名属性.Visible = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl顧客名属性.Visible = True
                  txt顧客名属性.Visible = True

                  lbl顧客名属性.Text = .mstrName
                  lbl顧客名属性.Top = .mintLine
                  txt顧客名属性.Top = .mintLine

                  lbl顧客名属性.Left = .mintPos1
                  txt顧客名属性.Left = .mintPos2

                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl顧客名属性)
                  tabTemp.Controls.Add(txt顧客名属性)
                  tabTemp.Text = .mstrMemo2

                End If
              End If

            ' Birth date uses slot 22. subSetDefault fills it with the 0000/00/00 mask.
            Case C_生年月日
              lbl生年月日.Visible = False
              txt生年月日.Visible = False
              gobjKmf.mbln有効(22) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl生年月日.Visible = True
                  txt生年月日.Visible = True

                  lbl生年月日.Text = .mstrName
                  lbl生年月日.Top = .mintLine
                  txt生年月日.Top = .mintLine

                  lbl生年月日.Left = .mintPos1
                  txt生年月日.Left = .mintPos2

                  txt生年月日.TabIndex = .mintIndex
                  txt生年月日.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(22) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl生年月日)
                  tabTemp.Controls.Add(txt生年月日)

                End If
              End If

            ' Gender uses slot 20, with a comment label in the third column.
            Case C_性別
              lbl性別.Visible = False
              txt性別.Visible = False
              lbl性別コメント.Visible = False
              gobjKmf.mbln有効(20) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                  .mintLevel >= gintIni担当Level Then
                  lbl性別.Visible = True
                  txt性別.Visible = True
                  lbl性別コメント.Visible = True

                  lbl性別.Text = .mstrName.Trim()
                  lbl性別.Top = .mintLine
                  txt性別.Top = .mintLine
                  lbl性別コメント.Top = .mintLine

                  lbl性別.Left = .mintPos1
                  txt性別.Left = .mintPos2
                  lbl性別コメント.Left = .mintPos3

                  txt性別.TabIndex = .mintIndex
                  txt性別.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(20) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl性別)
                  tabTemp.Controls.Add(txt性別)
                  tabTemp.Controls.Add(lbl性別コメント)

                End If
              End If
            ' Marital status uses slot 21, with a comment label in the third column.
            Case C_結婚
              lbl結婚.Visible = False
              txt結婚.Visible = False
              lbl結婚コメント.Visible = False
              gobjKmf.mbln有効(21) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                  .mintLevel >= gintIni担当Level Then

                  lbl結婚.Visible = True
                  txt結婚.Visible = True
                  lbl結婚コメント.Visible = True

                  lbl結婚.Text = .mstrName.Trim()
                  lbl結婚.Top = .mintLine
                  txt結婚.Top = .mintLine
                  lbl結婚コメント.Top = .mintLine

                  lbl結婚.Left = .mintPos1
                  txt結婚.Left = .mintPos2
                  lbl結婚コメント.Left = .mintPos3

                  txt結婚.TabIndex = .mintIndex
                  txt結婚.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(21) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl結婚)
                  tabTemp.Controls.Add(txt結婚)
                  tabTemp.Controls.Add(lbl結婚コメント)

                End If
              End If
            ' Occupation uses slot 23. Its name label is positioned and added to the tab but stays
            ' hidden in both paths, consistent with subSetDefault leaving it blank.
            Case C_職業
              lbl職業.Visible = False
              txt職業.Visible = False
              lbl職業名.Visible = False
              gobjKmf.mbln有効(23) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl職業.Visible = True
                  txt職業.Visible = True
                  lbl職業名.Visible = False

                  lbl職業.Text = .mstrName.Trim()
                  lbl職業.Top = .mintLine
                  txt職業.Top = .mintLine
                  lbl職業名.Top = .mintLine

                  lbl職業.Left = .mintPos1
                  txt職業.Left = .mintPos2
                  lbl職業名.Left = .mintPos3

                  txt職業.TabIndex = .mintIndex
                  txt職業.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(23) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl職業)
                  tabTemp.Controls.Add(txt職業)
                  tabTemp.Controls.Add(lbl職業名)

                End If
              End If
            ' Area uses slot 24. Its name label shows the name-group-90 lookup made in
            ' subSetDefault.
            Case C_地区
              lbl地区.Visible = False
              txt地区.Visible = False
              lbl地区名.Visible = False
              gobjKmf.mbln有効(24) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl地区.Visible = True
                  txt地区.Visible = True
                  lbl地区名.Visible = True

                  lbl地区.Text = .mstrName.Trim()
                  lbl地区.Top = .mintLine
                  txt地区.Top = .mintLine
                  lbl地区名.Top = .mintLine

                  lbl地区.Left = .mintPos1
                  txt地区.Left = .mintPos2
                  lbl地区名.Left = .mintPos3

                  txt地区.TabIndex = .mintIndex
                  txt地区.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(24) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl地区)
                  tabTemp.Controls.Add(txt地区)
                  tabTemp.Controls.Add(lbl地区名)

                End If
              End If
            ' Rank uses slot 25, with only a label and a box.
            Case C_ランク
              lblランク.Visible = False
              txtランク.Visible = False
              gobjKmf.mbln有効(25) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lblランク.Visible = True
                  txtランク.Visible = True

                  lblランク.Text = .mstrName.Trim()
                  lblランク.Top = .mintLine
                  txtランク.Top = .mintLine

                  lblランク.Left = .mintPos1
                  txtランク.Left = .mintPos2

                  txtランク.TabIndex = .mintIndex
                  txtランク.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(25) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblランク)
                  tabTemp.Controls.Add(txtランク)

                End If
              End If
            ' Free field 1 uses slot 26.
            Case C_自由1
              lbl自由１.Visible = False
              txt自由１.Visible = False
              lbl自由名１.Visible = False
              gobjKmf.mbln有効(26) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl自由１.Visible = True
                  txt自由１.Visible = True
                  lbl自由名１.Visible = True

                  ' When gintUseSname4KyakuKubnFlag is 1, the label comes from gstrFreeLabel with
                  ' "*:" appended, so "ABC " becomes "ABC*:". Free fields 1 to 6 use indexes 0 to
                  ' 5. Otherwise the item's own name is used.
                  If gintUseSname4KyakuKubnFlag = 1 Then
                    lbl自由１.Text = String.Format("{0}*:", gstrFreeLabel(0).Trim())
                  Else
                    lbl自由１.Text = .mstrName.Trim()
                  End If
                  lbl自由１.Top = .mintLine
                  txt自由１.Top = .mintLine
                  lbl自由名１.Top = .mintLine

                  lbl自由１.Left = .mintPos1
                  txt自由１.Left = .mintPos2
                  lbl自由名１.Left = .mintPos3

                  txt自由１.TabIndex = .mintIndex
                  txt自由１.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(26) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl自由１)
                  tabTemp.Controls.Add(txt自由１)
                  tabTemp.Controls.Add(lbl自由名１)

                End If
              End If
            ' Free field 2 uses slot 27, with gstrFreeLabel(1) under the same flag.
            Case C_自由2
              lbl自由２.Visible = False
              txt自由２.Visible = False
              lbl自由名２.Visible = False
              gobjKmf.mbln有効(27) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl自由２.Visible = True
                  txt自由２.Visible = True
                  lbl自由名２.Visible = True

                  If gintUseSname4KyakuKubnFlag = 1 Then
                    lbl自由２.Text = String.Format("{0}*:", gstrFreeLabel(1).Trim())
                  Else
                    lbl自由２.Text = .mstrName.Trim()
                  End If
                  lbl自由２.Top = .mintLine
                  txt自由２.Top = .mintLine
                  lbl自由名２.Top = .mintLine

                  lbl自由２.Left = .mintPos1
                  txt自由２.Left = .mintPos2
                  lbl自由名２.Left = .mintPos3

                  txt自由２.TabIndex = .mintIndex
                  txt自由２.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(27) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl自由２)
                  tabTemp.Controls.Add(txt自由２)
                  tabTemp.Controls.Add(lbl自由名２)

                End If
              End If
            ' Free field 3 uses slot 28. Its box is FreeTextBox3.
            Case C_自由3
              lbl自由３.Visible = False
              FreeTextBox3.Visible = False
              lbl自由名３.Visible = False
              gobjKmf.mbln有効(28) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl自由３.Visible = True
                  FreeTextBox3.Visible = True
                  lbl自由名３.Visible = True

                  If gintUseSname4KyakuKubnFlag = 1 Then
                    lbl自由３.Text = String.Format("{0}*:", gstrFreeLabel(2).Trim())
                  Else
                    lbl自由３.Text = .mstrName.Trim()
                  End If
                  lbl自由３.Top = .mintLine
                  FreeTextBox3.Top = .mintLine
                  lbl自由名３.Top = .mintLine

                  lbl自由３.Left = .mintPos1
                  FreeTextBox3.Left = .mintPos2
                  lbl自由名３.Left = .mintPos3

                  FreeTextBox3.TabIndex = .mintIndex
                  FreeTextBox3.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(28) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl自由３)
                  tabTemp.Controls.Add(FreeTextBox3)
                  tabTemp.Controls.Add(lbl自由名３)

                End If
              End If
            ' Free field 4 uses slot 29, with FreeLabel4 and FreeTextBox4.
            Case C_自由4
              FreeLabel4.Visible = False
              FreeTextBox4.Visible = False
              lbl自由名４.Visible = False
              gobjKmf.mbln有効(29) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  FreeLabel4.Visible = True
                  FreeTextBox4.Visible = True
                  lbl自由名４.Visible = True

                  If gintUseSname4KyakuKubnFlag = 1 Then
                    FreeLabel4.Text = String.Format("{0}*:", gstrFreeLabel(3).Trim())
                  Else
                    FreeLabel4.Text = .mstrName.Trim()
                  End If
                  FreeLabel4.Top = .mintLine
                  FreeTextBox4.Top = .mintLine
                  lbl自由名４.Top = .mintLine

                  FreeLabel4.Left = .mintPos1
                  FreeTextBox4.Left = .mintPos2
                  lbl自由名４.Left = .mintPos3

                  FreeTextBox4.TabIndex = .mintIndex
                  FreeTextBox4.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(29) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(FreeLabel4)
                  tabTemp.Controls.Add(FreeTextBox4)
                  tabTemp.Controls.Add(lbl自由名４)

                End If
              End If
            ' Free field 5 uses slot 30, with FreeLabel5 and FreeTextBox5.
            Case C_自由5
              FreeLabel5.Visible = False
              FreeTextBox5.Visible = False
              lbl自由名５.Visible = False
              gobjKmf.mbln有効(30) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  FreeLabel5.Visible = True
                  FreeTextBox5.Visible = True
                  lbl自由名５.Visible = True

                  If gintUseSname4KyakuKubnFlag = 1 Then
                    FreeLabel5.Text = String.Format("{0}*:", gstrFreeLabel(4).Trim())
                  Else
                    FreeLabel5.Text = .mstrName.Trim()
                  End If
                  FreeLabel5.Top = .mintLine
                  FreeTextBox5.Top = .mintLine
                  lbl自由名５.Top = .mintLine

                  FreeLabel5.Left = .mintPos1
                  FreeTextBox5.Left = .mintPos2
                  lbl自由名５.Left = .mintPos3

                  FreeTextBox5.TabIndex = .mintIndex
                  FreeTextBox5.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(30) = True
                  mbln有効(i) = True

                  tabTemp.Controls.Add(FreeLabel5)
                  tabTemp.Controls.Add(FreeTextBox5)
                  tabTemp.Controls.Add(lbl自由名５)

                End If
              End If
            ' Free field 6 uses slot 31, with FreeLabel6 and FreeTextBox6.
            Case C_自由6
              FreeLabel6.Visible = False
              FreeTextBox6.Visible = False
              lbl自由名６.Visible = False
              gobjKmf.mbln有効(31) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  FreeLabel6.Visible = True
                  FreeTextBox6.Visible = True
                  lbl自由名６.Visible = True

                  If gintUseSname4KyakuKubnFlag = 1 Then
                    FreeLabel6.Text = String.Format("{0}*:", gstrFreeLabel(5).Trim())
                  Else
                    FreeLabel6.Text = .mstrName.Trim()
                  End If
                  FreeLabel6.Top = .mintLine
                  FreeTextBox6.Top = .mintLine
                  lbl自由名６.Top = .mintLine

                  FreeLabel6.Left = .mintPos1
                  FreeTextBox6.Left = .mintPos2
                  lbl自由名６.Left = .mintPos3

                  FreeTextBox6.TabIndex = .mintIndex
                  FreeTextBox6.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(31) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(FreeLabel6)
                  tabTemp.Controls.Add(FreeTextBox6)
                  tabTemp.Controls.Add(lbl自由名６)

                End If
              End If
            ' The receivable-tab copy of the customer name has no gobjKmf slot or tab order. When
            ' shown, it sets tabTemp's caption from mstrMemo2.
            Case C_顧客名売掛
              lbl顧客名売掛.Visible = False
              txt顧客名売掛.Visible = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl顧客名売掛.Visible = True
                  txt顧客名売掛.Visible = True

                  lbl顧客名売掛.Text = .mstrName.Trim()
                  lbl顧客名売掛.Top = .mintLine
                  txt顧客名売掛.Top = .mintLine

                  lbl顧客名売掛.Left = .mintPos1
                  txt顧客名売掛.Left = .mintPos2

                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl顧客名売掛)
                  tabTemp.Controls.Add(txt顧客名売掛)
                  tabTemp.Text = .mstrMemo2

                End If
              End If
            ' Receivable checkbox uses slot 36 and is positioned by mintPos1 only.
            Case C_売掛
              chk売掛.Visible = False
              gobjKmf.mbln有効(36) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  chk売掛.Visible = True

                  chk売掛.Text = .mstrName.Trim()
                  chk売掛.Top = .mintLine

                  chk売掛.Left = .mintPos1

                  chk売掛.TabIndex = .mintIndex
                  chk売掛.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(36) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(chk売掛)

                End If
              End If
            ' Receivable parent code uses slot 37, with the parent name in the third column.
            ' txt売掛親コード_LostFocus refreshes that name.
            Case C_売掛親コード
              lbl売掛親コード.Visible = False
              txt売掛親コード.Visible = False
              lbl売掛親名.Visible = False
              gobjKmf.mbln有効(37) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl売掛親コード.Visible = True
                  txt売掛親コード.Visible = True
                  lbl売掛親名.Visible = True

                  lbl売掛親コード.Text = .mstrName.Trim()
                  lbl売掛親コード.Top = .mintLine
                  txt売掛親コード.Top = .mintLine
                  lbl売掛親名.Top = .mintLine

                  lbl売掛親コード.Left = .mintPos1
                  txt売掛親コード.Left = .mintPos2
                  lbl売掛親名.Left = .mintPos3

                  txt売掛親コード.TabIndex = .mintIndex
                  txt売掛親コード.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(37) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl売掛親コード)
                  tabTemp.Controls.Add(txt売掛親コード)
                  tabTemp.Controls.Add(lbl売掛親名)

                End If
              End If
            ' This customer-account field uses slot 47.
            Case C_得意先
              lbl得意先.Visible = False
              txt得意先.Visible = False
              gobjKmf.mbln有効(47) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl得意先.Visible = True
                  txt得意先.Visible = True

                  lbl得意先.Text = .mstrName.Trim()
                  lbl得意先.Top = .mintLine
                  txt得意先.Top = .mintLine

                  lbl得意先.Left = .mintPos1
                  txt得意先.Left = .mintPos2

                  txt得意先.TabIndex = .mintIndex
                  txt得意先.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(47) = True
                  mbln有効(i) = True

                End If
                ' These adds are outside the inner level check, so the label and box move onto
                ' tabTemp whenever the level is above zero, even if they stay hidden.
                tabTemp.Controls.Add(lbl得意先)
                tabTemp.Controls.Add(txt得意先)
              End If
            ' Credit limit uses slot 38. subSetDefault formats it with thousands separators.
            Case C_限度額
              lbl限度額.Visible = False
              txt限度額.Visible = False
              gobjKmf.mbln有効(38) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl限度額.Visible = True
                  txt限度額.Visible = True

                  lbl限度額.Text = .mstrName.Trim()
                  lbl限度額.Top = .mintLine
                  txt限度額.Top = .mintLine

                  lbl限度額.Left = .mintPos1
                  txt限度額.Left = .mintPos2

                  txt限度額.TabIndex = .mintIndex
                  txt限度額.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(38) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl限度額)
                  tabTemp.Controls.Add(txt限度額)

                End If
              End If
            ' Closing day 1 uses slot 39. It also shows two title labels placed 22 above the row:
            ' TitleLabel02 over the label column and TitleLabel12 over the box column.
            Case C_締日1
              TitleLabel02.Visible = False
              TitleLabel12.Visible = False
              lbl締日.Visible = False
              ClosingDayTextBox1.Visible = False
              gobjKmf.mbln有効(39) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  TitleLabel02.Visible = True
                  TitleLabel12.Visible = True
                  lbl締日.Visible = True
                  ClosingDayTextBox1.Visible = True

                  lbl締日.Text = .mstrName.Trim()
                  TitleLabel02.Top = .mintLine - 22
                  TitleLabel12.Top = .mintLine - 22
                  lbl締日.Top = .mintLine
                  ClosingDayTextBox1.Top = .mintLine

                  TitleLabel02.Left = .mintPos1
                  lbl締日.Left = .mintPos1
                  TitleLabel12.Left = .mintPos2
                  ClosingDayTextBox1.Left = .mintPos2

                  ' This second assignment stores the untrimmed name, so it is the text that
                  ' remains on lbl締日.
                  lbl締日.Text = .mstrName

                  ClosingDayTextBox1.TabIndex = .mintIndex
                  ClosingDayTextBox1.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(39) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(TitleLabel02)
                  tabTemp.Controls.Add(TitleLabel12)
                  tabTemp.Controls.Add(lbl締日)
                  tabTemp.Controls.Add(ClosingDayTextBox1)

                End If
              End If
            ' Site 1 uses slot 40. lblサイト's text is not set here.
            Case C_サイト1
              lblサイト.Visible = False
              SiteTextBox1.Visible = False
              gobjKmf.mbln有効(40) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lblサイト.Visible = True
                  SiteTextBox1.Visible = True

                  lblサイト.Top = .mintLine
                  SiteTextBox1.Top = .mintLine

                  lblサイト.Left = .mintPos1
                  SiteTextBox1.Left = .mintPos2

                  SiteTextBox1.TabIndex = .mintIndex
                  SiteTextBox1.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(40) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblサイト)
                  tabTemp.Controls.Add(SiteTextBox1)

                End If
              End If
            ' Closing day 2 uses slot 41. It has only a title label above the box and the box
            ' itself, both at mintPos2, with no side label.
            Case C_締日2
              TitleLabel22.Visible = False
              ClosingDayTextBox2.Visible = False
              gobjKmf.mbln有効(41) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  TitleLabel22.Visible = True
                  ClosingDayTextBox2.Visible = True

                  TitleLabel22.Top = .mintLine - 22
                  ClosingDayTextBox2.Top = .mintLine

                  TitleLabel22.Left = .mintPos2
                  ClosingDayTextBox2.Left = .mintPos2

                  ClosingDayTextBox2.TabIndex = .mintIndex
                  ClosingDayTextBox2.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(41) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(TitleLabel22)
                  tabTemp.Controls.Add(ClosingDayTextBox2)

                End If
              End If
            ' Site 2 uses slot 42, with only a box at mintPos2.
            Case C_サイト2
              SiteTextBox2.Visible = False
              gobjKmf.mbln有効(42) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  SiteTextBox2.Visible = True

                  SiteTextBox2.Top = .mintLine

                  SiteTextBox2.Left = .mintPos2

                  SiteTextBox2.TabIndex = .mintIndex
                  SiteTextBox2.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(42) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(SiteTextBox2)

                End If
              End If
            ' Closing day 3 uses slot 43 and has the same shape as closing day 2.
            Case C_締日3
              TitleLabel32.Visible = False
              ClosingDayTextBox3.Visible = False
              gobjKmf.mbln有効(43) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  TitleLabel32.Visible = True
                  ClosingDayTextBox3.Visible = True

                  TitleLabel32.Top = .mintLine - 22
                  ClosingDayTextBox3.Top = .mintLine

                  TitleLabel32.Left = .mintPos2
                  ClosingDayTextBox3.Left = .mintPos2

                  ClosingDayTextBox3.TabIndex = .mintIndex
                  ClosingDayTextBox3.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(43) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(TitleLabel32)
                  tabTemp.Controls.Add(ClosingDayTextBox3)

                End If
              End If
            ' Site 3 uses slot 44, box only.
            Case C_サイト3
              SiteTextBox3.Visible = False
              gobjKmf.mbln有効(44) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  SiteTextBox3.Visible = True

                  SiteTextBox3.Top = .mintLine

                  SiteTextBox3.Left = .mintPos2

                  SiteTextBox3.TabIndex = .mintIndex
                  SiteTextBox3.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(44) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(SiteTextBox3)

                End If
              End If
            ' Closing day 4 uses slot 45, with a title label above the box.
            Case C_締日4
              TitleLabel42.Visible = False
              ClosingDayTextBox4.Visible = False
              gobjKmf.mbln有効(45) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  TitleLabel42.Visible = True
                  ClosingDayTextBox4.Visible = True

                  TitleLabel42.Top = .mintLine - 22
                  ClosingDayTextBox4.Top = .mintLine

                  TitleLabel42.Left = .mintPos2
                  ClosingDayTextBox4.Left = .mintPos2

                  ClosingDayTextBox4.TabIndex = .mintIndex
                  ClosingDayTextBox4.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(45) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(TitleLabel42)
                  tabTemp.Controls.Add(ClosingDayTextBox4)

                End If
              End If
            ' Site 4 uses slot 46, box only.
            Case C_サイト4
              SiteTextBox4.Visible = False
              gobjKmf.mbln有効(46) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  SiteTextBox4.Visible = True

                  SiteTextBox4.Top = .mintLine

                  SiteTextBox4.Left = .mintPos2

                  SiteTextBox4.TabIndex = .mintIndex
                  SiteTextBox4.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(46) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(SiteTextBox4)

                End If
              End If
            ' The other-tab copy of the customer name behaves like the attribute and receivable
            ' copies: no gobjKmf slot, and tabTemp's caption comes from mstrMemo2.
            Case C_顧客名その他
              lbl顧客名その他.Visible = False
              txt顧客名その他.Visible = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl顧客名その他.Visible = True
                  txt顧客名その他.Visible = True

                  lbl顧客名その他.Text = .mstrName.Trim()
                  lbl顧客名その他.Top = .mintLine
                  txt顧客名その他.Top = .mintLine

                  lbl顧客名その他.Left = .mintPos1
                  txt顧客名その他.Left = .mintPos2

                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl顧客名その他)
                  tabTemp.Controls.Add(txt顧客名その他)
                  tabTemp.Text = .mstrMemo2

                End If
              End If
            ' Sale-price class uses slot 35, with its name label beside the box.
            Case C_売価区分
              lbl売価区分.Visible = False
              txt売価区分.Visible = False
              lbl売価区分名.Visible = False
              gobjKmf.mbln有効(35) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl売価区分.Visible = True
                  txt売価区分.Visible = True
                  lbl売価区分名.Visible = True

                  lbl売価区分.Text = .mstrName.Trim()
                  lbl売価区分.Top = .mintLine
                  txt売価区分.Top = .mintLine
                  lbl売価区分名.Top = .mintLine

                  lbl売価区分.Left = .mintPos1
                  txt売価区分.Left = .mintPos2

                  ' A zero mintPos3 puts the name label right after the box. For example, mintPos2
                  ' 200 with a box width of 40 gives 240.
                  If .mintPos3 <> 0 Then
                    lbl売価区分名.Left = .mintPos3
                  Else
                    lbl売価区分名.Left = .mintPos2 + txt売価区分.Width
                  End If

                  txt売価区分.TabIndex = .mintIndex
                  txt売価区分.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(35) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl売価区分)
                  tabTemp.Controls.Add(txt売価区分)
                  tabTemp.Controls.Add(lbl売価区分名)

                End If
              End If
            ' Last point update date uses slot 49.
            Case C_最終ポイント日
              lbl最終ポイント更新日.Visible = False
              txt最終ﾎﾟｲﾝﾄ更新日.Visible = False
              gobjKmf.mbln有効(49) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl最終ポイント更新日.Visible = True
                  txt最終ﾎﾟｲﾝﾄ更新日.Visible = True

                  txt最終ﾎﾟｲﾝﾄ更新日.Visible = True
                  lbl最終ポイント更新日.Text = .mstrName.Trim()
                  lbl最終ポイント更新日.Top = .mintLine
                  txt最終ﾎﾟｲﾝﾄ更新日.Top = .mintLine

                  lbl最終ポイント更新日.Left = .mintPos1
                  txt最終ﾎﾟｲﾝﾄ更新日.Left = .mintPos2

                  txt最終ﾎﾟｲﾝﾄ更新日.TabIndex = .mintIndex
                  txt最終ﾎﾟｲﾝﾄ更新日.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(49) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl最終ポイント更新日)
                  tabTemp.Controls.Add(txt最終ﾎﾟｲﾝﾄ更新日)

                End If
              End If
            ' Last points uses slot 50.
            Case C_最終ポイント
              lbl最終ﾎﾟｲﾝﾄ.Visible = False
              txt最終ﾎﾟｲﾝﾄ.Visible = False
              gobjKmf.mbln有効(50) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl最終ﾎﾟｲﾝﾄ.Visible = True
                  txt最終ﾎﾟｲﾝﾄ.Visible = True

                  lbl最終ﾎﾟｲﾝﾄ.Text = .mstrName.Trim()
                  lbl最終ﾎﾟｲﾝﾄ.Top = .mintLine
                  txt最終ﾎﾟｲﾝﾄ.Top = .mintLine

                  lbl最終ﾎﾟｲﾝﾄ.Left = .mintPos1
                  txt最終ﾎﾟｲﾝﾄ.Left = .mintPos2

                  txt最終ﾎﾟｲﾝﾄ.TabIndex = .mintIndex
                  txt最終ﾎﾟｲﾝﾄ.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(50) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl最終ﾎﾟｲﾝﾄ)
                  tabTemp.Controls.Add(txt最終ﾎﾟｲﾝﾄ)

                End If
              End If
            ' Remarks uses slot 51.
            Case C_備考
              lbl備考.Visible = False
              txt備考.Visible = False
              gobjKmf.mbln有効(51) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl備考.Visible = True
                  txt備考.Visible = True

                  lbl備考.Text = .mstrName.Trim()
                  lbl備考.Top = .mintLine
                  txt備考.Top = .mintLine
                  lbl備考.Left = .mintPos1
                  txt備考.Left = .mintPos2

                  txt備考.TabIndex = .mintIndex
                  txt備考.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(51) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl備考)
                  tabTemp.Controls.Add(txt備考)

                End If
              End If

            ' Point rank uses slot 54.
            Case C_ポイントランク
              lblポイントランク.Visible = False
              txtポイントランク.Visible = False
              gobjKmf.mbln有効(54) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lblポイントランク.Visible = True
                  txtポイントランク.Visible = True

                  lblポイントランク.Text = .mstrName.Trim()
                  lblポイントランク.Top = .mintLine
                  txtポイントランク.Top = .mintLine

                  lblポイントランク.Left = .mintPos1
                  txtポイントランク.Left = .mintPos2

                  txtポイントランク.TabIndex = .mintIndex
                  txtポイントランク.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(54) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblポイントランク)
                  tabTemp.Controls.Add(txtポイントランク)

                End If
              End If
            ' Last point time uses slot 52.
            Case C_最終ポイント時
              lbl最終ポイント時間.Visible = False
              txt最終ポイント時間.Visible = False
              gobjKmf.mbln有効(52) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then

                  lbl最終ポイント時間.Visible = True
                  txt最終ポイント時間.Visible = True

                  lbl最終ポイント時間.Text = .mstrName.Trim()
                  lbl最終ポイント時間.Top = .mintLine
                  txt最終ポイント時間.Top = .mintLine

                  lbl最終ポイント時間.Left = .mintPos1
                  txt最終ポイント時間.Left = .mintPos2

                  txt最終ポイント時間.TabIndex = .mintIndex
                  txt最終ポイント時間.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(52) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl最終ポイント時間)
                  tabTemp.Controls.Add(txt最終ポイント時間)

                End If
              End If

            ' Expiry date uses slot 55. For new records its value is filled by subSetDefault and
            ' txt入会日_LostFocus.
            Case C_有効日
              lbl有効日.Visible = False
              txt有効日.Visible = False
              gobjKmf.mbln有効(55) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl有効日.Visible = True
                  txt有効日.Visible = True

                  lbl有効日.Text = .mstrName.Trim()
                  lbl有効日.Top = .mintLine
                  txt有効日.Top = .mintLine

                  lbl有効日.Left = .mintPos1
                  txt有効日.Left = .mintPos2

                  txt有効日.TabIndex = .mintIndex
                  txt有効日.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(55) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl有効日)
                  tabTemp.Controls.Add(txt有効日)
                End If
              End If

            ' PID uses slot 56. Its label text is not set from mstrName.
            Case C_PID
              lblPID.Visible = False
              TxtPID.Visible = False
              gobjKmf.mbln有効(56) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                 .mintLevel >= gintIni担当Level Then
                  lblPID.Visible = True
                  TxtPID.Visible = True

                  lblPID.Top = .mintLine
                  TxtPID.Top = .mintLine

                  lblPID.Left = .mintPos1
                  TxtPID.Left = .mintPos2

                  TxtPID.TabIndex = .mintIndex
                  TxtPID.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(56) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblPID)
                  tabTemp.Controls.Add(TxtPID)
                End If
              End If

            ' Password uses slot 57. Its label text is likewise left unchanged.
            Case C_PASSWORD

              lblPassword.Visible = False
              TxtPassword.Visible = False
              gobjKmf.mbln有効(57) = False

              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lblPassword.Visible = True
                  TxtPassword.Visible = True

                  lblPassword.Top = .mintLine
                  TxtPassword.Top = .mintLine

                  lblPassword.Left = .mintPos1
                  TxtPassword.Left = .mintPos2

                  TxtPassword.TabIndex = .mintIndex
                  TxtPassword.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(57) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblPassword)
                  tabTemp.Controls.Add(TxtPassword)

                End If
              End If
            ' Accumulated points uses slot 58.
            Case C_累積ポイント
              lbl累計ﾎﾟｲﾝﾄ.Visible = False
              txt累計ﾎﾟｲﾝﾄ.Visible = False
              gobjKmf.mbln有効(58) = False

              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl累計ﾎﾟｲﾝﾄ.Visible = True
                  txt累計ﾎﾟｲﾝﾄ.Visible = True

                  lbl累計ﾎﾟｲﾝﾄ.Text = Trim(.mstrName)
                  lbl累計ﾎﾟｲﾝﾄ.Top = .mintLine
                  txt累計ﾎﾟｲﾝﾄ.Top = .mintLine

                  lbl累計ﾎﾟｲﾝﾄ.Left = .mintPos1
                  txt累計ﾎﾟｲﾝﾄ.Left = .mintPos2

                  txt累計ﾎﾟｲﾝﾄ.TabIndex = .mintIndex
                  txt累計ﾎﾟｲﾝﾄ.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(58) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl累計ﾎﾟｲﾝﾄ)
                  tabTemp.Controls.Add(txt累計ﾎﾟｲﾝﾄ)

                End If
              End If
            ' Customer class uses slot 63, with the class name label beside it. txtKFLG_LostFocus
            ' refreshes that label from name group 47.
            Case C_KFLG
              lblKFLG.Visible = False
              txtKFLG.Visible = False
              lbl顧客区分名.Visible = False
              gobjKmf.mbln有効(63) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lblKFLG.Visible = True
                  txtKFLG.Visible = True
                  lbl顧客区分名.Visible = True

                  lblKFLG.Text = Trim(.mstrName)
                  lblKFLG.Top = .mintLine
                  txtKFLG.Top = .mintLine
                  lbl顧客区分名.Top = .mintLine

                  lblKFLG.Left = .mintPos1
                  txtKFLG.Left = .mintPos2
                  ' Same fallback as the sale-price class: a zero mintPos3 means box left plus box
                  ' width.
                  If .mintPos3 <> 0 Then
                    lbl顧客区分名.Left = .mintPos3
                  Else
                    lbl顧客区分名.Left = .mintPos2 + txtKFLG.Width
                  End If
                  txtKFLG.TabIndex = .mintIndex
                  txtKFLG.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(63) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblKFLG)
                  tabTemp.Controls.Add(txtKFLG)
                  tabTemp.Controls.Add(lbl顧客区分名)

                End If
              End If
            ' The NBRITU field uses slot 64, with only a label and a box.
            Case C_NBRITU
              lblNBRITU.Visible = False
              txtNBRITU.Visible = False
              gobjKmf.mbln有効(64) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lblNBRITU.Visible = True
                  txtNBRITU.Visible = True

                  lblNBRITU.Text = Trim(.mstrName)
                  lblNBRITU.Top = .mintLine
                  txtNBRITU.Top = .mintLine

                  lblNBRITU.Left = .mintPos1
                  txtNBRITU.Left = .mintPos2

                  txtNBRITU.TabIndex = .mintIndex
                  txtNBRITU.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(64) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblNBRITU)
                  tabTemp.Controls.Add(txtNBRITU)

                End If
              End If
            ' Previous points uses slot 65.
            Case C_前回ポイント
              lbl前回ポイント.Visible = False
              txt前回ポイント.Visible = False
              gobjKmf.mbln有効(65) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl前回ポイント.Visible = True
                  txt前回ポイント.Visible = True

                  lbl前回ポイント.Text = .mstrName.Trim()
                  lbl前回ポイント.Top = .mintLine
                  txt前回ポイント.Top = .mintLine

                  lbl前回ポイント.Left = .mintPos1
                  txt前回ポイント.Left = .mintPos2

                  txt前回ポイント.TabIndex = .mintIndex
                  txt前回ポイント.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(65) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl前回ポイント)
                  tabTemp.Controls.Add(txt前回ポイント)

                End If
              End If
            ' Bank code uses slot 66.
            Case C_銀行コード
              lbl銀行コード.Visible = False
              txt銀行コード.Visible = False
              gobjKmf.mbln有効(66) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl銀行コード.Visible = True
                  txt銀行コード.Visible = True

                  lbl銀行コード.Text = .mstrName.Trim()
                  lbl銀行コード.Top = .mintLine
                  txt銀行コード.Top = .mintLine

                  lbl銀行コード.Left = .mintPos1
                  txt銀行コード.Left = .mintPos2

                  txt銀行コード.TabIndex = .mintIndex
                  txt銀行コード.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(66) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl銀行コード)
                  tabTemp.Controls.Add(txt銀行コード)

                End If
              End If
            ' Branch code uses slot 67.
            Case C_支店コード
              lbl支店コード.Visible = False
              txt支店コード.Visible = False
              gobjKmf.mbln有効(67) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl支店コード.Visible = True
                  txt支店コード.Visible = True

                  lbl支店コード.Text = .mstrName.Trim()
                  lbl支店コード.Top = .mintLine
                  txt支店コード.Top = .mintLine

                  lbl支店コード.Left = .mintPos1
                  txt支店コード.Left = .mintPos2

                  txt支店コード.TabIndex = .mintIndex
                  txt支店コード.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(67) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl支店コード)
                  tabTemp.Controls.Add(txt支店コード)

                End If
              End If
            ' Account type uses slot 68. Its extra label lbl口座区分_s is shown only with the field.
            Case C_口座区分
              lbl口座区分.Visible = False
              txt口座区分.Visible = False
              lbl口座区分_s.Visible = False
              gobjKmf.mbln有効(68) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl口座区分.Visible = True
                  txt口座区分.Visible = True

                  lbl口座区分.Text = .mstrName.Trim()
                  lbl口座区分.Top = .mintLine
                  txt口座区分.Top = .mintLine

                  lbl口座区分.Left = .mintPos1
                  txt口座区分.Left = .mintPos2

                  txt口座区分.TabIndex = .mintIndex
                  txt口座区分.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(68) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl口座区分)
                  tabTemp.Controls.Add(txt口座区分)

                  lbl口座区分_s.Visible = True
                  lbl口座区分_s.Top = .mintLine
                  ' With no mintPos3, the extra label goes 52 right of the box's left edge, so
                  ' mintPos2 300 gives 352.
                  If .mintPos3 = 0 Then
                    lbl口座区分_s.Left = .mintPos2 + 52
                  Else
                    lbl口座区分_s.Left = .mintPos3
                  End If
                  tabTemp.Controls.Add(lbl口座区分_s)

                  ' Runs Sub口座区分_Syori_Main only after the field has been shown and placed.
                  Call Sub口座区分_Syori_Main()

                End If
              End If
            ' Account number uses slot 69.
            Case C_口座番号
              lbl口座番号.Visible = False
              txt口座番号.Visible = False
              gobjKmf.mbln有効(69) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl口座番号.Visible = True
                  txt口座番号.Visible = True

                  lbl口座番号.Text = .mstrName.Trim()
                  lbl口座番号.Top = .mintLine
                  txt口座番号.Top = .mintLine

                  lbl口座番号.Left = .mintPos1
                  txt口座番号.Left = .mintPos2

                  txt口座番号.TabIndex = .mintIndex
                  txt口座番号.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(69) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl口座番号)
                  tabTemp.Controls.Add(txt口座番号)

                End If
              End If

            ' Account holder name uses slot 70.
            Case C_口座名義氏名
              lbl口座名義氏名.Visible = False
              txt口座名義氏名.Visible = False
              gobjKmf.mbln有効(70) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl口座名義氏名.Visible = True
                  txt口座名義氏名.Visible = True

                  lbl口座名義氏名.Text = .mstrName.Trim()
                  lbl口座名義氏名.Top = .mintLine
                  txt口座名義氏名.Top = .mintLine

                  lbl口座名義氏名.Left = .mintPos1
                  txt口座名義氏名.Left = .mintPos2

                  txt口座名義氏名.TabIndex = .mintIndex
                  txt口座名義氏名.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(70) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl口座名義氏名)
                  tabTemp.Controls.Add(txt口座名義氏名)

                End If
              End If
            ' Second name uses slot 71. Like the customer name, it sets mblnChk_Cancel.
            Case C_NM2
              lbl顧客名2.Visible = False
              mblnChk_Cancel = True
              txt顧客名2.Visible = False
              gobjKmf.mbln有効(71) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl顧客名2.Visible = True
                  txt顧客名2.Visible = True

                  lbl顧客名2.Text = .mstrName
                  lbl顧客名2.Top = .mintLine
                  txt顧客名2.Top = .mintLine

                  lbl顧客名2.Left = .mintPos1
                  txt顧客名2.Left = .mintPos2

                  txt顧客名2.TabIndex = .mintIndex
                  txt顧客名2.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(71) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl顧客名2)
                  tabTemp.Controls.Add(txt顧客名2)
                End If
              End If

            ' Phone contact setting uses slot 72, with a comment label in the third column.
            Case C_電話連絡
              lblTEL_REN.Visible = False
              TxtTEL_REN.Visible = False
              lblTel_REN_ｺﾒﾝﾄ.Visible = False
              gobjKmf.mbln有効(72) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lblTEL_REN.Visible = True
                  TxtTEL_REN.Visible = True
                  lblTel_REN_ｺﾒﾝﾄ.Visible = True

                  lblTEL_REN.Text = .mstrName.Trim()
                  lblTEL_REN.Top = .mintLine
                  TxtTEL_REN.Top = .mintLine
                  lblTel_REN_ｺﾒﾝﾄ.Top = .mintLine

                  lblTEL_REN.Left = .mintPos1
                  TxtTEL_REN.Left = .mintPos2
                  lblTel_REN_ｺﾒﾝﾄ.Left = .mintPos3

                  TxtTEL_REN.TabIndex = .mintIndex
                  TxtTEL_REN.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(72) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblTEL_REN)
                  tabTemp.Controls.Add(TxtTEL_REN)
                  tabTemp.Controls.Add(lblTel_REN_ｺﾒﾝﾄ)

                End If
              End If
            ' Mobile contact setting uses slot 73, with a comment label in the third column.
            Case C_携帯連絡
              lblKEI_REN.Visible = False
              TxtKEI_REN.Visible = False
              lblKEI_REN_ｺﾒﾝﾄ.Visible = False
              gobjKmf.mbln有効(73) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lblKEI_REN.Visible = True
                  TxtKEI_REN.Visible = True
                  lblKEI_REN_ｺﾒﾝﾄ.Visible = True

                  lblKEI_REN.Text = .mstrName.Trim()
                  lblKEI_REN.Top = .mintLine
                  TxtKEI_REN.Top = .mintLine
                  lblKEI_REN_ｺﾒﾝﾄ.Top = .mintLine

                  lblKEI_REN.Left = .mintPos1
                  TxtKEI_REN.Left = .mintPos2
                  lblKEI_REN_ｺﾒﾝﾄ.Left = .mintPos3

                  TxtKEI_REN.TabIndex = .mintIndex
                  TxtKEI_REN.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(73) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblKEI_REN)
                  tabTemp.Controls.Add(TxtKEI_REN)
                  tabTemp.Controls.Add(lblKEI_REN_ｺﾒﾝﾄ)

                End If
              End If
            ' Consumption tax class uses slot 74. Its comment label is shown and positioned but
            ' not moved onto tabTemp, so it stays in its current container.
            Case C_消費税区分
              lbl消費区分.Visible = False
              txt消費区分.Visible = False
              lbl消費区分コメント.Visible = False
              gobjKmf.mbln有効(74) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl消費区分.Visible = True
                  txt消費区分.Visible = True
                  lbl消費区分コメント.Visible = True

                  lbl消費区分.Text = .mstrName.Trim()
                  lbl消費区分.Top = .mintLine
                  txt消費区分.Top = .mintLine
                  lbl消費区分コメント.Top = .mintLine

                  lbl消費区分.Left = .mintPos1
                  txt消費区分.Left = .mintPos2
                  lbl消費区分コメント.Left = .mintPos3

                  txt消費区分.TabIndex = .mintIndex
                  txt消費区分.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(74) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl消費区分)
                  tabTemp.Controls.Add(txt消費区分)

                End If
              End If
            ' Tax calculation uses slot 75, with the same comment-label handling.
            Case C_消費税計算
              lbl消費計算.Visible = False
              txt消費計算.Visible = False
              lbl消費計算コメント.Visible = False
              gobjKmf.mbln有効(75) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl消費計算.Visible = True
                  txt消費計算.Visible = True
                  lbl消費計算コメント.Visible = True

                  lbl消費計算.Text = .mstrName.Trim()
                  lbl消費計算.Top = .mintLine
                  txt消費計算.Top = .mintLine
                  lbl消費計算コメント.Top = .mintLine

                  lbl消費計算.Left = .mintPos1
                  txt消費計算.Left = .mintPos2
                  lbl消費計算コメント.Left = .mintPos3

                  txt消費計算.TabIndex = .mintIndex
                  txt消費計算.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(75) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl消費計算)
                  tabTemp.Controls.Add(txt消費計算)

                End If
              End If
            ' Slots 76 to 81 cover the six fields that subSetDefault always starts empty. This one
            ' uses slot 76.
            Case C_売掛会社CD
              lblUKAICD.Visible = False
              TxtUKAICD.Visible = False
              gobjKmf.mbln有効(76) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lblUKAICD.Visible = True
                  TxtUKAICD.Visible = True

                  lblUKAICD.Text = .mstrName.Trim()
                  lblUKAICD.Top = .mintLine
                  TxtUKAICD.Top = .mintLine

                  lblUKAICD.Left = .mintPos1
                  TxtUKAICD.Left = .mintPos2

                  TxtUKAICD.TabIndex = .mintIndex
                  TxtUKAICD.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(76) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblUKAICD)
                  tabTemp.Controls.Add(TxtUKAICD)

                End If
              End If
            ' This store-code field uses slot 77.
            Case C_売掛店CD
              lblUTENCD.Visible = False
              TxtUTENCD.Visible = False
              gobjKmf.mbln有効(77) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lblUTENCD.Visible = True
                  TxtUTENCD.Visible = True

                  lblUTENCD.Text = .mstrName.Trim()
                  lblUTENCD.Top = .mintLine
                  TxtUTENCD.Top = .mintLine

                  lblUTENCD.Left = .mintPos1
                  TxtUTENCD.Left = .mintPos2

                  TxtUTENCD.TabIndex = .mintIndex
                  TxtUTENCD.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(77) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblUTENCD)
                  tabTemp.Controls.Add(TxtUTENCD)

                End If
              End If
            ' This field uses slot 78.
            Case C_売掛取引CD
              lblUTORICD.Visible = False
              TxtUTORICD.Visible = False
              gobjKmf.mbln有効(78) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lblUTORICD.Visible = True
                  TxtUTORICD.Visible = True

                  lblUTORICD.Text = .mstrName.Trim()
                  lblUTORICD.Top = .mintLine
                  TxtUTORICD.Top = .mintLine

                  lblUTORICD.Left = .mintPos1
                  TxtUTORICD.Left = .mintPos2

                  TxtUTORICD.TabIndex = .mintIndex
                  TxtUTORICD.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(78) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblUTORICD)
                  tabTemp.Controls.Add(TxtUTORICD)

                End If
              End If
            ' This name field uses slot 79.
            Case C_売掛会社NM
              lblUKAINM.Visible = False
              txtUKAINM.Visible = False
              gobjKmf.mbln有効(79) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lblUKAINM.Visible = True
                  txtUKAINM.Visible = True

                  lblUKAINM.Text = .mstrName.Trim()
                  lblUKAINM.Top = .mintLine
                  txtUKAINM.Top = .mintLine

                  lblUKAINM.Left = .mintPos1
                  txtUKAINM.Left = .mintPos2

                  txtUKAINM.TabIndex = .mintIndex
                  txtUKAINM.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(79) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblUKAINM)
                  tabTemp.Controls.Add(txtUKAINM)

                End If
              End If
            ' This name field uses slot 80.
            Case C_売掛店NM
              lblUTENNM.Visible = False
              txtUTENNM.Visible = False
              gobjKmf.mbln有効(80) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lblUTENNM.Visible = True
                  txtUTENNM.Visible = True

                  lblUTENNM.Text = .mstrName.Trim()
                  lblUTENNM.Top = .mintLine
                  txtUTENNM.Top = .mintLine

                  lblUTENNM.Left = .mintPos1
                  txtUTENNM.Left = .mintPos2

                  txtUTENNM.TabIndex = .mintIndex
                  txtUTENNM.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(80) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblUTENNM)
                  tabTemp.Controls.Add(txtUTENNM)

                End If
              End If
            ' Last carry-over date uses slot 81.
            Case C_売掛最終繰越
              lblULASTDATE.Visible = False
              TXTULASTDATE.Visible = False
              gobjKmf.mbln有効(81) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lblULASTDATE.Visible = True
                  TXTULASTDATE.Visible = True

                  lblULASTDATE.Text = .mstrName.Trim()
                  lblULASTDATE.Top = .mintLine
                  TXTULASTDATE.Top = .mintLine

                  lblULASTDATE.Left = .mintPos1
                  TXTULASTDATE.Left = .mintPos2

                  TXTULASTDATE.TabIndex = .mintIndex
                  TXTULASTDATE.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(81) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lblULASTDATE)
                  tabTemp.Controls.Add(TXTULASTDATE)

                End If
              End If
            ' Remarks 2 uses slot 83.
            Case C_備考2
              lbl備考2.Visible = False
              txt備考2.Visible = False
              gobjKmf.mbln有効(83) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then
                  lbl備考2.Visible = True
                  txt備考2.Visible = True

                  lbl備考2.Text = .mstrName.Trim()
                  lbl備考2.Top = .mintLine
                  txt備考2.Top = .mintLine
                  lbl備考2.Left = .mintPos1
                  txt備考2.Left = .mintPos2

                  txt備考2.TabIndex = .mintIndex
                  txt備考2.TabStop = CBool(.mintTabStop)

                  gobjKmf.mbln有効(83) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl備考2)
                  tabTemp.Controls.Add(txt備考2)

                End If
              End If

            ' Item 83 is matched by number and uses slot 82. Its comment label is placed but not
            ' moved onto tabTemp.
            Case 83
              lbl携帯区分.Visible = False
              txtKEITAI_TYPE.Visible = False
              lbl携帯区分_コメント.Visible = False
              gobjKmf.mbln有効(82) = False
              mbln有効(i) = False
              If .mintLevel > 0 Then
                If .mintLevel >= gintIni端末Level Or _
                .mintLevel >= gintIni担当Level Then

                  lbl携帯区分.Visible = True
                  txtKEITAI_TYPE.Visible = True
                  lbl携帯区分_コメント.Visible = True

                  lbl携帯区分.Text = .mstrName.Trim()
                  lbl携帯区分.Top = .mintLine
                  lbl携帯区分.Left = .mintPos1

                  txtKEITAI_TYPE.Top = .mintLine
                  txtKEITAI_TYPE.Left = .mintPos2
                  txtKEITAI_TYPE.TabIndex = .mintIndex
                  txtKEITAI_TYPE.TabStop = CBool(.mintTabStop)

                  lbl携帯区分_コメント.Top = .mintLine
                  lbl携帯区分_コメント.Left = .mintPos3

                  gobjKmf.mbln有効(82) = True
                  mbln有効(i) = True
                  tabTemp.Controls.Add(lbl携帯区分)
                  tabTemp.Controls.Add(txtKEITAI_TYPE)

                End If
              End If
          End Select

          '最終表示項目をチェック
          Select Case .mintPage
            ' Every item with a page and a non-zero level counts here, whether or not the level
            ' check showed it. For example, page 2 items with indexes 12 and 15 leave
            ' mintLastFieldOfAttr at 15.
            Case 1
              If .mintIndex > mintLastFieldOfMain Then
                mintLastFieldOfMain = .mintIndex
              End If
            Case 2
              If .mintIndex > mintLastFieldOfAttr Then
                mintLastFieldOfAttr = .mintIndex
              End If
            Case 3
              If .mintIndex > mintLastFieldOfKake Then
                mintLastFieldOfKake = .mintIndex
              End If
            Case 4
              If .mintIndex > mintLastFieldOfEtc Then
                mintLastFieldOfEtc = .mintIndex
              End If
          End Select
        End If
      End With

    Next

    '表示項目の無いタブを削除して、表示エラー対策にしています
    If mintLastFieldOfAttr = 0 Then
      ' A tab is removed only when no item was assigned to it. The main tab is never removed here.
      Tab顧客.TabPages.Remove(tab属性)
    End If

    If mintLastFieldOfKake = 0 Then
      Tab顧客.TabPages.Remove(tab売掛)
    End If

    If mintLastFieldOfEtc = 0 Then
      Tab顧客.TabPages.Remove(tabその他)
    End If

  End Sub

#End Region

End Class
End Namespace
