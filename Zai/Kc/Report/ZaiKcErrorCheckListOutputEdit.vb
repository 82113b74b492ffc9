' Fills a journal error-check list report from a result object taken from OutputInfo.Customize.
' The detail table is bound as the data source, a single header row feeds the page header, and
' rows are grouped by search pattern serial number. ReportStart must run first, because every
' later handler reads m_CustomInfo and the detail table it caches. GroupHeader1_Format and
' Detail_Format find the current row through m_RowCount, which only Detail_Format advances, so
' they rely on one Detail event per row in table order. SetLastLine, IsLastDraw and
' IsNextDrawDetail share the group and detail counters to choose a thick or thin bottom rule under
' headers and details.
Imports System.Drawing
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports System
Imports System.Text


''' <summary>
''' 固定資産仕訳チェックリストリスト帳票
''' </summary>
Public Partial Class ZaiKcErrorCheckListOutputEdit
	Inherits ZaiFwAREditBase


#Region "定数宣言"

	' 行区分
	Private Const GyoKbnNoErr As Integer = 0		' エラー無し
	''' <summary>
	''' A GyoKbn value other than these two makes Detail_Format throw.
	''' </summary>
	Private Const GyoKbnErr As Integer = 1		' エラーあり

#End Region

#Region "変数宣言"


	''' <summary>
	''' Set in ReportStart and cleared in ReportEnd; DataInitialize, GroupHeader1_Format and
	''' IsNextDrawDetail dereference it, so they must run between those two events.
	''' </summary>
	Private m_CustomInfo As Jalnorex.Ixvorio.Zai.Kc.Data.ZaiKcErrorCheckListOutputResultData

	' エラーなしレコードを飛ばするためのカウンタ
	Private m_RowCount As Integer = 0

	' 明細データテーブル
	Private m_ShiwakeErrorListMeisaiRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiDataTable

	'罫線描画用
	Private m_GroupCount As Integer = 0
	''' <summary>
	''' Both counters count sections printed since the last thick rule; SetLastLine resets them to
	''' zero whenever it draws one, and IsLastDraw turns them into a height estimate.
	''' </summary>
	Private m_DetailCount As Integer = 0
#End Region

	''' <summary>
	''' レポートスタート時
	''' </summary>
	Private Sub ZaiKcErrorCheckListOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

		Try

			m_CustomInfo = CType(Me.OutputInfo.Customize, ZaiKcErrorCheckListOutputResultData)

			m_ShiwakeErrorListMeisaiRow = m_CustomInfo.ShiwakeErrorListMeisaiDs.C_ZaiShiwakeErrorListMeisai

			' The same table is also cached as m_ShiwakeErrorListMeisaiRow, so index m_RowCount in
			' the handlers is meant to match the row the engine is formatting.
			Me.DataSource = m_CustomInfo.ShiwakeErrorListMeisaiDs.C_ZaiShiwakeErrorListMeisai

			' 罫線印字処理初期化
			If Me.JustifyFieldCount = 0 Then
				' 罫線印字数 ＋ debugハンコ分
				Me.JustifyFieldCount = 10
				' The zero check above means this setup runs only once per instance, even if
				' ReportStart fires again.
				Me.JustifyLength = 16
				Me.JustifyFieldInit(Me.PageHeader)
				Me.JustifyFieldInit(Me.Detail)
			End If

		Catch ex As Exception

			Throw

		End Try

	End Sub

	''' <summary>
	''' データ初期化
	''' </summary>
	Private Sub ZaiKcErrorCheckListOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

		Try

			Dim m_ZaiShiwakeErrorListHeaderDt As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeErrorListHeaderData.C_ZaiShiwakeErrorListHeaderDataTable = m_CustomInfo.ShiwakeErrorListHeaderDs.C_ZaiShiwakeErrorListHeader

			' Only row 0 of the header table is read; an empty header table makes this indexing
			' throw.
			KomonsakiID.Value = m_ZaiShiwakeErrorListHeaderDt(0).KomonsakiCode
			KomonsakiName.Value = m_ZaiShiwakeErrorListHeaderDt(0).KomonsakiName

			Maisu.Value = m_ZaiShiwakeErrorListHeaderDt(0).ErrorMaisu

			' The period values are set unconditionally; when IsCheckKikanOutput is False, only
			' the surrounding labels are hidden below.
			FromJigyoNendoGGG.Value = m_ZaiShiwakeErrorListHeaderDt(0).CheckKikanFromGengo
			FromJigyoNendoYY.Value = m_ZaiShiwakeErrorListHeaderDt(0).NCheckKikanFromNen
			FromJigyoNendoMM.Value = m_ZaiShiwakeErrorListHeaderDt(0).NCheckKikanFromTsuki
			FromJigyoNendoDD.Value = m_ZaiShiwakeErrorListHeaderDt(0).NCheckKikanFromHi

			ToJigyoNendoGGG.Value = m_ZaiShiwakeErrorListHeaderDt(0).CheckKikanToGengo
			ToJigyoNendoYY.Value = m_ZaiShiwakeErrorListHeaderDt(0).NCheckKikanToNen
			ToJigyoNendoMM.Value = m_ZaiShiwakeErrorListHeaderDt(0).NCheckKikanToTsuki
			ToJigyoNendoDD.Value = m_ZaiShiwakeErrorListHeaderDt(0).NCheckKikanToHi

			TantoshaName.Value = m_ZaiShiwakeErrorListHeaderDt(0).UserName
			TimeStampDateYYYY.Value = m_ZaiShiwakeErrorListHeaderDt(0).NJissiNen
			TimeStampDateMM.Value = m_ZaiShiwakeErrorListHeaderDt(0).NJissiTsuki
			TimeStampDateDD.Value = m_ZaiShiwakeErrorListHeaderDt(0).NJissiHi
			TimeStampDateHH.Value = m_ZaiShiwakeErrorListHeaderDt(0).NJissiJi
			TimeStampDateMiMi.Value = m_ZaiShiwakeErrorListHeaderDt(0).NJissiFun

			'ヘッダーの動的制御
			' チェック期間出力フラグによりヘッダーのLabelの動的制御
			If m_CustomInfo.IsCheckKikanOutput = False Then

				lblNen1.Visible = False
				lblTsuki1.Visible = False
				lblHi1.Visible = False
				lblJKara.Visible = False
				lblNen2.Visible = False
				lblTsuki2.Visible = False
				lblHi2.Visible = False

			End If

			' ユーザ名出力フラグによりヘッダーのLabelの動的制御
			If m_CustomInfo.IsUserOutput = False Then
				lblUserMei.Visible = False
			End If

			' 実施日時出力フラグによりヘッダーのTextBoxの動的制御
			If m_CustomInfo.IsJissiNichijiOutput = False Then

				lblJisshiNichiji.Visible = False
				Slash1.Visible = False
				Slash2.Visible = False
				Colon.Visible = False

			End If

			' ユーザー名、実施日時がどちらも無い場合には罫線を消す
			If m_CustomInfo.IsUserOutput = False AndAlso m_CustomInfo.IsJissiNichijiOutput = False Then
				' These four rules are hidden only when both the user name and the execution date
				' and time are suppressed.
				Line1.Visible = False
				Line2.Visible = False
				Line3.Visible = False
				Line4.Visible = False

			End If


			' KariKamokuCode1/2 and the Name3/Name4 pairs bind the same column, and Detail_Format
			' blanks one control of each pair depending on KariHojoShiyoKbn or KashiHojoShiyoKbn.
			DenpyoNumber.DataField = "DenpyoNumber"
			DenpyoDateMM.DataField = "Tsuki"
			DenpyoDateDD.DataField = "Hi"
			KariKamokuCode1.DataField = "KariKamokuCode"
			KariKamokuCode2.DataField = "KariKamokuCode"
			KariKamokuName3.DataField = "KariBumonHyojiName"
			KariKamokuName4.DataField = "KariBumonHyojiName"
			KariHojoCode2.DataField = "KariHojoCode"
			KariHojoName2.DataField = "KariHojoHyojiName"
			KariJodan.DataField = "KariJodanInputKazeiKbnName"
			KariZeiritsuKbn.DataField = "KariGedanZeiritsuKbnName"

			KashiKamokuCode1.DataField = "KashiKamokuCode"
			KashiKamokuCode2.DataField = "KashiKamokuCode"
			KashiKamokuName3.DataField = "KashiBumonHyojiName"
			KashiKamokuName4.DataField = "KashiBumonHyojiName"
			KashiHojoCode2.DataField = "KashiHojoCode"
			KashiHojoName2.DataField = "KashiHojoHyojiName"
			KashiJodan.DataField = "KashiJodanInputKazeiKbnName"
			KashiZeiritsuKbn.DataField = "KashiGedanZeiritsuKbnName"
			Kingaku.DataField = "Kingaku"
			Tekiyo.DataField = "Tekiyo"
			' With this DataField a new group starts whenever SearchPatternSerialNumber changes
			' between consecutive rows, so rows sharing a serial must be adjacent to print as one
			' group.
			GroupHeader1.DataField = "SearchPatternSerialNumber"

		Catch ex As Exception

			Throw

		End Try

	End Sub

	''' <summary>
	''' ページヘッダー時
	''' </summary>
	Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

		Try

			Page.Value = Me.PageNumber

			' 和暦年号（元）
			Call ChangeGannen(FromJigyoNendoYY)
			' Replaces year text that is exactly "1" with "元", so the first year of an era prints
			' as 元.
			Call ChangeGannen(ToJigyoNendoYY)

		Catch ex As Exception

			Throw

		End Try

	End Sub

	''' <summary>
	''' グループヘッダー時
	''' </summary>
	Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

		Try
			' ----------------------------------------------
			' ※グループヘッダの名前称は検索パターン名称である
			' ----------------------------------------------
			'検索パターン名称に空を設定する(初期化)
			SearchPatternName.Value = String.Empty

			'次の行が存在する場合に処理する
			'　現在行へのデータの設定と次行に対するSearchPatternName取得からの逆算
			If m_CustomInfo.ShiwakeErrorListMeisaiDs.C_ZaiShiwakeErrorListMeisai.Rows.Count >= m_RowCount + 1 Then

				' Rows.Count >= m_RowCount + 1 means a row exists at index m_RowCount, which here
				' is the first row of the group about to print. For example, with 5 rows and
				' m_RowCount 5, the lookup is skipped and the name stays empty.
				Dim GroupTitle As New StringBuilder

				GroupTitle.Append("SerialNumber = ")
				GroupTitle.Append(m_CustomInfo.ShiwakeErrorListMeisaiDs.C_ZaiShiwakeErrorListMeisai(m_RowCount).SearchPatternSerialNumber.ToString())

				Dim m_CheckResult As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow()
				' The filter reads "SerialNumber = <value>" against the check master table,
				' whereas IsNextDrawDetail filters the detail table on SearchPatternSerialNumber.
				m_CheckResult = CType(m_CustomInfo.ShiwakeErrCheckDs.M_ZaiShiwakeErrCheck.Select(GroupTitle.ToString()), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow())

				'検索パターン名称に設定してはいけない場合
				If m_CheckResult.Length = 0 Then

					' With no matching pattern, m_GroupCount is not incremented and SetLastLine is
					' skipped, so this header neither counts toward the height estimate nor
					' changes the weight of HLine3_h.
					Exit Sub
				End If

				' Only the first match is used when several master rows share the serial.
				SearchPatternName.Value = m_CheckResult(0).SearchPatternName

				' Incremented before SetLastLine so that IsLastDraw includes this header.
				m_GroupCount += 1
				' 罫線（下）
				Call SetLastLine(0)

			End If

		Catch ex As Exception

			Throw

		End Try

	End Sub

	''' <summary>
	''' 明細部時
	''' </summary>
	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

		Try

			' 罫線の描画処理
			MyBase.DetailFormat(sender, e)

			' エラーの場合
			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnErr Then
				' Error rows show lblTen and the seven Line_k rules and hide lblGaito; no-error
				' rows do the reverse.
				lblGaito.Visible = False
				lblTen.Visible = True
				Line_k1.Visible = True
				Line_k2.Visible = True
				Line_k3.Visible = True
				Line_k4.Visible = True
				Line_k5.Visible = True
				Line_k6.Visible = True
				Line_k7.Visible = True

			ElseIf m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr Then
				' エラーの無い場合
				lblGaito.Visible = True
				lblTen.Visible = False
				Line_k1.Visible = False
				Line_k2.Visible = False
				Line_k3.Visible = False
				Line_k4.Visible = False
				Line_k5.Visible = False
				Line_k6.Visible = False
				Line_k7.Visible = False


			Else
				' Any other GyoKbn aborts formatting before m_RowCount is advanced.
				Throw New Pap05ArgumentException("行区分にエラーデータが設定されています")

			End If

			'該当データが無い場合
			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr _
			 Or m_ShiwakeErrorListMeisaiRow(m_RowCount).KariHojoShiyoKbn = True Then
				' On error rows, KariHojoShiyoKbn True keeps KariKamokuCode2, KariKamokuName4 and
				' the Hojo code and name, while False keeps KariKamokuCode1 and KariKamokuName3;
				' no-error rows blank all of them. For example, GyoKbn 1 with the flag False
				' blanks Code2, Name4, HojoCode2 and HojoName2.
				KariKamokuCode1.Value = String.Empty
			End If

			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr _
			 Or m_ShiwakeErrorListMeisaiRow(m_RowCount).KariHojoShiyoKbn = False Then
				KariKamokuCode2.Value = String.Empty
			End If

			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr _
			 OrElse m_ShiwakeErrorListMeisaiRow(m_RowCount).KariHojoShiyoKbn = True Then
				KariKamokuName3.Value = String.Empty
			End If

			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr _
			 OrElse m_ShiwakeErrorListMeisaiRow(m_RowCount).KariHojoShiyoKbn = False Then
				KariKamokuName4.Value = String.Empty
			End If

			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr _
			 OrElse m_ShiwakeErrorListMeisaiRow(m_RowCount).KariHojoShiyoKbn = False Then
				KariHojoCode2.Value = String.Empty
				KariHojoName2.Value = String.Empty
			End If

			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr _
				 OrElse m_ShiwakeErrorListMeisaiRow(m_RowCount).KashiHojoShiyoKbn = True Then
				' The same selection applies to the Kashi side, driven by KashiHojoShiyoKbn.
				KashiKamokuCode1.Value = String.Empty
			End If

			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr _
			 OrElse m_ShiwakeErrorListMeisaiRow(m_RowCount).KashiHojoShiyoKbn = False Then
				KashiKamokuCode2.Value = String.Empty
			End If

			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr _
			 OrElse m_ShiwakeErrorListMeisaiRow(m_RowCount).KashiHojoShiyoKbn = True Then
				KashiKamokuName3.Value = String.Empty
			End If

			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr _
			 OrElse m_ShiwakeErrorListMeisaiRow(m_RowCount).KashiHojoShiyoKbn = False Then
				KashiKamokuName4.Value = String.Empty
			End If

			If m_ShiwakeErrorListMeisaiRow(m_RowCount).GyoKbn = GyoKbnNoErr _
			 OrElse m_ShiwakeErrorListMeisaiRow(m_RowCount).KashiHojoShiyoKbn = False Then
				KashiHojoCode2.Value = String.Empty
				KashiHojoName2.Value = String.Empty
			End If

			'摘要行数調整

			Dim temp2(1) As String
			' Indexing temp2(1) relies on StringDivide returning at least two elements; when the
			' second is non-empty, the parts are rejoined with CRLF so Tekiyo prints on two lines,
			' and otherwise the text is kept as is.
			temp2 = StringDivide(Me.Tekiyo.Text, 2, 36)

			If temp2(1).Equals(String.Empty) = False Then
				Me.Tekiyo.Text = temp2(0) & vbCrLf & temp2(1)
			End If

			' Runs after the split, so it applies to the joined two-line text.
			Tekiyo.Text = ConvertSpaceFullToHalf(Me.Tekiyo.Text)

			' Justification runs after the blanking above, so a blanked name is justified as
			' empty.
			JustifyFull(KariKamokuName3, True, 5, 0, 0)
			JustifyFull(KariKamokuName4, True, 5, 0, 0)
			JustifyFull(KariHojoName2, True, 5, 0, 0)
			JustifyFull(KashiKamokuName3, True, 5, 0, 0)
			JustifyFull(KashiKamokuName4, True, 5, 0, 0)
			JustifyFull(KashiHojoName2, True, 5, 0, 0)

			' The #,##0 pattern groups thousands, so 1234567 shows as 1,234,567.
			Kingaku.OutputFormat = GetOutputFormat("#,##0")
			Kingaku.Value = Kingaku.Value

			' 罫線（下）
			Call SetLastLine(1)

			' Advanced last, so SetLastLine and IsNextDrawDetail still see the index of the row
			' just formatted, and the next GroupHeader1_Format sees the first row of the next
			' group.
			m_RowCount = m_RowCount + 1
		Catch ex As Exception

			Throw

		End Try

	End Sub

	''' <summary>
	''' レポート終了時
	''' </summary>
	Private Sub ZaiKcErrorCheckListOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd

		' Once m_CustomInfo is cleared, another run must pass through ReportStart again before the
		' other handlers touch it.
		Try
			'フィールド破棄
			m_CustomInfo = Nothing

		Catch ex As Exception

			Throw

		End Try

	End Sub

	''' <summary>
	''' 和暦年号処理
	''' </summary>
	''' <param name="ctrl">年を表示するテキストボックス</param>
	Private Sub ChangeGannen(ByVal ctrl As TextBox)
		' Exact text comparison: "01" or " 1" is left unchanged.
		If ctrl.Text = "1" Then
			ctrl.Text = "元"
		End If
	End Sub

#Region "罫線描画関連処理"

	''' <summary>
	''' 罫線（上：ページ切れ判定なし）
	''' </summary>
	''' <param name="flg">描画する内容（0:ヘッダー,1:明細）</param>
	Private Sub SetLastLine(ByVal flg As Integer)

		' 明細を描画したらカウントを増やす
		If flg = 1 Then
			' Only detail calls count here; header calls rely on GroupHeader1_Format having
			' already incremented m_GroupCount.
			m_DetailCount += 1
		End If

		' 最終レコードフラグ
		Dim IsLastRow As Boolean = (m_RowCount = m_ShiwakeErrorListMeisaiRow.Count - 1)

		' For a header, m_RowCount is the group's first row, so IsLastRow is true only when that
		' row is the table's last. Or does not short-circuit, so IsLastDraw always runs.
		If Me.IsLastDraw(flg) Or IsLastRow Then
			' グループの最後（ページまたぎも含む）

			If flg = 0 Then
				' ヘッダー
				If IsLastRow = False Then
					' A header at a page or group end that is not on the final row gets the
					' weight-2 rule and restarts both counters; on the final row it gets weight 0.
					Me.SetLineWeight(Me.HLine3_h, Pap05Const.LineWeight_2)
					m_DetailCount = 0
					m_GroupCount = 0
				Else
					Me.SetLineWeight(Me.HLine3_h, Pap05Const.LineWeight_0)
				End If

			ElseIf flg = 1 Then
				' 明細
				If Not (Me.IsLastDraw(0, 1) And Me.IsNextDrawDetail()) Or IsLastRow Then
					' Line5 gets weight 2 on the final row, or unless both IsLastDraw(0, 1) and
					' IsNextDrawDetail are true. When both are true, no weight is set, so Line5
					' keeps whatever weight it last had.
					Me.SetLineWeight(Me.Line5, Pap05Const.LineWeight_2)
					m_DetailCount = 0
					m_GroupCount = 0
				End If

			End If

		Else
			' Neither a page end nor the final row: a thin rule.
			If flg = 0 Then
				' ヘッダー
				Me.SetLineWeight(Me.HLine3_h, Pap05Const.LineWeight_0)
			ElseIf flg = 1 Then
				' 明細
				Me.SetLineWeight(Me.Line5, Pap05Const.LineWeight_0)
			End If

		End If
	End Sub

	''' <summary>
	''' ページ切れ判定（最後の描画かどうか）
	''' </summary>
	''' <param name="flg">判定する内容（0:ヘッダー,1:明細）</param>
	Private Function IsLastDraw(ByVal flg As Integer, Optional ByVal optionCount As Single = 0) As Boolean

		Dim ret As Boolean = False
		Dim LimitHeight As Single
		Dim BottomHeight As Single

		' 次の描画が可能なリミット
		LimitHeight = Me.PageSettings.PaperHeight

		' 描画必要数
		Dim DrawHeaderHeight As Single = 0
		' Each counted group header is 1 unit and each detail 2, plus one more detail for the one
		' being placed and optionCount for headers. For example, m_GroupCount 1, m_DetailCount 3
		' and flg 1 give 1 + (3 + 1) * 2 = 9 units.
		If flg = 0 Then
			' グループ
			DrawHeaderHeight = m_GroupCount + optionCount + ((m_DetailCount + 1) * 2)
		ElseIf flg = 1 Then
			' 明細
			DrawHeaderHeight = m_GroupCount + ((m_DetailCount + 1) * 2)
		End If

		' Every unit is multiplied by GroupHeader1.Height, so a detail is approximated as two
		' header heights; the total adds the page header, page footer and top and bottom margins.
		BottomHeight = Me.PageHeader.Height + Me.PageFooter.Height + _
										(Me.GroupHeader1.Height * DrawHeaderHeight) + _
									 Me.PageSettings.Margins.Top + Me.PageSettings.Margins.Bottom

		' リミットを超える場合、ページ切れと判定
		If LimitHeight < BottomHeight Then
			' Only a total strictly greater than the paper height counts as a page end; an equal
			' height still fits.
			ret = True
		End If

		Return ret
	End Function

	''' <summary>
	''' 明細次行の存在チェック
	''' </summary>
	Private Function IsNextDrawDetail() As Boolean

		Dim ret As Boolean = False

		Dim GroupTitle As New StringBuilder

		GroupTitle.Append("SearchPatternSerialNumber = ")
		GroupTitle.Append(m_CustomInfo.ShiwakeErrorListMeisaiDs.C_ZaiShiwakeErrorListMeisai(m_RowCount).SearchPatternSerialNumber.ToString())

		' Selects every detail row sharing the current row's serial; the loop then finds the
		' current row's position i by reference.
		Dim m_CheckResult() As DataRow = m_CustomInfo.ShiwakeErrorListMeisaiDs.C_ZaiShiwakeErrorListMeisai.Select(GroupTitle.ToString())

		Dim i As Integer = 0

		For i = 0 To m_CheckResult.Length - 1
			If m_CustomInfo.ShiwakeErrorListMeisaiDs.C_ZaiShiwakeErrorListMeisai(m_RowCount) Is m_CheckResult(i) Then
				Exit For
			End If
		Next
		' True when no row follows the current one in the selection. For example, with 3 matches,
		' i = 2 gives 3 < 4 (true) and i = 1 gives 3 < 3 (false); if the row is not found, the
		' loop leaves i = Length, which is also true.
		If m_CheckResult.Length < i + 2 Then
			ret = True
		End If

		Return ret
	End Function

#End Region
End Class
