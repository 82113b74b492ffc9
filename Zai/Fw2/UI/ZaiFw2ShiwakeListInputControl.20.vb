' Keeps the tax cells of the journal-entry MultiRow grid dgdShiwakeDenpyo in step with each row's
' data: it recomputes the consumption-tax amount from the result of CallZeigakuShiwakeBunri,
' enables or resets the Kari and Kashi tax-class inputs, and shows their names from lookup lists.
' It also fills the Verification column with a running balance, and each row reads that balance
' from the row above, so rows must be updated top to bottom. The grid methods turn Redraw off only
' if it was on and restore it in a Finally, so nested calls leave drawing as they found it.
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexUtility
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeListInputControlUseData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.SharedImport
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace


Partial Public Class ZaiFw2ShiwakeListInputControl
	Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

	''' <summary>消費税額を計算</summary>
	''' <param name="mRowIndex">Multirow行</param>
	''' <param name="row">入力元</param>
	Private Sub CalcShohizeigaku(ByVal mRowIndex As Integer, Optional ByVal row As C_ZaiShiwakeListInputControlUseRow = Nothing, Optional ByVal isKakunin As Boolean = False, Optional ByVal isStopSeikyuUpdate As Boolean = False, Optional ByVal kariSeikyu As ZaiFwSeikyuKbnData = Nothing, Optional ByVal kashiSeikyu As ZaiFwSeikyuKbnData = Nothing)

		' When the caller passes no row, the data row is fetched by grid row index, so both refer
		' to the same entry.
		If row Is Nothing Then
			row = GetDataRow(mRowIndex)
		End If

		' The split output supplies the amounts used below: entry 0 of M_ZaiShiwakeDenpyo gives
		' the tax-exclusive amount and entry 1 the tax amount.
		Dim output As ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri(mRowIndex, row, isStopSeikyuUpdate, kariSeikyu, kashiSeikyu)

		With dgdShiwakeDenpyo

			' Redraw is suspended only if it was on, and the Finally resumes it under the same
			' condition, so a caller that already suspended drawing keeps it suspended.
			Dim isRedrowResume As Boolean = .Redraw
			Try
				' Value before recalculation, compared at the end to decide whether
				' DuplicateCheckEvent must be raised.
				Dim ShohizeigakuVal As Decimal = row.Shohizeigaku	' 原値取得

				If (isRedrowResume) Then

					.Redraw = False

				End If

				' When not split, the tax is kept only for a Receipt row whose tax is set and
				' where exactly one side's KamokuNaibuID is 0 and the other is neither 0 nor -999;
				' e.g. Kari 0 with Kashi 12 keeps it, Kari 0 with Kashi -999 clears it.
				If output.BunriKbn = True Then
					' 分割するの場合

					' 以下の条件をすべてみたすセル以外にて入力された場合は既存の分割仕訳は削除する
					' ・消費税額が存在する
					' ・消費税額が入力可能
					' ・消費税額項目が結果セルで入力専用セルでないものを除く
					If row.IsShohizeigakuNull OrElse
						Not .Item(mRowIndex, "Shohizeigaku").CanActivate OrElse
						(Not dgdShiwakeDenpyo.Controller.IsResultCell(mRowIndex, "Shohizeigaku") AndAlso row.IsShohizeigakuNull) OrElse
						(dgdShiwakeDenpyo.Controller.IsResultCell(mRowIndex, "Shohizeigaku") AndAlso Not dgdShiwakeDenpyo.Controller.IsCellWriteOnly(mRowIndex, "Shohizeigaku")) Then

						' fagFalse records that focus was moved off the tax cell, so it can be
						' moved back once the value is written.
						Dim fagFalse As Boolean = False

						' Close時にフォーカス状態を解除するためのダミーセル取得
						If .ActiveCellKey = "Shohizeigaku" Then
							' Focus is parked on the normally inactive dummy column while the tax
							' changes, then returned, and the dummy is made inactive again.
							.Item(mRowIndex, "DummyFocusColumn").CanActivate = True
							.ActiveCellKey = "DummyFocusColumn"
							fagFalse = True
						End If


						' If either side uses input class "1" with a tax class in
						' KazeiKbnKamotsuList, the amount is cleared instead of taking the split
						' tax.
						If (row.KariInputKbn = "1" OrElse row.KashiInputKbn = "1") AndAlso
							(KazeiKbnKamotsuList.Contains(row.KariKazeiKbn) OrElse KazeiKbnKamotsuList.Contains(row.KashiKazeiKbn)) Then

							' 課税区分対象科目が存在する場合
							row.SetShohizeigakuNull()
						Else
							row.Shohizeigaku = output.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku
						End If
						' Close時にフォーカス状態を解除するためのダミーセル設定
						If fagFalse = True Then
							.ActiveCellKey = "Shohizeigaku"
							.Item(mRowIndex, "DummyFocusColumn").CanActivate = False
						End If
					End If

					' 税抜金額
					If (.Item(mRowIndex, "ZeinukiKingaku").Enabled) Then
						.Item(mRowIndex, "ZeinukiKingaku").Value = output.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku
					Else
						' A disabled tax-exclusive cell is blanked rather than left showing an old
						' amount.
						.Item(mRowIndex, "ZeinukiKingaku").Value = Nothing
					End If

				Else
					' 分割しない場合

					If row.DataClass <> DataClass.Receipt.Value OrElse row.IsShohizeigakuNull _
						OrElse Not ((row.KariKamokuNaibuID = 0 AndAlso row.KashiKamokuNaibuID <> 0 AndAlso
						 row.KashiKamokuNaibuID <> -999) OrElse
						(row.KashiKamokuNaibuID = 0 AndAlso row.KariKamokuNaibuID <> 0 AndAlso
						 row.KariKamokuNaibuID <> -999)) Then

						' すべての条件をみたしていない場合
						row.SetShohizeigakuNull()

					End If

				End If


				' A changed tax amount raises DuplicateCheckEvent keyed on "Kingaku" so handlers
				' can recheck the row.
				If row.Shohizeigaku <> ShohizeigakuVal Then
					' 変更されている場合

					RaiseEvent DuplicateCheckEvent("Kingaku", row)

				End If

			Finally
				If (isRedrowResume) Then
					.Redraw = True
				End If
			End Try

		End With

	End Sub

	''' <summary>消費税入力欄のenable取得</summary>
	''' <param name="mRowIndex"></param>
	''' <param name="isEnable"></param>
	''' <param name="dataRow"></param>
	Private Sub SetShohizeiInputColumnEnable(ByVal mRowIndex As Integer, ByVal isEnable As Boolean, ByVal dataRow As C_ZaiShiwakeListInputControlUseRow)
		With dgdShiwakeDenpyo

			Dim [resume] As Boolean = .Redraw
			Try

				If [resume] Then
					'ロック前の再描画を禁止してから処理する（高速化対応）
					.Redraw = False
				End If

				' One flag drives all eight Kari and Kashi class inputs, so both sides are enabled
				' or disabled together.
				.Item(mRowIndex, "KariInputKbn_Input").Enabled = isEnable
				.Item(mRowIndex, "KariZeiritsuKbn_Input").Enabled = isEnable
				.Item(mRowIndex, "KariKazeiKbn_Input").Enabled = isEnable
				.Item(mRowIndex, "KariSeikyuKbn_Input").Enabled = isEnable

				.Item(mRowIndex, "KashiInputKbn_Input").Enabled = isEnable
				.Item(mRowIndex, "KashiZeiritsuKbn_Input").Enabled = isEnable
				.Item(mRowIndex, "KashiKazeiKbn_Input").Enabled = isEnable
				.Item(mRowIndex, "KashiSeikyuKbn_Input").Enabled = isEnable

				' Disabling resets the data as well as the display: input and rate classes become
				' "0", the tax class 0 and the claim class "2", while the cells show empty text.
				If Not isEnable Then

					.Item(mRowIndex, "KariInputKbn_Input").Value = ""
					.Item(mRowIndex, "KariZeiritsuKbn_Input").Value = ""
					.Item(mRowIndex, "KariKazeiKbn_Input").Value = ""
					.Item(mRowIndex, "KariSeikyuKbn_Input").Value = ""

					dataRow.KariInputKbn = "0"
					dataRow.KariZeiritsuKbn = "0"
					dataRow.KariKazeiKbn = 0
					dataRow.KariSeikyuKbn = "2"

					.Item(mRowIndex, "KashiInputKbn_Input").Value = ""
					.Item(mRowIndex, "KashiZeiritsuKbn_Input").Value = ""
					.Item(mRowIndex, "KashiKazeiKbn_Input").Value = ""
					.Item(mRowIndex, "KashiSeikyuKbn_Input").Value = ""

					dataRow.KashiInputKbn = "0"
					dataRow.KashiZeiritsuKbn = "0"
					dataRow.KashiKazeiKbn = 0
					dataRow.KashiSeikyuKbn = "2"
				End If

			Finally
				If [resume] Then
					.Redraw = True
				End If
			End Try

		End With
	End Sub

	''' <summary>行の消費税区分の再描画</summary>
	''' <param name="row">データロウ</param>
	Private Sub RedrawShohizeiKbn(ByVal mRowIndex As Integer, ByVal row As C_ZaiShiwakeListInputControlUseRow, Optional isStopSeikyuUpdate As Boolean = False)
		' A row without a slip date (Date.MinValue) falls back to yokkiToDate, and that date
		' selects which rate and claim lists apply before the names below are looked up; codes
		' missing from a list show as empty text.
		Dim denpyoDate As Date = If(row.DenpyoDate.Equals(Date.MinValue), yokkiToDate, row.DenpyoDate)

		'税率区分リスト
		GetZeiritsuList(denpyoDate)

		'請求区分リスト
		If Not isStopSeikyuUpdate Then
			'税率増加時は一度だけ実行対象のため
			UpdateSeikyuKbnData(denpyoDate)
			isStopSeikyuUpdate = True
		End If
		' 借方側入力区分
		dgdShiwakeDenpyo.Item(mRowIndex, "KariInputKbn_Input").Value = If(inputKbnList.ContainsKey(row.KariInputKbn), inputKbnList.Item(row.KariInputKbn), "")
		' 借方側税率区分
		dgdShiwakeDenpyo.Item(mRowIndex, "KariZeiritsuKbn_Input").Value = GetZeiritsuName(row.KariZeiritsuKbn)
		' 借方側課税区分
		dgdShiwakeDenpyo.Item(mRowIndex, "KariKazeiKbn_Input").Value = row.NKariKazeiKbn
		' 借方側請求区分
		dgdShiwakeDenpyo.Item(mRowIndex, "KariSeikyuKbn_Input").Value = If(seikyuKbnList.ContainsKey(row.KariSeikyuKbn), seikyuKbnList.Item(row.KariSeikyuKbn).HyojiName, "")

		' 貸方側入力区分
		dgdShiwakeDenpyo.Item(mRowIndex, "KashiInputKbn_Input").Value = If(inputKbnList.ContainsKey(row.KashiInputKbn), inputKbnList.Item(row.KashiInputKbn), "")
		' 貸方側税率区分
		dgdShiwakeDenpyo.Item(mRowIndex, "KashiZeiritsuKbn_Input").Value = GetZeiritsuName(row.KashiZeiritsuKbn)
		' 貸方側課税区分
		dgdShiwakeDenpyo.Item(mRowIndex, "KashiKazeiKbn_Input").Value = row.NKashiKazeiKbn
		' 貸方側請求区分
		dgdShiwakeDenpyo.Item(mRowIndex, "KashiSeikyuKbn_Input").Value = If(seikyuKbnList.ContainsKey(row.KashiSeikyuKbn), seikyuKbnList.Item(row.KashiSeikyuKbn).HyojiName, "")
	End Sub

	''' <summary>
	''' Gives era, year, month and day without leading zeros, then the Gregorian date in
	''' parentheses, e.g. 2025-03-05 ends in "3月5日(2025/03/05)"; Date.MinValue means no date and
	''' yields an empty string.
	''' </summary>
	Private Function MakeInvoiceDate(value As Date) As String
		If Not value.Equals(Date.MinValue) Then
			Dim j = dateUtil.ToJapaneseEra(value)
			Return String.Format("{0}{1:#0}年{2:#0}月{3:#0}日({4:yyyy/MM/dd})", j.Era, j.Year, j.Month, j.Day, value)
		End If
		Return String.Empty
	End Function

	''' <summary>全てまたは一行の消込チェックステータスを切り替える。</summary>
	''' <param name="startIndex">開始位置</param>
	''' <param name="isAll">すべて</param>
	Private Sub SetVerification(ByVal startIndex As Integer, Optional ByVal isAll As Boolean = True)
		' The starting row supplies both the page limit and the file whose analysis data holds the
		' per-page BankDateOrder flags.
		Dim row As C_ZaiShiwakeListInputControlUseRow = GetDataRow(startIndex)
		' maxPage is -1 when every row is processed, since no page filter applies then.
		Dim maxPage = If(isAll, -1, row.ImagePageNo)
		Dim analysisData As ZaiFw2FintechAnalysisInstructData = Nothing
		Dim dateOrder As List(Of Boolean) = Nothing
		If ImageAnalysisInstructData.ContainsKey(row.FileName) Then
			analysisData = ImageAnalysisInstructData(row.FileName)
			If analysisData.BankDateOrder IsNot Nothing Then
				dateOrder = analysisData.BankDateOrder
			End If
		End If

		' With isAll the loop runs from startIndex to the last grid row; otherwise the range is
		' that single row.
		For mRowIndex As Integer = startIndex To If(isAll, dgdShiwakeDenpyo.MaxMRows - 1, startIndex)
			Dim row2 As C_ZaiShiwakeListInputControlUseRow = GetDataRow(mRowIndex)
			' A row on another page than the starting row's ends the whole method, not just this
			' pass.
			If Not isAll AndAlso Not row2.ImagePageNo = maxPage Then
				Exit Sub
			End If
			' Page numbers are 1-based, so page 2 reads dateOrder(1); pages beyond the list, or
			' files without BankDateOrder, use False.
			Dim order = If(dateOrder IsNot Nothing AndAlso dateOrder.Count >= row2.ImagePageNo, dateOrder(row2.ImagePageNo - 1), False)
			' Rows go in ascending order because each row's balance reads the Verification cell of
			' the row above.
			SetVerification(mRowIndex, row2, order)
		Next
	End Sub

	''' <summary>消込チェックの変更を行います。</summary>
	''' <param name="mRowIndex">行番号</param>
	''' <param name="row">変更データロウ</param>
	''' <param name="dateOrder">日付順</param>
	Private Sub SetVerification(ByVal mRowIndex As Integer, ByVal row As C_ZaiShiwakeListInputControlUseRow, ByVal dateOrder As Boolean)
		' Rows not marked IsVerification get the overwrite back colour and a locked cell; marked
		' rows keep the default colour and stay editable.
		dgdShiwakeDenpyo.Item(mRowIndex, "Verification").BackColor = If(Not row.IsVerification, dgdShiwakeDenpyo.UseOverWriteBackColor, Nothing)
		dgdShiwakeDenpyo.Item(mRowIndex, "Verification").Lock = Not row.IsVerification

		' A set JiKarikashiKbn means the row counts toward the balance, with its amount signed +
		' when True and - when False.
		If Not row.IsJiKarikashiKbnNull() Then
			' 残額記載の場合

			If Not row.IsVerification OrElse (row.IsVerification AndAlso row.VerificationZandaka = 0) Then

				'20250725 請求書取込
				Dim beforeZandaka As C_ZaiShiwakeListInputControlUseRow
				' Without date order each balance is the previous balance plus this row's signed
				' amount, e.g. 1000 then 300 with JiKarikashiKbn False gives 700; row 0 starts
				' from 0.
				If Not dateOrder Then
					dgdShiwakeDenpyo.Item(mRowIndex, "Verification").Value = If(mRowIndex = 0, 0, NDec(dgdShiwakeDenpyo.Item(mRowIndex - 1, "Verification").Value)) + row.Kingaku * If(row.JiKarikashiKbn, 1, -1)
				Else
					' In date order the balance runs backward, subtracting the previous row's
					' signed amount from the previous balance, e.g. 1000 after a previous deposit
					' of 200 gives 800; row 0 is 0.
					beforeZandaka = If(mRowIndex = 0, Nothing, GetDataRow(mRowIndex - 1))
					dgdShiwakeDenpyo.Item(mRowIndex, "Verification").Value = If(mRowIndex = 0, 0, NDec(dgdShiwakeDenpyo.Item(mRowIndex - 1, "Verification").Value) + beforeZandaka.Kingaku * If(beforeZandaka.JiKarikashiKbn, 1, -1) * -1)
				End If


			Else

				' A marked row with a non-zero VerificationZandaka shows that stored balance
				' instead of a computed one.
				dgdShiwakeDenpyo.Item(mRowIndex, "Verification").Value = row.VerificationZandaka

			End If

			dgdShiwakeDenpyo.Item(mRowIndex, "Verification").ForeColor = Color.Black

			' AccountingBook rows are labelled by payment type (増額 for PassBook_Deposit, else 減額);
			' other rows by the side flag (入金 when True, else 出金).
			If row.DataClass = DataClass.AccountingBook.Value Then
				dgdShiwakeDenpyo.Item(mRowIndex, "VerificationType").Text = If(row.Paymant = Payment.PassBook_Deposit.Value, "増額", "減額")
			Else
				dgdShiwakeDenpyo.Item(mRowIndex, "VerificationType").Text = If(row.JiKarikashiKbn, "入金", "出金")
			End If
			dgdShiwakeDenpyo.Item(mRowIndex, "VerificationType").ForeColor = Color.Black

		Else

			If Not row.IsVerification OrElse (row.IsVerification AndAlso row.VerificationZandaka = 0) Then
				' Rows outside the total carry the previous balance forward unchanged, so the next
				' counted row continues from it.
				dgdShiwakeDenpyo.Item(mRowIndex, "Verification").Value = If(mRowIndex = 0, 0, dgdShiwakeDenpyo.Item(mRowIndex - 1, "Verification").Value)
			Else
				dgdShiwakeDenpyo.Item(mRowIndex, "Verification").Value = row.VerificationZandaka
			End If
			' Gray text and the 集計対象外 label mark the row as excluded from the total.
			dgdShiwakeDenpyo.Item(mRowIndex, "Verification").ForeColor = Color.Gray

			dgdShiwakeDenpyo.Item(mRowIndex, "VerificationType").Text = "集計対象外"
			dgdShiwakeDenpyo.Item(mRowIndex, "VerificationType").ForeColor = Color.Gray

		End If

	End Sub
End Class
