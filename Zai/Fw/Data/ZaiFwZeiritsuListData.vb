' Carries one tax-rate entry as a ResultData subclass, where each value is read and written
' straight through its own private field with no checks or conversions. Nothing here fills the
' object or reads it, so callers decide which values are set.
Imports Jalnorex.Ixvorio.Framework.Data

''=========================================================================================
''　クラス名    ：ZaiFwZeiritsuListData
''　クラス概要  ：共通システム／税率リストデータクラス
''　備考　　　  ：データリーダーの内容をカプセル化する
''=========================================================================================
Public Class ZaiFwZeiritsuListData
	Inherits ResultData

	' データリーダーの項目に対応する変数
	Private m_ZeiritsuKbn As String			' 税率区分
	''' <summary>
	''' Decimal keeps the rate exact, free of binary floating-point rounding. A rate that is never
	''' assigned reads as 0.
	''' </summary>
	Private m_Zeiritsu As Decimal			' 税率
	''' <summary>
	''' String fields read as Nothing until assigned, so code that displays or compares them must
	''' allow for that.
	''' </summary>
	Private m_ZeiritsuName As String		' 税率名称
	''' <summary>税率区分</summary>
	Public Property ZeiritsuKbn() As String
		Get
			Return m_ZeiritsuKbn
		End Get
		Set(ByVal Value As String)
			m_ZeiritsuKbn = Value
		End Set
	End Property
	''' <summary>税率</summary>
	Public Property Zeiritsu() As Decimal
		Get
			Return m_Zeiritsu
		End Get
		Set(ByVal Value As Decimal)
			m_Zeiritsu = Value
		End Set
	End Property
	''' <summary>税率名称</summary>
	Public Property ZeiritsuName() As String
		Get
			Return m_ZeiritsuName
		End Get
		Set(ByVal Value As String)
			m_ZeiritsuName = Value
		End Set
	End Property

	'''<summary>税率入力NO</summary>
	Private _ZeiritsuInputNo As String
	''' <summary>
	''' Like the other string values, this returns Nothing until it is set.
	''' </summary>
	Public Property ZeiritsuInputNo() As String
		Get
			Return _ZeiritsuInputNo
		End Get
		Set(ByVal Value As String)
			_ZeiritsuInputNo = Value
		End Set
	End Property

	'''<summary>軽減税率対象区分</summary>
	Private _IsReducedTax As Boolean
	''' <summary>
	''' Each Boolean flag in this class is False until set, so an entry that is never filled in
	''' reads as not flagged.
	''' </summary>
	Public Property IsReducedTax() As Boolean
		Get
			Return _IsReducedTax
		End Get
		Set(ByVal Value As Boolean)
			_IsReducedTax = Value
		End Set
	End Property

	'''<summary>国税率</summary>
	Private _NationalTexRate As Decimal
	''' <summary>
	''' This is a second Decimal rate held apart from Zeiritsu, and it also reads as 0 when never
	''' assigned.
	''' </summary>
	Public Property NationalTexRate() As Decimal
		Get
			Return _NationalTexRate
		End Get
		Set(ByVal Value As Decimal)
			_NationalTexRate = Value
		End Set
	End Property

	'''<summary>表示区分</summary>
	Private _DisplayKbn As Boolean
	Public Property DisplayKbn() As Boolean
		Get
			Return _DisplayKbn
		End Get
		Set(ByVal Value As Boolean)
			_DisplayKbn = Value
		End Set
	End Property

	'''<summary>選択表示区分</summary>
	Private _SelectDisplayKbn As Boolean
	Public Property SelectDisplayKbn() As Boolean
		Get
			Return _SelectDisplayKbn
		End Get
		Set(ByVal Value As Boolean)
			_SelectDisplayKbn = Value
		End Set
	End Property

	'''<summary>消費税新税率区分</summary>
	Private _IsBeforeTermNewTax As Boolean
	Public Property IsBeforeTermNewTax() As Boolean
		Get
			Return _IsBeforeTermNewTax
		End Get
		Set(ByVal Value As Boolean)
			_IsBeforeTermNewTax = Value
		End Set
	End Property
End Class
