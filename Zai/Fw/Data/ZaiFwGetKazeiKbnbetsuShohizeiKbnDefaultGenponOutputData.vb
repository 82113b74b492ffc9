' Holds result values as a ResultData: string 区分 values for input, tax rate, rate change and
' billing, plus two Boolean validity flags, one for the 課税区分 and one for the 請求区分. Each property
' is a plain pass-through to its own field.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
	Inherits ResultData
	
	''' <summary>入力区分</summary>
	Private m_InputKbn	As String
	''' <summary>税率区分</summary>
	Private m_ZeiritsuKbn						As String
	''' <summary>税率変更区分</summary>
	Private m_ZeiritsuHenkoKbn	As String
	''' <summary>請求区分</summary>
	Private m_SeikyuKbn	As String
	''' <summary>課税区分有効区分</summary>
	Private m_KazeiYukoKbn	As Boolean
	''' <summary>請求区分有効区分</summary>
	Private m_SeikyuYukoKbn	As Boolean

       ''' <summary>入力区分プロパティ</summary>
       Public Property InputKbn() As String
		Get
			' The string fields start as Nothing, not String.Empty, so a caller comparing them
			' must allow for Nothing.
			Return m_InputKbn
		End Get
		Set(ByVal Value As String)
			m_InputKbn = Value
		End Set
	End Property

	''' <summary>
	''' 税率区分プロパティ
	''' </summary>
	Public Property ZeiritsuKbn() As String
		Get
			Return m_ZeiritsuKbn
		End Get
		Set(ByVal Value As String)
			m_ZeiritsuKbn = Value
		End Set
	End Property

       ''' <summary>税率変更区分プロパティ</summary>
       Public Property ZeiritsuHenkoKbn() As String
           Get
               Return m_ZeiritsuHenkoKbn
           End Get
           Set(ByVal Value As String)
               m_ZeiritsuHenkoKbn = Value
           End Set
       End Property

       ''' <summary>
       ''' 請求区分プロパティ
       ''' </summary>
       Public Property SeikyuKbn() As String
		Get
			Return m_SeikyuKbn
		End Get
		Set(ByVal Value As String)
			m_SeikyuKbn = Value
		End Set
	End Property

	''' <summary>
	''' 課税区分有効区分プロパティ
	''' </summary>
	Public Property KazeiYukoKbn() As Boolean
		Get
			Return m_KazeiYukoKbn
		End Get
		Set(ByVal Value As Boolean)
			' Booleans default to False, so an object whose flags were never set reads False for
			' both KazeiYukoKbn and SeikyuYukoKbn.
			m_KazeiYukoKbn = Value
		End Set
	End Property

	''' <summary>
	''' 請求区分有効区分プロパティ
	''' </summary>
	Public Property SeikyuYukoKbn() As Boolean
		Get
			Return m_SeikyuYukoKbn
		End Get
		Set(ByVal Value As Boolean)
			m_SeikyuYukoKbn = Value
		End Set
       End Property
   End Class
