' On report start, adds one ZaiGtNikiHikakuTaishakuOutputEdit document for each non-empty detail
' dataset, stamping the shared customize data with that dataset's index before each add.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Gt.Data

<ClassVersion("1.5.0")> _
Public Class ZaiGtNikiHikakuTaishakuOutputEditControl
	Inherits AREditControllerBase

	Private customInfo As ZaiGtNikiHikakuTaishakuOutputResultData

	''' <summary>レポートの実行準備に発生します</summary>
	Private Sub ZaiGtNikiHikakuTaishakuOutputEditControl_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
		'customInfo参照準備
		customInfo = Me.OutputInfo.Customize

		'レポート列（0:1列目、1:2列目、2:3列目、3:4列目）作成
		For hairetsu As Integer = 0 To customInfo.TaishakuOutputMeisaiDs.Length - 1
			' Empty datasets are skipped, so with only datasets 0 and 2 filled, two documents are
			' added, for indexes 0 and 2.
			If customInfo.TaishakuOutputMeisaiDs(hairetsu).C_ZaiNikiHikakuTaishakuOutputMeisai.Count > 0 Then
				Dim arEdit As ZaiGtNikiHikakuTaishakuOutputEdit

				customInfo.HairetsuNumber = hairetsu
				Me.OutputInfo.Customize = customInfo
				arEdit = New ZaiGtNikiHikakuTaishakuOutputEdit
				AddDocument(arEdit, Me.OutputInfo)
			End If
		Next

	End Sub

End Class
