Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 印刷入力パラメータ格納用
'''     部門人件費・面積比較表用
''' </summary>
''' <remarks>
''' 
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("1.3.0")> _
Public Class ZaiBmNinzuMensekiInputResultData
	Inherits Framework.Data.ResultData

	''' <summary>
	''' All three fields start as Nothing. The properties store whatever is assigned, with no
	''' check.
	''' </summary>
	Private m_CmmZaiKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData
	Private m_ZaiBumonNinzuMensekiData As ZaiBumonNinzuMensekiData
	Private m_ZaiBasicInfoData As ZaiBasicInfoData

	''' <summary>
	''' 部門情報データ (指定の部門データを取得する)
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property BumonInfo() As CmmZaiKomonsakiBumonInfoData
		Get
			Return m_CmmZaiKomonsakiBumonInfoData
		End Get
		Set(ByVal Value As CmmZaiKomonsakiBumonInfoData)
			' Replacing the value does not dispose the one held before. Only Dispose below
			' does that, and only for what is held at that time.
			m_CmmZaiKomonsakiBumonInfoData = Value
		End Set
	End Property

	''' <summary>
	''' 部門人件費・面積比較データ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property BumonNinzuMensekiInfo() As ZaiBumonNinzuMensekiData
		Get
			Return m_ZaiBumonNinzuMensekiData
		End Get
		Set(ByVal Value As ZaiBumonNinzuMensekiData)
			m_ZaiBumonNinzuMensekiData = Value
		End Set
	End Property

	''' <summary>
	''' 財務基本情報データ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property BasicInfoData() As ZaiBasicInfoData
		Get
			Return m_ZaiBasicInfoData
		End Get
		Set(ByVal Value As ZaiBasicInfoData)
			m_ZaiBasicInfoData = Value
		End Set
	End Property

	''' <summary>
	''' Disposeメソッド
	''' </summary>
	''' <remarks>
	''' <strong>コードレビュー対応[1523]Dispose対応</strong>
	''' </remarks>
	''' <history>
	'''	2006/04/24 [1523]Dispose対応
	''' </history>
	Public Sub Dispose()
		' Each of the three properties must hold an object before this runs, because the
		' fields start as Nothing and are called without a check. If one call throws, the
		' calls after it are not reached.
		m_CmmZaiKomonsakiBumonInfoData.Dispose()
		m_ZaiBumonNinzuMensekiData.Dispose()
		m_ZaiBasicInfoData.Dispose()
	End Sub
End Class	'ZaiBmNinzuMensekiInputResultData
