' Carries a set of instruction values as independent properties: integer month bounds and KiKbn,
' four Boolean switches, string codes for TanniKbn and BumonHanniKbn, and a
' BumonCodeFrom/BumonCodeTo pair. No constructor is declared, so the implicit one leaves the
' integers at 0, the Booleans False and the strings Nothing until a caller fills them.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 【ZaiBmYosanKanriShijiData】
''' 機能：予算管理指示ResultData
''' 備考：
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmYosanKanriShijiData
	Inherits ResultData
	'変数
	Private m_KiKbn As Integer
	''' <summary>
	''' Nothing keeps TsukisuFrom at or below TsukisuTo; a caller that needs a valid span must check
	''' the order itself.
	''' </summary>
	Private m_TsukisuFrom As Integer
	Private m_TsukisuTo As Integer
	Private m_KessanShiwakeKbn As Boolean
	''' <summary>
	''' TanniKbn and BumonHanniKbn are held as strings while KiKbn is an Integer, so readers compare
	''' the first two with string values.
	''' </summary>
	Private m_TanniKbn As String
	Private m_HaifuKbn As Boolean
	Private m_SonnekiOutputKbn As Boolean
	Private m_SeizoOutputKbn As Boolean
	Private m_BumonHanniKbn As String
	''' <summary>
	''' The code bounds are strings, so any range test on them depends on how the reader compares
	''' strings; the setters store Nothing or empty values unchanged.
	''' </summary>
	Private m_BumonCodeFrom As String
	Private m_BumonCodeTo As String


	Public Property KiKbn As Integer
		Get
			Return (m_KiKbn)
		End Get
		Set(value As Integer)
			m_KiKbn = value
		End Set
	End Property
	Public Property TsukisuFrom As Integer
		Get
			Return (m_TsukisuFrom)
		End Get
		Set(value As Integer)
			m_TsukisuFrom = value
		End Set
	End Property
	Public Property TsukisuTo As Integer
		Get
			Return (m_TsukisuTo)
		End Get
		Set(value As Integer)
			m_TsukisuTo = value
		End Set
	End Property
	Public Property KessanShiwakeKbn As Boolean
		Get
			Return (m_KessanShiwakeKbn)
		End Get
		Set(value As Boolean)
			m_KessanShiwakeKbn = value
		End Set
	End Property
	Public Property TanniKbn As String
		Get
			Return (m_TanniKbn)
		End Get
		Set(value As String)
			m_TanniKbn = value
		End Set
	End Property
	Public Property HaifuKbn As Boolean
		Get
			Return (m_HaifuKbn)
		End Get
		Set(value As Boolean)
			m_HaifuKbn = value
		End Set
	End Property
	Public Property SonnekiOutputKbn As Boolean
		Get
			Return (m_SonnekiOutputKbn)
		End Get
		Set(value As Boolean)
			m_SonnekiOutputKbn = value
		End Set
	End Property
	Public Property SeizoOutputKbn As Boolean
		Get
			Return (m_SeizoOutputKbn)
		End Get
		Set(value As Boolean)
			m_SeizoOutputKbn = value
		End Set
	End Property
	Public Property BumonHanniKbn As String
		Get
			Return (m_BumonHanniKbn)
		End Get
		Set(value As String)
			m_BumonHanniKbn = value
		End Set
	End Property
	Public Property BumonCodeFrom As String
		Get
			Return (m_BumonCodeFrom)
		End Get
		Set(value As String)
			m_BumonCodeFrom = value
		End Set
	End Property
	Public Property BumonCodeTo As String
		Get
			Return (m_BumonCodeTo)
		End Get
		Set(value As String)
			m_BumonCodeTo = value
		End Set
	End Property


End Class
