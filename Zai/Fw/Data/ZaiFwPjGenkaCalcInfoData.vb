''' <summary>
''' Holds a project cost-calculation 区分 as an Integer starting at 0 and a 方法 flag starting False;
''' the fields are declared with Dim, which makes them Private in a class.
''' </summary>
Public Class ZaiFwPjGenkaCalcInfoData

	''' <summary>プロジェクト原価計算区分</summary>
	Dim m_ProjectCalcKbn	As Integer = 0
	''' <summary>プロジェクト原価計算方法</summary>
	Dim m_ProjectCalcHoho	As Boolean = False

	''' <summary>プロジェクト原価計算区分プロパティ</summary>
	Public Property ProjectCalcKbn() As Integer
		Get
			Return m_ProjectCalcKbn
		End Get
		Set(ByVal Value As Integer)
			m_ProjectCalcKbn = Value
		End Set
	End Property

	''' <summary>プロジェクト原価計算方法プロパティ</summary>
	Public Property ProjectCalcHoho() As Boolean
		Get
			Return m_ProjectCalcHoho
		End Get
		Set(ByVal Value As Boolean)
			m_ProjectCalcHoho = Value
		End Set
	End Property
End Class
