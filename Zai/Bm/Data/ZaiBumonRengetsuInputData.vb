' Holds the input values for a Rengetsu step as thirteen independent properties: eleven Integer
' settings and a pair of String codes for the range bounds. No constructor is declared, so the
' implicit one leaves every Integer at 0 and both strings Nothing until a caller assigns them.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 【ZaiBumonRengetsuInputData】
''' 機能：拠点別連結予算情報入力ResultData
''' 備考：
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBumonRengetsuInputData
	Inherits ResultData

	'変数
	Private m_TsukisuFrom As Integer									' 月数(from)
	''' <summary>
	''' No check keeps TsukisuFrom at or below TsukisuTo or limits either to a month count; callers
	''' validate the pair themselves.
	''' </summary>
	Private m_TsukisuTo As Integer										' 月数(to)
	''' <summary>
	''' Settings such as KessanShiwake, Tanni and YoushiShurui are stored as Integer codes with no
	''' range checks, so any value a caller sets, including 0, is kept as-is.
	''' </summary>
	Private m_KessanShiwake As Integer									' 決算仕訳
	Private m_ShutsuKingaku As Integer									' 出金額
	Private m_HyojiKingaku As Integer									' 表示金額
	Private m_Tanni As Integer											' 単位
	Private m_YoushiShurui As Integer									' 用紙種類
	Private m_SonnekiKeisan As Integer									' 損益計算
	Private m_SeizoGenka As Integer										' 製造原価
	Private m_HaifuGakuSettei As Integer								' 配賦額設定
	Private m_BumonKbn As Integer										' 拠点区分
	''' <summary>
	''' The bounds are strings, so a range test on them follows the reader's string comparison; for
	''' example "10" sorts before "9" under ordinal comparison.
	''' </summary>
	Private m_FromBumonCode As String									' 拠点番号(from)
	Private m_ToBumonCode As String										' 拠点番号(to)
	''' <summary>
	''' Each property is a plain get and set over its field, with no validation or change
	''' notification.
	''' </summary>
	Public Property TsukisuFrom() As Integer
		Get
			Return m_TsukisuFrom
		End Get
		Set(ByVal Value As Integer)
			m_TsukisuFrom = Value
		End Set
	End Property
	Public Property TsukisuTo() As Integer
		Get
			Return m_TsukisuTo
		End Get
		Set(ByVal Value As Integer)
			m_TsukisuTo = Value
		End Set
	End Property
	Public Property KessanShiwake() As Integer
		Get
			Return m_KessanShiwake
		End Get
		Set(ByVal Value As Integer)
			m_KessanShiwake = Value
		End Set
	End Property
	Public Property ShutsuKingaku() As Integer
		Get
			Return m_ShutsuKingaku
		End Get
		Set(ByVal Value As Integer)
			m_ShutsuKingaku = Value
		End Set
	End Property
	Public Property HyojiKingaku() As Integer
		Get
			Return m_HyojiKingaku
		End Get
		Set(ByVal Value As Integer)
			m_HyojiKingaku = Value
		End Set
	End Property
	Public Property Tanni() As Integer
		Get
			Return m_Tanni
		End Get
		Set(ByVal Value As Integer)
			m_Tanni = Value
		End Set
	End Property
	Public Property YoushiShurui() As Integer
		Get
			Return m_YoushiShurui
		End Get
		Set(ByVal Value As Integer)
			m_YoushiShurui = Value
		End Set
	End Property
	Public Property SonnekiKeisan() As Integer
		Get
			Return m_SonnekiKeisan
		End Get
		Set(ByVal Value As Integer)
			m_SonnekiKeisan = Value
		End Set
	End Property
	Public Property SeizoGenka() As Integer
		Get
			Return m_SeizoGenka
		End Get
		Set(ByVal Value As Integer)
			m_SeizoGenka = Value
		End Set
	End Property
	Public Property HaifuGakuSettei() As Integer
		Get
			Return m_HaifuGakuSettei
		End Get
		Set(ByVal Value As Integer)
			m_HaifuGakuSettei = Value
		End Set
	End Property
	Public Property BumonKbn() As Integer
		Get
			Return m_BumonKbn
		End Get
		Set(ByVal Value As Integer)
			m_BumonKbn = Value
		End Set
	End Property
	Public Property FromBumonCode() As String
		Get
			Return m_FromBumonCode
		End Get
		Set(ByVal Value As String)
			m_FromBumonCode = Value
		End Set
	End Property
	Public Property ToBumonCode() As String
		Get
			Return m_ToBumonCode
		End Get
		Set(ByVal Value As String)
			m_ToBumonCode = Value
		End Set
	End Property

End Class
