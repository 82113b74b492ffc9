' Carries the result of an output step: a flag, a Chohyo number, an output style object and one
' header and one meisai object, each exposed through a plain property with no checks.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 【ZaiBmYosanOutputResultData】
''' 機能：部門別残高情報出力ResultData
''' 備考：
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmYosanOutputResultData
	Inherits ResultData

	Private m_OutputDataFlg As Boolean
	''' <summary>
	''' The three object fields are created with New at construction, so their getters return a live
	''' instance rather than Nothing unless a setter later stores Nothing.
	''' </summary>
	Private m_OutputStyleDs As New ZaiOutputStyleData
	Private m_ChohyoNumber As Integer
	Private m_BumonYosanHeaderDs As New CZaiBumonYosanHeaderData
	Private m_BumonYosanMeisaiDs As New CZaiBumonYosanMeisaiData

	Public Sub New()
	End Sub

	Public Property OutputDataFlg As Boolean
		Get
			Return m_OutputDataFlg
		End Get
		Set(ByVal value As Boolean)
			Me.m_OutputDataFlg = value
		End Set
	End Property
	Public Property OutputStyleDs() As ZaiOutputStyleData
		Get
			Return m_OutputStyleDs
		End Get
		Set(ByVal value As ZaiOutputStyleData)
			Me.m_OutputStyleDs = value
		End Set
	End Property
	Public Property ChohyoNumber As Integer
		Get
			Return m_ChohyoNumber
		End Get
		Set(ByVal value As Integer)
			m_ChohyoNumber = value
		End Set
	End Property
	Public Property BumonYosanHeaderDs() As CZaiBumonYosanHeaderData
		Get
			Return m_BumonYosanHeaderDs
		End Get
		Set(ByVal value As CZaiBumonYosanHeaderData)
			' Setting replaces the reference only; the previous instance is neither disposed nor
			' copied here.
			m_BumonYosanHeaderDs = value
		End Set
	End Property
	Public Property BumonYosanMeisaiDs() As CZaiBumonYosanMeisaiData
		Get
			Return m_BumonYosanMeisaiDs
		End Get
		Set(ByVal value As CZaiBumonYosanMeisaiData)
			m_BumonYosanMeisaiDs = value
		End Set
	End Property
End Class
