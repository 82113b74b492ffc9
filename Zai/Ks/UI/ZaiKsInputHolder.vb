' Holds the output conditions for one report request as plain read/write properties on a
' DataHolder subclass. Setters store values exactly as given and getters return them unchanged,
' with no validation, range checks or links between properties, so callers own any consistency
' rules.
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 財務システム帳票出力条件保持クラス
''' </summary>
Public Class ZaiKsInputHolder
	Inherits DataHolder

	''' <summary>
	''' Integer fields start at 0, so any integer property read before it is assigned returns 0.
	''' </summary>
	Private m_FormKbn As Integer
	''' <summary>
	''' 帳票区分
	''' </summary>
	Public Property FormKbn() As Integer
		Get
			Return Me.m_FormKbn
		End Get
		Set(ByVal value As Integer)
			Me.m_FormKbn = value
		End Set
	End Property

	Private m_KessanKbn As Integer
	''' <summary>
	''' 決算区分
	''' </summary>
	Public Property KessanKbn() As Integer
		Get
			Return Me.m_KessanKbn
		End Get
		Set(ByVal value As Integer)
			Me.m_KessanKbn = value
		End Set
	End Property

	Private m_ShihankiKbn As Integer
	''' <summary>
	''' 四半期区分
	''' </summary>
	Public Property ShihankiKbn() As Integer
		Get
			Return Me.m_ShihankiKbn
		End Get
		Set(ByVal value As Integer)
			Me.m_ShihankiKbn = value
		End Set
	End Property

	Private m_FromOutputMonth As Integer
	''' <summary>
	''' 開始出力月
	''' </summary>
	Public Property FromOutputMonth() As Integer
		Get
			Return Me.m_FromOutputMonth
		End Get
		Set(ByVal value As Integer)
			Me.m_FromOutputMonth = value
		End Set
	End Property

	''' <summary>
	''' Nothing compares this with the start month, so a start later than the end is stored as
	''' given.
	''' </summary>
	Private m_ToOutputMonth As Integer
	''' <summary>
	''' 終了出力月
	''' </summary>
	Public Property ToOutputMonth() As Integer
		Get
			Return Me.m_ToOutputMonth
		End Get
		Set(ByVal value As Integer)
			Me.m_ToOutputMonth = value
		End Set
	End Property

	''' <summary>
	''' Unlike the other fields, this flag starts as True, so a new holder reports True until a
	''' caller sets False.
	''' </summary>
	Private m_ZenkiKingakuKbn As Boolean = True
	''' <summary>
	''' 前期金額区分
	''' </summary>
	Public Property ZenkiKingakuKbn() As Boolean
		Get
			Return Me.m_ZenkiKingakuKbn
		End Get
		Set(ByVal value As Boolean)
			Me.m_ZenkiKingakuKbn = value
		End Set
	End Property
	Private _FromOutputTsukisu As Integer
	''' <summary>
	''' 開始出力月数
	''' </summary>
	Public Property FromOutputTsukisu() As Integer
		Get
			Return Me._FromOutputTsukisu
		End Get
		Set(ByVal Value As Integer)
			Me._FromOutputTsukisu = Value
		End Set
	End Property
	''' <summary>
	''' Like the month pair, the start and end counts are stored independently, with no ordering
	''' check.
	''' </summary>
	Private _ToOutputTsukisu As Integer
	''' <summary>
	''' 終了出力月数
	''' </summary>
	Public Property ToOutputTsukisu() As Integer
		Get
			Return Me._ToOutputTsukisu
		End Get
		Set(ByVal Value As Integer)
			Me._ToOutputTsukisu = Value
		End Set
	End Property
End Class
