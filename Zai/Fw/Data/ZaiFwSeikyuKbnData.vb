' Describes one 請求区分 with auto-implemented properties: code, control number, names, 略称, a 管理区分
' defaulting to "0", 備考, a date bound, hidden master-side values and a From/To date range.
Imports System.Xml.Serialization

Public Class ZaiFwSeikyuKbnData

	Public Property SeikyuKbn() As String = String.Empty
	Public Property Code() As Integer
	Public Property ControlNo() As Integer
	Public Property HyojiName() As String = String.Empty
	Public Property Name() As String = String.Empty

	''' <summary>
	''' 略称
	''' </summary>
	Public Property Ryakusho() As String = String.Empty

	''' <summary>
	''' 管理区分
	''' </summary>
	Public Property ControlKbn() As String = "0"

	''' <summary>
	''' 備考
	''' </summary>
	Public Property Remarks() As String = String.Empty

	''' <summary>
	''' Starts at DateTime.MaxValue, while FromDate and ToDate start at DateTime.MinValue, the
	''' default for a Date.
	''' </summary>
	Public Property UseOutSide() As DateTime = DateTime.MaxValue

	''' <summary>
	''' 原本・マスタ関連の隠しデータ
	''' </summary>
	Public Property IsMasterHide() As Boolean = False
	Public Property MasterHyojiName() As String = String.Empty
	Public Property MasterName() As String = String.Empty
	Public Property MasterRyakusho() As String = String.Empty

	Public Property FromDate() As DateTime
	Public Property ToDate() As DateTime

End Class
