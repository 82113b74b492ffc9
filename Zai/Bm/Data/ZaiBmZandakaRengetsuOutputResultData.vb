' Carries the result of a Rengetsu output step: a flag, a Chohyo number, an output style object
' and one Rengetsu header and one meisai object, each through a plain property with no checks.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 【ZaiBmZandakaRengetsuOutputResultData】
''' 機能：連結拠点別残高情報出力ResultData
''' 備考：
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmZandakaRengetsuOutputResultData
	Inherits ResultData

	Private m_OutputDataFlg As Boolean
	Private m_OutputStyleDs As New ZaiOutputStyleData
	''' <summary>
	''' New Integer yields 0, the same value a plain Integer field starts with, so ChohyoNumber
	''' reads 0 until set.
	''' </summary>
	Private m_ChohyoNumber As New Integer
	''' <summary>
	''' Header and meisai objects are built at construction, so their getters are non-Nothing unless
	''' a setter stores Nothing; setting swaps the reference without disposing the old object.
	''' </summary>
	Private m_BumonZandakaRengetsuHeaderDs As New CZaiBumonZandakaRengetsuHeaderData
	Private m_BumonZandakaRengetsuMeisaiDs As New CZaiBumonZandakaRengetsuMeisaiData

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
	Public Property BumonZandakaRengetsuHeaderDs() As CZaiBumonZandakaRengetsuHeaderData
		Get
			Return m_BumonZandakaRengetsuHeaderDs
		End Get
		Set(ByVal value As CZaiBumonZandakaRengetsuHeaderData)
			m_BumonZandakaRengetsuHeaderDs = value
		End Set
	End Property
	Public Property BumonZandakaRengetsuMeisaiDs() As CZaiBumonZandakaRengetsuMeisaiData
		Get
			Return m_BumonZandakaRengetsuMeisaiDs
		End Get
		Set(ByVal value As CZaiBumonZandakaRengetsuMeisaiData)
			m_BumonZandakaRengetsuMeisaiDs = value
		End Set
	End Property
End Class
