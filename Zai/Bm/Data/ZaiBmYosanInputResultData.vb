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
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiBmYosanInputResultData
	Inherits Framework.Data.ResultData

	' 勘定科目マスタクラスのインスタンス化
	Private m_ZaiKanjoKamokuData As ZaiKanjoKamokuData = New ZaiKanjoKamokuData
	' 部門別予算のインスタンス化
	Private m_ZaiBumonYosanData As ZaiBumonYosanData = New ZaiBumonYosanData
	' 勘定科目名称情報のインスタンス化
	Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData = New ZaiKbnNameInfoData
	' 部門情報
	Private m_CmmZaiKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData

	''' <summary>	
	''' 勘定科目マスタデータクラス
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property KanjoKamokuData() As ZaiKanjoKamokuData
		Get
			' This is created with the instance. Replacing it through the setter leaves the
			' earlier object undisposed.
			Return m_ZaiKanjoKamokuData
		End Get
		Set(ByVal Value As ZaiKanjoKamokuData)
			m_ZaiKanjoKamokuData = Value
		End Set
	End Property

	''' <summary>	
	'''  部門別予算データクラス
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property BumonYosanData() As ZaiBumonYosanData
		Get
			Return m_ZaiBumonYosanData
		End Get
		Set(ByVal Value As ZaiBumonYosanData)
			m_ZaiBumonYosanData = Value
		End Set
	End Property

	''' <summary>	
	''' 	 名称情報データクラス
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property KbnNameInfoData() As ZaiKbnNameInfoData
		Get
			Return m_ZaiKbnNameInfoData
		End Get
		Set(ByVal Value As ZaiKbnNameInfoData)
			m_ZaiKbnNameInfoData = Value
		End Set
	End Property

	''' <summary>	
	'''  部門情報データクラス
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property BumonInfoData() As CmmZaiKomonsakiBumonInfoData
		Get
			Return m_CmmZaiKomonsakiBumonInfoData
		End Get
		Set(ByVal Value As CmmZaiKomonsakiBumonInfoData)
			' Unlike the three objects above, this one is not created with the instance, so it
			' is Nothing until set.
			m_CmmZaiKomonsakiBumonInfoData = Value
		End Set
	End Property

	''' <summary>
	''' データの参照がないので開放する
	''' </summary>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Sub Dispose()
		' This disposes whatever each field holds at the time of the call. Objects replaced
		' earlier through the setters are not disposed here.
		m_ZaiKanjoKamokuData.Dispose()
		m_ZaiBumonYosanData.Dispose()
		m_ZaiKbnNameInfoData.Dispose()
		' BumonInfoData must be set before Dispose runs, because this field starts as Nothing
		' and is called without a check. If an earlier call throws, this one is not reached.
		m_CmmZaiKomonsakiBumonInfoData.Dispose()
	End Sub
End Class	'ZaiBmYosanInputResultData
