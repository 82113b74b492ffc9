' Moves data for a book-style entry screen between three row shapes. Single-slip rows become book
' rows and back through the ZaiSwSuitochoLogicGW gateway, and single-slip rows and journal rows
' are copied onto each other field by field. The chosen account and the counter account decide the
' amount-label wording and whether an entry counts as money in or money out. It also copies fields
' from the previous slip into the focused control, and it loads the fiscal-period and
' month-selection state either from the form's DataHolder or from the database.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Util
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwSuitochoInput
	Inherits frmZaiSwShiwakeInputBase

#Region "定数"

#End Region

#Region "変数"

#End Region

#Region "コントロール"

#End Region

	''' <summary>
	''' When sender is a fixed-copy target, the matching value from PreShiwakeDenpyo is written into
	''' that control, the dependent link information is refreshed, and focus moves to the next
	''' control. Otherwise both forward-tab flags are cleared.
	''' </summary>
	Private Sub ExecKoteiCopy(ByVal sender As Object)

		'固定コピー対象の場合
		If Me.IsKoteiCopy(sender) = True Then

			If sender Is Me.txtDenpyoDateMonth Then
				' Month and day are only overwritten and revalidated when the shown value differs
				' from the previous slip's value. An equal value skips ValidatedDenpyoDate
				' entirely.
				If Me.txtDenpyoDateMonth.CalculateValue <> Me.PreShiwakeDenpyo.DenpyoMonth Then
					Me.txtDenpyoDateMonth.DBValue = Me.PreShiwakeDenpyo.NDenpyoMonth
					Me.ValidatedDenpyoDate(True, True)
				End If
			ElseIf sender Is Me.txtDenpyoDateDay Then
				If Me.txtDenpyoDateDay.CalculateValue <> Me.PreShiwakeDenpyo.DenpyoDay Then
					Me.txtDenpyoDateDay.DBValue = Me.PreShiwakeDenpyo.NDenpyoDay
					Me.ValidatedDenpyoDate(True, True)
				End If
			ElseIf sender Is Me.uclAitekataKamokuCode Then
				' The counter account is copied unconditionally, unlike the date parts. The link
				' refresh after it updates the information that depends on that account.
				Me.uclAitekataKamokuCode.DBValue = Me.PreShiwakeDenpyo.NAiteKamokuCode
				'相手科目のリンク情報更新
				Me.RefleshLinkByAitekataKamoku(True)
			ElseIf sender Is Me.uclAitekataHojoCode Then
				' The counter sub-account copy goes through CopyAitekataHojo rather than a direct
				' DBValue assignment. The link refresh then follows from the copied sub-account.
				Me.CopyAitekataHojo(True)

				'相手科目のリンク情報更新
				Me.RefleshLinkByAitekataHojo(True, True)
			ElseIf sender Is Me.uclAitekataBumonCode Then
				'部門ID情報をコピーする
				Me.CopyBumonCode(Me.uclAitekataBumonCode, Me.PreShiwakeDenpyo.AiteKamokuNaibuID, Me.PreShiwakeDenpyo.NAiteBumonCode)

				' The department is copied with the previous slip's counter-account internal ID,
				' and the department link is refreshed afterwards.
				Me.RefleshLinkByAitekataBumon()
			End If

			'F10時のTABオーダー対応
			Me.SelectNextControl(DirectCast(sender, System.Windows.Forms.Control), True, True, True, True)

		Else
			' A non-target sender only resets the two forward-tab flags. No value is copied and
			' focus is not moved here.
			Me.isForwardTabMove = False
			Me.isForwardTabMoveByEnter = False
		End If

	End Sub

	''' <summary>
	''' 入力設定(数値0、1、2)に従った背景色を取得する
	''' </summary>
	''' <param name="inputSettei">入力設定。"0","1","2"の何れか。</param>
	Private Function GetSkipColor(ByVal inputSettei As String) As System.Drawing.Color

		' Only "1" and "2" get FocusLostBackColor. "0", Nothing or any other string falls through
		' to the form color when color change is enabled, or to the system window color otherwise.
		If inputSettei = "1" OrElse inputSettei = "2" Then
			Return Me.FocusLostBackColor
		Else
			If Me.isFormColorChange Then
				Return Me.formBackColor
			Else
				Return System.Drawing.SystemColors.Window
			End If
		End If
	End Function

#Region "抽象処理呼び出し"

	''' <summary>
	''' 単一行を帳簿行に変換する
	''' </summary>
	''' <param name="rowTannitsu">単一行</param>
	''' <returns>帳簿行</returns>
	Private Function ConvertTannitsuToChoboRow(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As CZaiChoboInfoData.C_ZaiChoboInfoRow
		'伝票データの作成
		Dim tannitsuDataTmp As New CZaiTannitsuInfoData
		' The row is created from a fresh temporary table and filled by copying, because a DataRow
		' that already belongs to another table cannot be added to this one. The copy also skips
		' RowVersion.
		Dim rowTannitsuDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = tannitsuDataTmp.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
		'作業用データへ単一伝票データをコピー
		Me.CopyTannitsuDenpyoRow(rowTannitsu, rowTannitsuDenpyo)
		tannitsuDataTmp.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(rowTannitsuDenpyo)

		'データ作成
		Dim suitouchoLogicGW As New ServiceGateway.ZaiSwSuitochoLogicGW
		' The gateway gets the book's account, debit/credit, sub-account and department IDs, the
		' two display flags, "1" and the one-row dataset. Only row 0 of the result is returned, so
		' an empty result throws at the index.
		Dim choboData As CZaiChoboInfoData = _
		 suitouchoLogicGW.ConvertTannitsuToSuitocho(Me.UserContext, ChoboKamokuNaibuId, ChoboKamokuKariKashiKbn, ChoboHojoNaibuId, ChoboBumonNaibuId, DelDenpyoDispKbn, SuitouchoIchiranDispKbn, "1", tannitsuDataTmp)

		'ローカルのデータを返す
		Return choboData.C_ZaiChoboInfo(0)
	End Function

	''' <summary>
	''' 帳簿行を単一行に変換する
	''' </summary>
	''' <param name="rowChobo">帳簿行</param>
	''' <param name="nDenpyoKanriNumber">入力行の単一伝票管理Ｎｏ</param>
	''' <returns>単一行</returns>
	Private Function ConvertChoboToTannitsuRow(ByVal rowChobo As CZaiChoboInfoData.C_ZaiChoboInfoRow, _
			  ByVal nDenpyoKanriNumber As Object) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

		'帳簿行の作成
		Dim choboData As CZaiChoboInfoData = New CZaiChoboInfoData
		' A detached row of a new book table receives every column value of rowChobo through
		' ItemArray. The caller's row itself is never modified.
		Dim newRowChobo As CZaiChoboInfoData.C_ZaiChoboInfoRow = choboData.C_ZaiChoboInfo.NewC_ZaiChoboInfoRow()

		newRowChobo.ItemArray = rowChobo.ItemArray

		'現在入力している行の金額がNULLの場合、仮の金額を設定して変換し、変換後に金額をNULLに戻す
		Dim ryotateTaisyakuFlg As Boolean = False
		' When both in and out amounts are null, a placeholder amount of 1 goes on the side given
		' by GetAitekataNyuShukkin so that the conversion has an amount to work with. For example,
		' a counter account judged Shukkin sets ShukkinKingaku = 1, and the flag makes the
		' converted amount null again afterwards.
		If newRowChobo.IsNyukinKingakuNull() AndAlso newRowChobo.IsShukkinKingakuNull() Then
			ryotateTaisyakuFlg = True
			If Me.GetAitekataNyuShukkin() = NyuShukkinType.Nyukin Then
				newRowChobo.NyukinKingaku = 1
			Else
				newRowChobo.ShukkinKingaku = 1
			End If
		End If

		choboData.C_ZaiChoboInfo.AddC_ZaiChoboInfoRow(newRowChobo)

		'データ作成
		Dim suitouchoLogicGW As New ServiceGateway.ZaiSwSuitochoLogicGW
		Dim tannitsuTmp As CZaiTannitsuInfoData = suitouchoLogicGW.ConvertSuitochoToTannitsu _
									 (Me.UserContext, ChoboKamokuNaibuId, ChoboKamokuKariKashiKbn, ChoboHojoNaibuId, ChoboBumonNaibuId, choboData)

		' This undoes the placeholder amount, so the returned single row keeps a null amount just
		' like the input did. The management number is then stamped onto the result.
		If ryotateTaisyakuFlg = True Then
			tannitsuTmp.C_ZaiTannitsuInfo(0).SetKingakuNull()
		End If

		'単一伝票管理Ｎｏ
		tannitsuTmp.C_ZaiTannitsuInfo(0).NDenpyoKanriNumber = nDenpyoKanriNumber

		'ローカルのデータを返す
		Return tannitsuTmp.C_ZaiTannitsuInfo(0)
	End Function

#End Region

#Region "Private Method"

	''' <summary>
	''' 単一行を仕訳行に変換する
	''' </summary>
	''' <param name="rowTannitsuInfo">単一データテーブルの行</param>
	''' <param name="rowShiwake">仕訳データテーブル行</param>
	''' <returns>仕訳データテーブルの行</returns>
	Private Function ConvertTannitsuToShiwakeRow(ByVal rowTannitsuInfo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, _
				 ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

		' 各行情報をコピーする
		rowShiwake.NJimushoID = rowTannitsuInfo.NJimushoID
		' Fields are assigned one by one through the N-prefixed properties onto the row passed in,
		' which is changed in place and returned. Journal columns not listed here keep whatever
		' value they already had.
		rowShiwake.NNaibuID = rowTannitsuInfo.NNaibuID
		rowShiwake.NSerialNumber = rowTannitsuInfo.NSerialNumber
		rowShiwake.NDeleteKbn = rowTannitsuInfo.NDeleteKbn
		rowShiwake.NKessanKbn = rowTannitsuInfo.NKessanKbn
		rowShiwake.NNaibuTorihikiKbn = rowTannitsuInfo.NNaibuTorihikiKbn
		rowShiwake.NInputSortNumber = rowTannitsuInfo.NInputSortNumber
		rowShiwake.NDenpyoNumber = rowTannitsuInfo.NDenpyoNumber

		' The whole date is copied as one value. The year/month/day split used in the reverse
		' direction plays no part here.
		rowShiwake.NDenpyoDate = rowTannitsuInfo.NDenpyoDate
		rowShiwake.NKariKamokuNaibuID = rowTannitsuInfo.NKariKamokuNaibuID
		rowShiwake.NKariHojoNaibuID = rowTannitsuInfo.NKariHojoNaibuID
		rowShiwake.NKariBumonNaibuID = rowTannitsuInfo.NKariBumonNaibuID
		rowShiwake.NKariInputKbn = rowTannitsuInfo.NKariInputKbn
		rowShiwake.NKariZeiritsuKbn = rowTannitsuInfo.NKariZeiritsuKbn
		rowShiwake.NKariKazeiKbn = rowTannitsuInfo.NKariKazeiKbn
		rowShiwake.NKariSeikyuKbn = rowTannitsuInfo.NKariSeikyuKbn

		rowShiwake.NKashiKamokuNaibuID = rowTannitsuInfo.NKashiKamokuNaibuID
		rowShiwake.NKashiHojoNaibuID = rowTannitsuInfo.NKashiHojoNaibuID
		rowShiwake.NKashiBumonNaibuID = rowTannitsuInfo.NKashiBumonNaibuID
		rowShiwake.NKashiInputKbn = rowTannitsuInfo.NKashiInputKbn
		rowShiwake.NKashiZeiritsuKbn = rowTannitsuInfo.NKashiZeiritsuKbn
		rowShiwake.NKashiKazeiKbn = rowTannitsuInfo.NKashiKazeiKbn
		rowShiwake.NKashiSeikyuKbn = rowTannitsuInfo.NKashiSeikyuKbn
		' Only the amount is carried over. The single row's ShohizeiKingaku is not written back
		' into any journal consumption-tax column.
		rowShiwake.NKingaku = rowTannitsuInfo.NKingaku
		rowShiwake.NTekiyo = rowTannitsuInfo.NTekiyo
		rowShiwake.NKakuninMarkNaibuID = rowTannitsuInfo.NKakuninMarkNaibuID
		rowShiwake.NInputStyleKbn = rowTannitsuInfo.NInputStyleKbn
		rowShiwake.NModeKbn = rowTannitsuInfo.NModeKbn
		rowShiwake.NTokureiName = rowTannitsuInfo.NTokureiName
		rowShiwake.NIsZeigakuOverWrite = rowTannitsuInfo.NIsZeigakuOverWrite
		rowShiwake.NIsZeigakuDenpyoOmit = rowTannitsuInfo.NIsZeigakuDenpyoOmit

		Return rowShiwake

	End Function

	''' <summary>
	''' 仕訳行を単一行に変換する
	''' </summary>
	''' <param name="rowShiwake">仕訳データテーブル行</param>
	''' <param name="rowTannitsuInfo">単一データテーブルの行</param>
	''' <returns>単一データテーブルの行</returns>
	Private Function ConvertShiwakeToTannitsuRow(ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow, _
				 ByVal rowTannitsuInfo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

		' 各行情報をコピーする
		rowTannitsuInfo.NJimushoID = rowShiwake.NJimushoID
		' Like the forward copy, this fills and returns the row passed in. It also derives the
		' display-only marks and date parts that the journal row does not hold.
		rowTannitsuInfo.NNaibuID = rowShiwake.NNaibuID
		rowTannitsuInfo.NSerialNumber = rowShiwake.NSerialNumber
		rowTannitsuInfo.NDeleteKbn = rowShiwake.NDeleteKbn
		' A set delete flag shows the "削" mark. Otherwise the name is set null so that no earlier
		' mark stays on a reused row.
		If rowTannitsuInfo.DeleteKbn Then
			rowTannitsuInfo.DeleteKbnName = "削"
		Else
			rowTannitsuInfo.SetDeleteKbnNameNull()
		End If
		rowTannitsuInfo.NKessanKbn = rowShiwake.NKessanKbn
		' Both KessanKbn "1" and "2" show the "決" mark. Any other value nulls the mark.
		If rowShiwake.KessanKbn.Equals("2") OrElse rowShiwake.KessanKbn.Equals("1") Then
			rowTannitsuInfo.NKessanKbnName = "決"
		Else
			rowTannitsuInfo.SetKessanKbnNameNull()
		End If
		rowTannitsuInfo.NNaibuTorihikiKbn = rowShiwake.NNaibuTorihikiKbn
		rowTannitsuInfo.NInputSortNumber = rowShiwake.NInputSortNumber
		rowTannitsuInfo.NDenpyoNumber = rowShiwake.NDenpyoNumber

		'伝票年月日[年][月][日]
		If Not rowShiwake.IsDenpyoDateNull Then
			' The split runs only when the journal date is not null; a null date leaves the
			' existing Year/Month/Day untouched. KessanKbn "2" forces month 13, so a date with day
			' 31 and KessanKbn "2" becomes that year, month 13, day 31.
			rowTannitsuInfo.DenpyoYear = rowShiwake.DenpyoDate.Year
			If rowShiwake.KessanKbn.Equals("2") Then
				rowTannitsuInfo.DenpyoMonth = 13
			Else
				rowTannitsuInfo.DenpyoMonth = rowShiwake.DenpyoDate.Month
			End If
			rowTannitsuInfo.DenpyoDay = rowShiwake.DenpyoDate.Day
		End If

		' 自領域の値をセットする
		rowTannitsuInfo.NDenpyoDate = rowShiwake.NDenpyoDate
		rowTannitsuInfo.NKariKamokuNaibuID = rowShiwake.NKariKamokuNaibuID
		rowTannitsuInfo.NKariHojoNaibuID = rowShiwake.NKariHojoNaibuID
		rowTannitsuInfo.NKariBumonNaibuID = rowShiwake.NKariBumonNaibuID
		rowTannitsuInfo.NKariInputKbn = rowShiwake.NKariInputKbn
		rowTannitsuInfo.NKariZeiritsuKbn = rowShiwake.NKariZeiritsuKbn
		rowTannitsuInfo.NKariKazeiKbn = rowShiwake.NKariKazeiKbn
		rowTannitsuInfo.NKariSeikyuKbn = rowShiwake.NKariSeikyuKbn

		rowTannitsuInfo.NKashiKamokuNaibuID = rowShiwake.NKashiKamokuNaibuID
		rowTannitsuInfo.NKashiHojoNaibuID = rowShiwake.NKashiHojoNaibuID
		rowTannitsuInfo.NKashiBumonNaibuID = rowShiwake.NKashiBumonNaibuID
		rowTannitsuInfo.NKashiInputKbn = rowShiwake.NKashiInputKbn
		rowTannitsuInfo.NKashiZeiritsuKbn = rowShiwake.NKashiZeiritsuKbn
		rowTannitsuInfo.NKashiKazeiKbn = rowShiwake.NKashiKazeiKbn
		rowTannitsuInfo.NKashiSeikyuKbn = rowShiwake.NKashiSeikyuKbn
		rowTannitsuInfo.NKingaku = rowShiwake.NKingaku

		'消費税額を集計する
		Dim karibaraiShohiKingaku As Decimal = Decimal.Zero

		'請求区分　コントロール区分
		Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData = MyBase.GetSeikyuKbnData(rowShiwake.KariSeikyuKbn)
		' A missing request-category record is replaced by an empty instance so that the
		' ControlKbn comparisons below never dereference Nothing.
		If kariSeikyuKbnData Is Nothing Then
			kariSeikyuKbnData = New ZaiFwSeikyuKbnData
		End If

		'請求区分　コントロール区分
		Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData = MyBase.GetSeikyuKbnData(rowShiwake.KashiSeikyuKbn)
		If kashiSeikyuKbnData Is Nothing Then
			kashiSeikyuKbnData = New ZaiFwSeikyuKbnData
		End If

		' The checks run in a fixed order, and the first match decides which side's two tax
		' columns are summed: debit ControlKbn "2", then credit ControlKbn "2", then debit input
		' category not "0", then credit. For example, debit ControlKbn "1" with credit ControlKbn
		' "2" sums KashiKariBaraiShohizei + KashiKariUkeShohizei.
		If kariSeikyuKbnData.ControlKbn = "2" Then
			'借方に仮払消費税コントロールの請求区分が入っている場合
			karibaraiShohiKingaku = rowShiwake.KariKariBaraiShohizei + rowShiwake.KariKariUkeShohizei
		ElseIf kashiSeikyuKbnData.ControlKbn = "2" Then
			'貸方に仮払消費税コントロールの請求区分が入っている場合
			karibaraiShohiKingaku = rowShiwake.KashiKariBaraiShohizei + rowShiwake.KashiKariUkeShohizei
		ElseIf rowShiwake.KariInputKbn <> "0" Then
			'一元側が借方建ての場合画面は仮払消費税の下段に値が入力されている
			karibaraiShohiKingaku = rowShiwake.KariKariBaraiShohizei + rowShiwake.KariKariUkeShohizei
		Else
			'一元側が貸方建ての場合画面は仮払消費税の上段に値が入力されている
			karibaraiShohiKingaku = rowShiwake.KashiKariBaraiShohizei + rowShiwake.KashiKariUkeShohizei
		End If

		' The tax total is assigned through the plain property, so it is always a number. It
		' starts at zero and is never null.
		rowTannitsuInfo.ShohizeiKingaku = karibaraiShohiKingaku
		rowTannitsuInfo.NTekiyo = rowShiwake.NTekiyo
		rowTannitsuInfo.NKakuninMarkNaibuID = rowShiwake.NKakuninMarkNaibuID
		rowTannitsuInfo.NInputStyleKbn = rowShiwake.NInputStyleKbn
		rowTannitsuInfo.NModeKbn = rowShiwake.NModeKbn
		rowTannitsuInfo.NTokureiName = rowShiwake.NTokureiName
		rowTannitsuInfo.NIsZeigakuOverWrite = rowShiwake.NIsZeigakuOverWrite
		rowTannitsuInfo.NIsZeigakuDenpyoOmit = rowShiwake.NIsZeigakuDenpyoOmit

		Return rowTannitsuInfo

	End Function

	''' <summary>
	''' 単一伝票をコピーする
	''' </summary>
	''' <param name="rowSrcTannitsu">コピー元の単一伝票</param>
	''' <param name="rowTargetTannitsu">コピー先の単一伝票</param>
	Private Sub CopyTannitsuDenpyoRow(ByVal rowSrcTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, _
									  ByVal rowTargetTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

		' The copy goes by column index, so both rows must have the same column layout. RowVersion
		' is skipped, which leaves the target's own version value in place.
		For i As Integer = 0 To rowSrcTannitsu.ItemArray.Length - 1
			'RowVersionについてはコピーしない
			If rowSrcTannitsu.Table.Columns(i).ColumnName.Equals("RowVersion") = False Then
				rowTargetTannitsu.Item(i) = rowSrcTannitsu.Item(i)
			End If
		Next i
	End Sub

	''' <summary>
	''' UI管理IDに該当する単一行を取得する
	''' </summary>
	''' <param name="uiKanriId">UI管理ID</param>
	''' <returns>単一行</returns>
	Private Function FindTannitsuDenpyo(ByVal uiKanriId As Integer) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
		' A typed-dataset FindBy returns Nothing when no row has this key, so callers must handle
		' Nothing.
		Return Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FindByTanitsuUIKanriID(uiKanriId)
	End Function

	''' <summary>
	''' 科目に従った金額ラベル文字列に再設定する
	''' </summary>
	Private Sub ReSetKingakuLabel()
		Dim uclKamokuIDTextEditor2 As ZaiFwSwKamokuIDTextEditor = Me.uclKamokuCode
		' GetKamokuNaibuID returning -1 is treated as "no account chosen", which falls back to the
		' default in/out labels.
		Dim kamokuNaibuID As Integer = uclKamokuIDTextEditor2.GetKamokuNaibuID

		If kamokuNaibuID = -1 Then
			'通常のラベル文字列に再設定
			Me.lblNyukingaku.Text = KingakuLabelNyuKin
			Me.lblShukkingaku.Text = KingakuLabelShukkin
		Else
			'選択科目がどの科目一覧に含まれるか判定
			Dim searchFilter As String
			' The filter is built from the numeric ID, for example "KamokuNaibuID = 15". It is run
			' against each account list in turn.
			searchFilter = String.Format("KamokuNaibuID = {0}", kamokuNaibuID)

			' The lists are tried in a fixed order: cash, deposit, receivable, payable. The first
			' list containing the ID sets the labels, and a list that is Nothing is skipped. An ID
			' found in no list gets the increase/decrease wording.
			If kamokuListGenkin IsNot Nothing AndAlso kamokuListGenkin.M_ZaiKanjoKamoku.Select(searchFilter).Length > 0 Then
				'通常のラベル文字列に再設定
				Me.lblNyukingaku.Text = KingakuLabelNyuKin
				Me.lblShukkingaku.Text = KingakuLabelShukkin
			ElseIf kamokuListYokin IsNot Nothing AndAlso kamokuListYokin.M_ZaiKanjoKamoku.Select(searchFilter).Length > 0 Then
				'預金科目の場合、入金/出金の表現を変更する
				Me.lblNyukingaku.Text = KingakuLabelAzukeire
				Me.lblShukkingaku.Text = KingakuLabelHikidashi

			ElseIf kamokuListUrikakekin IsNot Nothing AndAlso kamokuListUrikakekin.M_ZaiKanjoKamoku.Select(searchFilter).Length > 0 Then
				'売掛金科目の場合、入金/出金の表現を変更する
				Me.lblNyukingaku.Text = KingakuLabelUriage
				Me.lblShukkingaku.Text = KingakuLabelKaishu
			ElseIf kamokuListKaikakekin IsNot Nothing AndAlso kamokuListKaikakekin.M_ZaiKanjoKamoku.Select(searchFilter).Length > 0 Then
				'買掛金科目の場合、入金/出金の表現を変更する
				Me.lblNyukingaku.Text = KingakuLabelShiire
				Me.lblShukkingaku.Text = KingakuLabelShiharai
			Else
				'その他の科目の場合、入金/出金の表現を変更する
				Me.lblNyukingaku.Text = KingakuLabelZoka
				Me.lblShukkingaku.Text = KingakuLabelGensho
			End If
		End If
	End Sub

	''' <summary>
	''' 相手科目の入金か出金かどうか
	''' </summary>
	Private Function GetAitekataNyuShukkin() As NyuShukkinType

		' An empty counter account converts to 0 and counts as Nyukin. Otherwise
		' JadgeNyuShukkinData 0 maps to Nyukin and 1 maps to Shukkin.
		Dim aitekataKamokunaibuId As Integer = NullReplace.NInt(Me.uclAitekataKamokuCode.DBValue)
		If aitekataKamokunaibuId = 0 Then
			'相手科目がない場合は入金とする
			Return NyuShukkinType.Nyukin
		Else
			'相手科目の入金と出金比較
			Dim aiteKamoku As ZaiSwNyuShukkinData = Me.JudgeAiteKamokuNyushukkin

			If aiteKamoku.JadgeNyuShukkinData = 0 Then
				'相手科目は入金
				Return NyuShukkinType.Nyukin
			ElseIf aiteKamoku.JadgeNyuShukkinData = 1 Then
				'相手科目は出金
				Return NyuShukkinType.Shukkin
			End If
		End If
	End Function

	''' <summary>
	''' 相手科目の入金か出金かどうかの判断
	''' </summary>
	Public Function JudgeAiteKamokuNyushukkin() As ZaiSwNyuShukkinData
		' SyoriKekka becomes False and the result returns early when either account row is missing
		' or has ShiyoKbn "0". In that case JadgeNyuShukkinData is left as the new instance set
		' it.
		Dim aiteKamoku As New ZaiSwNyuShukkinData

		Dim kamokuKariKashiKbn As String
		Dim aiteKariKashiKbn As String

		Dim rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKamokuCode.GetSelectRow
		If rowKamoku Is Nothing Then
			aiteKamoku.SyoriKekka = False
			Return aiteKamoku
		End If
		aiteKamoku.SyoriKekka = True		'処理成功

		If "0".Equals(rowKamoku.ShiyoKbn) Then
			'使用不可能であれば、処理失敗
			aiteKamoku.SyoriKekka = False
			Return aiteKamoku
		End If

		'借方貸方区分を取得する
		kamokuKariKashiKbn = NullReplace.NStr(rowKamoku.KariKashiKbn)

		' 相手科目を取得し、相手科目の借方貸方区分を取得する
		Dim rowAiteKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclAitekataKamokuCode.GetSelectRow
		If rowAiteKamoku Is Nothing Then
			aiteKamoku.SyoriKekka = False
			Return aiteKamoku
		End If
		aiteKamoku.SyoriKekka = True		'処理成功

		If rowAiteKamoku.ShiyoKbn = "0" Then '使用不可
			'使用不可能であれば、処理失敗
			aiteKamoku.SyoriKekka = False
			Return aiteKamoku
		End If

		'借方貸方区分を取得する
		aiteKariKashiKbn = rowAiteKamoku.KariKashiKbn

		' Matching debit/credit categories give 1 and differing ones give 0. For example, both "0"
		' gives 1, while "0" with "1" gives 0. Any category other than "0" or "1" leaves the value
		' unset.
		If kamokuKariKashiKbn.Equals("0") AndAlso aiteKariKashiKbn.Equals("0") Then
			' 相手科目(借方,借方)
			aiteKamoku.JadgeNyuShukkinData = 1
		ElseIf kamokuKariKashiKbn.Equals("0") AndAlso aiteKariKashiKbn.Equals("1") Then
			' 相手科目(借方,貸方)
			aiteKamoku.JadgeNyuShukkinData = 0
		ElseIf kamokuKariKashiKbn.Equals("1") AndAlso aiteKariKashiKbn.Equals("0") Then
			' 相手科目(貸方,借方)
			aiteKamoku.JadgeNyuShukkinData = 0
		ElseIf kamokuKariKashiKbn.Equals("1") AndAlso aiteKariKashiKbn.Equals("1") Then
			' 相手科目(貸方,貸方)
			aiteKamoku.JadgeNyuShukkinData = 1
		End If

		Return aiteKamoku
	End Function

	''' <summary>
	''' 相手科目の所属している借方/貸方を判定する
	''' </summary>
	''' <param name="rowShiwake">仕訳行</param>
	''' <returns>借方/貸方区分</returns>
	Private Function GetAitekataKariKashi(ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow) As KariKashiKbn

		' When both sides hold the chosen account, the result is Kari. When only the debit side
		' holds it, the counter side is Kashi, and when only the credit side holds it, the counter
		' side is Kari. When neither side holds it, no branch returns a value.
		Dim kamokuNaibuId As Integer = Me.uclKamokuCode.GetKamokuNaibuID
		If rowShiwake.KariKamokuNaibuID = kamokuNaibuId AndAlso rowShiwake.KashiKamokuNaibuID = kamokuNaibuId Then
			Return KariKashiKbn.Kari
		ElseIf rowShiwake.KariKamokuNaibuID = kamokuNaibuId Then
			Return KariKashiKbn.Kashi
		ElseIf rowShiwake.KashiKamokuNaibuID = kamokuNaibuId Then
			Return KariKashiKbn.Kari
		End If

	End Function

	''' <summary>
	''' データをデータホールダから取得する
	''' </summary>
	Private Sub GetDataFromDataHolder()

		' Without a DataHolder, nothing here is loaded, including the month-selection reset.
		If DataHolder Is Nothing Then
			Return
		End If

		' The outer DataHolder must be a ZaiFwShiwakeInputBaseDataHolder whose inner DataHolder is
		' a ZaiSwZaimu2InputHolder. Any other type makes DirectCast throw.
		Dim zaimuDataHolder As ZaiSwZaimu2InputHolder = DirectCast(DirectCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder, ZaiSwZaimu2InputHolder)
		'一覧画面から引き継いだデータは、データセット形式で取得されている
		Me.ShiwakeInterfaceData = zaimuDataHolder.ShiwakeInterfaceData

		'分散科目に選択状態で抜けてきたさいに、このデータは利用される
		Me.IsAddedBunsan = zaimuDataHolder.IsAddedBunsan

		Me.jigyoNendoData = zaimuDataHolder.JigyoNendoData

		'初期化
		For cnt As Integer = 0 To 16
			' All 17 month-button flags, indexes 0 through 16, are cleared before the selected
			' range is marked.
			Me.GetsujiButtonSelect(cnt) = False
		Next '(chkTsuki) 月度チェックボックスコントロール配列

		'選択された処理月と処理月数の情報に基づいた設定を行う

		'処理区分ごとの設定
		Select Case zaimuDataHolder.ShoriTsukiKbn
			' Categories 0 and 1 select their combo item, mark From..To inclusive and redraw the
			' buttons. For example, From 4 and To 6 marks indexes 4, 5 and 6. Category 2 only
			' selects its item, and any other value changes nothing beyond the reset.
			Case 0
				MyBase.GetsujiSelector1.ComboSelectItem = Me.ShoritsukiKbnStringGetsuji
				For cnt As Integer = zaimuDataHolder.FromShoriTsukisu To zaimuDataHolder.ToShoriTsukisu
					'処理月数(1..12)のチェックを設定する
					Me.GetsujiButtonSelect(cnt) = True
				Next

				MyBase.GetsujiSelector1.DrawNowStateButton()
			Case 1
				MyBase.GetsujiSelector1.ComboSelectItem = Me.ShoritsukiKbnStringGetsujiKessan
				For cnt As Integer = zaimuDataHolder.FromShoriTsukisu To zaimuDataHolder.ToShoriTsukisu
					'処理月数(1..12)のチェックを設定する
					Me.GetsujiButtonSelect(cnt) = True
				Next

				MyBase.GetsujiSelector1.DrawNowStateButton()

			Case 2
				MyBase.GetsujiSelector1.ComboSelectItem = Me.ShoritsukiKbnStringNenji
		End Select
	End Sub

	''' <summary>
	''' データをデータベースから取得する
	''' </summary>
	Private Sub GetDataFromDataBase()

		' This path fetches only the fiscal-year data, based on ShiwakeInputStartMonth. The
		' interface data and month-selection state are not loaded here.
		Me.jigyoNendoData = TsukisuCalcGW.GetJigyoNendoDBLess(Me.UserContext, Me.ShiwakeInputStartMonth)

	End Sub

#End Region

End Class
