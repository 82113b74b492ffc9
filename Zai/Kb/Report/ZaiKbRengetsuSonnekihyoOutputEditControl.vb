' Prints every period in the result data: for each header index it stores the index in
' info.Customize's data, then runs the Eigyo and/or Seizo edit classes on the same report engine,
' as chosen by flags in the first output style row.
Imports System
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' 月次損益計算表(営業運転資金比率)出力編集機能群
''' </summary>
<ClassVersionAttribute("1.0.2")> _
Public Class ZaiKbRengetsuSonnekihyoOutputEditControl
	Inherits ZaiFwEditBase

	Private Const ClassName As String = "ZaiKbRengetsuSonnekihyoOutputEditControl" 'クラス名
	Private customInfo As ZaiKbRengetsuSonnekihyoOutputResultData 'データ格納プロパティ


	''' <summary>
	''' 出力編集処理
	''' </summary>
	''' <param name="Report">EngineBase</param>
	''' <param name="info">OutputInfoItem</param>
	''' <remarks></remarks>
	Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
		' The loop bound comes from the header array alone, and the Eigyo edit reads the detail
		' array at the same index.
		customInfo = info.Customize

		'機関決算データをすぺて出力するためのループ処理
		For hairetsunum As Integer = 0 To customInfo.ZaiRengetsuSonnekihyoHeaderDs.Length - 1
			' Set before each edit because the edit classes read the index back from
			' info.Customize.
			customInfo.HairetsuNumber = hairetsunum

			'営業帳簿用データの出力
			If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).KbRengetsuSonnekiEigyoOutput Then
				' A new edit instance is created for each index and each flag. Either form, both
				' or neither may print per period.
				Dim editEigyo As New ZaiKbRengetsuSonnekihyoEigyoOutputEdit
				' The new edit runs with this control's UserContext.
				editEigyo.UserContext = Me.UserContext
				editEigyo.OutputEdit(Report, info)
			End If

			'製造用データ出力
			If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).KbRengetsuSonnekiSeizoOutput Then
				Dim editSeizo As New ZaiKbRengetsuSonnekihyoSeizoOutputEdit
				' The manufacturing edit receives the same UserContext and the same info,
				' including the index set above.
				editSeizo.UserContext = Me.UserContext
				editSeizo.OutputEdit(Report, info)
			End If


		Next

	End Sub
End Class
