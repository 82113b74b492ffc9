' Fills a section report from the C_ZaiHojoKamokuOutput table carried in the Customize object of
' OutputInfo, binding detail controls to columns by name and grouping on KamokuCode. ReportStart
' must run before any detail is formatted, because it sets the data source and resets the counters
' that Detail_Format1 uses to draw a closing line under the last row of each KamokuCode group.
' Each detail row also shows one of two tax-rate controls, depending on its ZeirituKbnName.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports GrapeCity.ActiveReports.Document.Section
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiMsHojoKamokuOutputEdit
	Inherits ZaiFwAREditBase

	Private customInfo As ZaiMsHojoKamokuOutputResultData
	''' <summary>
	''' Number of rows in the table whose KamokuCode matches the current group, counted when a new
	''' group starts.
	''' </summary>
	Private detailCount As Integer
	''' <summary>
	''' Position of the current detail row within its KamokuCode group.
	''' </summary>
	Private outputCount As Integer
	''' <summary>
	''' KamokuCode of the previous detail row; it starts empty, so the first row is treated as a new
	''' group.
	''' </summary>
	Private prevHojoKamokuCode as string
	Private outputData As CZaiHojoKamokuOutputData

	''' <summary>
	''' 【機能説明】
	''' 　起動時の処理。
	''' </summary>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Private Sub ZaiMsHojoKamokuOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
		'Info情報からカスタム情報を取得する
		customInfo = CType(OutputInfo.Customize, ZaiMsHojoKamokuOutputResultData)

		' Kept so that Detail_Format1 can count the rows of each group in the full table.
		outputData = customInfo.HojoKamokuOutputDs
		'生成されたデータソースを関連付ける
		DataSource = customInfo.HojoKamokuOutputDs.C_ZaiHojoKamokuOutput

		'ページ番号を印刷するよう設定する
		Me.Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount

		''文字詰職のフィールド群数を指定
		JustifyFieldCount = 1
		'文字詰を行う文字数を指定 
		JustifyLength = 16
		'文字間隔の均等割付機能の初期処理を呼び出し
		JustifyFieldInit(Detail)

		'ローカル変数の初期化
		detailCount = 0
		outputCount = 0
		prevHojoKamokuCode = String.Empty
	End Sub

	''' <summary>
	''' 【機能説明】
	''' 　DataInitialize発生時の処理。
	''' </summary>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Private Sub ZaiMsHojoKamokuOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
		Me.KamokuCode.DataField = "KamokuCode"
		Me.KamokuName.DataField = "KamokuName"
		Me.GroupHeader1.DataField = "KamokuCode"

		Me.HojoCode.DataField = "HojoCode"
		Me.HojoName.DataField = "HojoName"
		Me.HyojiName.DataField = "HyojiName"
		Me.Furigana.DataField = "Furigana"

		Me.KazeiKbn.DataField = "KazeiKbnName"
		Me.ZeirituKbn.DataField = "ZeirituKbnName"
		' Bound to the same column as ZeirituKbn, so Detail_Format1 only has to pick which of the
		' two is visible.
		Me.ZeirituKbnJido.DataField = "ZeirituKbnName"
		Me.ZeiritsuHenkoKbn.DataField = "ZeiritsuHenkoKbnName"
		Me.InputKbn.DataField = "InputKbnName"
		Me.SeikyuKbn.DataField = "SeikyuKbnName"
	End Sub

	''' <summary>
	''' 【機能説明】
	''' ページヘッダー表示前に行われる処理
	''' </summary>
    ''' <remarks>
	''' </remarks>
	''' <history>
	''' </history>
	Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
		Me.KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
		Me.KomonsakiName.Value = UserContext.Komonsaki.Name

	End Sub

	''' <summary>
	''' 【機能説明】
	''' Detail表示前に行われる処理
	''' </summary>
	''' <remarks>
	''' </remarks>
	''' <history>
	''' </history>
	Private Sub Detail_Format1(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format

		' The base detail processing runs first, before the display name is justified.
		MyBase.DetailFormat(sender, e)

		' 表示補助科目名称
		Me.JustifyFull(Me.HyojiName, True, 5, 0, 0)

		' 科目が変わったら補助科目の合計
		If Not prevHojoKamokuCode.Equals(Me.Fields("KamokuCode").Value) Then
			' For example, a group with three rows sets detailCount to 3, and outputCount then
			' runs 1, 2, 3.
			detailCount = outputData.C_ZaiHojoKamokuOutput.Select("KamokuCode = '" & NullReplace.NStr(Me.Fields("KamokuCode").Value) & "'").Length
			outputCount = 0
		End If

		outputCount += 1

		' 最後の科目ならば罫線を表示
		If detailCount = 0 OrElse detailCount = outputCount Then
			' The line is shown on the last row of the group, or whenever the filter found no
			' matching rows.
			Me.Line4.Visible = True
		Else
			Me.Line4.Visible = False
		End If

		' 税率区分を表示する場合は設定値を表示、自動設定時は名称を表示
		If "自動設定".Equals(NullReplace.NStr(Me.Fields("ZeirituKbnName").Value)) Then
			Me.ZeirituKbn.Visible = False
			Me.ZeirituKbnJido.Visible = True
		Else
			Me.ZeirituKbn.Visible = True
			Me.ZeirituKbnJido.Visible = False
		End If

		' Stored as a string after formatting, so the next row can compare against it.
		prevHojoKamokuCode = NullReplace.NStr(Me.Fields("KamokuCode").Value)
	End Sub

	''' <summary>
	''' 【機能説明】
	''' レポート終了時に行われる処理。
	''' </summary>
	''' <remarks>
	''' </remarks>
	''' <history>
	''' </history>
	Private Sub ZaiMsHojoKamokuOutputEditt_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
		customInfo = Nothing
	End Sub
End Class
