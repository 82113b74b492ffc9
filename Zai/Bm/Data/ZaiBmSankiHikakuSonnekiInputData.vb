' Carries the input conditions for the department three-period comparison profit-and-loss output.
' It has the same month range, closing-entry, unit, allocation and department fields as the
' month-comparison input, plus an occurrence-class integer (HasseiKbn). Each property is a direct
' get/set of its field with no checks. Keeping the From/To values in order and in range is left to
' the caller.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 部門3期比較損益入力のパラメータデータクラス
''' 
''' </summary>
''' <remarks>
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("10.2.0")> _
Public Class ZaiBmSankiHikakuSonnekiInputData
	Inherits Framework.Data.ResultData

	' 期間_Fromの月数
	Private m_TsukisuFrom As Integer

	' 期間_Toの月数
	Private m_TsukisuTo As Integer

	' 決算仕訳
	Private m_KessanShiwake As Integer

	' 単位
	Private m_Tanni As Integer

	' 発生区分
	Private m_HasseiKbn As Integer

	' 配賦額設定
	Private m_HaifuGakuSettei As Integer

	' 部門区分
	Private m_BumonKbn As Integer

	' Fromの部門コード
	Private m_FromBumonCode As String = String.Empty

	' Toの部門コード
	Private m_ToBumonCode As String = String.Empty

	' プロパティ
	Public Property TsukisuFrom() As Integer
		Get
			Return m_TsukisuFrom
		End Get
		Set(ByVal Value As Integer)
			m_TsukisuFrom = Value
		End Set
	End Property

	' プロパティ
	Public Property TsukisuTo() As Integer
		Get
			Return m_TsukisuTo
		End Get
		Set(ByVal Value As Integer)
			m_TsukisuTo = Value
		End Set
	End Property

	' プロパティ
	Public Property KessanShiwake() As Integer
		Get
			Return m_KessanShiwake
		End Get
		Set(ByVal Value As Integer)
			m_KessanShiwake = Value
		End Set
	End Property

	' プロパティ
	Public Property Tanni() As Integer
		Get
			Return m_Tanni
		End Get
		Set(ByVal Value As Integer)
			m_Tanni = Value
		End Set
	End Property

	' プロパティ
	Public Property HasseiKbn() As Integer
		Get
			' HasseiKbn is the one field this input adds over the month-comparison input; an unset
			' value reads as 0, and this class accepts any Integer.
			Return m_HasseiKbn
		End Get
		Set(ByVal Value As Integer)
			m_HasseiKbn = Value
		End Set
	End Property

	' プロパティ
	Public Property HaifuGakuSettei() As Integer
		Get
			Return m_HaifuGakuSettei
		End Get
		Set(ByVal Value As Integer)
			m_HaifuGakuSettei = Value
		End Set
	End Property

	' プロパティ
	Public Property BumonKbn() As Integer
		Get
			Return m_BumonKbn
		End Get
		Set(ByVal Value As Integer)
			m_BumonKbn = Value
		End Set
	End Property

	' プロパティ
	Public Property FromBumonCode() As String
		Get
			Return m_FromBumonCode
		End Get
		Set(ByVal Value As String)
			' From/To codes default to String.Empty, so an unset bound reads back as an empty
			' string rather than Nothing.
			m_FromBumonCode = Value
		End Set
	End Property

	' プロパティ
	Public Property ToBumonCode() As String
		Get
			Return m_ToBumonCode
		End Get
		Set(ByVal Value As String)
			m_ToBumonCode = Value
		End Set
	End Property
End Class
