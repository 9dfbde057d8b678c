Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document
Namespace H1001BMT
Partial Public Class CustomerForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Checks the sale-price class code when the box loses focus. A code of zero clears the name
	''' label. A code that has a name in name group 40 shows that name. A code with no name shows
	''' the "not registered" text, sets mblnERR_On and pulls focus back to the box.
	''' </summary>
	Private Sub txt売価区分_LostFocus(sender As Object, e As EventArgs) Handles txt売価区分.LostFocus
		Dim intCode As Integer
		Dim strName As String

		' Cleared at the start of every pass, so only a failure in this pass makes
		' subTextBox_Leave skip recording the active control.
		mblnERR_On = False
		' The lookup is skipped while mblnChk_Cancel is set, for example by subTextBox_GotFocus
		' before it moves focus on, or when the box reports an input error through NnsErrValue.
		If mblnChk_Cancel = False And txt売価区分.NnsErrValue = False Then

			' Val reads only the leading number, so "12a" gives 12. Blank or non-numeric text
			' gives 0, which counts as no code.
			intCode = Val(Me.txt売価区分.Text)
			If intCode = 0 Then
				Me.lbl売価区分名.Text = Nothing
			Else
				' Uses name group 40, the same group subSetDefault uses to fill this label.
				strName = fncGetSName(40, intCode)
				' In VB, comparing a String with Nothing is also true for an empty string, so a
				' blank name counts as unregistered.
				If strName = Nothing Then
					Me.lbl売価区分名.Text = "売価区分未登録"
					' mblnChk_Cancel is True only while Focus() runs, so any LostFocus handler
					' raised by this focus move skips its own check. It is cleared again before
					' this handler returns.
					mblnChk_Cancel = True
					Me.txt売価区分.Focus()
					mblnERR_On = True
				Else
					Me.lbl売価区分名.Text = strName
				End If
			End If
		End If
		' Set on every path, the error path included. subTextBox_GotFocus sets it back to False
		' when a field with a tab stop is entered.
		mblnEnd = True
		mblnChk_Cancel = False
	End Sub

	''顧客区分名称表示
	Private Sub txtKFLG_LostFocus(sender As Object, e As EventArgs) Handles txtKFLG.LostFocus
		Dim intCode As Integer
		Dim strName As String

		' Same flow as the sale-price class handler, applied to the customer class code and name
		' group 47. subSetDefault also uses group 47 to fill lbl顧客区分名.
		mblnERR_On = False
		If mblnChk_Cancel = False And txtKFLG.NnsErrValue = False Then

			intCode = Val(Me.txtKFLG.Text)
			If intCode = 0 Then
				Me.lbl顧客区分名.Text = Nothing
			Else
				strName = fncGetSName(47, intCode)
				If strName = Nothing Then
					Me.lbl顧客区分名.Text = "顧客区分未登録"
					' As above, the cancel flag covers only the Focus() call below and is reset at
					' the end of the handler.
					mblnChk_Cancel = True
					Me.txtKFLG.Focus()
					mblnERR_On = True
				Else
					Me.lbl顧客区分名.Text = strName
				End If
			End If
		End If
		mblnEnd = True
		mblnChk_Cancel = False
	End Sub

	''' <summary>
	''' Fills every input control from the default values in mudt項目Data(...).mstrNewSet and looks up
	''' the display name for each coded field. For a new record it also derives the expiry date from
	''' the join date, which is set to gobjCommDB.mintSYSDATE.
	''' </summary>
	Private Sub subSetDefault()

		'新規の場合はデフォルト値設定
		txt登録日.Text = Format(gobjCommDB.mintSYSDATE, "0000/00/00")
		' A zero, blank or non-numeric default history code makes the history code copy whatever
		' txt顧客コード holds at this point.
		If Val(mudt項目Data(C_履歴).mstrNewSet) = 0 Then
			txt履歴コード.Text = txt顧客コード.Text
		Else
			' "#0" prints the whole number without padding, so a default of "0012" shows as "12".
			txt履歴コード.Text = Format(CLng(Val(mudt項目Data(C_履歴).mstrNewSet)), "#0")
		End If
		' The same trimmed default name goes into all four customer-name boxes.
		txt顧客名.Text = mudt項目Data(C_顧客名).mstrNewSet.Trim
		txt顧客名属性.Text = mudt項目Data(C_顧客名).mstrNewSet.Trim
		txt顧客名売掛.Text = mudt項目Data(C_顧客名).mstrNewSet.Trim
		txt顧客名その他.Text = mudt項目Data(C_顧客名).mstrNewSet.Trim
		txtカナ名.Text = mudt項目Data(C_カナ).mstrNewSet.Trim
		txt電話番号.Text = mudt項目Data(C_電話番号).mstrNewSet.Trim
		txtFAX番号.Text = mudt項目Data(C_FAX番号).mstrNewSet.Trim
		txt携帯番号.Text = mudt項目Data(C_携帯番号).mstrNewSet.Trim
		txtメールアドレス.Text = mudt項目Data(C_メール).mstrNewSet.Trim
		txtメールアドレス１.Text = mudt項目Data(C_メール1).mstrNewSet.Trim
		txt郵便番号.Text = mudt項目Data(C_郵便番号).mstrNewSet.Trim
		txt住所１.Text = mudt項目Data(C_住所1).mstrNewSet.Trim
		txt住所２.Text = mudt項目Data(C_住所2).mstrNewSet.Trim
		txt住所３.Text = mudt項目Data(C_住所3).mstrNewSet.Trim
		' Numeric defaults go through Val and then CLng, so a blank default shows as 0 and its
		' name label gets the lookup result for 0.
		txt親番号.Text = Format(CLng(Val(mudt項目Data(C_親番号).mstrNewSet)), "#0")
		lbl親番号名.Text = Me.fncGet顧客名(Val(mudt項目Data(C_親番号).mstrNewSet))
		' Store and staff come from the gintIni店舗 and glngIni担当者 globals, not from mudt項目Data.
		txt加入店.Text = gintIni店舗.ToString
		lbl加入店名.Text = fncGetTenpoName(gintIni店舗)
		txt担当者.Text = glngIni担当者.ToString
		lbl担当者名.Text = fncGetTantoName(glngIni担当者)
		txt入会日.Text = Format(gobjCommDB.mintSYSDATE, "0000/00/00")
		txt紹介者.Text = Format(CLng(Val(mudt項目Data(C_紹介者).mstrNewSet)), "#0")
		lbl紹介者名.Text = Me.fncGet顧客名(Val(mudt項目Data(C_紹介者).mstrNewSet))

		' Any non-zero numeric default checks the box. Blank or non-numeric text leaves it
		' unchecked.
		If Val(mudt項目Data(C_買上集計).mstrNewSet) = 0 Then
			chk買上履歴集計.Checked = False
		Else
			chk買上履歴集計.Checked = True
		End If
		txtDM.Text = Format(mudt項目Data(C_DM送付).mstrNewSet, "0")
		If Val(mudt項目Data(C_メール送付).mstrNewSet) = 0 Then
			chkメール送付.Checked = False
		Else
			chkメール送付.Checked = True
		End If
		' The date is held as an 8-digit number and the mask inserts the slashes, so 12345678
		' becomes "1234/56/78". A zero default shows as "0000/00/00".
		txt生年月日.Text = Format(CInt(Val(mudt項目Data(C_生年月日).mstrNewSet)), "0000/00/00")
		txt性別.Text = Format(CInt(Val(mudt項目Data(C_性別).mstrNewSet)), "0")
		txt結婚.Text = Format(CInt(Val(mudt項目Data(C_結婚).mstrNewSet)), "0")
		txt職業.Text = Format(CLng(Val(mudt項目Data(C_職業).mstrNewSet)), "#0")
		' The occupation name label is left blank rather than looked up.
		lbl職業名.Text = Nothing
		Me.txt地区.Text = Format(CDec(Val(mudt項目Data(C_地区).mstrNewSet)), "#0")
		' The area field and free fields 1 to 6 look up their names in name groups 90 to 96, one
		' group per field.
		Me.lbl地区名.Text = Me.fncGetSName(90, Val(mudt項目Data(C_地区).mstrNewSet))
		txtランク.Text = Format(CDec(Val(mudt項目Data(C_ランク).mstrNewSet)), "#0")
		txt自由１.Text = Format(CDec(Val(mudt項目Data(C_自由1).mstrNewSet)), "#0")
		lbl自由名１.Text = Me.fncGetSName(91, Val(mudt項目Data(C_自由1).mstrNewSet))
		txt自由２.Text = Format(CDec(Val(mudt項目Data(C_自由2).mstrNewSet)), "#0")
		lbl自由名２.Text = Me.fncGetSName(92, Val(mudt項目Data(C_自由2).mstrNewSet))
		FreeTextBox3.Text = Format(CDec(Val(mudt項目Data(C_自由3).mstrNewSet)), "#0")
		lbl自由名３.Text = Me.fncGetSName(93, Val(mudt項目Data(C_自由3).mstrNewSet))
		FreeTextBox4.Text = Format(CDec(Val(mudt項目Data(C_自由4).mstrNewSet)), "#0")
		lbl自由名４.Text = Me.fncGetSName(94, Val(mudt項目Data(C_自由4).mstrNewSet))
		FreeTextBox5.Text = Format(CDec(Val(mudt項目Data(C_自由5).mstrNewSet)), "#0")
		lbl自由名５.Text = Me.fncGetSName(95, Val(mudt項目Data(C_自由5).mstrNewSet))
		FreeTextBox6.Text = Format(CDec(Val(mudt項目Data(C_自由6).mstrNewSet)), "#0")
		lbl自由名６.Text = Me.fncGetSName(96, Val(mudt項目Data(C_自由6).mstrNewSet))
		If Val(mudt項目Data(C_売掛).mstrNewSet) = 0 Then
			chk売掛.Checked = False
		Else
			chk売掛.Checked = True
		End If
		txt売掛親コード.Text = Format(CLng(Val(mudt項目Data(C_売掛親コード).mstrNewSet)), "#0")
		lbl売掛親名.Text = Me.fncGet顧客名(Val(mudt項目Data(C_売掛親コード).mstrNewSet))

		txt得意先.Text = Format(CInt(Val(mudt項目Data(C_得意先).mstrNewSet)), "#0")
		' "###,##0" adds thousands separators and keeps at least one digit: 1234567 shows as
		' "1,234,567" and 0 shows as "0".
		txt限度額.Text = Format(CDec(Val(mudt項目Data(C_限度額).mstrNewSet)), "###,##0")
		ClosingDayTextBox1.Text = Format(CInt(Val(mudt項目Data(C_締日1).mstrNewSet)), "#0")
		SiteTextBox1.Text = Format(CInt(Val(mudt項目Data(C_サイト1).mstrNewSet)), "#0")
		ClosingDayTextBox2.Text = Format(CInt(Val(mudt項目Data(C_締日2).mstrNewSet)), "#0")
		SiteTextBox2.Text = Format(CInt(Val(mudt項目Data(C_サイト2).mstrNewSet)), "#0")
		ClosingDayTextBox3.Text = Format(CInt(Val(mudt項目Data(C_締日3).mstrNewSet)), "#0")
		SiteTextBox3.Text = Format(CInt(Val(mudt項目Data(C_サイト3).mstrNewSet)), "#0")
		ClosingDayTextBox4.Text = Format(CInt(Val(mudt項目Data(C_締日4).mstrNewSet)), "#0")
		SiteTextBox4.Text = Format(CInt(Val(mudt項目Data(C_サイト4).mstrNewSet)), "#0")

		' The sale-price class default is paired with a name-group-40 lookup, matching
		' txt売価区分_LostFocus.
		txt売価区分.Text = Format(CInt(Val(mudt項目Data(C_売価区分).mstrNewSet)), "0")
		lbl売価区分名.Text = fncGetSName(40, Val(mudt項目Data(C_売価区分).mstrNewSet))

		txt最終ﾎﾟｲﾝﾄ更新日.Text = Format(CInt(Val(mudt項目Data(C_最終ポイント日).mstrNewSet)), "0000/00/00")
		txt最終ﾎﾟｲﾝﾄ.Text = Format(CInt(Val(mudt項目Data(C_最終ポイント).mstrNewSet)), "###,##0")
		txt備考.Text = mudt項目Data(C_備考).mstrNewSet.Trim

		' This block repeats txt入会日_LostFocus so that a new record starts with an expiry date that
		' matches the default join date set above.
		Dim intYear As Integer                          '有効年数
		Dim dtmDate As Date                             '入会日（変換後）
		Dim dtm失効日 As Date                       '失効日（変換後）
		intYear = 0
		'新規の場合のみ設定
		If mint処理区分 = 新規 Then
			' txt入会日 now holds a year/month/day string that Date.TryParse can read. Text that does
			' not parse, such as "0000/00/00", leaves txt有効日 unchanged.
			If Date.TryParse(Me.txt入会日.Text, dtmDate) Then
				With gobjSname
					' Clearing first makes the lookup use only the key set below: company
					' gintIni会社, main 999, sub 1.
					Call .subその他名_Clear_All()
					.mudtSNAME(0).mintKAISYA = gintIni会社
					.mudtSNAME(0).mintMAIN = 999
					.mudtSNAME(0).mlngSUB = 1
					'名称共通呼出
					If .fncその他名_get() Then
						' If the lookup fails, the year count stays 0 and the expiry equals the
						' join date. With a count of 2, a join date in year N gives year N+2 on
						' the same month and day. AddYears turns 29 February into 28 February when
						' the target year is not a leap year.
						intYear = .mudtSNAME(0).mdecVALUE1
					End If
				End With
				'失効日
				dtm失効日 = dtmDate.AddYears(intYear)
				txt有効日.Text = Format(dtm失効日, "yyyy/MM/dd")
			End If
		End If
		txt前回ポイント.Text = Format(CInt(Val(mudt項目Data(C_前回ポイント).mstrNewSet)), "###,##0")

		txt銀行コード.Text = Format(CInt(Val(mudt項目Data(C_銀行コード).mstrNewSet)), "0")
		txt支店コード.Text = Format(CInt(Val(mudt項目Data(C_支店コード).mstrNewSet)), "0")
		txt口座区分.Text = Format(CInt(Val(mudt項目Data(C_口座区分).mstrNewSet)), "0")
		txt口座番号.Text = Format(CInt(Val(mudt項目Data(C_口座番号).mstrNewSet)), "0")
		txt口座名義氏名.Text = Format(mudt項目Data(C_口座名義氏名).mstrNewSet, "")
		txt顧客名2.Text = mudt項目Data(C_NM2).mstrNewSet.Trim
		' Format with an empty pattern returns the general form of Val's Double, so "3" stays "3"
		' and a blank default becomes "0".
		txtKFLG.Text = Format(Val(mudt項目Data(C_KFLG).mstrNewSet), "")
		lbl顧客区分名.Text = fncGetSName(47, Val(mudt項目Data(C_KFLG).mstrNewSet))
		txtNBRITU.Text = Format(Val(mudt項目Data(C_NBRITU).mstrNewSet), "")
		TxtTEL_REN.Text = Format(Val(mudt項目Data(C_電話連絡).mstrNewSet), "")
		TxtKEI_REN.Text = Format(Val(mudt項目Data(C_携帯連絡).mstrNewSet), "")
		txt消費区分.Text = Val(mudt項目Data(C_消費税区分).mstrNewSet).ToString
		txt消費計算.Text = Val(mudt項目Data(C_消費税計算).mstrNewSet).ToString
		' These six fields always start empty instead of taking defaults from mudt項目Data.
		TxtUKAICD.Text = ""
		TxtUTENCD.Text = ""
		TxtUTORICD.Text = ""
		txtUKAINM.Text = ""
		txtUTENNM.Text = ""
		TXTULASTDATE.Text = ""

		' Item 83 is addressed by number. The layout routine's Case 83 places txtKEITAI_TYPE for
		' the same item.
		txtKEITAI_TYPE.Text = Val(mudt項目Data(83).mstrNewSet).ToString
	End Sub

	''' <summary>
	''' Recomputes the expiry date whenever the join date box loses focus, but only while mint処理区分
	''' is 新規. In other modes txt有効日 is not touched here.
	''' </summary>
	Private Sub txt入会日_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt入会日.LostFocus
		Dim intYear As Integer                          '有効年数
		Dim dtmDate As Date                             '入会日（変換後）
		Dim dtm失効日 As Date                       '失効日（変換後）

		intYear = 0
		'新規の場合のみ設定
		If mint処理区分 = 新規 Then
			'入会日
			If Date.TryParse(Me.txt入会日.Text, dtmDate) Then
				'有効年数
				With gobjSname
					' The year count is read again on every call, using the same key as
					' subSetDefault.
					Call .subその他名_Clear_All()
					.mudtSNAME(0).mintKAISYA = gintIni会社
					.mudtSNAME(0).mintMAIN = 999
					.mudtSNAME(0).mlngSUB = 1
					'名称共通呼出
					If .fncその他名_get() Then
						intYear = .mudtSNAME(0).mdecVALUE1
					End If
				End With
				'失効日
				dtm失効日 = dtmDate.AddYears(intYear)
				' A failed lookup leaves the count at 0, so the expiry shown equals the join date.
				txt有効日.Text = Format(dtm失効日, "yyyy/MM/dd")
			End If
		End If
	End Sub

	Private Sub txt履歴コード_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt履歴コード.LostFocus
		' Comparing Text with Nothing is true for an empty box. Clearing the history code
		' therefore leaves the previous name in lbl履歴名前.
		If Me.txt履歴コード.Text = Nothing Then
			Exit Sub
		End If
		lbl履歴名前.Text = fncGet顧客名(Me.txt履歴コード.Text)
	End Sub

	Private Sub txt売掛親コード_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt売掛親コード.LostFocus
		' Same rule as the history code: an emptied box keeps the last name shown in lbl売掛親名.
		If Me.txt売掛親コード.Text = Nothing Then
			Exit Sub
		End If
		lbl売掛親名.Text = fncGet顧客名(Me.txt売掛親コード.Text)
	End Sub

	''' <summary>
	''' Lets a caller set glngOutSide_Kmf. There is no getter.
	''' </summary>
	Public WriteOnly Property OutsideKmf() As Long
		Set(ByVal value As Long)
			glngOutSide_Kmf = value
		End Set
	End Property

	''' <summary>
	''' The sender must be a TextBox whose Tag holds its numeric item number in mudt項目Data. Both the
	''' CType and the CInt depend on this.
	''' </summary>
	Private Sub subTextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Dim intIndex As Integer


		intIndex = CInt(CType(sender, System.Windows.Forms.TextBox).Tag)
		' A field whose tab stop is 0 is skipped by moving focus forward. The deletion date is the
		' exception: it stays in place and shows its memo.
		If mudt項目Data(intIndex).mintTabStop = 0 Then
			If intIndex = C_削除日 Then
				mblnEnd = False
				lblMemo1.Text = mudt項目Data(intIndex).mstrMemo1
			Else
				' Setting mblnChk_Cancel first makes the LostFocus handler of this box skip its
				' lookup during the programmatic move. That handler then clears the flag.
				mblnChk_Cancel = True
				' Moves to the next control forward, counting only tab stops, looking into nested
				' containers and wrapping at the end.
				Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
			End If
		Else
			' Entering an editable field clears mblnEnd and shows the item's memo text in
			' lblMemo1.
			mblnEnd = False
			lblMemo1.Text = mudt項目Data(intIndex).mstrMemo1
		End If
	End Sub

	Private Sub subTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' Returns at once while mblnERR_On is still set by a failed code lookup in the LostFocus
		' handlers.
		If mblnERR_On Then Exit Sub 'Validationでエラーの場合

		' Records the control that is active at this moment in mconCONTROL.
		mconCONTROL = Me.ActiveControl
		'エラー充填範囲対応
		CType(sender, System.Windows.Forms.TextBox).SelectionLength = 0

	End Sub

	Private Sub subTextBox_MouseClick(sender As Object, e As MouseEventArgs)
	End Sub

End Class
End Namespace
