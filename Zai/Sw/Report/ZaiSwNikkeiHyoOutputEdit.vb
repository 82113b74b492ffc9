' Builds a report that lists, for each account, the previous-day balance, the debit and credit
' amounts and the current-day balance. ReportStart takes the customized output data and binds its
' detail rows as the data source, and DataInitialize maps each detail control to its field. The
' page header reads dates from the same customized data, so ReportStart must have run first.
Imports GrapeCity.ActiveReports
Imports System.Drawing.Graphics
Imports DDCssLib
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Public Class ZaiSwNikkeiHyoOutputEdit
	Inherits ZaiFwAREditBase

	Private customInfo As ZaiSwNikkeiHyoOutputResultData

	Public Sub New()
		InitializeComponent()
	End Sub

	Private Sub ZaiSwNikkeiHyoOutputEdit_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
		' The guard applies the one-field, length-16 justify setup only while the count is still
		' zero.
		If JustifyFieldCount = 0 Then
			JustifyFieldCount = 1
			JustifyLength = 16

			JustifyFieldInit(Detail)
		End If

		customInfo = OutputInfo.Customize
		DataSource = customInfo.NikkeiHyoOutputMeisai.C_ZaiNikkeihyoOutputMeisai

	End Sub

	Private Sub ZaiSwNikkeiHyoOutputEdit_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
		KamokuName.DataField = "KamokuName"
		KamokuCode.DataField = "KamokuCode"
		ZenZandaka.DataField = "ZenjitsuZandaka"
		KariKingaku.DataField = "KariKingaku"
		KashiKingaku.DataField = "KashiKingaku"
		ToZandaka.DataField = "TojitsuZandaka"

	End Sub

	Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
		KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
		KomonsakiName.Value = UserContext.Komonsaki.Name
		TeishutsuGengo.Value = customInfo.DenpyoDateGGG
		TeishutsuNen.Value = ReplaceGannen(customInfo.DenpyoDateYY)
		TeishutsuTsuki.Value = customInfo.DenpyoDateMM
		TeishutsuHi.Value = customInfo.DenpyoDateDD
		Page.Value = PageNumber


		' Only the two balance fields get this format here; the debit and credit controls keep
		' their own.
		ZenZandaka.OutputFormat = GetOutputFormat("#,##0")
		ToZandaka.OutputFormat = GetOutputFormat("#,##0")

	End Sub

	Private Sub Detail_Format1(sender As Object, e As EventArgs) Handles Detail.Format
		MyBase.DetailFormat(sender, e)

		' Both half-width and full-width spaces are removed, so padding in the name isn't counted
		' in the justified width.
		KamokuName.Text = KamokuName.Text.Replace(" ", String.Empty).Replace("　", String.Empty)
		JustifyFull(KamokuName, True, 5.0!, 0!, 0!)

	End Sub

End Class
