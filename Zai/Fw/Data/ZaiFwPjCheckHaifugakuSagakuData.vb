' Holds the outcome of a check for one 部門: an error flag starting False, a 部門コード, and a string
' form of the その他 count, both strings starting as String.Empty rather than Nothing. It does not
' inherit ResultData.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.7.0")> _
Public Class ZaiFwPjCheckHaifugakuSagakuData
	
	Private m_ErrorFlg		As Boolean = False
	
	''' <summary>
	''' 部門コード
	''' </summary>
	Private m_BumonCode	As String = String.Empty
	
	''' <summary>
	''' その他を文字列にしたもの
	''' </summary>
	Private m_OtherCountChar	As String = String.Empty
	
	''' <summary>
	''' エラー区分
	''' </summary>
	Public Property ErrorFlg() As Boolean
		Get
			Return m_ErrorFlg
		End Get
		Set(ByVal Value As Boolean)
			m_ErrorFlg = Value
		End Set
	End Property
	
	''' <summary>部門コード</summary>
	Public Property BumonCode() As String
		Get
			Return m_BumonCode
		End Get
		Set(ByVal Value As String)
			m_BumonCode = Value
		End Set
	End Property
	
	''' <summary>その他を文字列にしたものプロパティ</summary>
	Public Property OtherCountChar() As String
		Get
			Return m_OtherCountChar
		End Get
		Set(ByVal Value As String)
			m_OtherCountChar = Value
		End Set
   End Property
End Class
