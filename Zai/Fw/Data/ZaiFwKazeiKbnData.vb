' Describes one 課税区分 entry as a ResultData: an Integer code, 課税 and 請求 validity 区分 stored as
' strings, a name, two display names, two 識別区分 strings and an Integer sort number. All members are
' independent pass-through properties with no validation between them. Its members match
' ZaiFwKazeiKbnGenponData name for name, but the two types share no base other than ResultData, so
' values must be copied property by property.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFwKazeiKbnData
	Inherits ResultData
	
	''' <summary>課税区分</summary>
	Private m_KazeiKbn	As Integer
	''' <summary>課税区分有効区分</summary>
	Private m_KazeiYukoKbn	As String
	''' <summary>請求区分有効区分</summary>
	Private m_SeikyuYukoKbn	As String
	''' <summary>名称</summary>
	Private m_Name	As String
	''' <summary>表示名称１</summary>
	Private m_HyojiName1	As String
	''' <summary>表示名称２</summary>
	Private m_HyojiName2	As String
	''' <summary>識別区分１</summary>
	Private m_ShikibetsuKbn1	As String
	''' <summary>識別区分２</summary>
	Private m_ShikibetsuKbn2	As String
	''' <summary>順序番号</summary>
	Private m_SortNumber	As Integer

	''' <summary>
	''' 課税区分プロパティ
	''' </summary>
	Public Property KazeiKbn() As Integer
		Get
			Return m_KazeiKbn
		End Get
		Set(ByVal Value As Integer)
			m_KazeiKbn = Value
		End Set
	End Property

	''' <summary>
	''' 課税区分有効区分プロパティ
	''' </summary>
	Public Property KazeiYukoKbn() As String
		Get
			' Here the validity 区分 is a string, while
			' ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData holds the same-named
			' KazeiYukoKbn as a Boolean, so moving values between them needs a conversion.
			Return m_KazeiYukoKbn
		End Get
		Set(ByVal Value As String)
			m_KazeiYukoKbn = Value
		End Set
	End Property

	''' <summary>
	''' 請求区分有効区分プロパティ
	''' </summary>
	Public Property SeikyuYukoKbn() As String
		Get
			' Like KazeiYukoKbn, a string here but a Boolean in the output data type.
			Return m_SeikyuYukoKbn
		End Get
		Set(ByVal Value As String)
			m_SeikyuYukoKbn = Value
		End Set
	End Property

	''' <summary>名称プロパティ</summary>
	Public Property Name() As String
		Get
			Return m_Name
		End Get
		Set(ByVal Value As String)
			m_Name = Value
		End Set
	End Property

	''' <summary>表示名称１プロパティ</summary>
	Public Property HyojiName1() As String
		Get
			Return m_HyojiName1
		End Get
		Set(ByVal Value As String)
			m_HyojiName1 = Value
		End Set
	End Property

	''' <summary>表示名称２プロパティ</summary>
	Public Property HyojiName2() As String
		Get
			Return m_HyojiName2
		End Get
		Set(ByVal Value As String)
			m_HyojiName2 = Value
		End Set
	End Property

	''' <summary>識別区分1プロパティ</summary>
	Public Property ShikibetsuKbn1() As String
		Get
			Return m_ShikibetsuKbn1
		End Get
		Set(ByVal Value As String)
			m_ShikibetsuKbn1 = Value
		End Set
	End Property

	''' <summary>識別区分2プロパティ</summary>
	Public Property ShikibetsuKbn2() As String
		Get
			Return m_ShikibetsuKbn2
		End Get
		Set(ByVal Value As String)
			m_ShikibetsuKbn2 = Value
		End Set
	End Property

	''' <summary>順序番号プロパティ</summary>
	Public Property SortNumber() As Integer
		Get
			' Holds 0 until assigned, as does KazeiKbn.
			Return m_SortNumber
		End Get
		Set(ByVal Value As Integer)
			m_SortNumber = Value
		End Set
	End Property
End Class
