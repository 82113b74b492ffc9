' Holds the department profit-and-loss output result: a data-present flag, the output style,
' header and detail arrays, the output amount setting and an array count. Each is exposed through
' a plain get/set property.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 印刷結果格納用
'''     部門損益用
''' </summary>
''' <remarks>
''' クラスの説明
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmSonnekiOutputResultData
	Inherits Framework.Data.ResultData

	Private m_OutputDataFlg As Boolean
	''' <summary>
	''' Unlike the arrays, the style object is created up front, so OutputStyleDs returns an
	''' instance even if it was never assigned; setting it to Nothing removes that guarantee.
	''' </summary>
	Private m_OutputStyleDs As ZaiOutputStyleData = New ZaiOutputStyleData
	''' <summary>
	''' The header and detail arrays start as Nothing and are stored by reference, so the caller's
	''' own array is the one read back.
	''' </summary>
	Private m_SonnekiOutputHeaderDs As CZaiBumonSonnekiOutputHeaderData()
	Private m_SonnekiOutputMeisaiDs As CZaiBumonSonnekiOutputMeisaiData()
	Private m_ShutsuKingaku As Integer
	''' <summary>
	''' Not tied to the arrays' lengths; it defaults to 0 and is whatever the caller last assigned.
	''' </summary>
	Private m_HairetsuNumber As Integer

	Public Property OutputDataFlg() As Boolean
		Get
			Return m_OutputDataFlg
		End Get
		Set(ByVal value As Boolean)
			m_OutputDataFlg = value
		End Set
	End Property

	Public Property OutputStyleDs() As ZaiOutputStyleData
		Get
			Return m_OutputStyleDs
		End Get
		Set(ByVal value As ZaiOutputStyleData)
			m_OutputStyleDs = value
		End Set
	End Property

	Public Property SonnekiOutputHeaderDs() As CZaiBumonSonnekiOutputHeaderData()
		Get
			Return m_SonnekiOutputHeaderDs
		End Get
		Set(ByVal value As CZaiBumonSonnekiOutputHeaderData())
			m_SonnekiOutputHeaderDs = value
		End Set
	End Property

	Public Property SonnekiOutputMeisaiDs() As CZaiBumonSonnekiOutputMeisaiData()
		Get
			Return m_SonnekiOutputMeisaiDs
		End Get
		Set(ByVal value As CZaiBumonSonnekiOutputMeisaiData())
			m_SonnekiOutputMeisaiDs = value
		End Set
	End Property

	Public Property ShutsuKingaku() As Integer
		Get
			Return m_ShutsuKingaku
		End Get
		Set(ByVal value As Integer)
			m_ShutsuKingaku = value
		End Set
	End Property

	Public Property HairetsuNumber() As Integer
		Get
			Return m_HairetsuNumber
		End Get
		Set(ByVal value As Integer)
			m_HairetsuNumber = value
		End Set
	End Property

End Class	'ZaiBmSonnekiOutputResultData
