' Fills and reads the subsidiary-account grid dgdHojoKamoku, whose columns 5 to 9 hold tax rate,
' rate-change, input, billing and qualified-invoice kinds as dropdown texts. SetCboList builds
' those dropdowns and loads rowKbnNameZeiritsuHenko and rowKbnNameInput, so it must run before
' SetKbn and GetKbn, which loop over them. SetKbn turns stored codes into display texts, and
' GetKbn turns texts back into codes. CallShohizeiKbnLogic feeds GetKbn's codes to a gateway for
' default tax settings. Write copies the stored subsidiary rows of each selected account into a
' new dataset, submits them with before-snapshots, then resets the selection and snapshots.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Infragistics.Win
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSectionMasterControl
Partial Public Class frmZaiMsHojoKamokuInput
	Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"

#End Region

#Region "メンバ変数"

	' Infoデータ

	'
	' 選択勘定行
	'
	' 課税区分
	'
	' 非表示課税区分を使用するか

#End Region

#Region "メソッド"

	''' <summary>
	''' コンボボックス用リストを設定
	''' </summary>
	''' <remarks>
	''' </remarks>
	Private Sub SetCboList()
		'
		' コンボボックスセル作成
		Dim combo As New ComboBoxEditor
		combo.Editable = False
		'
		' 税率区分
		If zeiritsuList.Length <> 0 Then
			Dim listZeiritsuHojo As New List(Of String)
			' ToTable(True, "ZeirituKbn") yields one row per distinct rate code across all stored
			' subsidiary rows.
			Dim version2HojoKamokuDataView As New DataView(hojoKamokuData.M_ZaiHojoKamoku)
			Dim row As DataRow
			For Each row In version2HojoKamokuDataView.ToTable(True, "ZeirituKbn").Rows
				listZeiritsuHojo.Add(NullReplace.NStr(row.Item("ZeirituKbn")))
			Next

			'
			' 税率の数リピート
			For index As Integer = 0 To zeiritsuList.Length - 1
				'
				' 表示区分がTrueならコンボボックス項目追加
				If zeiritsuList(index).DisplayKbn OrElse listZeiritsuHojo.Contains(zeiritsuList(index).ZeiritsuKbn) Then
					' A rate is listed if it is displayable or already used by a stored subsidiary
					' row, so a hidden rate that is in use still appears. The text comes from
					' GetZeiritsuText(index), the same text SetKbn writes and GetKbn matches.
					combo.Items.Add(GetZeiritsuText(index))
				End If
			Next
			'
			' セルに設定
			For rowIndex As Integer = 0 To dgdHojoKamoku.MaxMRows - 1
				' One editor instance is shared by every row of the column; RowAddInsert later
				' copies row 0's editor onto new rows.
				dgdHojoKamoku(rowIndex, 5, 0).Editor = combo
			Next
		End If
		'
		' 税率変更区分
		combo = New ComboBoxEditor
		combo.Editable = False
		' KbnNameID 2 gives the rate-change names and KbnNameID 1 the input kinds. Both arrays
		' stay in fields and are reused by SetKbn and GetKbn; when one is empty, its column gets
		' no editor and the lookups loop zero times.
		rowKbnNameZeiritsuHenko = DirectCast(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 2"),  _
			 													  ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
		'
		' 入力区分取得
		rowKbnNameInput = DirectCast(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 1"),  _
		 													  ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
		If rowKbnNameZeiritsuHenko.Length <> 0 Then
			'
			' 税率変更区分リピート
			For index As Integer = 0 To rowKbnNameZeiritsuHenko.Length - 1
				combo.Items.Add(rowKbnNameZeiritsuHenko(index).KbnNameItemName1)
			Next
			For rowIndex As Integer = 0 To dgdHojoKamoku.MaxMRows - 1
				dgdHojoKamoku(rowIndex, 6, 0).Editor = combo
			Next
		End If
		'
		' 入力区分
		combo = New ComboBoxEditor
		combo.Editable = False
		If rowKbnNameInput.Length <> 0 Then
			'
			' 入力区分リピート
			For index As Integer = 0 To rowKbnNameInput.Length - 1
				combo.Items.Add(rowKbnNameInput(index).KbnNameItemName1)
			Next
			For rowIndex As Integer = 0 To dgdHojoKamoku.MaxMRows - 1
				dgdHojoKamoku(rowIndex, 7, 0).Editor = combo
			Next
		End If
		'
		' 請求区分
		combo = New ComboBoxEditor
		combo.Editable = False
		' HyojiKamokuSetKetasu caps how many items the dropdown shows at once.
		combo.MaxDropDownItems = HyojiKamokuSetKetasu

		For index As Integer = 0 To seikyuKbnData.Count - 1
			' Hidden billing kinds are left out of the list, but SetKbn still finds them in
			' seikyuKbnData, so a stored hidden kind still shows as text.
			If Not seikyuKbnData(index).IsMasterHide Then
				combo.Items.Add(GetSeikyuKbnItemValue(seikyuKbnData(index)))
			End If
		Next
		'
		' 請求区分コンボボックスを列に割り当て
		For rowIndex As Integer = 0 To dgdHojoKamoku.MaxMRows - 1
			dgdHojoKamoku(rowIndex, 8, 0).Editor = combo
		Next

		'＜インボイス機能対応(増加)＞ 
		'
		' 適格請求書区分
		combo = New ComboBoxEditor
		combo.Editable = False
		combo.MaxDropDownItems = HyojiKamokuSetKetasu
		' The empty first item lets a row carry no invoice mode.
		combo.Items.Add(String.Empty)     '適格請求書モードを設定しない場合、空

		' Without invoice rows, column 9 gets no editor.
		If invoiceTokureiInfoData IsNot Nothing AndAlso invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count <> 0 Then

			' 適格請求書区分リピート
			For Cnt As Integer = 0 To invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count - 1
				combo.Items.Add(GetTokureiItemValue(invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo(Cnt)))
			Next

			For rowIndex As Integer = 0 To dgdHojoKamoku.MaxMRows - 1
				dgdHojoKamoku(rowIndex, 9, 0).Editor = combo
			Next

			combo = Nothing
		End If


		'
		' 課税区分の初期値設定
		For rowIndex As Integer = 0 To dgdHojoKamoku.MaxMRows - 1
			' Every row starts with rate "0", rate change "0", input "0", billing "2" and no
			' invoice mode.
			SetKbn(rowIndex, "0", "0", "0", "2", String.Empty)
		Next
	End Sub

	''' <summary>
	''' グリッド値設定
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetByHojoShiyoKbn()
		'
		' 勘定科目データがないなら、処理を抜ける
		If rowZaiKanjoKamokuData Is Nothing Then
			' Without a selected account there is nothing to show for row 0.
			Return
		End If

		' DataSetから補助科目情報を取得
		Dim rowHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow _
			= hojoKamokuData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, _
																							UserContext.Komonsaki.NaibuID, _
																							rowZaiKanjoKamokuData.KamokuNaibuID, _
																							0)
		'
		' 取得できた場合、データをセル上に配置する
		If rowHojoKamoku IsNot Nothing Then
			' The lookup key uses HojoNaibuID 0, so row 0 always shows the account's subsidiary 0.
			dgdHojoKamoku(0, 0, 0).Text = rowHojoKamoku.HojoCode
			dgdHojoKamoku(0, 1, 0).Text = rowHojoKamoku.HojoName
			dgdHojoKamoku(0, 2, 0).Text = rowHojoKamoku.HyojiName
			dgdHojoKamoku(0, 3, 0).Text = rowHojoKamoku.Furigana
			' A DBNull tax category leaves column 4 as it was.
			If Not IsDBNull(rowHojoKamoku.NKazeiKbn) Then
				dgdHojoKamoku(0, 4, 0).Value = rowHojoKamoku.NKazeiKbn
			End If

			SetKbn(0, rowHojoKamoku.ZeirituKbn, rowHojoKamoku.ZeiritsuHenkoKbn, rowHojoKamoku.InputKbn, rowHojoKamoku.SeikyuKbn, rowHojoKamoku.TokureiName)
		Else
			' 取得できなかった場合、値を設定
			dgdHojoKamoku(0, 0, 0).Text = BlankHojoCode
			dgdHojoKamoku(0, 1, 0).Text = BlankHojoName
			dgdHojoKamoku(0, 2, 0).Text = BlankHojoName
			dgdHojoKamoku(0, 3, 0).Text = BlankHojoFurigana
			SetKbn(0, "0", "0", "0", "2", String.Empty)
		End If
		'
		' 補助科目０をグレー背景に
		dgdHojoKamoku(0, 0, 0).DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
		' Row 0's code cell is locked with a tinted disabled background, so the code of subsidiary
		' 0 cannot be edited.
		dgdHojoKamoku(0, 0, 0).Enabled = False
	End Sub

	'
	' 各区分のいずれかが選択されているか
	Private Sub SetKbn(row As Integer, _
					   ZeiritsuKbn As String, _
					   ZeiHenkoKbn As String, _
					   InputKbn As String, _
					   SeikyuKbn As String, _
					   tokureiName As String)
		' Each lookup takes the first match; a code that matches nothing leaves that cell's text
		' unchanged.
		Dim selectedSeikyuKbn As ZaiFwSeikyuKbnData
		'
		' 税率区分
		For index As Integer = 0 To zeiritsuList.Length - 1
			If ZeiritsuKbn.Equals(zeiritsuList(index).ZeiritsuKbn) Then
				dgdHojoKamoku(row, 5, 0).Text = GetZeiritsuText(index)
				Exit For
			End If
		Next
		' 税率変更区分
		For index As Integer = 0 To rowKbnNameZeiritsuHenko.Length - 1
			If ZeiHenkoKbn.Equals(rowKbnNameZeiritsuHenko(index).KbnNameItemID) Then
				dgdHojoKamoku(row, 6, 0).Text = rowKbnNameZeiritsuHenko(index).KbnNameItemName1
				Exit For
			End If
		Next
		' 入力区分
		For index As Integer = 0 To rowKbnNameInput.Length - 1
			If InputKbn.Equals(rowKbnNameInput(index).KbnNameItemID) Then
				dgdHojoKamoku(row, 7, 0).Text = rowKbnNameInput(index).KbnNameItemName1
				Exit For
			End If
		Next
		' 請求区分
		Dim searchSeikyuKbn As String = SeikyuKbn
		' Billing kinds are matched by code, including kinds hidden from the dropdown.
		selectedSeikyuKbn = seikyuKbnData.FirstOrDefault(Function(d) d.SeikyuKbn = searchSeikyuKbn)
		If selectedSeikyuKbn IsNot Nothing Then
			dgdHojoKamoku(row, 8, 0).Text = GetSeikyuKbnItemValue(selectedSeikyuKbn)
		End If

		'請求区分に該当するコントロール区分が、適格請求書選択対象か判定する必要がある
		''請求区分コンボボックスが空のときか、コントール区分が対象のとき
		If SeikyuKbn <> String.Empty OrElse tokureiName <> String.Empty Then
			' Column 9 is kept as it is when the billing kind has ControlKbn "1", no invoice name
			' is passed and the cell already has text. Example: RowAddInsert passes billing "2"
			' and an empty name; if kind "2" has ControlKbn "1" and the row already shows an
			' invoice mode, that mode stays.
			If (selectedSeikyuKbn IsNot Nothing AndAlso selectedSeikyuKbn.ControlKbn = "1") AndAlso
			   tokureiName = String.Empty AndAlso
			   dgdHojoKamoku(row, 9, 0).Text.Equals(String.Empty) = False Then

				Return
			End If
		End If


		' A matching invoice name sets its display text. An empty name clears the cell, and an
		' unknown non-empty name leaves it untouched.
		Dim SelectInvoiceTokusyu = invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(i) i.TokureiName = tokureiName)
		If SelectInvoiceTokusyu IsNot Nothing Then
			dgdHojoKamoku(row, 9, 0).Text = GetTokureiItemValue(SelectInvoiceTokusyu)
		Else
			If tokureiName = String.Empty Then
				dgdHojoKamoku(row, 9, 0).Text = String.Empty
			End If
		End If

	End Sub

	' 各区分のいずれかが選択されているか
	Private Function GetKbn(row As Integer, _
					   Zeiritsu As String, _
					   ZeiHenko As String, _
					   Input As String, _
					   SeikyuItem As String) As String()
		Dim ZeiritsuKbn As String
		Dim ZeiHenkoKbn As String
		Dim InputKbn As String
		Dim selectedSeikyuKbn As ZaiFwSeikyuKbnData
		' Holds four codes (rate, rate change, input, billing) at indexes 0 to 3; an entry stays
		' Nothing when its text matches no list item.
		Dim result(3) As String
		'
		' 税率区分
		For index As Integer = 0 To zeiritsuList.Length - 1
			' Matches against GetZeiritsuText, so only texts produced by SetCboList or SetKbn
			' convert back.
			If Zeiritsu.Equals(GetZeiritsuText(index)) Then
				ZeiritsuKbn = zeiritsuList(index).ZeiritsuKbn
				result(0) = ZeiritsuKbn
				Exit For
			End If
		Next
		' 税率変更区分
		For index As Integer = 0 To rowKbnNameZeiritsuHenko.Length - 1
			If ZeiHenko.Equals(rowKbnNameZeiritsuHenko(index).KbnNameItemName1) Then
				ZeiHenkoKbn = rowKbnNameZeiritsuHenko(index).KbnNameItemID
				result(1) = ZeiHenkoKbn
				Exit For
			End If
		Next
		' 入力区分
		For index As Integer = 0 To rowKbnNameInput.Length - 1
			If Input.Equals(rowKbnNameInput(index).KbnNameItemName1) Then
				InputKbn = rowKbnNameInput(index).KbnNameItemID
				result(2) = InputKbn
				Exit For
			End If
		Next
		' 請求区分
		Dim searchSeikyuKbn As String = SeikyuItem
		' Billing texts are compared with GetSeikyuKbnItemValue for every kind, hidden or not,
		' mirroring SetKbn.
		selectedSeikyuKbn = seikyuKbnData.FirstOrDefault(Function(d) GetSeikyuKbnItemValue(d) = searchSeikyuKbn)
		If selectedSeikyuKbn IsNot Nothing Then
			result(3) = selectedSeikyuKbn.SeikyuKbn
		End If
		Return result
	End Function
	'
	' 科目名取得
	Private Sub SetKamokuName()
		Dim kamokuName As String

		' An empty code clears the label without a lookup.
		If uclKamokuCode.Text = String.Empty Then
			lblKamokuName.Text = String.Empty
			Exit Sub
		End If

		kamokuName = uclKamokuCode.GetKamokuname()
		' An unknown code also clears the label instead of showing Nothing.
		If kamokuName Is Nothing Then
			lblKamokuName.Text = String.Empty
		Else
			lblKamokuName.Text = kamokuName
		End If
	End Sub
	'
	' 課税区分によるGRAY制御
	Private Sub SetkbnGray(Optional rowIndex As Integer = -1)
		'
		' 課税区分によるセット
		' ■免税・免税等（消費税計算区分=課税）のみの場合
		If komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") _
		  AndAlso Not basicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then

			'' ■上記以外の場合
			'' 一括変更で選択した勘定科目がない場合、もしくは課税区分が定義されていない場合
		ElseIf rowZaiKanjoKamokuData Is Nothing OrElse rowZaiKanjoKamokuData.KazeiKbn = 99 Then
			' Cells are left alone only when the client is not in the first case and either no
			' account is selected or its KazeiKbn is 99. In every other case, including the first
			' branch, control falls through and disables.
			Return
		End If
		' 全て非活性
		Dim rowStartIndex As Integer
		Dim rowEndIndex As Integer
		' -1 means all rows from 0 to MaxMRows - 1; any other value limits the change to that one
		' row.
		If rowIndex = -1 Then
			rowStartIndex = 0
			rowEndIndex = dgdHojoKamoku.MaxMRows - 1
		Else
			rowStartIndex = rowIndex
			rowEndIndex = rowIndex
		End If
		'
		' 判定行からデータセット更新まで
		For colIndex As Integer = 4 To 9
			' Columns 4 to 9 cover the tax category through the invoice mode.
			For rowIx As Integer = rowStartIndex To rowEndIndex
				dgdHojoKamoku(rowIx, colIndex, 0).Enabled = False
			Next
		Next
	End Sub

	''' <summary>
	''' データベース更新
	''' </summary>
	''' <remarks></remarks>
	Private Sub Write()

		Dim gw As ZaiMsHojoKamokuInputBusinessLogicGW
		Dim commitResultData As ZaiMsHojoKamokuInputResultData
		Dim hojoData As ZaiHojoKamokuData
		Dim dataId As Integer
		Dim result() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
		Dim row As DataRow
		Dim isChange As Boolean
		isChange = False
		' Changes to either extension dataset count as something to save even when no account is
		' selected.
		If ZaiKakuchoKanjoKus.HasChanges OrElse ZaiKakuchoHojoKus.HasChanges Then
			isChange = True
		End If

		' With no selected account and no extension changes, nothing is sent.
		If selectedKanjoKamoku.M_ZaiKanjoKamoku.Count.Equals(0) AndAlso Not isChange Then
			Exit Sub
		End If

		'
		' 補助科目データ作成
		hojoData = New ZaiHojoKamokuData()
		For kanjoRowIx As Integer = 0 To selectedKanjoKamoku.M_ZaiKanjoKamoku.Count - 1
			dataId = selectedKanjoKamoku.M_ZaiKanjoKamoku(kanjoRowIx).KamokuNaibuID
			' Takes every stored subsidiary row of the account, not only subsidiary 0.
			result = DirectCast(hojoKamokuData.M_ZaiHojoKamoku.Select("KamokuNaibuID =" & dataId),  _
													 ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
			'
			' 補助科目データ更新
			For rowIx As Integer = 0 To result.Length - 1
				row = hojoData.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow()
				' Copying through ItemArray into a fresh dataset sends only the subsidiaries of
				' the selected accounts, as newly added rows.
				row.ItemArray = result(rowIx).ItemArray
				hojoData.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(row)
			Next
		Next
		'
		' データ設定
		commitResultData = New ZaiMsHojoKamokuInputResultData()
		commitResultData.ZaiKanjoKamokuData = selectedKanjoKamoku
		commitResultData.ZaiHojoKamokuData = hojoData
		commitResultData.ZaiHojoZandakaData = PostZandakaFromKamokuToHojo()
		commitResultData.ZaiKakuchoKanjoKusData = ZaiKakuchoKanjoKus
		commitResultData.ZaiKakuchoHojoKusData = ZaiKakuchoHojoKus


		' The before-snapshots give the commit and the stakers the state as of the last save.
		commitResultData.BeforeZaiKanjoKamokuData = beforeKanjoKamokuData
		commitResultData.BeforeZaiHojoKamokuData = beforeHojoKamokuData

		' データベース更新処理
		gw = New ZaiMsHojoKamokuInputBusinessLogicGW()
		' The commit happens here, before the master-change notices below.
		gw.SetData(Me.UserContext, commitResultData)

		'Shiwake用ステーカー更新(マスタに変更があったことを通知)
		ZaiFwUIUtil.ShiwakeStaker.UpdateHojoData(Me.UserContext, commitResultData.BeforeZaiHojoKamokuData, commitResultData.ZaiHojoKamokuData, _
													commitResultData.BeforeZaiKanjoKamokuData, commitResultData.ZaiKanjoKamokuData)

		' In multi-user mode, a master update for subsidiaries is also recorded.
		If ZaiFwUIUtil.IsMultiUserEnable Then
			Dim connGw As New ZaiFwCommonLogicGW
			connGw.SetMasterUpdate(UserContext, ZaiFwConst.UpdateMaster.Hojo, String.Empty, String.Empty, Nothing, Nothing)
		End If

		' 画面内部データクリア
		selectedKanjoKamoku = New ZaiKanjoKamokuData()
		ZaiKakuchoKanjoKus.M_ZaiKakuchoKanjoKus.AcceptChanges()
		ZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.AcceptChanges()

		' The snapshots are taken after the commit, so the next save compares against what was
		' just written.
		beforeKanjoKamokuData = CType(kanjoKamokuData.Copy(), ZaiKanjoKamokuData)
		beforeHojoKamokuData = CType(hojoKamokuData.Copy(), ZaiHojoKamokuData)
	End Sub

	''' <summary>
	''' 行挿入、行追加
	''' </summary>
	''' <remarks></remarks>
	Private Sub RowAddInsert(row As Integer, Optional ByVal positionSetKbn As Boolean = True)

		' セルエディタ指定
		dgdHojoKamoku(row, 5, 0).Editor = dgdHojoKamoku(0, 5, 0).Editor
		' New rows reuse row 0's editors, which SetCboList must already have assigned.
		dgdHojoKamoku(row, 6, 0).Editor = dgdHojoKamoku(0, 6, 0).Editor
		dgdHojoKamoku(row, 7, 0).Editor = dgdHojoKamoku(0, 7, 0).Editor
		dgdHojoKamoku(row, 8, 0).Editor = dgdHojoKamoku(0, 8, 0).Editor
		dgdHojoKamoku(row, 9, 0).Editor = dgdHojoKamoku(0, 9, 0).Editor
		'
		' 各種区分を行にセット
		SetKbn(row, "0", "0", "0", "2", String.Empty)
		' Order matters: default codes first, then graying, then tax defaults derived from column
		' 4 and the codes just set.
		SetkbnGray(row)
		'
		' 課税区分によるデータセット
		Dim kazeiKbnResult As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnLogic(row, UIUtil.GetSheetValue(dgdHojoKamoku, row, 4, 0))
		' Defaults are applied only when the gateway returns code 0; otherwise the row keeps the
		' plain defaults.
		If kazeiKbnResult.Code.Equals(0) Then
			SetShohizeiKbnLogic(row, kazeiKbnResult, UIUtil.GetSheetValue(dgdHojoKamoku, row, 4, 0))
		End If

		'＜インボイス機能対応（追加）＞
		'　摘要欄に内容がある場合、適格請求書区分コンボボックスを活性化する
		SetTokureiEnable(row)
		SetEqualizeEnabled4HojoHyojiNameCell(row)

		'Activeセルがない場合のみ
		If positionSetKbn = True Then
			' With positionSetKbn False, the caller keeps control of the active cell.
			dgdHojoKamoku.ActivePosition = New MPosition(row, 0, 0)
		End If
	End Sub
	'
	' 補助科目が重複している場合True
	Private Function IsHojoKamokuCheck(row As Integer) As Boolean
		Dim targetString As String
		Dim hojoString As String
		' The active cell's text is checked, not the cell of the row passed in.
		targetString = dgdHojoKamoku.ActiveCell.Text
		'
		' 文字列の末尾をスペースで埋める
		For index As Integer = targetString.Length To 2
			' The loop pads to at least three characters: "7" becomes "7  " and "12" becomes "12
			' ", so codes differing only in trailing spaces compare equal.
			targetString = targetString & " "
		Next
		For rowIndex As Integer = 0 To dgdHojoKamoku.MaxMRows - 1
			hojoString = dgdHojoKamoku(rowIndex, 0, 0).Text
			'
			' 文字列の末尾をスペースで埋める
			For index As Integer = hojoString.Length To 2
				hojoString = hojoString & " "
			Next
			' Skips the row itself and blank codes. Example: active text "5" and row 3 code "5 "
			' both pad to "5  ", so True is returned at row 3.
			If (row <> rowIndex) AndAlso (targetString = hojoString) AndAlso (Trim(dgdHojoKamoku(rowIndex, 0, 0).Text) <> String.Empty) Then
				Return True
			End If
		Next
		Return False
	End Function
	'
	' 増加消費税区分のロジックを呼び出し
	Private Function CallShohizeiKbnLogic(row As Integer, kazeiKbn As Object) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

		Dim inDataKotei As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData = New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData()

		' 入力項目：処理区分
		inDataKotei.KazeiKbnDs = kazeiKbnData
		inDataKotei.ShoriKbn = ShoriKbn
		' The column 4 value arrives as an Object and is converted with NullReplace.NInt.
		inDataKotei.KazeiKbn = NullReplace.NInt(kazeiKbn)

		' 入力項目：税率区分、税率変更区分、入力区分, 請求区分
		Dim SelectKbn = GetKbn(row, _
							   CStr(dgdHojoKamoku(row, 5, 0).Text), _
							   CStr(dgdHojoKamoku(row, 6, 0).Text), _
							   CStr(dgdHojoKamoku(row, 7, 0).Text), _
							   CStr(dgdHojoKamoku(row, 8, 0).Text))

		' Codes come from GetKbn, so a cell text that matches no list item passes Nothing.
		inDataKotei.ZeiritsuKbn = SelectKbn(0)
		inDataKotei.ZeiritsuHenkoKbn = SelectKbn(1)
		inDataKotei.InputKbn = SelectKbn(2)
		inDataKotei.SeikyuKbn = SelectKbn(3)

		inDataKotei.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse
		Dim shohizeiKbnLogicGw As New ZaiFw2ShohizeiKbnLogicGW()

		Dim result As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
		' The tax-rate reference date is taken for KiKbn1.
		Dim komonsakiKazeiDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.KiKbn1)
		'Nullチェック
		Dim strYosoKbn = If(uclKamokuCode.GetSelectRow() Is Nothing, String.Empty, uclKamokuCode.GetSelectRow().YosoKbn)

		' YosoKbn comes from the selected account, or is empty when no account is selected.
		result = shohizeiKbnLogicGw.GetKazeiKbnbetsuShohizeiKbnDefault(Me.UserContext, inDataKotei, komonsakiKazeiDate, komonsakiInfoData, komonsakiEarlyShohizeiInfoData, basicInfoData, strYosoKbn)


		shohizeiKbnLogicGw = Nothing

		Return result

	End Function

#End Region

End Class
