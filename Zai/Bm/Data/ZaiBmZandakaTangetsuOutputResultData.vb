' Carries the result of a Tangetsu output step: a flag, a Chohyo number, an output style object
' and one Tangetsu header and one meisai object, each through a plain property with no checks.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 【ZaiBmZandakaTangetsuOutputResultData】
''' 機能：連結拠点別残高情報出力ResultData
''' 備考：
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmZandakaTangetsuOutputResultData
	Inherits ResultData

	Private m_OutputDataFlg As Boolean
	Private m_OutputStyleDs As New ZaiOutputStyleData
	''' <summary>
	''' New Integer gives 0, identical to an uninitialized Integer field, so ChohyoNumber reads 0
	''' until a caller sets it.
	''' </summary>
	Private m_ChohyoNumber As New Integer
	''' <summary>
	''' Both record objects exist from construction, so reads return an instance unless a setter
	''' stores Nothing; assigning a new one drops the old reference without disposing it.
	''' </summary>
	Private m_BumonZandakaTangetsuHeaderDs As New CZaiBumonZandakaTangetsuHeaderData
	Private m_BumonZandakaTangetsuMeisaiDs As New CZaiBumonZandakaTangetsuMeisaiData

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
	Public Property BumonZandakaTangetsuHeaderDs() As CZaiBumonZandakaTangetsuHeaderData
		Get
			Return m_BumonZandakaTangetsuHeaderDs
		End Get
		Set(ByVal value As CZaiBumonZandakaTangetsuHeaderData)
			m_BumonZandakaTangetsuHeaderDs = value
		End Set
	End Property
	Public Property BumonZandakaTangetsuMeisaiDs() As CZaiBumonZandakaTangetsuMeisaiData
		Get
			Return m_BumonZandakaTangetsuMeisaiDs
		End Get
		Set(ByVal value As CZaiBumonZandakaTangetsuMeisaiData)
			m_BumonZandakaTangetsuMeisaiDs = value
		End Set
	End Property
End Class
