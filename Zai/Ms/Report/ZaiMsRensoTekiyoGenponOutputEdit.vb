' Prints a report of associative descriptions (連想摘要) grouped by account code, using the
' ActiveReports section-report events. ReportStart takes the customization data from OutputInfo,
' binds the report to its C_ZaiRensoTekiyoOutput table and resets the per-group counters.
' DataInitialize maps the controls to columns, and Detail_Format counts each account's rows so
' that Line4 appears only under the last row of a group. ReportEnd drops the customization
' reference.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

<ClassVersion("1.3.0")>
Public Class ZaiMsRensoTekiyoGenponOutputEdit
	Inherits Framework.Report.Engine.AREditBase

#Region "ClassField"
	''' <summary>
	''' Set by the cast in MyReportStart and cleared in MyReportEnd, so it is only valid while the
	''' report runs.
	''' </summary>
	Private customInfoData As ZaiMsRensoTekiyoGenponOutputResultData

	'明細数
	Private detailCount As System.Int32
	'出力済み明細数
	Private outputCount As System.Int32

	'明細数を取ってくる科目コード
	Private prevRensoKamokuCode As System.Int32


	''' <summary>
	''' Same dataset that feeds DataSource; Detail_Format queries its table to count rows per
	''' account code.
	''' </summary>
	Private outputData As CZaiRensoTekiyoOutputData
#End Region

#Region "New"

	''' <summary>コンストラクタ</summary>
	''' <remarks></remarks>
	Public Sub New()
		Me.InitializeComponent()

	End Sub
#End Region

#Region "MyReportStart"
	''' <summary>
	''' レポートが開始された時に発生するイベント
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub MyReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

		' DirectCast throws if Customize holds a different type, so the caller must supply
		' ZaiMsRensoTekiyoGenponOutputResultData.
		Me.customInfoData = DirectCast(Me.OutputInfo.Customize, ZaiMsRensoTekiyoGenponOutputResultData)

		'DataSource にデータセットをセットする。
		Me.outputData = Me.customInfoData.RensoTekiyoOutputDs

		Me.DataSource = Me.customInfoData.RensoTekiyoOutputDs.C_ZaiRensoTekiyoOutput

		Me.KamokuTaikeiID.Text = Me.customInfoData.KamokuTaikeiDisplayNumber.ToString
		Me.KamokuTaikeiName.Text = Me.customInfoData.KamokuTaikeiName
		'JustifyField の各値を設定 
		Me.JustifyFieldCount = 1

		Me.JustifyLength = 16

		Me.JustifyFieldInit(Me.GroupHeader1)

		'累計の初期化
		Me.Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		' With SummaryRunning.All and PageCount, the page summary counts pages over the whole
		' report.
		Me.Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount

		'各項目の初期化
		Me.detailCount = 0
		Me.outputCount = 0
		' Zero stands for "no previous account", so the first detail row compares against it.
		Me.prevRensoKamokuCode = 0
	End Sub
#End Region

#Region "MyDataInitialize"
	Private Sub MyDataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
		'グループヘッダーの設定
		Me.GroupHeader1.DataField = "KamokuCode"

		Me.KamokuCode.DataField = "KamokuCode"
		Me.KamokuName.DataField = "HyojiName"


		Me.RensoTekiyoNumber.DataField = "RensoTekiyoNumber"
		Me.Tekiyo.DataField = "Tekiyo"
		Me.Furigana.DataField = "Furigana"
		Me.KazeiKbn.DataField = "KazeiKbn"
		Me.ZeiRituKbnName.DataField = "ZeiRituKbn"
		Me.InputKbnName.DataField = "InputKbnName"
		Me.SeikyuKbnName.DataField = "SeikyuKbnName"
	End Sub
#End Region

#Region "GroupHeader1_Format"
	Private Sub MyGroupHeaderFormat(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

	End Sub
#End Region

#Region "Detail_Format"
	''' <summary>
	''' 明細欄のFormatイベント
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

		'前レコードの科目コードと現在レコードの科目コードと比較し違っていたら
		If Me.prevRensoKamokuCode <> NullReplace.NInt(Me.Fields("KamokuCode").Value) Then
			'再度, 現在レコードの科目に対する連想摘要を取得
			Me.detailCount = Me.outputData.C_ZaiRensoTekiyoOutput.Select("KamokuCode = " & NullReplace.NInt(Me.Fields("KamokuCode").Value)).Length
			'現在の出力行数を初期化
			Me.outputCount = 0
		End If

		' On an account change the block above sets detailCount with DataTable.Select and restarts
		' outputCount, so this makes outputCount the row's position within its account.
		Me.outputCount += 1

		' For an account with 3 rows, outputCount goes 1, 2, 3 and only the third row shows Line4.
		' A count of zero also shows it.
		If Me.detailCount = 0 OrElse Me.detailCount = Me.outputCount Then
			Me.Line4.Visible = True
		Else
			Me.Line4.Visible = False
		End If
		'科目コードを格納
		Me.prevRensoKamokuCode = NullReplace.NInt(Me.Fields("KamokuCode").Value)
       End Sub

#End Region

#Region "MyReportEnd"
       ''' <summary>
       ''' レポートが閉じられたときに発生する
       ''' </summary>
       ''' <param name="sender">イベントの発生源</param>
       ''' <param name="e">イベントオブジェクト</param>
       ''' <remarks></remarks>
       Private Sub MyReportEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd

           ' Released after output so the report instance does not keep the customization data
           ' alive.
           Me.customInfoData = Nothing
       End Sub
#End Region

   End Class
