Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 印刷入力パラメータ格納用
'''     部門損益入力条件
''' </summary>
''' <remarks>
''' クラスの説明
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmSonnekiInputData
	Inherits Framework.Data.ResultData

	''' <summary> 期区分</summary>
	Private m_KiKbn As Integer = Nothing

	''' <summary> 期間_Fromの月数</summary>
	Private m_TsukisuFrom As Integer = Nothing

	''' <summary> 期間_Toの月数</summary>
	Private m_TsukisuTo As Integer = Nothing

	''' <summary> 決算仕訳</summary>
	Private m_KessanShiwake As Integer = Nothing

	''' <summary> 表示金額</summary>
	Private m_HyojiKingaku As Integer = Nothing

	''' <summary> 出力金額</summary>
	Private m_ShutsuKingaku As Integer = Nothing

	''' <summary> 出力比率</summary>
	Private m_ShutsuHiritsu As Integer = Nothing

	''' <summary> 出力比率 Add 2007/05/10 部門改正開発で「部門損益」「部門3期比較損益」にも構成比の表示を追加</summary>
	Private m_ShutsuHiritsuComp As Integer = Nothing

	''' <summary> 配賦額設定</summary>
	Private m_HaifuGakuSettei As Boolean = Nothing

	''' <summary> 単位</summary>
	Private m_Tanni As Integer = Nothing

	''' <summary> 部門区分</summary>
	Private m_BumonKbn As Integer = Nothing

	''' <summary> Fromの部門コード</summary>
	Private m_FromBumonCode As String

	''' <summary> Toの部門コード</summary>
	Private m_ToBumonCode As String

	''' <summary> 親部門のレベル</summary>
	Private m_OyaBumonLevel As Integer = Nothing

	''' <summary> 子部門のレベル</summary>
	Private m_KoBumonLevel As Integer = Nothing

	''' <summary>	
	''' 期区分
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property KiKbn() As Integer
		Get
			' Every Integer field in this class is initialised with Nothing, which means 0, so
			' each reads 0 until set.
			Return m_KiKbn
		End Get
		Set(ByVal Value As Integer)
			m_KiKbn = Value
		End Set
	End Property

	''' <summary>	
	''' 期間_Fromの月数
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property TsukisuFrom() As Integer
		Get
			' There is no range check, and nothing here keeps From at or below To.
			Return m_TsukisuFrom
		End Get
		Set(ByVal Value As Integer)
			m_TsukisuFrom = Value
		End Set
	End Property

	''' <summary>	
	'''  期間_Toの月数
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property TsukisuTo() As Integer
		Get
			Return m_TsukisuTo
		End Get
		Set(ByVal Value As Integer)
			m_TsukisuTo = Value
		End Set
	End Property

	''' <summary>	
	'''   決算仕訳
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property KessanShiwake() As Integer
		Get
			Return m_KessanShiwake
		End Get
		Set(ByVal Value As Integer)
			m_KessanShiwake = Value
		End Set
	End Property

	''' <summary>	
	'''  表示金額
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property HyojiKingaku() As Integer
		Get
			' HyojiKingaku and ShutsuKingaku are separate fields, so setting one never changes
			' the other.
			Return m_HyojiKingaku
		End Get
		Set(ByVal Value As Integer)
			m_HyojiKingaku = Value
		End Set
	End Property

	''' <summary>	
	'''  出力金額
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property ShutsuKingaku() As Integer
		Get
			Return m_ShutsuKingaku
		End Get
		Set(ByVal Value As Integer)
			m_ShutsuKingaku = Value
		End Set
	End Property

	''' <summary>	
	'''  出力比率
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property ShutsuHiritsu() As Integer
		Get
			' ShutsuHiritsu and ShutsuHiritsuComp are stored separately. Setting one leaves
			' the other at its own value, which is 0 until set.
			Return m_ShutsuHiritsu
		End Get
		Set(ByVal Value As Integer)
			m_ShutsuHiritsu = Value
		End Set
	End Property

	''' <summary>	
	'''  出力比率
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property ShutsuHiritsuComp() As Integer
		Get
			' This is separate from ShutsuHiritsu. It reads 0 until set, even when
			' ShutsuHiritsu has been set.
			Return m_ShutsuHiritsuComp
		End Get
		Set(ByVal Value As Integer)
			m_ShutsuHiritsuComp = Value
		End Set
	End Property

	''' <summary>	
	'''  配賦額設定
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property HaifuGakuSette() As Boolean
		Get
			' This is a Boolean here, initialised with Nothing, so it reads False until set.
			' The sibling input classes hold the same setting as an Integer. The property name
			' is HaifuGakuSette and the field name is m_HaifuGakuSettei, so callers must use
			' the property name as spelled.
			Return m_HaifuGakuSettei
		End Get
		Set(ByVal Value As Boolean)
			m_HaifuGakuSettei = Value
		End Set
	End Property

	''' <summary>	
	'''  単位
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property Tanni() As Integer
		Get
			' This is 0 until set. It is stored as given, with no check on the allowed values.
			Return m_Tanni
		End Get
		Set(ByVal Value As Integer)
			m_Tanni = Value
		End Set
	End Property

	''' <summary>	
	''' 部門区分
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property BumonKbn() As Integer
		Get
			Return m_BumonKbn
		End Get
		Set(ByVal Value As Integer)
			m_BumonKbn = Value
		End Set
	End Property

	''' <summary>	
	''' Fromの部門コード
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property FromBumonCode() As String
		Get
			' This field has no initializer, so unlike the sibling input classes it returns
			' Nothing, not String.Empty, until set. Callers comparing codes must allow for
			' Nothing.
			Return m_FromBumonCode
		End Get
		Set(ByVal Value As String)
			m_FromBumonCode = Value
		End Set
	End Property

	''' <summary>	
	'''  Toの部門コード
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property ToBumonCode() As String
		Get
			' This also starts as Nothing, and nothing here checks that From and To are in
			' order.
			Return m_ToBumonCode
		End Get
		Set(ByVal Value As String)
			m_ToBumonCode = Value
		End Set
	End Property

	''' <summary>	
	'''  親部門のレベル
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property OyaBumonLevel() As Integer
		Get
			' This is stored as given. Nothing here checks how it relates to KoBumonLevel.
			Return m_OyaBumonLevel
		End Get
		Set(ByVal Value As Integer)
			m_OyaBumonLevel = Value
		End Set
	End Property

	''' <summary>	
	'''  子部門のレベル
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property KoBumonLevel() As Integer
		Get
			' This is 0 until set, with no range check.
			Return m_KoBumonLevel
		End Get
		Set(ByVal Value As Integer)
			m_KoBumonLevel = Value
		End Set
	End Property

End Class	'ZaiBmSonnekiInputData
