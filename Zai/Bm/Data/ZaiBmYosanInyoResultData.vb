Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 印刷入力パラメータ格納用
'''     部門予算一覧表出力用
''' </summary>
''' <remarks>
''' クラスの説明
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmYosanInyoResultData
	Inherits Framework.Data.ResultData

	' 勘定科目名称情報
	Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData
	' 財務基本情報データクラス
	Private m_ZaiBasicInfoData As ZaiBasicInfoData

	''' <summary>	
	''' 名称情報データクラス
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property ZaiKbnNameDs() As ZaiKbnNameInfoData
		Get
			' This is Nothing until set. The class creates neither object and has no Dispose
			' method.
			Return m_ZaiKbnNameInfoData
		End Get
		Set(ByVal Value As ZaiKbnNameInfoData)
			m_ZaiKbnNameInfoData = Value
		End Set
	End Property

	''' <summary>	
	''' 財務基本情報データクラス
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property ZaiBasicInfoDs() As ZaiBasicInfoData
		Get
			' This is Nothing until set. Values are stored as given, with no check.
			Return m_ZaiBasicInfoData
		End Get
		Set(ByVal Value As ZaiBasicInfoData)
			m_ZaiBasicInfoData = Value
		End Set
	End Property

End Class	'ZaiBmYosanInyoResultData
